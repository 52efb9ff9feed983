' Loads one assessee's Form 29B figures from two OLE DB connections into this form, and writes the
' form's fields out as an e-filing XML file. LoadMasterData uses the assessee number and year held
' in strAssesseeNo and strYear to fill text boxes and two adjustment grids, then totals each grid
' into a text box. btnGenerateXML_Click checks the business code combos and then calls
' GenerateXMLFile. GenerateXMLFile reads the controls in form order and writes one element per
' field. blnSave picks between a fixed file under DBPath and a path chosen in a save dialog, and
' it is cleared once an export runs to its end.
Imports System.Data.OleDb
Imports System.Data
Imports System.Xml
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frm29B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the XML from the current control values only; it reads no database itself, so
    ''' LoadMasterData must have run first for the totals and grids to hold data.
    ''' </summary>
    Private Sub GenerateXMLFile()
        ' After this line a failing statement is passed over and the next one runs. A bad date or
        ' number therefore drops only that element, and the file is still closed at the end. Only
        ' the writer's creation is tested for an error.
        On Error Resume Next
        Dim dlgFileDialog As New SaveFileDialog
        Dim intSub As Integer
        Dim arrDocID() As String
        Dim ObjXmlWrite As XmlTextWriter
        ' With blnSave set, the file goes straight to a fixed name with no dialog and no success
        ' message. For PAN "AAAAA0000A", strYear "2014" and strAssesseeNo "7", the name ends in
        ' "PrivaTor\29BAAAAA0000A-2014-7.xml".
        If blnSave Then
            ObjXmlWrite = New XmlTextWriter(DBPath & "PrivaTor\29B" & txtPAN.Text & "-" & strYear & "-" & strAssesseeNo & ".xml", New UTF8Encoding(False))

        Else

            dlgFileDialog.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
            dlgFileDialog.FilterIndex = 0
            ' The suggested name is PAN-year-strForm. Cancelling ends the export before any file
            ' is created.
            dlgFileDialog.FileName = txtPAN.Text & "-" & strYear & "-" & strForm
            If dlgFileDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub
            ' UTF8Encoding(False) writes UTF-8 without a byte-order mark.
            ObjXmlWrite = New XmlTextWriter(dlgFileDialog.FileName, New UTF8Encoding(False))

        End If
        ' A writer that cannot be made (a missing folder, a locked file) ends the export here.
        If Err.Number <> 0 Then
            MsgBox("XML File could not be generated: " & Err.Description)
            Exit Sub
        End If

        ObjXmlWrite.Formatting = Formatting.Indented
        'Write Editable Fields in XML
        ObjXmlWrite.WriteStartDocument()
        ' Namespace declarations are written as ordinary attributes. The default namespace is the
        ' F29B one here, and CreationInfo, Form_Details and OtherInformation3 each switch it to
        ' the common namespace with their own xmlns attribute.
        ObjXmlWrite.WriteStartElement("FORM:FORM29B")
        ObjXmlWrite.WriteAttributeString("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
        ObjXmlWrite.WriteAttributeString("xmlns:FORM", "http://incometaxindiaefiling.gov.in/F29B")
        ObjXmlWrite.WriteAttributeString("xmlns:Form", "http://incometaxindiaefiling.gov.in/common")
        ObjXmlWrite.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/F29B")
        ObjXmlWrite.WriteAttributeString("xsi:schemaLocation", "http://incometaxindiaefiling.gov.in/F29B Form29B.xsd")
        ObjXmlWrite.WriteAttributeString("xmlns:F29B", "http://incometaxindiaefiling.gov.in/F29B")
        ' F29B stays open until the second-last WriteEndElement, so every block below is nested
        ' inside it.
        ObjXmlWrite.WriteStartElement("F29B")
        ObjXmlWrite.WriteStartElement("CreationInfo")
        ObjXmlWrite.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/common")
        ObjXmlWrite.WriteElementString("SWVersionNo", "1.0")
        ObjXmlWrite.WriteElementString("SWCreatedBy", "GalreRen")
        ObjXmlWrite.WriteElementString("XMLCreatedBy", "GalreRen")
        ' The creation date is the machine's current date in yyyy-MM-dd form.
        ObjXmlWrite.WriteElementString("XMLCreationDate", Format(Now, "yyyy-MM-dd"))
        ObjXmlWrite.WriteElementString("IntermediaryCity", "Delhi")
        ObjXmlWrite.WriteEndElement()
        ObjXmlWrite.WriteStartElement("Form_Details")
        ObjXmlWrite.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/common")
        ObjXmlWrite.WriteElementString("FormName", "FORM29B")
        ObjXmlWrite.WriteElementString("Description", Label3.Text)
        ObjXmlWrite.WriteElementString("AssessmentYear", cboYear.Text)
        ' Only the exact string "2014" selects Ver1.0. Any other year, including an empty one,
        ' gets Ver1.2.
        If strYear = "2014" Then
            ObjXmlWrite.WriteElementString("SchemaVer", "Ver1.0")
            ObjXmlWrite.WriteElementString("FormVer", "Ver1.0")
        Else
            ObjXmlWrite.WriteElementString("SchemaVer", "Ver1.2")
            ObjXmlWrite.WriteElementString("FormVer", "Ver1.2")
        End If

        ObjXmlWrite.WriteEndElement()
        ' Declaration holds Point1 to Point3 and is closed right after Point3 closes.
        ObjXmlWrite.WriteStartElement("Declaration")
        ObjXmlWrite.WriteStartElement("Point1")

        ObjXmlWrite.WriteElementString("I_We", cboI.Text)
        ObjXmlWrite.WriteElementString("Name", txtName.Text)
        ObjXmlWrite.WriteElementString("Address", txtAddress.Text)
        ObjXmlWrite.WriteElementString("PAN", txtPAN.Text)
        ObjXmlWrite.WriteElementString("BusinessNature", txtEngBusinessCode.Text)
        ObjXmlWrite.WriteElementString("Year", cboYear.Text)

        ObjXmlWrite.WriteEndElement()
        ObjXmlWrite.WriteStartElement("Point2")
        ObjXmlWrite.WriteElementString("I_We", txtI.Text)
        ObjXmlWrite.WriteElementString("AssessmentYear", txtAY.Text)
        ' Val reads leading numeric text only, so a blank box is written as 0 and "12,500" as 12.
        ObjXmlWrite.WriteElementString("Amount", Val(txtAmount115JB.Text))


        ObjXmlWrite.WriteEndElement()
        ObjXmlWrite.WriteStartElement("Point3")
        ObjXmlWrite.WriteElementString("My_Our1", txtI2.Text)
        ObjXmlWrite.WriteElementString("My_Our2", txtI3.Text)
        ObjXmlWrite.WriteElementString("Me_Us", txtI4.Text)
        ObjXmlWrite.WriteElementString("Comments", txtComments.Text)
        ObjXmlWrite.WriteEndElement()


        ' Closes Declaration. OtherInformation3 and Annexure are therefore siblings of it inside
        ' F29B.
        ObjXmlWrite.WriteEndElement()
        ObjXmlWrite.WriteStartElement("OtherInformation3")
        ObjXmlWrite.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/common")
        ObjXmlWrite.WriteElementString("Name", CboCAName.Text)
        ObjXmlWrite.WriteElementString("Address", txtCAaddr.Text)
        ObjXmlWrite.WriteElementString("MembershipNo", txtmembership.Text)
        ObjXmlWrite.WriteElementString("Place", txtPlace.Text)
        ' txtdate is filled as dd/MM/yyyy by LoadMasterData, with the culture's date separator as
        ' its mask shows it. It is parsed with that exact format before it is rewritten as
        ' yyyy-MM-dd.
        ObjXmlWrite.WriteElementString("Date", Format(Date.ParseExact(txtdate.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        ObjXmlWrite.WriteElementString("FirmRegNum", txtFirmRegNo.Text)

        ObjXmlWrite.WriteEndElement()
        ' In the Annexure, txtPointNo1 and txtPointNo2 become Point5 and Point6, so each element
        ' name sits four numbers above its text box.
        ObjXmlWrite.WriteStartElement("Annexure")
        ObjXmlWrite.WriteElementString("Name", txtName1.Text)
        ObjXmlWrite.WriteElementString("Address", txtAddress1.Text)
        ObjXmlWrite.WriteElementString("PAN", txtPAN1.Text)
        ObjXmlWrite.WriteElementString("AssessmentYear", txtAY1.Text)


        ObjXmlWrite.WriteElementString("Point5", txtPointNo1.Text)
        ObjXmlWrite.WriteElementString("Point6", txtPointNo2.Text)
        ' Only the exact combo text "Yes" gives Y. Anything else, blank included, gives N.
        ObjXmlWrite.WriteElementString("Point7", IIf(cboPointNo3.Text = "Yes", "Y", "N"))
        ObjXmlWrite.WriteStartElement("Point8")
        ' A Details element follows only a "No" answer. A Yes answer writes IsTrue alone.
        If cboPointNo4.Text = "Yes" Then
            ObjXmlWrite.WriteElementString("IsTrue", "Y")
        Else
            ObjXmlWrite.WriteElementString("IsTrue", "N")
            ObjXmlWrite.WriteElementString("Details", txtPointNo4.Text)
        End If
        ObjXmlWrite.WriteEndElement()
        ObjXmlWrite.WriteElementString("Point9", txtPointNo5.Text)

        ' Writes only the grid rows whose amount is above zero. The section number is the label's
        ' text before its first hyphen, so "a-Income tax" with 5000 becomes SectionNo "a" with
        ' Amount 5000.
        If dgvPoint6.Rows.Count <> 0 Then
            For intSub = 0 To dgvPoint6.Rows.Count - 1
                If Val(dgvPoint6.Rows(intSub).Cells(1).Value) > 0 Then
                    arrDocID = Split(dgvPoint6.Rows(intSub).Cells(0).Value.ToString, "-")
                    ObjXmlWrite.WriteStartElement("Point10NetProfit")
                    ObjXmlWrite.WriteElementString("SectionNo", arrDocID(0))
                    ObjXmlWrite.WriteElementString("Amount", dgvPoint6.Rows(intSub).Cells(1).Value)
                    ObjXmlWrite.WriteEndElement()
                End If
            Next
        End If
        ' txtPointNo6 holds the sum of dgvPoint6's amount column, worked out in LoadMasterData,
        ' and follows that grid's NetProfit entries.
        ObjXmlWrite.WriteElementString("Point10", Val(txtPointNo6.Text))

        ' Same as the dgvPoint7 loop above, with roman-numeral labels. "iii-Loss b/f or Unabsorbed
        ' depriciation" gives SectionNo "iii", and two rows may share that section.
        If dgvPoint7.Rows.Count <> 0 Then
            For intSub = 0 To dgvPoint7.Rows.Count - 1
                If Val(dgvPoint7.Rows(intSub).Cells(1).Value) > 0 Then
                    arrDocID = Split(dgvPoint7.Rows(intSub).Cells(0).Value.ToString, "-")
                    ObjXmlWrite.WriteStartElement("Point11NetProfit")
                    ObjXmlWrite.WriteElementString("SectionNo", arrDocID(0))
                    ObjXmlWrite.WriteElementString("Amount", dgvPoint7.Rows(intSub).Cells(1).Value)
                    ObjXmlWrite.WriteEndElement()
                End If

            Next
        End If

        ' Point11 is the dgvPoint7 total. Point12 to Point14 come straight from their text boxes
        ' through Val.
        ObjXmlWrite.WriteElementString("Point11", Val(txtPointNo7.Text))
        ObjXmlWrite.WriteElementString("Point12", Val(txtPointNo8.Text))
        ObjXmlWrite.WriteElementString("Point13", Val(txtPointNo9.Text))
        ObjXmlWrite.WriteElementString("Point14", Val(txtPointNo10.Text))

        ' The first WriteEndElement closes Annexure and the second closes F29B. WriteEndDocument
        ' then closes the root element.
        ObjXmlWrite.WriteEndElement()
        ObjXmlWrite.WriteEndElement()
        ObjXmlWrite.WriteEndDocument()
        ' Closing flushes the writer and releases the file.
        ObjXmlWrite.Close()
        ' The success message is shown only for the dialog path.
        If blnSave = False Then
            MsgBox("XML File Generated Successfully")

        End If

        ' Reached only when the export runs to here. If the writer could not be created, blnSave
        ' keeps its value for the next call.
        blnSave = False
    End Sub

    ''' <summary>
    ''' Both business code combos must be non-empty, or the export stops with a message.
    ''' </summary>
    Private Sub btnGenerateXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateXML.Click
        If cboEngBusiness1.Text = "" Then
            MsgBox("Please select Bisiness Code.")
            Exit Sub
        End If
        If cboEngBusiness2.Text = "" Then
            MsgBox("Please select Bisiness Code.")
            Exit Sub
        End If

        ' A blank 115JB amount only turns its box red, and a blank Point 6 only shows a message.
        ' The ElseIf means Point 6 is checked only when the amount is filled. Neither check stops
        ' the export.
        If txtAmount115JB.Text = "" Then
            txtAmount115JB.BackColor = Color.Red
        ElseIf txtPointNo2.Text = "" Then
            MsgBox("Please enter Point No 6.Income tax payable on total Income")
        End If

        GenerateXMLFile()

    End Sub

    ''' <summary>
    ''' Fills the form for strAssesseeNo and strYear. The assessee's name, PAN, address, place and
    ''' today's date come from cnAssessee. Tax figures, net profit and book-profit adjustments come
    ''' from cnTPIT. The adjustments fill the two grids, and the grids are then summed into
    ''' txtPointNo6 and txtPointNo7.
    ''' </summary>
    Private Sub LoadMasterData()
        Dim strParameterInfo As String
        Dim CmdToDatabase As OleDbCommand
        Dim objAdoAssessee As OleDbDataAdapter
        Dim objAdoTPIT As OleDbDataAdapter
        Dim rsTemp As DataSet
        Dim rsAssesseeInfo As New DataSet
        Dim rsAnnexure As New DataSet
        Dim strDataInfo As String
        Dim i, j As Integer
        Dim cntRow As Integer
        rsTemp = New DataSet
        objAdoAssessee = New OleDb.OleDbDataAdapter


        ' The connection is opened only when closed and is left open afterwards.
        If cnAssessee.State = ConnectionState.Closed Then cnAssessee.Open()
        strDataInfo = ""
        strParameterInfo = "SELECT Assessee_Name,PAN,Address1,Address2,Address3,Address4,City,District,State,PIN from AssesseeInfo where AssesseeNo = ?"

        objAdoAssessee = New OleDb.OleDbDataAdapter(strParameterInfo, cnAssessee)
        ' OLE DB binds "?" placeholders by position, so the order of AddWithValue calls must match
        ' the order of the placeholders. The parameter names are not matched. Val turns the
        ' assessee number text into a number.
        objAdoAssessee.SelectCommand.Parameters.AddWithValue("@AssesseeNo", Val(strAssesseeNo))
        objAdoAssessee.Fill(rsAssesseeInfo, "AssesseeInformation")

        ' This test passes only when at least one row came back, and only the first row is used.
        If rsAssesseeInfo.Tables(0).Rows.Count - 1 <> -1 Then
            txtName.Text = IIf(IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Assessee_Name")), "", rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Assessee_Name"))
            txtPAN.Text = IIf(IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("PAN")), "", rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("PAN"))
            ' Each non-null address part is appended with a trailing space. City or District, then
            ' State, then a hyphen and PIN follow.
            If Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address1")) Then
                strDataInfo = rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address1") + " "
            End If
            If Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address2")) Then
                strDataInfo = strDataInfo + rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address2") + " "
            End If
            If Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address3")) Then
                strDataInfo = strDataInfo + rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address3") + " "
            End If
            If Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address4")) Then
                strDataInfo = strDataInfo + rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("Address4") + " "
            End If
            If Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("City")) Or Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("District")) Then


                ' Null City and District each compare as "". When the two are equal, City is added
                ' to the address and also becomes txtPlace with a trailing space. Otherwise
                ' District is added and txtPlace is left as it was. City "Pune" and District
                ' "Pune" give txtPlace "Pune ".
                If IIf(IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("City")), "", rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("City")) = IIf(IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("District")), "", rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("District")) Then
                    strDataInfo = strDataInfo + rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("City") + " "
                    txtPlace.Text = rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("City") + " "
                Else
                    strDataInfo = strDataInfo + rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("District") + " "

                End If
            End If

            If Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("State")) Then
                strDataInfo = strDataInfo + rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("State")
            End If
            If Not IsDBNull(rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("PIN")) Then
                strDataInfo = strDataInfo + "-" + rsAssesseeInfo.Tables("AssesseeInformation").Rows(0).Item("PIN")
            End If
            txtAddress.Text = strDataInfo

            ' This format must stay parseable by the date parse used during export.
            txtdate.Text = Format(Date.Now, "dd/MM/yyyy")
        End If

        ' The remaining queries all run on the second connection, cnTPIT.
        If cnTPIT.State = ConnectionState.Closed Then cnTPIT.Open()
        rsAssesseeInfo.Clear()
        'Taxable Income and Tax payable
        strParameterInfo = "SELECT TaxableIncome,TaxTaxableIncome from TaxCredit115JAACreditLapsed where AssesseeNo = ? and AY=?"
        objAdoTPIT = New OleDb.OleDbDataAdapter(strParameterInfo, cnTPIT)
        objAdoTPIT.SelectCommand.Parameters.AddWithValue("@AssesseeNo", Val(strAssesseeNo))
        ' If(strYear, "") sends an empty string instead of Nothing when no year is set.
        objAdoTPIT.SelectCommand.Parameters.AddWithValue("@AY", If(strYear, ""))
        objAdoTPIT.Fill(rsAnnexure, "Annexure")
        ' The first row's TaxableIncome and tax figure fill the boxes exported as Point5 and
        ' Point6. A null value leaves its box empty.
        If rsAnnexure.Tables(0).Rows.Count - 1 <> -1 Then

            txtPointNo1.Text = IIf(IsDBNull(rsAnnexure.Tables("Annexure").Rows(0).Item("TaxableIncome")), "", rsAnnexure.Tables("Annexure").Rows(0).Item("TaxableIncome"))

            txtPointNo2.Text = IIf(IsDBNull(rsAnnexure.Tables("Annexure").Rows(0).Item("TaxTaxableIncome")), "", rsAnnexure.Tables("Annexure").Rows(0).Item("TaxTaxableIncome"))
        End If
        strParameterInfo = "Select CoNetProfit From AOPCoTrustGenInfo Where AssesseeNo = ? and AY=?"
        CmdToDatabase = New OleDbCommand(strParameterInfo, cnTPIT)
        CmdToDatabase.Parameters.AddWithValue("@AssesseeNo", Val(strAssesseeNo))
        CmdToDatabase.Parameters.AddWithValue("@AY", If(strYear, ""))
        ' ExecuteScalar returns the first column of the first row. When no row matches, the result
        ' is Nothing and the box ends up empty.
        txtPointNo5.Text = CmdToDatabase.ExecuteScalar()

        strParameterInfo = "Select * From BookProfitAdjustment Where  AssesseeNo = ? and AY=?"
        objAdoTPIT = New OleDb.OleDbDataAdapter(strParameterInfo, cnTPIT)
        objAdoTPIT.SelectCommand.Parameters.AddWithValue("@AssesseeNo", Val(strAssesseeNo))
        objAdoTPIT.SelectCommand.Parameters.AddWithValue("@AY", If(strYear, ""))
        objAdoTPIT.Fill(rsTemp, "Annexure")
        If rsTemp.Tables("Annexure").Rows.Count > 0 Then
            ' Each grid gets one more row than there are adjustment records, so the indexes i and
            ' j below stay within range even if every record matches.
            dgvPoint6.Rows.Add(rsTemp.Tables("Annexure").Rows.Count + 1)
            dgvPoint7.Rows.Add(rsTemp.Tables("Annexure").Rows.Count + 1)
        End If
        If rsTemp.Tables(0).Rows.Count - 1 <> -1 Then


            ' Each record can fill one row in each grid: its positive adjustment goes to dgvPoint6
            ' at i, and its negative one to dgvPoint7 at j. An index moves on only when a label is
            ' recognised, so unrecognised text fills no row. The letter or numeral before the
            ' hyphen becomes the exported SectionNo.
            For cntRow = 0 To rsTemp.Tables("Annexure").Rows.Count - 1

                If rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAdjustment") = "Income-tax" Then
                    dgvPoint6.Rows(i).Cells(0).Value = "a-Income tax"
                    dgvPoint6.Rows(i).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAmt")
                    i = i + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAdjustment") = "Amount carried to reserves" Then
                    dgvPoint6.Rows(i).Cells(0).Value = "b-Reserve"
                    dgvPoint6.Rows(i).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAmt")
                    i = i + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAdjustment") = "Provision for unascertained liabilities" Then
                    dgvPoint6.Rows(i).Cells(0).Value = "c-Provision"
                    dgvPoint6.Rows(i).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAmt")
                    i = i + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAdjustment") = "Provision for Losses of subsidiary companies" Then
                    dgvPoint6.Rows(i).Cells(0).Value = "d-Provisions (Subsidiary Company)"
                    dgvPoint6.Rows(i).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAmt")
                    i = i + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAdjustment") = "Dividents paid or proposed" Then
                    dgvPoint6.Rows(i).Cells(0).Value = "e-Divident"
                    dgvPoint6.Rows(i).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAmt")
                    i = i + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAdjustment") = "Expenditure relatable to income to which sec. 10 / 10A / 10B / 11 / 12 apply" Then
                    dgvPoint6.Rows(i).Cells(0).Value = "f-Expenditure on Exempt Income"
                    dgvPoint6.Rows(i).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAmt")
                    i = i + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAdjustment") = "Depreciation attributable to revaluation of assets" Then
                    dgvPoint6.Rows(i).Cells(0).Value = "g-Depriciation"
                    dgvPoint6.Rows(i).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("PositiveAmt")
                    i = i + 1

                End If
                If rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAdjustment") = "Withdrawal from reserves or provisions" Then
                    dgvPoint7.Rows(j).Cells(0).Value = "i-Withdrawn from Reserve/provision"
                    dgvPoint7.Rows(j).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAmt")
                    j = j + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAdjustment") = "Income exempt u/s 10 / 10A / 10B / 11 / 12 apply" Then
                    dgvPoint7.Rows(j).Cells(0).Value = "ii-Exempt Income"
                    dgvPoint7.Rows(j).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAmt")
                    j = j + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAdjustment") = "Loss brought forward" Then
                    dgvPoint7.Rows(j).Cells(0).Value = "iii-Loss b/f or Unabsorbed depriciation"
                    dgvPoint7.Rows(j).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAmt")
                    j = j + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAdjustment") = "Unabsorbed depreciation" Then
                    dgvPoint7.Rows(j).Cells(0).Value = "iii-Loss b/f or Unabsorbed depriciation"
                    dgvPoint7.Rows(j).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAmt")
                    j = j + 1
                ElseIf rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAdjustment") = "Profit of sick industrial company" Then
                    dgvPoint7.Rows(j).Cells(0).Value = "vii-Profit of sick industrial company"
                    dgvPoint7.Rows(j).Cells(1).Value = rsTemp.Tables("Annexure").Rows(cntRow)("NegativeAmt")
                    j = j + 1
                End If

            Next

        End If
        ' The total restarts at 0 and adds column 1 of every grid row, e.g. amounts 1000 and 250
        ' give "1250". GenerateXMLFile exports this box as Point10, and the next total as Point11.
        txtPointNo6.Text = 0
        For cntRow = 0 To dgvPoint6.Rows.Count - 1
            txtPointNo6.Text = Val(txtPointNo6.Text) + dgvPoint6.Rows(cntRow).Cells(1).Value
        Next
        txtPointNo7.Text = 0
        For cntRow = 0 To dgvPoint7.Rows.Count - 1
            txtPointNo7.Text = Val(txtPointNo7.Text) + dgvPoint7.Rows(cntRow).Cells(1).Value
        Next
    End Sub

End Class
