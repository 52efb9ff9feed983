' Fills a multi-tab report form for one client and year, then keeps its copied fields in step. On
' load the form joins the main MDI window and reads the year and client number from the command
' line. It then clears the tab pages and fills client details from AssesseeInfo and the auditor
' list from AuditorInfo. If a saved XML report exists for that PAN, year and client, it imports
' it. The TextChanged and SelectedIndexChanged handlers copy first-entry fields into their twins
' on the other parts, so every load or edit spreads by cascade. ClearDetails must run before the
' two loaders, or it would wipe the values they set.
Imports System.Data.OleDb
Imports System.Xml
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    Private Sub frm3CEB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono, making the form an MDI child runs Load again from inside that line.
        If Me.IsMdiChild Then Exit Sub
        Me.MdiParent = frmMainForm
        Me.WindowState = FormWindowState.Maximized
        cbo1.SelectedIndex = 0
        ' At least two arguments are needed: the first is the year and the second the client
        ' number; with fewer, strYear and strAssesseeNo keep their earlier values and nothing is
        ' cleared or loaded.
        If My.Application.CommandLineArgs.Count > 1 Then
            strYear = My.Application.CommandLineArgs.Item(0)
            strAssesseeNo = My.Application.CommandLineArgs.Item(1)
            ClearDetails()
            LoadMasterData()
            LoadAuditorDetails()
        End If
        If txtPAN.Text = "" Then
            strPAN = ""
        Else
            strPAN = txtPAN.Text
        End If
        cboPY.Text = strYear
        ' A saved report is looked up only when PAN, year and client number are all known, since
        ' all three form its file name, e.g. "3CEB" & PAN & "-" & year & "-" & client number &
        ' ".xml" under PrivaTor.
        If txtPAN.Text <> "" And strYear <> "" And strAssesseeNo <> "" Then
            If System.IO.File.Exists(DBPath & "PrivaTor\3CEB" & txtPAN.Text & "-" & strYear & "-" & strAssesseeNo & ".xml") Then
                ImportXML(DBPath & "PrivaTor\3CEB" & txtPAN.Text & "-" & strYear & "-" & strAssesseeNo & ".xml")
                ' The label is shown only when a saved report was actually imported.
                lblSaves.Visible = True
            End If
        End If
        ' The heading joins the client name and year, for example "Acme Traders AY-" followed by
        ' strYear.
        lblName.Text = txtName.Text & " AY-" & strYear
        ' This is set only after every loading step above has run, including the XML import.
        blnSave = False
    End Sub
    ''' <summary>
    ''' Binds the auditor combo to every row of AuditorInfo; CboCAName_SelectedIndexChanged then
    ''' fills membership and address for whichever name is selected.
    ''' </summary>
    Private Sub LoadAuditorDetails()
        'Load Auditor
        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter
        ' The connection is opened only if closed and is left open here for later queries on it.
        If cnTPAdmin.State = ConnectionState.Closed Then cnTPAdmin.Open()
        Dim str As String 'SQL query string
        str = "SELECT * from AuditorInfo"
        da = New OleDb.OleDbDataAdapter(str, cnTPAdmin)
        da.Fill(ds, "AuditorInformation")
        CboCAName.Items.Clear()
        ' This test is true when the table has at least one row; with no auditors the combo stays
        ' empty and unbound.
        If (ds.Tables(0).Rows.Count - 1) <> -1 Then
            ' The first column's name is used as the display member, and that displayed text is
            ' what CboCAName_SelectedIndexChanged matches against AuditorName.
            CboCAName.DisplayMember = ds.Tables("AuditorInformation").Columns(0).ColumnName
            CboCAName.DataSource = ds.Tables("AuditorInformation")
        End If
    End Sub

    ''' <summary>
    ''' Reads the single client row for strAssesseeNo and fills the name, PAN, address, place and
    ''' date fields; if no row matches, these fields keep what ClearDetails left.
    ''' </summary>
    Private Sub LoadMasterData()
        Dim ds, dtSubSector, ds2 As New DataSet
        Dim da As New OleDb.OleDbDataAdapter
        If cnAssessee.State = ConnectionState.Closed Then cnAssessee.Open()
        Dim str As String 'SQL query string
        str = "SELECT Assessee_Name,PAN,Address1,Address2,Address3,Address4,City,District,State,PIN from AssesseeInfo where AssesseeNo = ?"
        da = New OleDb.OleDbDataAdapter(str, cnAssessee)
        ' OleDb binds parameters by position, so this value fills the one placeholder in the query
        ' whatever name it is given.
        da.SelectCommand.Parameters.AddWithValue("?", strAssesseeNo)
        da.Fill(ds, "AssesseeInformation")
        Dim mainAddress As String
        If (ds.Tables(0).Rows.Count - 1) <> -1 Then
            'Load Details
            txtName.Text = IIf(IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("Assessee_Name")), "", ds.Tables("AssesseeInformation").Rows(0)("Assessee_Name"))
            txtPAN.Text = IIf(IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("PAN")), "", ds.Tables("AssesseeInformation").Rows(0)("PAN"))
            'Populat Main address
            If Not IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("Address1")) Then mainAddress = ds.Tables("AssesseeInformation").Rows(0)("Address1")
            If Not IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("Address2")) Then mainAddress = mainAddress + " " + ds.Tables("AssesseeInformation").Rows(0)("Address2")
            If Not IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("Address3")) Then mainAddress = mainAddress + " " + ds.Tables("AssesseeInformation").Rows(0)("Address3")
            If Not IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("Address4")) Then mainAddress = mainAddress + " " + ds.Tables("AssesseeInformation").Rows(0)("Address4")
            If Not IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("City")) Then
                mainAddress = mainAddress + " " + ds.Tables("AssesseeInformation").Rows(0)("City")
                ' Setting the place here also fills txtPart3Palce through txtPlace_TextChanged.
                txtPlace.Text = ds.Tables("AssesseeInformation").Rows(0)("City")
            End If
            If Not IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("State")) Then mainAddress = mainAddress + " " + ds.Tables("AssesseeInformation").Rows(0)("State")
            If Not IsDBNull(ds.Tables("AssesseeInformation").Rows(0)("PIN")) Then mainAddress = mainAddress + "-" + ds.Tables("AssesseeInformation").Rows(0)("PIN")
            txtAddress.Text = mainAddress
            ' The date is set to today as dd/MM/yyyy, and only when a client row was found.
            txtdate.Text = Format(Date.Now, "dd/MM/yyyy")
        End If
    End Sub
    ''' <summary>
    ''' Resets the direct child controls of five tab pages: spread sheets have their whole
    ''' active-sheet range cleared, text boxes are emptied and combos go to their first item;
    ''' controls nested inside panels or group boxes on a page are not reached.
    ''' </summary>
    Private Sub ClearDetails()
        Dim c As Control
        For Each c In TabPage1.Controls
            If TypeOf c Is FarPoint.Win.Spread.FpSpread Then
                CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ClearRange(0, 0, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.RowCount, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ColumnCount, True)
            End If
            If TypeOf c Is TextBox Then
                CType(c, TextBox).Text = ""
            End If
            If TypeOf c Is ComboBox Then
                ' An empty combo gets -1, since index 0 would be out of range.
                If CType(c, ComboBox).Items.Count <> 0 Then
                    CType(c, ComboBox).SelectedIndex = 0
                Else
                    CType(c, ComboBox).SelectedIndex = -1
                End If
            End If
            ' MaskedTextBox does not derive from TextBox, so it needs its own test.
            If TypeOf c Is MaskedTextBox Then
                CType(c, MaskedTextBox).Text = ""
            End If
        Next
        For Each c In TabPage2.Controls
            If TypeOf c Is FarPoint.Win.Spread.FpSpread Then
                CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ClearRange(0, 0, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.RowCount, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ColumnCount, True)
            End If
            If TypeOf c Is TextBox Then
                CType(c, TextBox).Text = ""
            End If
            If TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = 0
            End If
            If TypeOf c Is MaskedTextBox Then
                CType(c, MaskedTextBox).Text = ""
            End If
        Next
        For Each c In TabPage3.Controls
            If TypeOf c Is FarPoint.Win.Spread.FpSpread Then
                CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ClearRange(0, 0, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.RowCount, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ColumnCount, True)
            End If
            If TypeOf c Is TextBox Then
                CType(c, TextBox).Text = ""
            End If
            If TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = 0
            End If
            If TypeOf c Is MaskedTextBox Then
                CType(c, MaskedTextBox).Text = ""
            End If
        Next
        For Each c In TabPage4.Controls
            If TypeOf c Is FarPoint.Win.Spread.FpSpread Then
                CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ClearRange(0, 0, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.RowCount, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ColumnCount, True)
            End If
            If TypeOf c Is TextBox Then
                CType(c, TextBox).Text = ""
            End If
            If TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = 0
            End If
            If TypeOf c Is MaskedTextBox Then
                CType(c, MaskedTextBox).Text = ""
            End If
        Next
        For Each c In TabPage6.Controls
            If TypeOf c Is FarPoint.Win.Spread.FpSpread Then
                CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ClearRange(0, 0, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.RowCount, CType(c, FarPoint.Win.Spread.FpSpread).ActiveSheet.ColumnCount, True)
            End If
            If TypeOf c Is TextBox Then
                CType(c, TextBox).Text = ""
            End If
            If TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = 0
            End If
            If TypeOf c Is MaskedTextBox Then
                CType(c, MaskedTextBox).Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' The name is copied to Part 3 even when nothing is selected. The details come from the first
    ''' AuditorInfo row with that exact name, and they are blanked when no row matches. The
    ''' membership and address then reach their Part 3 twins through the TextChanged handlers below.
    ''' </summary>
    Private Sub CboCAName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCAName.SelectedIndexChanged
        txtPart3CAName.Text = CboCAName.Text
        If CboCAName.SelectedIndex = -1 Then Exit Sub
        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim str As String
        If cnTPAdmin.State = ConnectionState.Closed Then cnTPAdmin.Open()
        ds.Clear()
        str = "SELECT * from AuditorInfo Where AuditorName = ?"
        da = New OleDbDataAdapter(str, cnTPAdmin)
        da.SelectCommand.Parameters.AddWithValue("?", CboCAName.Text)
        da.Fill(ds, "AuditorInformation")
        If ds.Tables("AuditorInformation").Rows.Count <> 0 Then
            txtmembership.Text = ds.Tables("AuditorInformation").Rows(0)("MembershipNo").ToString
            txtCAaddr.Text = ds.Tables("AuditorInformation").Rows(0)("CAaddress").ToString
        Else
            txtmembership.Text = ""
            txtCAaddr.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' This handler and the ones after it copy one way only: each source field pushes its text to a
    ''' twin on another part on every change, whether typed or loaded. Edits made in the twin do not
    ''' flow back.
    ''' </summary>
    Private Sub txtPlace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlace.TextChanged
        txtPart3Palce.Text = txtPlace.Text
    End Sub

    Private Sub txtCAaddr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCAaddr.TextChanged
        txtPart3CAAddress.Text = txtCAaddr.Text
    End Sub

    Private Sub txtmembership_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmembership.TextChanged
        txtPart3MembershipNo.Text = txtmembership.Text
    End Sub

    Private Sub txtdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdate.TextChanged
        txtPart3Date.Text = txtdate.Text
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        txtPartAName.Text = txtName.Text
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        txtPartAAddress.Text = txtAddress.Text
    End Sub

    Private Sub txtPAN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPAN.TextChanged
        txtPartAPAN.Text = txtPAN.Text
    End Sub

    ''' <summary>
    ''' The status is mirrored by index, so both combos must list their statuses in the same order;
    ''' an index of -1 clears the other combo too.
    ''' </summary>
    Private Sub cbo3CDPartAStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo3CDPartAStatus.SelectedIndexChanged
        cboPartAStatus.SelectedIndex = cbo3CDPartAStatus.SelectedIndex
    End Sub

    ''' <summary>
    ''' When a combo cell in the business grid closes, the active row and column of that sheet are
    ''' passed on, identifying the cell just edited.
    ''' </summary>
    Private Sub sprPartABusiness_ComboCloseUp(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprPartABusiness.ComboCloseUp
        PopulateSubSector(sprPartABusiness_Sheet1.ActiveRowIndex, sprPartABusiness_Sheet1.ActiveColumnIndex)
    End Sub

End Class
