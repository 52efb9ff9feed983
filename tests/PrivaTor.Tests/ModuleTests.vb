<Collection("Program")>
Public Class ModuleTests

    <Fact>
    Public Sub CreateConnection_UsesTPDBPath_OrTheServerPathForAClient()
        Const strShared = "Software\Chartered Information System\Shared"
        Const strIT = "Software\Chartered Information System\GalreRen IT"
        CreateConnection()
        Assert.Equal(ProgramFixture.DataDir & "\", DBPath)
        SetKeyValue(strShared, "TPDBPathServer", "/srv/data")
        SetKeyValue(strIT, "IT Installation", "Client")
        Try
            CreateConnection()
            Assert.Equal("/srv/data\", DBPath)
        Finally
            SetKeyValue(strIT, "IT Installation", "")
            CreateConnection()
        End Try
    End Sub

    <Fact>
    Public Sub Connections_ReturnTheRowsOfTheirDatabases_WithPositionalParameters()
        ProgramFixture.Execute("TPIT", "INSERT INTO AOPCoTrustGenInfo (AssesseeNo, AY, CoNetProfit) VALUES (7, '2014', 5000)")
        ProgramFixture.Execute("Financial Desktop", "INSERT INTO AuditReturnFile (AssesseeName, AssesseePAN) VALUES ('Asha', 'AAAPA1111A')")
        Assert.Equal("Ravi Traders", Query(cnAssessee, "SELECT Assessee_Name FROM AssesseeInfo WHERE AssesseeNo = ?", 1).Rows(0)(0))
        Assert.Equal("123456", Query(cnTPAdmin, "SELECT * FROM AuditorInfo WHERE AuditorName = ?", "Meena Shah").Rows(0)("MembershipNo"))
        Assert.Equal(5000.0, CDbl(Query(cnTPIT, "SELECT CoNetProfit FROM AOPCoTrustGenInfo WHERE AssesseeNo = ? AND AY = ?", 7, "2014").Rows(0)(0)))
        Assert.Equal("Asha", Query(cnFinancial, "SELECT * FROM AuditReturnFile").Rows(0)("AssesseeName"))
    End Sub

    ''' <summary>Fills a table through the program's OleDb classes (named through the connection,
    ''' since System.Data's have the same names).</summary>
    Private Function Query(ByVal cn As Object, ByVal strSql As String, ByVal ParamArray values() As Object) As DataTable
        Dim asm = cn.GetType().Assembly
        Dim da As Object = Activator.CreateInstance(asm.GetType("System.Data.OleDb.OleDbDataAdapter"), strSql, cn)
        For Each v In values
            da.SelectCommand.Parameters.AddWithValue("?", v)
        Next
        Dim ds As New DataSet
        da.Fill(ds, "t")
        Return ds.Tables("t")
    End Function

    <Fact>
    Public Sub PopulateUnit_GivesCodeAndName_OrNothing()
        Assert.Equal("102-kilograms", PopulateUnit("102"))
        Assert.Equal("999-residual", PopulateUnit("999"))
        Assert.Null(PopulateUnit("123"))
    End Sub

    <Fact>
    Public Sub EncryptString_ShiftsBy127_AndDecryptStringUndoesIt()
        Assert.Equal(Chr(192), EncryptString("A"))
        Assert.Equal("Pass word 1", DecryptString(EncryptString("Pass word 1")))
        Assert.Equal("", EncryptString(""))
    End Sub

    <Fact>
    Public Sub KeyValues_AreStoredInTheRegistry()
        Assert.True(SetKeyValue("Software\Chartered Information System\Tests", "Colour", "Blue"))
        Assert.Equal("Blue", GetKeyValue("Software\Chartered Information System\Tests", "Colour"))
        Assert.Equal("", GetKeyValue("Software\Chartered Information System\Tests", "Missing"))
    End Sub
End Class
