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
    Private ReadOnly Links As New List(Of String)

    Public Sub New()
        strOldPath = GetKeyValue("Software\Chartered Information System\Shared", "TPDBPath")
        DataDir = IO.Path.Combine(IO.Path.GetTempPath(), "PrivaTor Tests " & Process.GetCurrentProcess().Id)
        If IO.Directory.Exists(DataDir) Then IO.Directory.Delete(DataDir, True)
        Dim p = Process.Start(New ProcessStartInfo("bash", """" & IO.Path.Combine(RepoRoot, "scripts", "make-data.sh") & """ """ & DataDir & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        Execute("Assessee", "INSERT INTO AssesseeInfo VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                1, "Ravi Traders", "AAAPR1234C", "12 Main Road", "Near Park", "", "", "Pune", "Pune", "Maharashtra", "411001", "Secret-1", "01/04/1990")
        Execute("TPAdmin", "INSERT INTO AuditorInfo VALUES (?, ?, ?, ?)", "Meena Shah", "123456", "5 Camp, Pune", "112233W")
        SetCommandLine("2014", "1", "1")
        CreateConnection()
        ' Mono's file dialogs open in the folder that the last one used, kept per user; one that is
        ' gone sends them to the desktop, and a missing desktop folder stops them with a message.
        GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", DataDir})
        ' The program starts its helpers and opens its template from Application.StartupPath, which
        ' in a test is the test host's folder: they are linked there while the tests run. A link
        ' that a stopped run left may point at a checkout that is gone, so links are made anew.
        For Each strName In {"GalreRen XML Validator.exe", "GalreRenAuditDetails.exe", "GalreRen 3CB-3CD.xls"}
            Dim strLink = IO.Path.Combine(Application.StartupPath, strName)
            If Not IO.File.Exists(strLink) OrElse IO.File.GetAttributes(strLink).HasFlag(IO.FileAttributes.ReparsePoint) Then
                Process.Start(New ProcessStartInfo("ln", "-sf """ & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strName) & """ """ & strLink & """") With {.UseShellExecute = False}).WaitForExit()
                Links.Add(strLink)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Whether this test host started, within ten seconds, a program whose command line holds
    ''' strText; it is then ended.
    ''' </summary>
    Public Shared Function EndStarted(ByVal strText As String) As Boolean
        Dim strMe = CStr(Process.GetCurrentProcess().Id)
        For i = 1 To 40
            For Each strDir In IO.Directory.GetDirectories("/proc")
                Dim strCmd = "", strStat = ")  "
                Try
                    strCmd = IO.File.ReadAllText(IO.Path.Combine(strDir, "cmdline")).Replace(ChrW(0), " ")
                    strStat = IO.File.ReadAllText(IO.Path.Combine(strDir, "stat"))
                Catch ex As Exception
                End Try
                ' The fourth field of stat is the parent's process id.
                If strCmd.Contains(strText) AndAlso strStat.Substring(strStat.LastIndexOf(")"c) + 2).Split(" "c)(1) = strMe Then
                    Process.GetProcessById(CInt(IO.Path.GetFileName(strDir))).Kill()
                    Return True
                End If
            Next
            Threading.Thread.Sleep(250)
        Next
        Return False
    End Function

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
        For Each strLink In Links
            IO.File.Delete(strLink)
        Next
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class
