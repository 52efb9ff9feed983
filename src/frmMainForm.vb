' Acts as the application's main window: it checks that no other copy is running, reads the year,
' assessee number and audit form type from the command line, and loads that assessee's e-filing
' login into shared module variables. It then opens the 3CB/3CD entry form. Each menu handler sets
' the shared strForm to the form type it opens and then shows that window, so strForm always names
' the most recently chosen form. Two handlers open a browser on the e-filing login page and fill
' it with the values loaded at startup, so they rely on Load having run first.
Imports System.Data.OleDb
Public Class frmMainForm
    ''' <summary>
    ''' Set when the File menu is clicked and cleared when its drop-down closes, so MouseLeave
    ''' leaves the caption black while the menu is open.
    ''' </summary>
    Private blnFileMenuClick As Boolean
    Private Sub frmMainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The running process is counted among processes with its own name, so more than one match
        ' means another copy is already open; End then stops this copy before any connection or
        ' form is created.
        If System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName).Length > 1 Then
            MsgBox("Another Instance of GalreRen e-Filing Audit Report is already running.", MsgBoxStyle.Exclamation)
            End
        End If
        CreateConnection()


        ' Needs at least three arguments, in the order year, assessee number and form flag; with
        ' fewer the window closes and nothing below runs.
        If My.Application.CommandLineArgs.Count > 2 Then
            strYear = My.Application.CommandLineArgs(0)
            strAssesseeNo = My.Application.CommandLineArgs(1)
            ' Only a flag equal to 1 selects 3CA; for example an argument of "1" gives 3CA and "2"
            ' gives 3CB.
            If My.Application.CommandLineArgs(2) = 1 Then
                strForm = "3CA"
            Else
                strForm = "3CB"
            End If

        Else
            MsgBox("Some parameter missing")
            Me.Close()
            Exit Sub

        End If

        ' The assessee's e-filing login, which Add CA and Approve Form fill in: its user ID is the PAN.
        Dim rs As New DataSet
        ' The assessee number is passed as a positional OleDb parameter rather than joined into
        ' the SQL text.
        Dim ad As New OleDb.OleDbDataAdapter("SELECT PAN,LoginPassword,DOI from AssesseeInfo where AssesseeNo = ?", cnAssessee)
        ad.SelectCommand.Parameters.AddWithValue("?", strAssesseeNo)
        ad.Fill(rs, "AssesseeInformation")
        ' If no row matches, the three login variables are not assigned here, so the browser
        ' handlers fill in whatever they already hold.
        If rs.Tables(0).Rows.Count <> 0 Then
            strUserID = rs.Tables(0).Rows(0)("PAN").ToString
            strUserPassword = rs.Tables(0).Rows(0)("LoginPassword").ToString
            strUserDOI = rs.Tables(0).Rows(0)("DOI").ToString
        End If

        WindowState = FormWindowState.Maximized
        Me.Width = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Size.Width
        ' Leaves out a tenth of the working-area height; for example a working area 1000 pixels
        ' high gives a height of 900.
        Me.Height = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Size.Height - System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Size.Height * 0.1
        Text = "GalreRen Audit Report Ver " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.Major.ToString & "." & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.Minor.ToString & "." & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.Revision.ToString & ""

        If strForm = "" Then strForm = "3CB"

        frm3CB3CD.Show()

    End Sub
    Private Sub mnu3CA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3CA.Click
        ' Closing the open instance first means the following Show creates the form anew instead
        ' of just re-showing it, and the new instance is created after strForm has changed.
        If frm3CB3CD.Visible Then frm3CB3CD.Close()
        strForm = "3CA"
        frm3CB3CD.Show()

    End Sub

    Private Sub mnu3CB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3CB.Click
        If frm3CB3CD.Visible Then frm3CB3CD.Close()
        strForm = "3CB"
        frm3CB3CD.Show()
    End Sub

    ''' <summary>
    ''' Unlike the 3CA/3CB handlers, these just show or raise the existing window without closing it
    ''' first.
    ''' </summary>
    Private Sub mnu29B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu29B.Click
        strForm = "29B"
        frm29B.Show()
        frm29B.BringToFront()
    End Sub


    Private Sub mnuAddCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mnuUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmUploadReturn.Show()
        frmUploadReturn.BringToFront()

    End Sub

    Private Sub mnuApproded_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mnuFile_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFile.MouseHover
        mnuFile.ForeColor = Color.Black

    End Sub


    Private Sub mnuFile_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFile.MouseLeave
        ' While the menu is clicked open the caption stays black; otherwise it returns to white
        ' when the pointer leaves.
        If Not blnFileMenuClick Then mnuFile.ForeColor = Color.White
    End Sub

    Private Sub mnuFile_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFile.DropDownOpened
        mnuFile.ForeColor = Color.Black
    End Sub

    Private Sub mnuFile_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFile.DropDownClosed
        ' Closing the drop-down ends the clicked state, so hover colouring works normally again.
        blnFileMenuClick = False
        mnuFile.ForeColor = Color.White

    End Sub

    Private Sub mnuFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFile.Click
        blnFileMenuClick = True
        mnuFile.ForeColor = Color.Black
    End Sub

    Private Sub mnu10B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu10B.Click
        strForm = "10B"
        frm10B.Show()
        frm10B.BringToFront()

    End Sub

    Private Sub mnuDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDownload.Click
        ' Hands the workbook path in the application's startup folder to explorer, which opens it
        ' with the program associated with .xls files.
        Shell("explorer " & Application.StartupPath & "\GalreRen 3CB-3CD.xls", AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub StepsForSubmissionOfOnlineAuditFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpMain.Click
    End Sub

    Private Sub mnuOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnline.Click
        ' Passes an online presentation address to explorer in a maximized, focused window.
        Shell("explorer http://vendor.example/temp/Presentation_CA.ppt", AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub mnuDataenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDataenter.Click
        frmHelp.Show()
        frmHelp.BringToFront()

    End Sub

    Private Sub mnu10BB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu10BB.Click
        strForm = "10BB"
        frm10BB.Show()
        frm10BB.BringToFront()

    End Sub

    Private Sub mnuUploadedReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmReturnDetails.Show()
        frmReturnDetails.BringToFront()

    End Sub

    Private Sub mnu6B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu6B.Click
        strForm = "6B"
        frm6B.Show()
        frm6B.BringToFront()

    End Sub

    Private Sub AddCAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCAToolStripMenuItem.Click
        ' With On Error Resume Next, any failing step is skipped and the method carries on, so a
        ' missing page element leaves that field empty and shows no message.
        On Error Resume Next
        ' Instantiate new web browsing object 
        Dim web As Object = Nothing
        Dim counter As Integer
        ' Create new instance of InternetExplorer object 
        web = CreateObject("InternetExplorer.Application")
        web.Visible = True
        web.navigate("https://incometaxindiaefiling.gov.in/e-Filing/UserLogin/LoginHome.html?nextPage=efile")

        ' Wait until the browser is free 
        counter = 1
        ' Each wait loop checks the browser state up to 150000 times without pausing and then
        ' leaves the method, so on a slow load the login fields are not filled.
        Do While web.Busy
            If counter > 150000 Then
                Exit Sub
            End If
            counter = counter + 1
        Loop

        ' Wait until the web page has loaded 
        counter = 1
        ' A readyState of 4 means the document has fully loaded, so the form elements can be
        ' reached only after this loop ends.
        Do While web.readyState <> 4
            If counter > 150000 Then
                Exit Sub
            End If
            counter = counter + 1
        Loop
        ' The user ID is the PAN loaded at startup and is entered in lower case; the date field
        ' receives the DOI exactly as stored.
        web.document.Forms("Login").elements("userName").Value = LCase(strUserID)
        web.document.Forms("Login").elements("password").Value = strUserPassword
        web.document.Forms("Login").elements("dob").Value = strUserDOI
    End Sub

    Private Sub UploadFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadFormToolStripMenuItem.Click
        frmUploadReturn.Show()
        frmUploadReturn.BringToFront()

    End Sub

    Private Sub ApproveFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApproveFormToolStripMenuItem.Click
        ' This is the same sequence as Add CA: it opens the login page, waits up to the same
        ' limits and then fills in the same three fields.
        On Error Resume Next
        ' Instantiate new web browsing object 
        Dim web As Object = Nothing
        Dim counter As Integer
        ' Create new instance of InternetExplorer object 
        web = CreateObject("InternetExplorer.Application")
        web.Visible = True
        web.navigate("https://incometaxindiaefiling.gov.in/e-Filing/UserLogin/LoginHome.html?nextPage=efile")

        ' Wait until the browser is free 
        counter = 1
        Do While web.Busy
            If counter > 150000 Then
                Exit Sub
            End If
            counter = counter + 1
        Loop

        ' Wait until the web page has loaded 
        counter = 1
        Do While web.readyState <> 4
            If counter > 150000 Then
                Exit Sub
            End If
            counter = counter + 1
        Loop

        ' These fields are filled only if both waits finished within their limits.
        web.document.Forms("Login").elements("userName").Value = LCase(strUserID)
        web.document.Forms("Login").elements("password").Value = strUserPassword
        web.document.Forms("Login").elements("dob").Value = strUserDOI

    End Sub

    ''' <summary>
    ''' Opens the list of uploaded returns; unlike the form-entry handlers, this one and the mail
    ''' and acknowledgement handlers leave strForm unchanged.
    ''' </summary>
    Private Sub UploadFormToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadFormToolStripMenuItem1.Click
        frmUploadedReturnLIst.Show()
        frmUploadedReturnLIst.BringToFront()

    End Sub

    Private Sub SendMailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendMailToolStripMenuItem.Click
        frmMail.Show()
        frmMail.BringToFront()

    End Sub
    Private Sub Form3CEBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form3CEBToolStripMenuItem.Click
        ' Like the other form handlers, it records the form type before showing the window.
        strForm = "3CEB"
        frm3CEB.Show()
        frm3CEB.BringToFront()

    End Sub

    Private Sub AckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AckToolStripMenuItem.Click
        frmReturnDetails.Show()
        frmReturnDetails.BringToFront()
    End Sub
End Class
