' Gathers the data for a Form 10BB audit report and writes it as an XML file. Load fills the
' assessee's name and PAN through cnAssessee and the auditor list through cnTPAdmin. Picking an
' auditor or an I/We choice fills other boxes. btnGenerateXML_Click hands off to GenerateXMLFile,
' which writes the whole tree in one pass with an XmlTextWriter. The output name and what follows
' depend on the shared flag blnSave: when it is False the user picks the file, then ValidateFile
' either lists the errors or starts the validator program. PrivaTor.strYear chooses the schema
' version written and the .xsd file handed to the validator.
Imports ADODB
Partial Public Class frm10BB
    Inherits System.Windows.Forms.Form

#Region "Form Events"

    ''' <summary>
    ''' Opens as a maximised child of the main window with the name and PAN of assessee
    ''' strAssesseeNo, whose PAN Save compares with the PAN on the form, and the auditors of
    ''' AuditorInfo in the Name picker, as frm10B does.
    ''' </summary>
    Private Sub frm10BB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One DataSet holds both queries' tables, so the assessee table, filled first, is
        ' Tables(0) and the auditor table must be reached by name.
        Dim rs As New DataSet
        Dim ad As OleDb.OleDbDataAdapter

        ' Under Mono, making the form an MDI child runs Load again from inside that line.
        If Me.IsMdiChild Then Exit Sub
        Me.MdiParent = frmMainForm
        Me.WindowState = FormWindowState.Maximized

        ' Each shared connection is opened only when closed, and this form leaves it open
        ' afterwards.
        If cnAssessee.State = ConnectionState.Closed Then cnAssessee.Open()
        ad = New OleDb.OleDbDataAdapter("SELECT Assessee_Name,PAN from AssesseeInfo where AssesseeNo = ?", cnAssessee)
        ' OleDb binds "?" markers by position, not by name, so the order of AddWithValue calls
        ' must follow the order of the markers.
        ad.SelectCommand.Parameters.AddWithValue("?", strAssesseeNo)
        ad.Fill(rs, "AssesseeInformation")
        ' With no matching assessee row, both boxes stay blank and strPAN keeps whatever value it
        ' already held.
        If rs.Tables(0).Rows.Count <> 0 Then
            strPAN = rs.Tables(0).Rows(0)("PAN").ToString
            Me.txtName.Text = rs.Tables(0).Rows(0)("Assessee_Name").ToString
            Me.txtPAN.Text = strPAN
        End If
        ' Copied after the query, so the label is blank when no assessee row was found.
        Me.lblName.Text = txtName.Text

        If cnTPAdmin.State = ConnectionState.Closed Then cnTPAdmin.Open()
        ad = New OleDb.OleDbDataAdapter("SELECT * from AuditorInfo", cnTPAdmin)
        ad.Fill(rs, "AuditorInformation")
        ' Binding a non-empty table selects its first row, which fills the auditor's details.
        If rs.Tables("AuditorInformation").Rows.Count <> 0 Then
            ' The picker shows AuditorInfo's first column, whatever it is called.
            ' CboCAName_SelectedIndexChanged looks up AuditorName by the shown text, so that
            ' column's values must match AuditorName.
            CboCAName.DisplayMember = rs.Tables("AuditorInformation").Columns(0).ColumnName
            CboCAName.DataSource = rs.Tables("AuditorInformation")
        End If
    End Sub

    ''' <summary>
    ''' Fills membership number, address and firm registration number from the first AuditorInfo row
    ''' whose AuditorName equals the shown text. When no row matches, the three boxes keep their
    ''' previous values.
    ''' </summary>
    Private Sub CboCAName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCAName.SelectedIndexChanged
        Dim rs As New DataSet
        Dim ad As OleDb.OleDbDataAdapter

        ' An index of -1 means nothing is selected, so there is no name to look up.
        If CboCAName.SelectedIndex = -1 Then Exit Sub
        If cnTPAdmin.State = ConnectionState.Closed Then cnTPAdmin.Open()
        ad = New OleDb.OleDbDataAdapter("SELECT * from AuditorInfo Where AuditorName = ?", cnTPAdmin)
        ad.SelectCommand.Parameters.AddWithValue("?", CboCAName.Text)
        ad.Fill(rs, "AuditorInformation")
        If rs.Tables("AuditorInformation").Rows.Count <> 0 Then
            Me.txtmembership.Text = rs.Tables("AuditorInformation").Rows(0).Item("MembershipNo").ToString
            Me.txtCAaddr.Text = rs.Tables("AuditorInformation").Rows(0).Item("CAaddress").ToString
            Me.txtFirmRegNo.Text = rs.Tables("AuditorInformation").Rows(0).Item("FirmRegNo").ToString
        End If
    End Sub

    ''' <summary>
    ''' Fills the read-only wording of points (ii) and (iii) from the I/We choice; "Select" blanks it.
    ''' </summary>
    Private Sub cbo11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo11.SelectedIndexChanged
        ' The choice is tested by its text, but the export writes cbo11.SelectedIndex as IWe1 in
        ' Points 1 to 3. Reordering the list's items therefore changes the exported code without
        ' touching this wording.
        If cbo11.Text = "I" Then
            txt21.Text = "I"
            txt3a1.Text = "I"
            txt3a2.Text = "my"
            txt3b1.Text = "my"
            txt3b2.Text = "my"
            txt3c1.Text = "my"
            txt3c2.Text = "my"
        ElseIf cbo11.Text = "We" Then
            txt21.Text = "We"
            txt3a1.Text = "We"
            txt3a2.Text = "our"
            txt3b1.Text = "our"
            txt3b2.Text = "our"
            txt3c1.Text = "our"
            txt3c2.Text = "our"
        Else
            txt21.Text = ""
            txt3a1.Text = ""
            txt3a2.Text = ""
            txt3b1.Text = ""
            txt3b2.Text = ""
            txt3c1.Text = ""
            txt3c2.Text = ""
        End If
    End Sub

#Region "Validations"
    ''' <summary>
    ''' Checks the required inputs in a fixed order and writes one message per failed check into
    ''' sprError's column 0, in rows 0, 1, 2 and on. Returns True when at least one check failed and
    ''' False when all passed.
    ''' </summary>
    Private Function ValidateFile() As Boolean
        ' cnt is the sheet row for the next message, so messages stay contiguous and in check
        ' order.
        Dim cnt As Int16 = 0
        Dim blnErrorFound As Boolean
        ' Clears the whole sheet first, so messages from an earlier run never mix with this run's
        ' list.
        sprError_Sheet1.ClearRange(0, 0, sprError_Sheet1.Rows.Count - 1, sprError_Sheet1.ColumnCount - 1, True)
        ' Both -1 (nothing chosen) and 0 (the list's first item) count as no choice. Most combo
        ' checks below use the same pair.
        If cbo11.SelectedIndex = -1 Or cbo11.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select an option from the drop down menu."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' The date must read as the export reads it, so a blank or partly typed date is listed
        ' here rather than left out of the file.
        If Not Date.TryParseExact(txt12.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, Nothing) Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select the date as on which the B/S and P&L A/c has been prepared."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtName.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the Name of the Assessee."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtPAN.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the PAN of the Assessee."
            ' Only the PAN message also puts "1" into column 1 of its row.
            sprError_Sheet1.Cells(cnt, 1).Text = "1"
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtHeadOfficeLocation.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter place where Head office is situated."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtPlace.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the place of signing of the report."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If Not Date.TryParseExact(txtdate.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, Nothing) Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter a valid date of signing of the report."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If CboCAName.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the name of the CA/ signing partner of the firm."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtmembership.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the Membership No."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtCAaddr.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the address of the CA."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        'Annexure A
        If txtAnnexAAdd1.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Flat/Door/Block No. is mandatory."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtAnnexAAdd4.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Area/Locality is mandatory."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtAnnexAAdd5.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Town/City/District is mandatory."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' Index 0 and -1 each fail the state check, so one of the two messages at most is added.
        If cboState.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "State is mandatory."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboState.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "State is mandatory."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If txtAnnexAAdd6.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Pin Code is mandatory."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboAY.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select the assessment year in Annexure Part A."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' Sub-clause choices at index 0 or -1 fail, for the same reason as the I/We choice.
        If cboPoint5.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select a sub-clause from the options provided in Annexure Part A."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint5.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select a sub-clause from the options provided in Annexure Part A."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' At least one non-empty row is required in the notification grid. The export writes only
        ' rows whose date column has text.
        If sprPoint6_Sheet1.NonEmptyRowCount = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter details of notifications."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        'Annex Part B
        If txtPoint7.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the details in pount 7 of Annexure Part B."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' Firm registration number is optional, but if entered it must be exactly 7 characters.
        ' For example, "" passes, "1234567" passes and "123456" fails. A failure also moves focus
        ' to the box.
        If Len(txtFirmRegNo.Text) <> 0 And Len(txtFirmRegNo.Text) <> 7 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter 7 character/digit firm registration No or leave blank."
            blnErrorFound = True
            txtFirmRegNo.Focus()
            cnt = cnt + 1
        End If

        If cboPoint12a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 12(a) of Annexure Part B."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint12a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 12(a) of Annexure Part B."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' This check takes index 1 as Yes, while the export tests the text "Yes". The two agree
        ' only while "Yes" is item 1 of the list, and the same holds for points 13 to 19.
        If cboPoint12a.SelectedIndex = 1 And txtPoint12b.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the relevant details in point 12(b) of Annexure Part B as you have chosen Yes in Point 12(a)."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint13a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 13(a) of Annexure Part B."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint13a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 13(a) of Annexure Part B."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint13a.SelectedIndex = 1 And txtPoint13b.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the relevant details in point 13(b) of Annexure Part B as you have chosen Yes in Point 13(a)."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint14a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 14(a) of Annexure Part B."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint14a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 14(a) of Annexure Part B."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint14a.SelectedIndex = 1 And txtPoint14b.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the relevant details in point 14(b) of Annexure Part B as you have chosen Yes in Point 14(a)."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        'Annexure Part C
        If cboPoint15a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 15(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint15a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 15(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' Chosen Yes in 15(a) requires at least one non-empty row in the 15(b) grid.
        If cboPoint15a.SelectedIndex = 1 And sprPoint15b_Sheet1.NonEmptyRowCount = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the relevant details in point 15(b) of Annexure Part C as you have chosen Yes in Point 15(a)."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint16a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 16(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint16a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 16(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' Both 16(a) and 16(b) need a real choice of their own; neither is skipped based on the
        ' other.
        If cboPoint16b.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 16(b) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint16b.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 16(b) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' The 16(c) amount is required only while its box is enabled.
        If txtPoint16c.Enabled = True And txtPoint16c.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the details in point 16(c) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint17a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 17(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint17a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 17(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint17a.SelectedIndex = 1 And txtPoint17b.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the relevant details in point 17(b) of Annexure Part C as you have chosen Yes in Point 17(a)."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint18a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 18(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint18a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 18(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint18a.SelectedIndex = 1 And txtPoint18b.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the relevant details in point 18(b) of Annexure Part C as you have chosen Yes in Point 18(a)."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint19a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 19(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint19a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please select one of the options in point 19(a) of Annexure Part C."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        If cboPoint19a.SelectedIndex = 1 And txtPoint19b.Text = "" Then
            sprError_Sheet1.Cells(cnt, 0).Text = "Please enter the relevant details in point 19(b) of Annexure Part C as you have chosen Yes in Point 19(a)."
            blnErrorFound = True
            cnt = cnt + 1
        End If

        ' A True result makes the export show the error tab instead of starting the validator.
        Return blnErrorFound

    End Function

#End Region

#End Region

#Region "Generate XML"
    ''' <summary>
    ''' The button does nothing itself; all export work and the follow-up checks live in
    ''' GenerateXMLFile.
    ''' </summary>
    Private Sub btnGenerateXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateXML.Click
        GenerateXMLFile()
    End Sub

    ''' <summary>
    ''' Writes FORM10BB with CreationInfo, Form_Details, Declaration (Points 1 to 3) and Annexture
    ''' (partA, partB, partC). Each element is a single WriteElementString, in schema order, taken
    ''' straight from the form's controls. Checks run only after the file is closed, so the file is
    ''' written even when inputs are incomplete.
    ''' </summary>
    Private Sub GenerateXMLFile()

        ' Any statement that throws is skipped and writing carries on. For example, a blank or
        ' unparsable date box fails to parse, and that element is simply left out. The checks run
        ' after it list a B/S or signing date that does not read, and the validator is not started.
        On Error Resume Next
        ' The dialog is built on both paths but is shown only when blnSave is False.
        Dim objSaveFileDialog As New SaveFileDialog

        Dim xmlFile As System.Xml.XmlTextWriter
        If blnSave = True Then
            ' When blnSave is True, no dialog is shown and the name is built from PAN, year and
            ' assessee number. For example, PAN "P", year "2014" and number "7" give DBPath &
            ' "PrivaTor\10BBP-2014-7.xml", and an existing file of that name is overwritten.
            xmlFile = New System.Xml.XmlTextWriter(PrivaTor.DBPath & "PrivaTor\10BB" & txtPAN.Text & "-" & PrivaTor.strYear & "-" & PrivaTor.strAssesseeNo & ".xml", System.Text.Encoding.UTF8)
        Else
            objSaveFileDialog.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
            objSaveFileDialog.FilterIndex = 0
            ' The dialog's suggested name joins PAN, year and form code with hyphens, and the
            ' chosen filter adds the .xml extension.
            objSaveFileDialog.FileName = txtPAN.Text & "-" & PrivaTor.strYear & "-" & PrivaTor.strForm
            ' Cancel leaves without writing anything.
            If objSaveFileDialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            xmlFile = New System.Xml.XmlTextWriter(objSaveFileDialog.FileName, System.Text.Encoding.UTF8)
        End If
        ' A writer that cannot be made (a missing folder, a locked file) ends the export here.
        If Err.Number <> 0 Then
            MsgBox("XML File could not be generated: " & Err.Description)
            Exit Sub
        End If
        ' Indented output only affects layout; element content is the same either way.
        xmlFile.Formatting = System.Xml.Formatting.Indented


        'Start writing the XML file
        xmlFile.WriteStartDocument()
        xmlFile.WriteStartElement("FORM10BB")
        ' Sets the default namespace by writing xmlns as an ordinary attribute on the root
        ' element.
        xmlFile.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/Form10BB")

        'Creation Info
        xmlFile.WriteStartElement("CreationInfo")
        xmlFile.WriteElementString("SWVersionNo", "1.0")
        xmlFile.WriteElementString("SWCreatedBy", "GalreRen")
        xmlFile.WriteElementString("XMLCreatedBy", "GalreRen")
        ' The creation date is the machine's current date, in yyyy-MM-dd form.
        xmlFile.WriteElementString("XMLCreationDate", Format(Date.Now, "yyyy-MM-dd"))
        xmlFile.WriteElementString("IntermediaryCity", "Delhi")
        xmlFile.WriteEndElement()

        'Form Details
        xmlFile.WriteStartElement("Form_Details")
        xmlFile.WriteElementString("FormName", "FORM10BB")
        xmlFile.WriteElementString("Description", "10BB")
        xmlFile.WriteElementString("AssessmentYear", cboAY.Text)
        ' Only a year of exactly "2014" writes Ver1.0; any other year, including an empty one,
        ' writes Ver1.2.
        If PrivaTor.strYear = "2014" Then
            xmlFile.WriteElementString("SchemaVer", "Ver1.0")
            xmlFile.WriteElementString("FormVer", "Ver1.0")
        Else
            xmlFile.WriteElementString("SchemaVer", "Ver1.2")
            xmlFile.WriteElementString("FormVer", "Ver1.2")
        End If

        xmlFile.WriteEndElement()

        xmlFile.WriteStartElement("Declaration")
        xmlFile.WriteStartElement("Point1")
        ' The I/We index is written as a number converted to text, so an unchosen list gives "-1"
        ' or "0" here.
        xmlFile.WriteElementString("IWe1", cbo11.SelectedIndex)
        ' The date is read as dd/MM/yyyy, the date boxes' mask, with the culture's separator. For
        ' example, "31/03/2014" becomes "2014-03-31".
        xmlFile.WriteElementString("AcctPrepr", Format(Date.ParseExact(txt12.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        xmlFile.WriteElementString("TrustName", txtName.Text)
        xmlFile.WriteElementString("TrustPAN", txtPAN.Text)
        xmlFile.WriteEndElement()

        xmlFile.WriteStartElement("Point2")
        xmlFile.WriteElementString("IWe1", cbo11.SelectedIndex)
        xmlFile.WriteElementString("HeadOfficeLocation", txtHeadOfficeLocation.Text)
        ' Branch locations are optional and their element is omitted when the box is blank.
        If txtNoOfBranches.Text <> "" Then
            xmlFile.WriteElementString("BranchLocation", txtNoOfBranches.Text)
        End If
        xmlFile.WriteEndElement()


        xmlFile.WriteStartElement("Point3")
        xmlFile.WriteElementString("IWe1", cbo11.SelectedIndex)
        ' This accounts date comes from txt3c1Date, not from txt12, and it is read with the same
        ' dd/MM/yyyy pattern.
        xmlFile.WriteElementString("AcctPrep", Format(Date.ParseExact(txt3c1Date.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        xmlFile.WriteElementString("placeofSign", txtPlace.Text)
        xmlFile.WriteElementString("dateofSign", Format(Date.ParseExact(txtdate.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        xmlFile.WriteElementString("MemberShpNo", txtmembership.Text)
        xmlFile.WriteElementString("CAAddress", txtCAaddr.Text)
        ' Comments and firm registration number are left out entirely when blank, rather than
        ' written as empty elements.
        If txtComments.Text <> "" Then xmlFile.WriteElementString("Comments", txtComments.Text)
        xmlFile.WriteElementString("Name", CboCAName.Text)
        If txtFirmRegNo.Text <> "" Then xmlFile.WriteElementString("FirmRegNum", txtFirmRegNo.Text)
        xmlFile.WriteEndElement()

        xmlFile.WriteEndElement()

        'Annexture
        xmlFile.WriteStartElement("Annexture")
        xmlFile.WriteStartElement("partA")

        'Address
        xmlFile.WriteStartElement("Address")
        xmlFile.WriteElementString("FlatDoorBuildng", txtAnnexAAdd1.Text)
        xmlFile.WriteElementString("Premises", txtAnnexAAdd2.Text)
        xmlFile.WriteElementString("Street", txtAnnexAAdd3.Text)
        xmlFile.WriteElementString("Area", txtAnnexAAdd4.Text)
        xmlFile.WriteElementString("Town", txtAnnexAAdd5.Text)
        ' State code comes from the list position, not its text. Index 36 writes "99", indices
        ' under 10 get a leading zero (index 5 gives "05"), and indices 10 to 35 are written as
        ' they are (index 12 gives "12").
        If cboState.SelectedIndex = 36 Then
            xmlFile.WriteElementString("State", "99")
        Else
            If cboState.SelectedIndex < 10 Then
                xmlFile.WriteElementString("State", "0" & cboState.SelectedIndex)
            Else
                xmlFile.WriteElementString("State", cboState.SelectedIndex)
            End If

        End If
        xmlFile.WriteElementString("Pincode", txtAnnexAAdd6.Text)

        xmlFile.WriteEndElement()

        xmlFile.WriteElementString("AssYear", cboAY.Text)
        ' The sub-clause is exported as the list position of cboPoint5, not its text.
        xmlFile.WriteElementString("SubClause", cboPoint5.SelectedIndex)
        ' Walks rows 0 to NonEmptyRowCount-1 and writes one Notification per row whose date cell
        ' (column 1) has text; rows without a date are dropped.
        If sprPoint6_Sheet1.NonEmptyRowCount <> 0 Then
            For i As Integer = 0 To sprPoint6_Sheet1.NonEmptyRowCount - 1
                If sprPoint6_Sheet1.Cells(i, 1).Text <> "" Then
                    xmlFile.WriteStartElement("Notification")
                    ' A blank or "0" approval number is written as an empty element rather than
                    ' being left out.
                    If sprPoint6_Sheet1.Cells(i, 0).Value = Nothing Or sprPoint6_Sheet1.Cells(i, 0).Text = "0" Then
                        xmlFile.WriteElementString("NoOfApprval", "")
                    Else
                        xmlFile.WriteElementString("NoOfApprval", sprPoint6_Sheet1.Cells(i, 0).Text)
                    End If
                    ' A date cell holding "0" writes the fixed text "1111-11-11". Blank date cells
                    ' never reach this point because the row check above already dropped them.
                    If sprPoint6_Sheet1.Cells(i, 1).Value = Nothing Or sprPoint6_Sheet1.Cells(i, 1).Text = "0" Then
                        xmlFile.WriteElementString("DateOfApprval", "1111-11-11")
                    Else
                        ' CDate reads the cell text with the current culture. For example,
                        ' "15/06/2010" in a dd/MM culture becomes "2010-06-15".
                        xmlFile.WriteElementString("DateOfApprval", Format(CDate(sprPoint6_Sheet1.Cells(i, 1).Text), "yyyy-MM-dd"))
                    End If

                    xmlFile.WriteEndElement()
                End If
            Next
        End If



        xmlFile.WriteEndElement()

        'Annexture-B
        xmlFile.WriteStartElement("partB")
        xmlFile.WriteElementString("TrustNature", txtPoint7.Text)
        ' Blank amount boxes for points 8 to 11 are written as "0"; any other text is copied as
        ' typed.
        xmlFile.WriteElementString("TotalIncome", IIf(txtPoint8.Text = "", "0", txtPoint8.Text))

        xmlFile.WriteElementString("IncomePreviousYear", IIf(txtPoint9.Text = "", "0", txtPoint9.Text))
        xmlFile.WriteElementString("IncomePYNot15percnt", IIf(txtPoint10.Text = "", "0", txtPoint10.Text))
        xmlFile.WriteElementString("IncomePYExceeds15percnt", IIf(txtPoint11.Text = "", "0", txtPoint11.Text))
        ' Any text other than "Yes", including "No" or an unchosen list, writes "N". The detail
        ' element is written only for "Yes".
        If cboPoint12a.Text = "Yes" Then
            xmlFile.WriteElementString("NotExc15Percnt", "Y")
            xmlFile.WriteElementString("NotExc15PercntDtl", txtPoint12b.Text)
        Else
            xmlFile.WriteElementString("NotExc15Percnt", "N")
        End If
        If cboPoint13a.Text = "Yes" Then
            xmlFile.WriteElementString("Exceed15Percnt", "Y")
            xmlFile.WriteElementString("Exceed15PercntDtl", txtPoint13b.Text)
        Else
            xmlFile.WriteElementString("Exceed15Percnt", "N")
        End If
        If cboPoint14a.Text = "Yes" Then
            xmlFile.WriteElementString("Accumltd1023C", "Y")
            xmlFile.WriteElementString("Accumltd1023CDtl", txtPoint14b.Text)
        Else
            xmlFile.WriteElementString("Accumltd1023C", "N")
        End If
        xmlFile.WriteEndElement()

        'Annexture-C
        xmlFile.WriteStartElement("partC")
        If cboPoint15a.Text = "Yes" Then
            xmlFile.WriteElementString("OthervoluntryContribn", "Y")
            If sprPoint15b_Sheet1.NonEmptyRowCount <> 0 Then

                For i As Integer = 0 To sprPoint15b_Sheet1.NonEmptyRowCount - 1
                    ' Only rows whose amount reads above zero through Val are written. For
                    ' example, "1500" is kept, while "", "0" or "abc" (Val gives 0) drops the row.
                    If Val(sprPoint15b_Sheet1.Cells(i, 1).Text) > 0 Then
                        xmlFile.WriteStartElement("OthervoluntryContribnDtl")
                        If sprPoint15b_Sheet1.Cells(i, 0).Text <> "" Then
                            xmlFile.WriteElementString("NatureInvestmnt", sprPoint15b_Sheet1.Cells(i, 0).Text)
                        Else
                            xmlFile.WriteElementString("NatureInvestmnt", "")
                        End If
                        If sprPoint15b_Sheet1.Cells(i, 1).Text <> "" Then
                            ' The amount is copied as typed, not as Val's number, so "1,500" is
                            ' written as "1,500" even though Val stopped reading at the comma.
                            xmlFile.WriteElementString("AmountInvstd", sprPoint15b_Sheet1.Cells(i, 1).Text)
                        Else
                            xmlFile.WriteElementString("AmountInvstd", "")
                        End If
                        If sprPoint15b_Sheet1.Cells(i, 2).Text <> "" Then
                            xmlFile.WriteElementString("PeriodInvstmnt", sprPoint15b_Sheet1.Cells(i, 2).Text)
                        Else
                            xmlFile.WriteElementString("PeriodInvstmnt", "")
                        End If
                        xmlFile.WriteEndElement()
                    End If

                Next
            End If
        Else
            xmlFile.WriteElementString("OthervoluntryContribn", "N")
        End If

        If cboPoint16a.Text = "Yes" Then
            xmlFile.WriteElementString("Incidental", "Y")
        Else
            xmlFile.WriteElementString("Incidental", "N")
        End If

        If cboPoint16b.Text = "Yes" Then
            xmlFile.WriteElementString("BooksForAccnt", "Y")
        Else
            xmlFile.WriteElementString("BooksForAccnt", "N")
        End If

        ' And binds tighter than Or, so this reads as three pairs: No/No, No/Yes and Yes/No write
        ' the amount, while Yes/Yes or any unchosen list omits it. Val turns a blank box into 0.
        If cboPoint16a.Text = "No" And cboPoint16b.Text = "No" Or cboPoint16a.Text = "No" And cboPoint16b.Text = "Yes" Or cboPoint16a.Text = "Yes" And cboPoint16b.Text = "No" Then
            xmlFile.WriteElementString("AmountIncBook", Val(txtPoint16c.Text))
        End If

        If cboPoint17a.Text = "Yes" Then
            xmlFile.WriteElementString("UnderSection12AA", "Y")
            xmlFile.WriteElementString("IncomePaidOrCredit", txtPoint17b.Text)
        Else
            xmlFile.WriteElementString("UnderSection12AA", "N")
        End If

        If cboPoint18a.Text = "Yes" Then
            xmlFile.WriteElementString("OtherVoluntary", "Y")
            xmlFile.WriteElementString("OtherVoluntaryDtl", txtPoint18b.Text)
        Else
            xmlFile.WriteElementString("OtherVoluntary", "N")
        End If

        If cboPoint19a.Text = "Yes" Then
            xmlFile.WriteElementString("Anonymous", "Y")
            xmlFile.WriteElementString("AnonymousDtl", txtPoint19b.Text)
        Else
            xmlFile.WriteElementString("Anonymous", "N")
        End If

        ' Part C's signing date and place come from their own boxes, separate from the Point 3
        ' signing fields.
        xmlFile.WriteElementString("dateofSign", Format(Date.ParseExact(txtPartCDate.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        xmlFile.WriteElementString("placeofSign", txtPartCPlace.Text)

        ' These three calls close partC, Annexture and FORM10BB, in that order.
        xmlFile.WriteEndElement()
        xmlFile.WriteEndElement()
        xmlFile.WriteEndElement()

        xmlFile.WriteEndDocument()

        ' Closing flushes the file to disk before the validator program is started to read it.
        xmlFile.Close()
        ' On the dialog path the message is shown once the file is closed, before any input checks
        ' run.
        If blnSave = False Then MsgBox("XML File Generated Successfully")
        If blnSave = False Then
            Dim strXSDFile As String
            If ValidateFile() = True Then
                TabControl1.SelectedTab = TabPage5
            Else

                ' Clears the error sheet before the validator is started, so no old messages
                ' remain on the grid.
                sprError_Sheet1.ClearRange(0, 0, sprError_Sheet1.NonEmptyRowCount, sprError_Sheet1.ColumnCount, True)
                ' The schema folder follows the same year test as SchemaVer: "2014" uses the
                ' 2014-15 folder, and any other year uses the 2013-14 folder.
                If PrivaTor.strYear = "2014" Then
                    strXSDFile = "AuditReport2014-15\Form10BB.xsd"
                Else
                    strXSDFile = "AuditReport2013-14\Form10BB.xsd"
                End If
                ' Starts the validator from the program's folder, quoting its path because it
                ' contains spaces and passing the relative .xsd path as its argument. Shell
                ' returns without waiting for it to finish.
                Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" " & strXSDFile, AppWinStyle.MaximizedFocus)
            End If
        End If
        ' Resetting the flag makes the next export ask for a file name again unless blnSave is set
        ' anew.
        blnSave = False
    End Sub

#End Region

End Class
