Imports Mono.Data.Sqlite

''' <summary>
''' The program as the tests use it: a data folder of their own made by scripts/make-data.sh, the
''' registry value TPDBPath pointing at it while the tests run (restored after), the command line
''' "2014 1 1", and an assessee and an auditor in the databases.
''' </summary>
Public Class ProgramFixture
    Implements IDisposable

    Public Shared ReadOnly RepoRoot As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
    Public Shared DataDir As String
    Private ReadOnly strOldPath As String

    Public Sub New()
        strOldPath = GetKeyValue("Software\Chartered Information System\Shared", "TPDBPath")
        DataDir = IO.Path.Combine(IO.Path.GetTempPath(), "PrivaTor Tests " & Process.GetCurrentProcess().Id)
        Dim p = Process.Start(New ProcessStartInfo("bash", """" & IO.Path.Combine(RepoRoot, "scripts", "make-data.sh") & """ """ & DataDir & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        Execute("Assessee", "INSERT INTO AssesseeInfo VALUES (1, 'Ravi Traders', 'AAAPR1234C', '12 Main Road', 'Near Park', '', '', 'Pune', 'Pune', 'Maharashtra', '411001')")
        Execute("TPAdmin", "INSERT INTO AuditorInfo VALUES ('Meena Shah', '123456', '5 Camp, Pune', '112233W')")
        SetCommandLine("2014", "1", "1")
        CreateConnection()
    End Sub

    ''' <summary>Runs one statement on a database of the data folder, with ? parameters.</summary>
    Public Shared Sub Execute(ByVal strDb As String, ByVal strSql As String, ByVal ParamArray values() As Object)
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(DataDir, strDb & ".mdb"))
            cn.Open()
            Using cmd As New SqliteCommand(strSql, cn)
                For Each v In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Sets the command line that My.Application.CommandLineArgs gives the program.</summary>
    Public Shared Sub SetCommandLine(ByVal ParamArray args() As String)
        Dim app = Global.PrivaTor.My.MyProject.Application
        app.GetType().GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            SetValue(app, New ObjectModel.ReadOnlyCollection(Of String)(args))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetKeyValue("Software\Chartered Information System\Shared", "TPDBPath", strOldPath)
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class
