Imports System.Xml
Imports System.Text
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the FORM3CEB XML: to the saved path when blnSave is set, else to a file the user picks.
    ''' </summary>
    Private Sub GenerateXMLFile()
        ' A statement that fails is skipped, so a blank date or method leaves out only its element.
        On Error Resume Next
        Dim file As New SaveFileDialog
        Dim pt As Object, arrFields() As Object
        Dim k As Integer

        If blnSave = True Then
            textWriter = New XmlTextWriter(DBPath & "PrivaTor\3CEB" & txtPAN.Text & "-" & strYear & "-" & strAssesseeNo & ".xml", New UTF8Encoding(False))
        Else
            file.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
            file.FilterIndex = 0
            file.FileName = txtPAN.Text & "-" & strYear & "-" & strForm
            If file.ShowDialog = DialogResult.Cancel Then Exit Sub
            textWriter = New XmlTextWriter(file.FileName, New UTF8Encoding(False))
        End If
        ' A writer that cannot be made (a missing folder, a locked file) ends the export here.
        If Err.Number <> 0 Then
            MsgBox("XML File could not be generated: " & Err.Description)
            Exit Sub
        End If

        textWriter.Formatting = Formatting.Indented
        textWriter.WriteStartDocument()
        textWriter.WriteStartElement("FORM3CEB")
        textWriter.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/Form3CEB")

        textWriter.WriteStartElement("CreationInfo")
        textWriter.WriteElementString("SWVersionNo", "1.0")
        textWriter.WriteElementString("SWCreatedBy", "GalreRen")
        textWriter.WriteElementString("XMLCreatedBy", "GalreRen")
        textWriter.WriteElementString("XMLCreationDate", Format(Date.Now, "yyyy-MM-dd"))
        textWriter.WriteElementString("IntermediaryCity", "Delhi")
        textWriter.WriteEndElement()

        textWriter.WriteStartElement("Form_Details")
        textWriter.WriteElementString("FormName", "FORM3CEB")
        textWriter.WriteElementString("Description", lblForm.Text)
        textWriter.WriteElementString("AssessmentYear", strYear)
        If strYear = "2014" Then
            textWriter.WriteElementString("SchemaVer", "Ver1.0")
            textWriter.WriteElementString("FormVer", "Ver1.0")
        Else
            textWriter.WriteElementString("SchemaVer", "Ver1.2")
            textWriter.WriteElementString("FormVer", "Ver1.2")
        End If
        textWriter.WriteEndElement()

        ' Part 1 (the report), Part A with one BusinessCode per row of the business grid, Part B
        ' points 10 to 20, Part C points 21 to 25, then the signatory.
        For Each strSection As String In New String() {"Declaration", "PartA", "PartB", "PartC", "Signatory"}
            textWriter.WriteStartElement(strSection)
            arrFields = SectionFields(strSection)
            For k = 0 To arrFields.Length - 1 Step 2
                If arrFields(k) = "Date" Then
                    ' The box shows dd/MM/yyyy with the culture's date separator; the file keeps yyyy-MM-dd.
                    textWriter.WriteElementString("Date", Format(Date.ParseExact(txtdate.Text, "dd/MM/yyyy", Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
                Else
                    textWriter.WriteElementString(arrFields(k), arrFields(k + 1).Text)
                End If
            Next
            If strSection = "PartA" Then
                For k = 0 To sprPartABusiness_Sheet1.NonEmptyRowCount - 1
                    textWriter.WriteElementString("BusinessCode", sprPartABusiness_Sheet1.Cells(k, 2).Text)
                Next
            End If
            For Each pt In PointList()
                If strSection = "Part" & pt(0).Substring(0, 1) Then
                    textWriter.WriteStartElement("Point" & pt(0).Substring(1))
                    If pt(1) IsNot Nothing Then textWriter.WriteElementString("IsApplicable", IIf(pt(1).SelectedIndex = 1, "Y", "N"))
                    Select Case pt(3)
                        Case "01", "02"
                            PointWiseDataWritingXMLtype1(pt(2), pt(3))
                        Case "03", "04", "05"
                            PointWiseDataWritingXMLtype2(pt(2), pt(3))
                        Case "06"
                            PointWiseDataWritingXMLtype3(pt(2), pt(3))
                        Case Else
                            PointWiseDataWriting(pt(2), pt(3), pt(4))
                    End Select
                    If pt(5).Length = 1 Then
                        textWriter.WriteElementString("TotalAmount", pt(5)(0).Text)
                    ElseIf pt(5).Length = 2 Then
                        textWriter.WriteElementString("TotalAmountBookOfAccounts", pt(5)(0).Text)
                        textWriter.WriteElementString("TotalAmountComputedByAssesse", pt(5)(1).Text)
                    End If
                    textWriter.WriteEndElement()
                End If
            Next
            textWriter.WriteEndElement()
        Next

        textWriter.WriteEndElement()
        textWriter.WriteEndDocument()
        textWriter.Close()
        If blnSave = False Then
            MsgBox("XML File Generated Successfully")
        End If
        blnSave = False
    End Sub

    ''' <summary>
    ''' The plain fields of a section, as element name and control, in the order they are written.
    ''' </summary>
    Private Function SectionFields(ByVal strSection As String) As Object()
        Select Case strSection
            Case "Declaration"
                Return New Object() {"IWe", cbo1, "AssesseeName", txtName, "AssesseeAddress", txtAddress, "AssesseePAN", txtPAN, "Status", cbo3CDPartAStatus, "PreviousYear", cboPY}
            Case "PartA"
                Return New Object() {"AssesseeName", txtPartAName, "AssesseeAddress", txtPartAAddress, "AssesseePAN", txtPartAPAN, "Status", cboPartAStatus, "PreviousYear", txtPartAPY, "AssessmentYear", txtPartAAY, "AggIntlTransBooks", txtPartAInternationalAgg, "AggDomTransBooks", txtPartADomesticAgg}
            Case "Signatory"
                ' Name comes before the membership number and address, since picking the auditor
                ' fills those two from the database.
                Return New Object() {"Place", txtPlace, "Date", txtdate, "Name", CboCAName, "MembershipNo", txtmembership, "Address", txtCAaddr, "FirmRegNum", txtFRN}
        End Select
        Return New Object() {}
    End Function

    ''' <summary>
    ''' Points 10 to 25: "B" or "C" and the point number, the Yes/No combo (Nothing where the point
    ''' has none), the grid, the transaction type that picks the row writer ("" for a list of
    ''' enterprises), the element name of each grid column and the total boxes under the grid.
    ''' </summary>
    Private Function PointList() As Object()
        Dim AE As String = "NameAssociatedEntrps", AEAdd As String = "AddressAssociatedEntrps", Books As String = "AmountBookOfAccounts", ALP As String = "AmountComputedByAssesse", Method As String = "MethodUsedForDALP"
        Return New Object() {
            New Object() {"B10", Nothing, sprPartB10_Sheet1, "", New String() {AE, "NatureOfRelation", "BusinessDescription"}, New TextBox() {}},
            New Object() {"B11A", cboPartB11A, sprPartB11A_Sheet1, "01", New String() {AE, AEAdd, "PurchaseSold", "PurchaseSoldDesc", "PurchaseSoldQuantity", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total111, txtPart2Total112}},
            New Object() {"B11B", cboPartB11B, sprPartB11B_Sheet1, "02", New String() {AE, AEAdd, "PurchaseSold", "PurchaseSoldDesc", "PurchaseSoldQuantity", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total11B1, txtPart2Total11B2}},
            New Object() {"B11C", cboPartB11C, sprPartB11C_Sheet1, "03", New String() {AE, AEAdd, "PurchaseSoldDesc", "PurchaseSoldQuantity", "CategoryUnits", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total11C1, txtPart2Total11C2}},
            New Object() {"B12", cboPartB12, sprPartB12_Sheet1, "04", New String() {AE, AEAdd, "PurchaseSoldDesc", "PurchaseSoldQuantity", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total121, txtPart2Total122}},
            New Object() {"B13", cboPartB13, sprPartB13_Sheet1, "05", New String() {AE, AEAdd, "PurchaseSoldDesc", "PurchaseSoldQuantity", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total131, txtPart2Total132}},
            New Object() {"B14", cboPartB14, sprPartB14_Sheet1, "06", New String() {AE, AEAdd, "NatureofFinanceAgree", "TypeOfCurencyDesc", "PurchaseSold", "InterestRateChrgdDesc", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total141, txtPart2Total142}},
            New Object() {"B15", cboPartB15, sprPartB15_Sheet1, "07", New String() {AE, AEAdd, "NatureofGuaranteeAgree", "TypeOfCurencyDesc", "AmountType", "Amount", Method}, New TextBox() {txtPart2Total15}},
            New Object() {"B16", cboPartB16, sprPartB16_Sheet1, "08", New String() {AE, AEAdd, "NatureOfTransaction", "TypeOfCurencyDesc", "AmountType", "Amount", Method}, New TextBox() {txtPart2Total16}},
            New Object() {"B17", cboPartB17, sprPartB17_Sheet1, "09", New String() {AE, AEAdd, "MutualAgreementDesc", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total171, txtPart2Total172}},
            New Object() {"B18", cboPartB18, sprPartB18_Sheet1, "10", New String() {AE, AEAdd, "NatureOfTransaction", "RestructuringAgreement", "RestructuringTerms", Method}, New TextBox() {}},
            New Object() {"B19", cboPartB19, sprPartB19_Sheet1, "11", New String() {AE, AEAdd, "TransactionDesc", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total191, txtPart2Total192}},
            New Object() {"B20", cboPartB20, sprPartB20_Sheet1, "12", New String() {AE, AEAdd, "TransactionDesc", "AmountType", Books, ALP, Method}, New TextBox() {txtPart2Total201, txtPart2Total202}},
            New Object() {"C21", Nothing, sprPartC21_Sheet1, "", New String() {AE, AEAdd, "PANAssociatedEntrps", "RelationWithAE", "BusinessDescription"}, New TextBox() {}},
            New Object() {"C22", cboPartC22, sprPartC22_Sheet1, "13", New String() {"NamePerson", "TransactionDesc", Books, ALP, Method}, New TextBox() {txtPartC221, txtPartC222}},
            New Object() {"C23A", cboPartC23A, sprPartC23A_Sheet1, "14", New String() {"NamePerson", "BusinessDetails", "GoodsServicesDesc", Books, ALP, Method}, New TextBox() {txtPartC23A1, txtPartC23A2}},
            New Object() {"C23B", cboPartC23B, sprPartC23B_Sheet1, "15", New String() {"NamePerson", "BusinessDetails", "GoodsServicesDesc", Books, ALP, Method}, New TextBox() {txtPartC23B1, txtPartC23B2}},
            New Object() {"C24", cboPartC24, sprPartC24_Sheet1, "16", New String() {"NamePerson", "TransactionDesc", "AmountType", Books, ALP, Method}, New TextBox() {txtPartC241, txtPartC242}},
            New Object() {"C25", cboPartC25, sprPartC25_Sheet1, "17", New String() {"NamePerson", "TransactionDesc", "AmountType", Books, ALP, Method}, New TextBox() {txtPartC251, txtPartC252}}}
    End Function

    ''' <summary>
    ''' Writes the rows of a point that no row writer above fits, one element per column named as
    ''' given. A point of transactions gets the UniqueId of the other writers; a list of enterprises
    ''' (no transaction type) writes each row as AssociatedEnterprise. Method and relationship cells
    ''' are written as their letter, as the other writers do.
    ''' </summary>
    Private Sub PointWiseDataWriting(ByVal myspread As SheetView, ByVal number As String, ByVal arrNames() As String)
        On Error Resume Next
        Dim i As Integer, j As Integer
        With myspread
            For i = 0 To .NonEmptyRowCount - 1
                If number = "" Then
                    textWriter.WriteStartElement("AssociatedEnterprise")
                Else
                    textWriter.WriteStartElement("Transactions")
                    textWriter.WriteStartElement("UniqueId")
                    textWriter.WriteElementString("TransactionType", number)
                    j = Array.IndexOf(arrNames, "AmountType")
                    If j >= 0 Then textWriter.WriteElementString("AmountType", .Cells(i, j).Text)
                    textWriter.WriteEndElement()
                End If
                For j = 0 To arrNames.Length - 1
                    If IsLetterColumn(arrNames(j)) Then
                        textWriter.WriteElementString(arrNames(j), .Cells(i, j).Text.Substring(1, 1))
                    ElseIf arrNames(j) <> "AmountType" Then
                        textWriter.WriteElementString(arrNames(j), .Cells(i, j).Text)
                    End If
                Next
                textWriter.WriteEndElement()
            Next
        End With
    End Sub

    Private Function IsLetterColumn(ByVal strName As String) As Boolean
        Return strName = "MethodUsedForDALP" Or strName = "NatureOfRelation"
    End Function

    ''' <summary>
    ''' Reads back every element that GenerateXMLFile writes into the form.
    ''' </summary>
    Private Sub ImportXML(ByVal FileName As String)
        On Error Resume Next
        Dim XDoc As New XmlDocument
        Dim N As XmlNode, C As XmlNode
        Dim arrFields() As Object
        Dim k As Integer, r As Integer

        XDoc.XmlResolver = Nothing
        XDoc.Load(FileName)
        For Each N In XDoc.DocumentElement.ChildNodes
            arrFields = SectionFields(N.Name)
            r = 0
            For Each C In N.ChildNodes
                k = Array.IndexOf(arrFields, C.Name)
                If C.Name = "Date" And k >= 0 Then
                    txtdate.Text = Format(CDate(C.InnerText), "dd/MM/yyyy")
                ElseIf k >= 0 Then
                    arrFields(k + 1).Text = C.InnerText
                ElseIf C.Name = "BusinessCode" Then
                    ' The code gives back "Sector#Sub-sector"; the sector also gives the row its
                    ' sub-sector list.
                    sprPartABusiness_Sheet1.Cells(r, 0).Text = Split(PopulateSector(C.InnerText), "#")(0)
                    PopulateSubSector(r, 0)
                    sprPartABusiness_Sheet1.Cells(r, 1).Text = Split(PopulateSector(C.InnerText), "#")(1)
                    sprPartABusiness_Sheet1.Cells(r, 2).Text = C.InnerText
                    r = r + 1
                ElseIf C.Name.StartsWith("Point") Then
                    LoadPoint(C)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills one point: its Yes/No first (Yes enables the grid, No clears it), then each row in
    ''' document order, then its totals.
    ''' </summary>
    Private Sub LoadPoint(ByVal N As XmlNode)
        Dim pt As Object = Nothing, p As Object
        Dim C As XmlNode
        Dim r As Integer = 0
        For Each p In PointList()
            If pt Is Nothing And "Point" & p(0).Substring(1) = N.Name Then pt = p
        Next
        If pt Is Nothing Then Exit Sub
        For Each C In N.ChildNodes
            Select Case C.Name
                Case "IsApplicable"
                    pt(1).SelectedIndex = IIf(C.InnerText = "Y", 1, 2)
                Case "Transactions", "AssociatedEnterprise"
                    LoadRow(pt(2), pt(4), C, r)
                    r = r + 1
                Case "TotalAmount", "TotalAmountBookOfAccounts"
                    pt(5)(0).Text = C.InnerText
                Case "TotalAmountComputedByAssesse"
                    pt(5)(1).Text = C.InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Puts the elements of one row (and of its UniqueId) into row r, each into the column of its
    ''' name; a method or relationship letter becomes its full "(x) ..." item again.
    ''' </summary>
    Private Sub LoadRow(ByVal sheet As SheetView, ByVal arrNames() As String, ByVal N As XmlNode, ByVal r As Integer)
        Dim C As XmlNode
        Dim j As Integer
        Dim s As String, strItem As String
        If r >= sheet.RowCount Then sheet.RowCount = r + 1
        For Each C In N.ChildNodes
            j = Array.IndexOf(arrNames, C.Name)
            If C.Name = "UniqueId" Then
                LoadRow(sheet, arrNames, C, r)
            ElseIf j >= 0 And IsLetterColumn(C.Name) Then
                strItem = Nothing
                For Each s In CType(sheet.Columns(j).CellType, ComboBoxCellType).Items
                    If strItem Is Nothing And s.StartsWith("(" & C.InnerText & ")") Then strItem = s
                Next
                sheet.Cells(r, j).Text = strItem
            ElseIf j >= 0 Then
                sheet.Cells(r, j).Text = C.InnerText
            End If
        Next
    End Sub
End Class
