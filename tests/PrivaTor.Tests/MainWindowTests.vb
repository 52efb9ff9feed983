Imports PrivaTor.My.MyProject

<Collection("Program")>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' The default main-window instance, shown by the constructor and closed again by CloseProgram.
    ''' </summary>
    Private ReadOnly main As frmMainForm

    Public Sub New()
        ' Set before Forms.frmMainForm is first read, since that first read creates the instance
        ' with these arguments.
        ProgramFixture.SetCommandLine("2014", "1", "1")
        main = Forms.frmMainForm
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' CloseProgram also clears the default main form, so the next test gets a new one.
        CloseProgram()
    End Sub

    Private Function Child(ByVal strName As String) As Form
        ' Matches children by type name; Array.Find returns Nothing when none is open.
        Return Array.Find(main.MdiChildren, Function(f) f.GetType().Name = strName)
    End Function

    Private Function Browser() As Object
        ' Last throws when no window of that type is open; otherwise it picks the newest.
        Return System.Windows.Forms.Application.OpenForms.Cast(Of Form).Last(Function(f) f.GetType().Name = "InternetExplorerApplication")
    End Function

    ''' <summary>Runs a handler with a stand-in explorer on the PATH and returns what it received.</summary>
    Private Function ExplorerReceives(ByVal strHandler As String) As String
        Dim strDir = IO.Path.Combine(ProgramFixture.DataDir, "bin")
        Dim strOut = IO.Path.Combine(strDir, "explorer.txt")
        IO.Directory.CreateDirectory(strDir)
        ' The script writes its arguments to explorer.txt, so the test can read back what the
        ' handler passed.
        IO.File.WriteAllText(IO.Path.Combine(strDir, "explorer"), "#!/bin/sh" & vbLf & "echo ""$*"" > """ & strOut & """" & vbLf)
        ' The script needs execute permission, and waiting ensures it has it before the handler
        ' runs.
        Process.Start("chmod", "+x """ & IO.Path.Combine(strDir, "explorer") & """").WaitForExit()
        Dim strPath = Environment.GetEnvironmentVariable("PATH")
        ' Prepended with the Unix ':' separator, so this explorer is found before any other.
        Environment.SetEnvironmentVariable("PATH", strDir & ":" & strPath)
        Try
            Raise(main, strHandler)
            ' Up to 40 polls of 250 ms, about ten seconds, because the process runs on its own. If
            ' the file never appears, ReadAllText throws.
            For i = 1 To 40
                If IO.File.Exists(strOut) Then Exit For
                Threading.Thread.Sleep(250)
            Next
            Return IO.File.ReadAllText(strOut).Trim()
        Finally
            ' PATH is restored and the output deleted, so the next call waits for a fresh file.
            Environment.SetEnvironmentVariable("PATH", strPath)
            IO.File.Delete(strOut)
        End Try
    End Function

    <Fact>
    Public Sub SelectForm_3CAAnd3CB_ReopenTheFormForTheChoice()
        ' A 3CB/3CD child is already open once the window shows, before any menu is chosen.
        Dim first = Child("frm3CB3CD")
        Raise(main, "mnu3CB_Click")
        ' Choosing again disposes the old child and opens a new one titled for the choice.
        Assert.True(first.IsDisposed)
        Assert.Equal("Form 3CB/3CD", Child("frm3CB3CD").Text)
        Raise(main, "mnu3CA_Click")
        Assert.Equal("Form 3CA/3CD", Child("frm3CB3CD").Text)
    End Sub

    <Fact>
    Public Sub SelectForm_OpensEachFormAsAChildInFront()
        For Each item In {"mnu29B:frm29B", "mnu10B:frm10B", "mnu10BB:frm10BB", "mnu6B:frm6B", "Form3CEBToolStripMenuItem:frm3CEB"}
            Dim parts = item.Split(":"c)
            Using New Dialogs
                Raise(main, parts(0) & "_Click")
            End Using
            Assert.True(Child(parts(1)).Visible)
            ' The last visible child is the one in front.
            Assert.Same(Child(parts(1)), main.MdiChildren.Last(Function(f) f.Visible))
            Child(parts(1)).Close()
        Next
    End Sub

    <Fact>
    Public Sub AddCAAndApprove_FillTheLoginPageWithTheAssesseesStoredLogin()
        For Each strHandler In {"AddCAToolStripMenuItem_Click", "ApproveFormToolStripMenuItem_Click"}
            Raise(main, strHandler)
            Dim web = Browser()
            Assert.Contains("LoginHome.html", web.Controls(1).Text)
            ' The stored PAN is filled in lower case.
            Assert.Equal("aaapr1234c", web.document.Forms("Login").elements("userName").Value)
            Assert.Equal("Secret-1", web.document.Forms("Login").elements("password").Value)
            Assert.Equal("01/04/1990", web.document.Forms("Login").elements("dob").Value)
            web.Close()
        Next
    End Sub

    <Fact>
    Public Sub UploadForm_OpensTheLoginPageWithTheCAsLogin()
        Raise(main, "UploadFormToolStripMenuItem_Click")
        Dim frm = Forms.frmUploadReturn
        frm.txtUserID.Text = "CA9"
        frm.txtPassword.Text = "pw"
        frm.txtDOB.Text = "02/02/1980"
        Raise(frm, "btnUpload_Click")
        Dim web = Browser()
        ' The typed user ID is lower-cased too: "CA9" becomes "ca9".
        Assert.Equal("ca9", web.document.Forms("Login").elements("userName").Value)
        Assert.Equal("02/02/1980", web.document.Forms("Login").elements("dob").Value)
        web.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub UploadedForms_OpensTheBrowserWindowForTheList()
        Raise(main, "UploadFormToolStripMenuItem1_Click")
        Dim frm = Forms.frmUploadedReturnLIst
        Assert.Equal(5, frm.sprReturnDetails_Sheet1.ColumnCount)
        Raise(frm, "btnShow_Click")
        Assert.True(Forms.frmWebbrowser.Visible)
        Forms.frmWebbrowser.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub AckDetails_ListsTheFiledReturns_AndUpdateStartsTheUpdater()
        ' The table is emptied so the inserted row is row 0.
        ProgramFixture.Execute("Financial Desktop", "DELETE FROM AuditReturnFile")
        ' The nine values follow the table's column order; column 6 holds the number checked
        ' below.
        ProgramFixture.Execute("Financial Desktop", "INSERT INTO AuditReturnFile VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)",
                               "Ravi Traders", "AAAPR1234C", "2014-15", "Meena Shah", "30/09/2014", "3CB", "12345", "Filed", "ok")
        Raise(main, "AckToolStripMenuItem_Click")
        Dim frm = Forms.frmReturnDetails
        Assert.Equal("Ravi Traders", frm.sprReturnDetails_Sheet1.Cells(0, 0).Text)
        Assert.Equal("12345", frm.sprReturnDetails_Sheet1.Cells(0, 6).Text)
        Raise(frm, "btnUpdate_Click")
        Assert.True(ProgramFixture.EndStarted("GalreRenAuditDetails.exe"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub SendSuggestion_MailsItToTheSettingsAddress_AndRefusesAnEmptyOne()
        Dim strPickup = IO.Path.Combine(ProgramFixture.DataDir, "mail")
        ' Sent mail lands as a file in this folder, which is read back below.
        PrivaTor.My.MySettings.Default.Item("MailPickupFolder") = strPickup
        Raise(main, "SendMailToolStripMenuItem_Click")
        Dim frm = Forms.frmMail
        Using d As New Dialogs
            Raise(frm, "btnSend_Click")
            Assert.Equal({"Please enter your suggestion."}, d.Messages)
        End Using
        ' The refused send leaves the pickup folder uncreated.
        Assert.False(IO.Directory.Exists(strPickup))
        frm.txtName.Text = "Asha"
        frm.txtEmail.Text = "asha@example.com"
        frm.txtSubject.Text = "Idea"
        frm.txtSuggestion.Text = "Add Form 3CEB totals."
        Using New Dialogs
            Raise(frm, "btnSend_Click")
        End Using
        ' Single fails unless exactly one message was written.
        Dim strMail = IO.File.ReadAllText(IO.Directory.GetFiles(strPickup).Single())
        Assert.Contains("To: " & PrivaTor.My.MySettings.Default.SuggestionMailTo, strMail)
        Assert.Contains("Add Form 3CEB totals.", strMail)
    End Sub

    <Fact>
    Public Sub DownloadTemplate_AndOnlineSteps_GoToExplorer()
        Dim strFile = ExplorerReceives("mnuDownload_Click")
        Assert.EndsWith("GalreRen 3CB-3CD.xls", strFile)
        ' The handler passes a Windows-style path, so its backslashes are swapped before checking
        ' the file exists.
        Assert.True(IO.File.Exists(strFile.Replace("\", "/")))
        Assert.Equal("http://vendor.example/temp/Presentation_CA.ppt", ExplorerReceives("mnuOnline_Click"))
    End Sub

    <Fact>
    Public Sub HowToEnterData_ShowsTheHelp()
        Raise(main, "mnuDataenter_Click")
        Assert.Contains("Generate XML", Forms.frmHelp.txtHelp.Text)
        Forms.frmHelp.Close()
    End Sub

    <Fact>
    Public Sub Calendar_OpensOnTodaysMonth_ShowsThePickedDay_AndCancelCloses()
        Dim frm = Forms.frmCalender
        frm.Show()
        ' The month name in the current culture.
        Assert.Equal(Now.ToString("MMMM"), frm.cboMonth.Text)
        Assert.Equal(Now.ToString("dd/MM/yyyy"), frm.lbldate.Text)
        Dim d10 = frm.Panel1.Controls("D10")
        Raise(frm, "D10_Click")
        Assert.Equal(frm.ToolTip1.GetToolTip(d10), frm.lbldate.Text)
        ' The label starts with the two-digit day, so "10/…" gives 10, matching D10's caption.
        Assert.Equal(CInt(Mid(frm.lbldate.Text, 1, 2)).ToString, d10.Text)
        ' March 2026 begins on a Sunday, December 2026 on a Tuesday: D1 shows a day of March, then one of November.
        frm.cboYear.Text = "2026"
        For Each intMonth In {2, 11, 2, 11}
            ' The indexes are zero-based: 2 is March and 11 December. Ending on 11 leaves December
            ' shown for the color check.
            frm.cboMonth.SelectedIndex = intMonth
        Next
        Assert.Equal(Drawing.Color.Coral, frm.Panel1.Controls("D1").BackColor)
        frm.btnCancel.PerformClick()
        ' Cancel disposes the calendar.
        Assert.True(frm.IsDisposed)
    End Sub
End Class
