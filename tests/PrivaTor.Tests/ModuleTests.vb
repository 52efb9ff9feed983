''' <summary>
''' Checks three shared routines of the program: where CreateConnection points DBPath, how
''' PopulateUnit turns a unit code into "code-name", and that DecryptString undoes EncryptString.
''' The Program collection gives it the shared ProgramFixture and keeps it from running alongside
''' other tests that use the program's global state.
''' </summary>
<Collection("Program")>
Public Class ModuleTests

    <Fact>
    Public Sub CreateConnection_UsesTPDBPath_OrTheServerPathForAClient()
        Const strShared = "Software\Chartered Information System\Shared"
        Const strIT = "Software\Chartered Information System\GalreRen IT"
        ' With only the fixture's registry values, DBPath is the data folder plus a trailing
        ' backslash.
        CreateConnection()
        Assert.Equal(ProgramFixture.DataDir & "\", DBPath)
        SetKeyValue(strShared, "TPDBPathServer", "/srv/data")
        SetKeyValue(strIT, "IT Installation", "Client")
        Try
            CreateConnection()
            Assert.Equal("/srv/data\", DBPath)
        Finally
            ' Clearing the installation type and reconnecting puts DBPath back on the data folder
            ' for later tests.
            SetKeyValue(strIT, "IT Installation", "")
            CreateConnection()
        End Try
    End Sub

    <Fact>
    Public Sub PopulateUnit_GivesCodeAndName_OrNothing()
        Assert.Equal("102-kilograms", PopulateUnit("102"))
        Assert.Equal("999-residual", PopulateUnit("999"))
        Assert.Null(PopulateUnit("123"))
    End Sub

    <Fact>
    Public Sub EncryptString_ShiftsBy127_AndDecryptStringUndoesIt()
        ' Each character code goes up by 127, so "A" (65) becomes character 192.
        Assert.Equal(Chr(192), EncryptString("A"))
        Assert.Equal("Pass word 1", DecryptString(EncryptString("Pass word 1")))
        Assert.Equal("", EncryptString(""))
    End Sub
End Class
