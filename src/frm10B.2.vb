' Builds an audit-report entry form that opens maximized as an MDI child of frmMainForm. On load,
' a year (first command-line argument) and an assessee number (optional second argument) trigger
' three steps in order: all four tabs are cleared, the assessee's name, PAN and city are read from
' AssesseeInfo, and auditor names are bound from AuditorInfo. If a PrivaTor XML file saved under
' that PAN, year and assessee exists, ImportXML is then run on it. Afterwards, combo selections
' rewrite the report's label wording, and choosing an auditor fills that auditor's membership,
' address and firm-registration fields. The form shares strYear, strAssesseeNo, blnSave, DBPath
' and the cnTPAdmin and cnAssessee connections with the module level.
Partial Public Class frm10B
    Inherits System.Windows.Forms.Form

    Private Sub frm10B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono, making the form an MDI child runs Load again from inside that line.
        If Me.IsMdiChild Then Exit Sub
        Me.MdiParent = frmMainForm
        Me.WindowState = FormWindowState.Maximized
        ' Index 0 runs cboI_SelectedIndexChanged, which only acts on indexes 1 and 2, so lbl1 to
        ' lbl4 keep their designer text until one of those is picked.
        Me.cboI.SelectedIndex = 0
        ' Unlike cboI, any index other than -1 makes cbo2's handler write the item text into every
        ' Annexure label, so those labels are filled from the first item right away.
        Me.cbo2.SelectedIndex = 0
        ' ClearDetails must run before the two loads, or it would blank the name, PAN and place
        ' they have just filled in.
        If My.Application.CommandLineArgs.Count > 0 Then
            strYear = My.Application.CommandLineArgs(0)
            If My.Application.CommandLineArgs.Count > 1 Then strAssesseeNo = My.Application.CommandLineArgs(1)
            ClearDetails()
            LoadMasterData()
            LoadAuditorDetails()
        End If

        ' With no command-line arguments nothing above sets these values, so the import depends on
        ' whatever txtPAN, strYear and strAssesseeNo already hold; `And` evaluates all three
        ' tests, and each must be non-empty.
        If txtPAN.Text <> "" And strYear <> "" And strAssesseeNo <> "" Then
            ' The file name has no separator after "10B", giving DBPath &
            ' "PrivaTor\10B<PAN>-<year>-<assessee>.xml".
            If IO.File.Exists(DBPath & "PrivaTor\10B" & txtPAN.Text & "-" & strYear & "-" & strAssesseeNo & ".xml") = True Then
                ImportXML(DBPath & "PrivaTor\10B" & txtPAN.Text & "-" & strYear & "-" & strAssesseeNo & ".xml")
            End If
        End If
        ' Reset last, after clearing, loading and any import have all changed the controls.
        blnSave = False
        ' Copied after the import, so the heading shows the imported name if the file supplied
        ' one.
        Me.lblName.Text = txtName.Text

    End Sub

    Private Sub LoadAuditorDetails()
        Dim strSQL As String
        Dim rs As New DataSet
        Dim ad As New OleDb.OleDbDataAdapter


        ' Opened only when closed and not closed here, so the connection stays open for the lookup
        ' in CboCAName_SelectedIndexChanged.
        If cnTPAdmin.State = ConnectionState.Closed Then cnTPAdmin.Open()

        strSQL = "SELECT * from AuditorInfo"
        ad = New OleDb.OleDbDataAdapter(strSQL, cnTPAdmin)
        ad.Fill(rs, "AuditorInformation")

        CboCAName.Items.Clear()
        ' Count - 1 <> -1 means at least one row; with no auditors the combo is only cleared and
        ' stays unbound.
        If rs.Tables(0).Rows.Count - 1 <> -1 Then
            ' CboCAName_SelectedIndexChanged looks the text up by AuditorName, so a match is found
            ' only when the table's first column holds that name.
            CboCAName.DisplayMember = rs.Tables("AuditorInformation").Columns(0).ColumnName
            ' Binding selects the first row, which runs CboCAName_SelectedIndexChanged and fills
            ' that auditor's details.
            CboCAName.DataSource = rs.Tables("AuditorInformation")
        End If

    End Sub

    Private Sub LoadMasterData()
        Dim strSQL As String
        Dim rs As New DataSet
        Dim rs1 As New DataSet
        Dim rs2 As New DataSet
        Dim ad As New OleDb.OleDbDataAdapter

        If cnAssessee.State = ConnectionState.Closed Then cnAssessee.Open()

        strSQL = "SELECT Assessee_Name,PAN,Address1,Address2,Address3," & _
                 "Address4,City,District,State,PIN from AssesseeInfo where AssesseeNo = ?"

        ad = New OleDb.OleDbDataAdapter(strSQL, cnAssessee)
        ' OleDb binds "?" placeholders by position, so the name given here does not matter;
        ' strAssesseeNo is the single value.
        ad.SelectCommand.Parameters.AddWithValue("?", strAssesseeNo)
        ad.Fill(rs, "AssesseeInformation")

        ' Only the first matching row is used; with no match every field is left as ClearDetails
        ' set it.
        If rs.Tables(0).Rows.Count - 1 <> -1 Then
            ' IIf returns "" for a DBNull name; otherwise it returns the stored value.
            Me.txtName.Text = IIf(IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("Assessee_Name")) = True, "", rs.Tables("AssesseeInformation").Rows(0)("Assessee_Name"))

            Me.txtPAN.Text = IIf(IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("PAN")) = True, "", rs.Tables("AssesseeInformation").Rows(0)("PAN"))

            If IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("Address1")) <> True Then
            End If
            If IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("Address2")) <> True Then
            End If
            If IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("Address3")) <> True Then
            End If
            If IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("Address4")) <> True Then
            End If

            ' City is the only address column written to a control, and only when it is not null.
            If IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("City")) <> True Then Me.txtPlace.Text = rs.Tables("AssesseeInformation").Rows(0)("City")

            If IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("State")) <> True Then
            End If

            If IsDBNull(rs.Tables("AssesseeInformation").Rows(0)("PIN")) <> True Then
            End If
            ' Filled only when the assessee row exists; the format gives a two-digit day and month
            ' and a four-digit year, separated by slashes.
            Me.txtdate.Text = Format(Date.Now, "dd/MM/yyyy")

        End If

    End Sub

    ''' <summary>
    ''' Resets the text boxes, masked boxes, combos and grid cells on the four tabs, tab by tab.
    ''' </summary>
    Private Sub ClearDetails()
        For Each ctrl As Control In Me.TabPage1.Controls
            If TypeOf ctrl Is DataGridView Then
                Dim row As Integer
                Dim col As Integer
                ' Each cell, down to the last row, is set to "" rather than rows being removed, so
                ' every grid keeps its row count.
                For row = 0 To CType(ctrl, DataGridView).RowCount - 1
                    For col = 0 To CType(ctrl, DataGridView).ColumnCount - 1
                        CType(ctrl, DataGridView).Rows(row).Cells(col).Value = ""
                    Next
                Next
            End If
            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).Text = ""
            End If
            If TypeOf ctrl Is ComboBox Then
                ' An empty combo gets -1, since index 0 would be out of range for it.
                If CType(ctrl, ComboBox).Items.Count <> 0 Then
                    CType(ctrl, ComboBox).SelectedIndex = 0
                Else
                    CType(ctrl, ComboBox).SelectedIndex = -1
                End If
            End If
            If TypeOf ctrl Is MaskedTextBox Then
                CType(ctrl, MaskedTextBox).Text = ""
            End If
        Next
        For Each ctrl As Control In Me.TabPage2.Controls
            If TypeOf ctrl Is DataGridView Then
                Dim row As Integer
                Dim col As Integer
                For row = 0 To CType(ctrl, DataGridView).RowCount - 1
                    For col = 0 To CType(ctrl, DataGridView).ColumnCount - 1
                        CType(ctrl, DataGridView).Rows(row).Cells(col).Value = ""
                    Next
                Next
            End If
            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).Text = ""
            End If
            If TypeOf ctrl Is ComboBox Then
                CType(ctrl, ComboBox).SelectedIndex = 0
            End If
            If TypeOf ctrl Is MaskedTextBox Then
                CType(ctrl, MaskedTextBox).Text = ""
            End If
        Next
        For Each ctrl As Control In Me.TabPage3.Controls
            If TypeOf ctrl Is DataGridView Then
                Dim row As Integer
                Dim col As Integer
                For row = 0 To CType(ctrl, DataGridView).RowCount - 1
                    For col = 0 To CType(ctrl, DataGridView).ColumnCount - 1
                        CType(ctrl, DataGridView).Rows(row).Cells(col).Value = ""
                    Next
                Next
            End If
            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).Text = ""
            End If
            If TypeOf ctrl Is ComboBox Then
                CType(ctrl, ComboBox).SelectedIndex = 0
            End If
            If TypeOf ctrl Is MaskedTextBox Then
                CType(ctrl, MaskedTextBox).Text = ""
            End If
        Next
        ' Grid cells on this tab are not cleared; only text, combo and masked fields are reset.
        For Each ctrl As Control In Me.TabPage4.Controls

            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).Text = ""
            End If
            If TypeOf ctrl Is ComboBox Then
                CType(ctrl, ComboBox).SelectedIndex = 0
            End If
            If TypeOf ctrl Is MaskedTextBox Then
                CType(ctrl, MaskedTextBox).Text = ""
            End If
        Next
        ' The grids are not DataGridViews: the other tabs' grids are cleared by their combos going
        ' back to "Select", and Annexure III's, which has no combo, is cleared here.
        sprPart3_Sheet1.ClearRange(0, 0, sprPart3_Sheet1.NonEmptyRowCount, sprPart3_Sheet1.ColumnCount, True)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnGenerateXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnImportXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Index 1 gives singular wording (me, my) and index 2 plural wording (us, our); the selected
    ''' text is placed inside lbl1's sentence.
    ''' </summary>
    Private Sub cboI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboI.SelectedIndexChanged

        ' -1 occurs when the list is cleared or reset; the labels keep their last wording.
        If cboI.SelectedIndex = -1 Then
            Exit Sub
        ElseIf cboI.SelectedIndex = 1 Then
            lbl1.Text = "of account maintained by the said trust or institution " & cboI.Text & " have " & _
                "obtained all the information and explainations which to the best of my knowledge and " & _
                "belief were necessary for the"
            lbl2.Text = "purposes of the audit. In my opinion,proper books of account habe been kept by " & _
                "the office and the branches of the above named *                                            visited by me"
            lbl3.Text = "so far as appears from my examination of the books and proper return adequate for the " & _
                "purposes of audit have been received from branches not visited by me subject to the comments given below :"
            lbl4.Text = "In my opinion and to the best of my Information, an according to information given to me the " & _
                "said account given a true and fair view -"
            Exit Sub
        ElseIf cboI.SelectedIndex = 2 Then
            lbl1.Text = "of account maintained by the said trust or institution " & cboI.Text & " have obtained " & _
                "all the information and explainations which to the best of our knowledge and belief were necessary " & _
                "for the"
            lbl2.Text = "purposes of the audit. In our opinion,proper books of account habe been kept by the office " & _
                "and the branches of the above named *                                            visited by us"
            lbl3.Text = "so far as appears from our examination of the books and proper return adequate for the purposes of " & _
                "audit have been received from branches not visited by us subject to the comments given below :"
            lbl4.Text = "In our opinion and to the best of our Information, an according to information given to us the " & _
                "said account given a true and fair view -"
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Every Annexure question label is rebuilt around the selected item text, so one choice
    ''' updates all of them at once.
    ''' </summary>
    Private Sub cbo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo2.SelectedIndexChanged
        If cbo2.SelectedIndex = -1 Then
            Exit Sub
        Else
            lbl5.Text = "(i) in the case of the balance sheet of the state of affairs of the above named " & _
                        cbo2.Text & " as at *"
            lblAnnex1.Text = "2.  Whether the " & cbo2.Text & " has excercised the option under clause " & _
                             "(2) of the explanation to section 11(1) *"
            lblPart21.Text = "1.  Whether any part of the income or property of the " & cbo2.Text & " was " & _
                             "lent, or continues to be lent, in the  previous year to nay person referred to" & _
                             " in section 13(3) (hereinafter referred to in this Annexure as such person)? *"
            lblPart22.Text = "2.  Whether any part of the income or property of the " & cbo2.Text & " was made" & _
                             ", or continues to be made, available for the use of any such person during PY ? *"
            lblPart24.Text = "4.  Whether the services of the " & cbo2.Text & " were made available to any person " & _
                             "during the previous year? *"
            lblPart25.Text = "5.  Whether any share, security or other property was purchased by or on behalf of " & _
                             "the " & cbo2.Text & " during the previous year from any such person? *"
            lblPart26.Text = "6.  Whether any share, security or other property was sold by or on behalf of the " & cbo2.Text & " during " & _
                             " the previous year to any such person? *"
            lblPart27.Text = "7.  Whether any income or property of the " & cbo2.Text & " during the previous year to" & _
                             " any such person? *"
            lblPart28.Text = "8.  Whether the income or property of the " & cbo2.Text & " was used or applied during " & _
                             "the previous year for the benefit of any such person in any other manner? *"

        End If

    End Sub

    ''' <summary>
    ''' Runs whenever the selection moves, including the automatic selection made when
    ''' LoadAuditorDetails binds the list.
    ''' </summary>
    Private Sub CboCAName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCAName.SelectedIndexChanged

        ' Copied before the -1 check, so txtPart3CAName follows the combo text even when nothing
        ' is selected.
        Me.txtPart3CAName.Text = CboCAName.Text

        If CboCAName.SelectedIndex = -1 Then
            Exit Sub
        End If

        Dim strSQL As String
        Dim rs As New DataSet

        Dim ad As OleDb.OleDbDataAdapter

        rs = New DataSet
        If cnTPAdmin.State = ConnectionState.Closed Then cnTPAdmin.Open()

        rs.Clear()

        ' The lookup is by name with one positional parameter; if names repeat, only the first
        ' returned row fills the fields.
        strSQL = "SELECT * from AuditorInfo Where AuditorName = ?"
        ad = New OleDb.OleDbDataAdapter(strSQL, cnTPAdmin)
        ad.SelectCommand.Parameters.AddWithValue("?", CboCAName.Text)
        ad.Fill(rs, "AuditorInformation")

        If rs.Tables("AuditorInformation").Rows.Count <> 0 Then
            ' ToString turns a DBNull column into "", so null columns blank their text boxes.
            Me.txtmembership.Text = rs.Tables("AuditorInformation").Rows(0).Item("MembershipNo").ToString
            Me.txtCAaddr.Text = rs.Tables("AuditorInformation").Rows(0).Item("CAaddress").ToString
            Me.txtFirmRegNo.Text = rs.Tables("AuditorInformation").Rows(0).Item("FirmRegNo").ToString
        Else
            ' Only membership and address are cleared when no row matches; txtFirmRegNo keeps its
            ' previous value.
            Me.txtmembership.Text = ""
            Me.txtCAaddr.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Application.Exit closes every open form, including the MDI parent, rather than just this
    ''' one.
    ''' </summary>
    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Application.Exit()
    End Sub
End Class
