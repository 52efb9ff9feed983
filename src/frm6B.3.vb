' Exports the Form 6B entries on this form to an XML file. The file goes either to a fixed path
' for each assessee when blnSave is set, or to a path the user picks in a save dialog.
' GenerateXMLFile streams everything through one XmlTextWriter in a single pass: creation info,
' form details, the declaration built from the text boxes, then an Annexture section built from
' combo box choices and FarPoint Spread grid rows. Combo indexes and cell captions are mapped to
' short codes such as Y, N and X, and dates are rewritten as yyyy-MM-dd. The form-level blnSave
' flag picks both the destination and the closing message, and it is cleared when the method
' finishes or when the writer cannot be created.
Imports System.Xml
Imports System.Text
Imports System.IO
Imports FarPoint.Win.Spread.Model
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    Private Sub GenerateXMLFile()
        ' A statement that raises an error is skipped and execution moves on to the next one. A
        ' bad date or cell value therefore drops only that element, while the rest of the file is
        ' still written and the closing message still shows. Err is checked only once, right after
        ' the writer is created.
        On Error Resume Next

        ' The dialog is used only when blnSave is False.
        Dim SFD As New SaveFileDialog
        ' One counter is shared by every grid loop below, and each loop sets it afresh from zero.
        Dim i As Integer

        Dim writer As XmlTextWriter
        ' blnSave is a form-level flag set outside this method. True sends the file to a fixed
        ' location with no prompt, and False lets the user choose the path.
        If blnSave = True Then
            ' The fixed path is DBPath, then the PrivaTor folder, then "6B-" plus PAN,
            ' year and assessee number joined by hyphens. For example, PAN AAAAA0000A, year 2014
            ' and assessee 5 give 6B-AAAAA0000A-2014-5.xml. UTF8Encoding(False) writes no byte
            ' order mark.
            writer = New XmlTextWriter(DBPath & "PrivaTor\6B-" & txtPAN.Text & "-" & strYear & "-" & strAssesseeNo & ".xml", New UTF8Encoding(False))
        Else
            SFD.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
            SFD.FilterIndex = 0
            ' The suggested name joins PAN, year and strForm with hyphens, so PAN AAAAA0000A and
            ' year 2014 give AAAAA0000A-2014- followed by whatever strForm holds.
            SFD.FileName = txtPAN.Text & "-" & strYear & "-" & strForm
            ' Cancelling writes nothing and leaves blnSave as it was.
            If SFD.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                writer = New XmlTextWriter(SFD.FileName, New UTF8Encoding(False))
            End If
        End If
        ' A writer that cannot be made (a missing folder, a locked file) ends the export here.
        If Err.Number <> 0 Then
            ' Clearing blnSave here means the next call shows the dialog unless the flag is set
            ' again first.
            MsgBox("XML File could not be generated: " & Err.Description)
            blnSave = False
            Exit Sub
        End If


        ' Indented output puts each element on its own line; it changes only the layout, not the
        ' content.
        writer.Formatting = Formatting.Indented

        ' Writes the XML declaration, which names the encoding given to the writer.
        writer.WriteStartDocument()

        ' FORM6B is the root element and stays open until WriteEndDocument closes it at the end.
        writer.WriteStartElement("FORM6B")
        ' Writing xmlns as a plain attribute declares the default namespace, so the unprefixed
        ' elements written below fall inside it.
        writer.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/Form6B")


        writer.WriteStartElement("CreationInfo")

        ' The creation details are fixed text and do not come from the form.
        writer.WriteElementString("SWVersionNo", "1")
        writer.WriteElementString("SWCreatedBy", "GalreRen")
        writer.WriteElementString("XMLCreatedBy", "GalreRen")

        ' Today's date is formatted as yyyy-MM-dd, so 5 March 2014 gives 2014-03-05.
        writer.WriteElementString("XMLCreationDate", Format(Date.Now, "yyyy-MM-dd"))
        writer.WriteElementString("IntermediaryCity", "Delhi")

        writer.WriteEndElement()

        'Form_Details-----------------------------------------------------

        writer.WriteStartElement("Form_Details")

        writer.WriteElementString("FormName", "FORM6B")
        writer.WriteElementString("Description", "Audit report under section 142(2A) of the Income-tax Act, 1961")
        writer.WriteElementString("AssessmentYear", strYear)
        ' Only assessment year 2014 gets Ver1.0 for both schema and form; any other value of
        ' strYear gets Ver1.2.
        If strYear = "2014" Then
            writer.WriteElementString("SchemaVer", "Ver1.0")
            writer.WriteElementString("FormVer", "Ver1.0")
        Else
            writer.WriteElementString("SchemaVer", "Ver1.2")
            writer.WriteElementString("FormVer", "Ver1.2")
        End If
        writer.WriteEndElement()
        'end Form_Details-----------------------------------------------------


        'Declaration-----------------------------------------------------

        writer.WriteStartElement("Declaration")

        'Point1-----------------------------------------------------
        writer.WriteStartElement("Point1")

        ' The combo's zero-based SelectedIndex is written as text rather than its caption, so no
        ' selection gives -1.
        writer.WriteElementString("IWe1", cboi_we1.SelectedIndex)
        writer.WriteElementString("AssesseeName", txtname.Text)
        writer.WriteElementString("AssesseeAddress", txtaddress.Text)
        writer.WriteElementString("AssesseePAN", txtPAN.Text)
        ' CDate parses txtdate1 with the current culture's date rules, unlike the fixed dd/MM/yyyy
        ' parsing used for the later dates.
        writer.WriteElementString("BalanceSheetYearEnding", Format(CDate(txtdate1.Text), "yyyy-MM-dd"))
        writer.WriteElementString("HeadOfficeLocation", txtoffice.Text)
        writer.WriteElementString("BranchLocation", txtBranch.Text)
        writer.WriteEndElement()
        'end Point1-----------------------------------------------------

        'Point2-----------------------------------------------------
        writer.WriteStartElement("Point2")

        writer.WriteElementString("Comments", txtcomments.Text)
        ' ParseExact accepts only the dd/MM/yyyy shape, so 31/03/2014 becomes 2014-03-31. Any
        ' other shape raises an error, and the error handler then leaves this element out.
        writer.WriteElementString("BalanceSheetYearEnding", Format(Date.ParseExact(txtdate2.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        writer.WriteElementString("AccYearEnding", Format(Date.ParseExact(txtdate3.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))

        writer.WriteEndElement()
        'end Point2-----------------------------------------------------

        'Point3-----------------------------------------------------

        writer.WriteStartElement("Point3")

        writer.WriteElementString("AOName", txtofficer.Text)
        writer.WriteElementString("OrderNo", txtorderNo.Text)
        writer.WriteElementString("OrderDate", Format(Date.ParseExact(txtdate4.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))

        writer.WriteEndElement()
        'end Point3-----------------------------------------------------

        writer.WriteElementString("Place", txtPlace.Text)
        ' Place, Date, Name, MemNo, Address and FirmRegNum sit directly inside Declaration, after
        ' the three Point elements.
        writer.WriteElementString("Date", Format(Date.ParseExact(txtdate5.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        writer.WriteElementString("Name", txtCAName.Text)
        writer.WriteElementString("MemNo", txtMembership.Text)
        writer.WriteElementString("Address", txtOAddress.Text)
        writer.WriteElementString("FirmRegNum", txtFRN.Text)

        ' Closes Declaration; Annexture opens next and stays open until nearly the end.
        writer.WriteEndElement()
        'end Declaration-----------------------------------------------------

        'Annexture---------------Annexture---------------

        writer.WriteStartElement("Annexture")

        '2(i)-----------------------------------------------------
        writer.WriteElementString("AccBoosDetails", txt1.Text)
        ' The combo caption is upper-cased and written as the code, so the item text itself
        ' decides the value.
        writer.WriteElementString("AccountingMethod", cbo2i.Text.ToUpper)
        '2(ii)-----------------------------------------------------
        writer.WriteElementString("ChangeInMethodOfAcc", If(cbo2ii.SelectedIndex = 1, "Y", "N"))

        If cbo2ii.SelectedIndex = 1 Then
            writer.WriteElementString("ChangeDetailsOfAccMethod", txt2ii.Text)
        End If
        '3(ii a)-----------------------------------------------------
        If txt3ia.Text <> "" Then
            writer.WriteElementString("RawMaterials", txt3ia.Text)
        End If
        '3(ii b)-----------------------------------------------------
        If txt3ib.Text <> "" Then
            writer.WriteElementString("Stores", txt3ib.Text)
        End If
        '3(ii c)-----------------------------------------------------
        If txt3ic.Text <> "" Then
            writer.WriteElementString("WorkInProgress", txt3ic.Text)
        End If
        '3(ii d)-----------------------------------------------------
        If txt3id.Text <> "" Then
            writer.WriteElementString("StockInTrade", txt3id.Text)
        End If
        '3(iii)-----------------------------------------------------
        If cbo3ii.SelectedIndex <> 0 Then
            writer.WriteElementString("ChangeInMethodOfEval", If(cbo3ii.SelectedIndex = 1, "Y", "N"))
        End If

        If txt3iii.Text <> "" Then
            writer.WriteElementString("ProfitOrLossAffected", txt3iii.Text)
        End If

        ' One QuntitativeDetails element wraps the raw material, finished product and by-product
        ' rows, in that order, and is closed after the third loop.
        writer.WriteStartElement("QuntitativeDetails")

        ' Every row of the sheet is visited, and a row whose first cell holds no value is skipped,
        ' so blank rows between entries are passed over.
        For i = 0 To spr4raw_Sheet1.Rows.Count - 1
            If spr4raw_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("RawMaterial")

                writer.WriteElementString("ItemName", spr4raw_Sheet1.Cells(i, 0).Text)
                ' Units are cut to their first three characters, so Kilograms becomes Kil and Nos
                ' stays Nos, while an empty unit stays empty. IIf evaluates both branches, which
                ' does no harm here because Left on empty text returns empty text.
                writer.WriteElementString("Unit", IIf(spr4raw_Sheet1.Cells(i, 1).Text = "", "", Microsoft.VisualBasic.Left(spr4raw_Sheet1.Cells(i, 1).Text, 3)))
                writer.WriteElementString("OpeningStock", spr4raw_Sheet1.Cells(i, 2).Value)
                writer.WriteElementString("PurchasesDuringYear", spr4raw_Sheet1.Cells(i, 3).Value)
                writer.WriteElementString("ConsumptionDuringYear", spr4raw_Sheet1.Cells(i, 4).Value)
                writer.WriteElementString("SalesDuringYear", spr4raw_Sheet1.Cells(i, 5).Value)
                writer.WriteElementString("ClosingStock", spr4raw_Sheet1.Cells(i, 6).Value)
                writer.WriteElementString("YieldOfFinishedProducts", spr4raw_Sheet1.Cells(i, 7).Value)
                writer.WriteElementString("PctOfYield", spr4raw_Sheet1.Cells(i, 8).Value)
                writer.WriteElementString("Shortage", spr4raw_Sheet1.Cells(i, 9).Value)

                writer.WriteEndElement()
            End If
        Next

        For i = 0 To spr4finished_Sheet1.Rows.Count - 1
            If spr4finished_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("FinishedProduct")

                ' Item names here come from the cell Value, whereas the raw material loop uses the
                ' cell Text.
                writer.WriteElementString("ItemName", spr4finished_Sheet1.Cells(i, 0).Value)
                writer.WriteElementString("Unit", IIf(spr4finished_Sheet1.Cells(i, 1).Text = "", "", Microsoft.VisualBasic.Left(spr4finished_Sheet1.Cells(i, 1).Text, 3)))
                writer.WriteElementString("OpeningStock", spr4finished_Sheet1.Cells(i, 2).Value)
                writer.WriteElementString("PurchasesDuringYear", spr4finished_Sheet1.Cells(i, 3).Value)
                writer.WriteElementString("QuantityManufactured", spr4finished_Sheet1.Cells(i, 4).Value)
                writer.WriteElementString("SalesDuringYear", spr4finished_Sheet1.Cells(i, 5).Value)
                writer.WriteElementString("ClosingStock", spr4finished_Sheet1.Cells(i, 6).Value)
                writer.WriteElementString("Shortage", spr4finished_Sheet1.Cells(i, 7).Value)
                writer.WriteElementString("Percentage", spr4finished_Sheet1.Cells(i, 8).Value)
                writer.WriteEndElement()
            End If
        Next

        ' By-product rows carry the same fields as finished product rows.
        For i = 0 To spr4by_Sheet1.Rows.Count - 1
            If spr4by_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("ByProduct")

                writer.WriteElementString("ItemName", spr4by_Sheet1.Cells(i, 0).Value)
                writer.WriteElementString("Unit", IIf(spr4by_Sheet1.Cells(i, 1).Text = "", "", Microsoft.VisualBasic.Left(spr4by_Sheet1.Cells(i, 1).Text, 3)))
                writer.WriteElementString("OpeningStock", spr4by_Sheet1.Cells(i, 2).Value)
                writer.WriteElementString("PurchasesDuringYear", spr4by_Sheet1.Cells(i, 3).Value)
                writer.WriteElementString("QuantityManufactured", spr4by_Sheet1.Cells(i, 4).Value)
                writer.WriteElementString("SalesDuringYear", spr4by_Sheet1.Cells(i, 5).Value)
                writer.WriteElementString("ClosingStock", spr4by_Sheet1.Cells(i, 6).Value)
                writer.WriteElementString("Shortage", spr4by_Sheet1.Cells(i, 7).Value)
                writer.WriteElementString("Percentage", spr4by_Sheet1.Cells(i, 8).Value)
                writer.WriteEndElement()
            End If
        Next

        writer.WriteEndElement()
        'end4----------------------------------------------------------

        '5(i)-----------------------------------------------------
        If cbo5i.SelectedIndex = 1 Then
            writer.WriteElementString("PhysicalVerConducted", "Y")
            writer.WriteElementString("Descrepancies", txt5ii.Text)
        End If

        If cbo5i.SelectedIndex = 2 Then
            writer.WriteElementString("PhysicalVerConducted", "N")
        End If

        If cbo5i.SelectedIndex = 3 Then
            writer.WriteElementString("PhysicalVerConducted", "X")
        End If

        writer.WriteStartElement("Expenditure")
        ' Val reads the leading number and ignores what follows it. For example, 2500.50 gives
        ' 2500.5, 12abc gives 12 and an empty box gives 0.
        writer.WriteElementString("Advertisement", Val(txt6ai.Text))
        writer.WriteElementString("GuestHouse", Val(txt6aii.Text))
        writer.WriteElementString("Travelling", Val(txt6aiii.Text))
        writer.WriteElementString("Entertainment", Val(txt6aiv.Text))
        writer.WriteElementString("ExpenditureDetails", txt6b.Text)
        writer.WriteEndElement()


        ' PaymentDetails rows are written only when index 1 is chosen; otherwise the grid is not
        ' read.
        writer.WriteElementString("IsFirm", If(cbo7.SelectedIndex = 1, "Y", "N"))
        If cbo7.SelectedIndex = 1 Then
            For i = 0 To spr7_Sheet1.Rows.Count - 1
                If spr7_Sheet1.Cells(i, 0).Value <> Nothing Then
                    writer.WriteStartElement("PaymentDetails")
                    ' Captions map to fixed codes by exact, case-sensitive match. A caption
                    ' outside these five writes no PaymentType, but the amount and remarks are
                    ' still written.
                    If spr7_Sheet1.Cells(i, 0).Text = "Bonus" Then
                        writer.WriteElementString("PaymentType", "BONUS")
                    ElseIf spr7_Sheet1.Cells(i, 0).Text = "Commission" Then
                        writer.WriteElementString("PaymentType", "COMMSSN")
                    ElseIf spr7_Sheet1.Cells(i, 0).Text = "Interest" Then
                        writer.WriteElementString("PaymentType", "INTRST")
                    ElseIf spr7_Sheet1.Cells(i, 0).Text = "Remunartion" Then
                        writer.WriteElementString("PaymentType", "RENUMRTN")
                    ElseIf spr7_Sheet1.Cells(i, 0).Text = "Salary" Then
                        writer.WriteElementString("PaymentType", "SALARY")
                    End If

                    ' The amount is the raw cell Value, not passed through Val.
                    writer.WriteElementString("PaymentAmount", spr7_Sheet1.Cells(i, 1).Value)
                    writer.WriteElementString("Remarks", spr7_Sheet1.Cells(i, 2).Text)
                    writer.WriteEndElement()
                End If
            Next
        End If
        '8
        If cbo8.Text = "Yes" Then
            writer.WriteElementString("IsCompany", "Y")
        Else
            writer.WriteElementString("IsCompany", "N")
        End If
        If cbo8i.Text = "Yes" Then
            writer.WriteElementString("SpentOnStakeHolder", "Y")
        Else
            writer.WriteElementString("SpentOnStakeHolder", "N")
        End If

        'Stack Holder Remunaration
        For i = 0 To spr8i_Sheet1.NonEmptyRowCount - 1
            writer.WriteStartElement("ExpenditureForStakeHolder")
            writer.WriteElementString("PersonName", spr8i_Sheet1.Cells(i, 0).Text)
            ' An unmatched relation or expenditure caption leaves that element out, while the rest
            ' of the row is still written.
            If spr8i_Sheet1.Cells(i, 1).Text = "Director" Then
                writer.WriteElementString("Relation", "DIRECTR")
            ElseIf spr8i_Sheet1.Cells(i, 1).Text = "Person who has a substantial intrest in the company" Then
                writer.WriteElementString("Relation", "INTPERSN")
            ElseIf spr8i_Sheet1.Cells(i, 1).Text = "Relative of the director or of person who has a substancial intrest in the company" Then
                writer.WriteElementString("Relation", "RELATIVE")
            End If
            If spr8i_Sheet1.Cells(i, 2).Text = "Amenity" Then
                writer.WriteElementString("ExpenditureType", "AMNETY")
            ElseIf spr8i_Sheet1.Cells(i, 2).Text = "Benefit" Then
                writer.WriteElementString("ExpenditureType", "BENEFIT")
            ElseIf spr8i_Sheet1.Cells(i, 2).Text = "Remunaration" Then
                writer.WriteElementString("ExpenditureType", "RENUMRTN")
            End If
            writer.WriteElementString("Amount", Val(spr8i_Sheet1.Cells(i, 3).Value))
            ' Remarks appear only when the cell has text.
            If spr8i_Sheet1.Cells(i, 4).Text <> "" Then
                writer.WriteElementString("Remarks", spr8i_Sheet1.Cells(i, 4).Text)
            End If
            writer.WriteEndElement()
        Next

        ' Like the other Yes/No combos, only the exact caption Yes gives Y.
        If cbo8ii.Text = "Yes" Then
            writer.WriteElementString("SpentAssetOnStakeHolder", "Y")
        Else
            writer.WriteElementString("SpentAssetOnStakeHolder", "N")
        End If
        'Stack Holder Advance
        For i = 0 To spr8ii_Sheet1.NonEmptyRowCount - 1
            writer.WriteStartElement("ExpendAsAssetForStakeHolder")
            writer.WriteElementString("PersonName", spr8ii_Sheet1.Cells(i, 0).Text)
            If spr8ii_Sheet1.Cells(i, 1).Text = "Director" Then
                writer.WriteElementString("Relation", "DIRECTR")
            ElseIf spr8ii_Sheet1.Cells(i, 1).Text = "Person who has a substantial intrest in the company" Then
                writer.WriteElementString("Relation", "INTPERSN")
            ElseIf spr8ii_Sheet1.Cells(i, 1).Text = "Relative of the director or of person who has a substancial intrest in the company" Then
                writer.WriteElementString("Relation", "RELATIVE")
            End If
            ' Only Yes gives Y, so a blank cell counts as N.
            If spr8ii_Sheet1.Cells(i, 2).Text = "Yes" Then
                writer.WriteElementString("IsEmployee", "Y")
            Else
                writer.WriteElementString("IsEmployee", "N")
            End If
            ' Allowance is written from the raw cell Value, unlike Amount in the loop above, which
            ' passes through Val.
            writer.WriteElementString("Allowance", spr8ii_Sheet1.Cells(i, 3).Value)
            If spr8ii_Sheet1.Cells(i, 4).Text <> "" Then
                writer.WriteElementString("Remarks", spr8ii_Sheet1.Cells(i, 4).Text)
            End If
            writer.WriteEndElement()
        Next

        '9 a i
        writer.WriteStartElement("NonDeductible40A")
        ' Both 9(a) grids are written inside one NonDeductible40A element, with the 40A(2)(a) rows
        ' first and then the 40A(3) rows.
        For i = 0 To spr9a_Sheet1.Rows.Count - 1
            If spr9a_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("Unreasonable40A_2_a")
                writer.WriteElementString("Particulars", spr9a_Sheet1.Cells(i, 0).Text)
                ' CDate uses the current culture, so the same cell text can be read as a different
                ' date on a machine with other date settings.
                writer.WriteElementString("PaymentDate", Format(CDate(spr9a_Sheet1.Cells(i, 1).Text), "yyyy-MM-dd"))
                writer.WriteElementString("Amount", Val(spr9a_Sheet1.Cells(i, 2).Value))
                writer.WriteEndElement()
            End If
        Next
        '9 a ii
        For i = 0 To spr9b_Sheet1.Rows.Count - 1
            If spr9b_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("Unreasonable40A_3")
                writer.WriteElementString("Particulars", spr9b_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("PaymentDate", Format(CDate(spr9b_Sheet1.Cells(i, 1).Text), "yyyy-MM-dd"))
                writer.WriteElementString("Amount", Val(spr9b_Sheet1.Cells(i, 2).Value))
                writer.WriteEndElement()
            End If
        Next
        writer.WriteEndElement()
        '---------------------------------------------------------------------------------------------
        'hundi starts-----------------------------------------------
        '---------------------------------------------------------------------------------------------

        writer.WriteStartElement("Hundi")

        ' The BorrowedOnHundi flag is always written, and HundiDetail rows follow only when index
        ' 1 is chosen. The Hundi element itself is written even when it has no rows.
        writer.WriteElementString("BorrowedOnHundi", If(cbo10.SelectedIndex = 1, "Y", "N"))
        If cbo10.SelectedIndex = 1 Then

            For i = 0 To spr10_Sheet1.Rows.Count - 1
                If spr10_Sheet1.Cells(i, 0).Value <> Nothing Then
                    writer.WriteStartElement("HundiDetail")


                    writer.WriteElementString("Particulars", spr10_Sheet1.Cells(i, 0).Text)
                    writer.WriteElementString("Amount", spr10_Sheet1.Cells(i, 1).Value)
                    writer.WriteEndElement()
                End If
            Next
        End If
        writer.WriteEndElement()
        '---------------------------------------------------------------------------------------------
        'hundi ends-----------------------------------------------
        '---------------------------------------------------------------------------------------------


        'refund
        For i = 0 To spr11a_Sheet1.Rows.Count - 1
            ' These refund, income and liability groups sit directly in Annexture, with no wrapper
            ' element of their own.
            If spr11a_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("ProformaCredits_Drawback_Refund")
                ' Separate Ifs compare lower-case captions exactly, so at most one of them
                ' matches, and an unmatched caption writes no DrawbackParticulars.
                If spr11a_Sheet1.Cells(i, 0).Text = "drawbacks" Then
                    writer.WriteElementString("DrawbackParticulars", "DRWBK")
                End If
                If spr11a_Sheet1.Cells(i, 0).Text = "others" Then
                    writer.WriteElementString("DrawbackParticulars", "OTHERS")
                End If
                If spr11a_Sheet1.Cells(i, 0).Text = "proforma credits" Then
                    writer.WriteElementString("DrawbackParticulars", "PRFRM_CRDT")
                End If
                If spr11a_Sheet1.Cells(i, 0).Text = "refund of duties of custom" Then
                    writer.WriteElementString("DrawbackParticulars", "REFND_CSTM")
                End If
                If spr11a_Sheet1.Cells(i, 0).Text = "refund of duties of excise" Then
                    writer.WriteElementString("DrawbackParticulars", "REFND_EXCS")
                End If
                If spr11a_Sheet1.Cells(i, 0).Text = "refund of sales tax" Then
                    writer.WriteElementString("DrawbackParticulars", "REFND_SALE")
                End If

                ' Only No gives N; any other text, blank included, gives Y.
                writer.WriteElementString("CreditedToAcc", If(spr11a_Sheet1.Cells(i, 1).Text = "No", "N", "Y"))
                writer.WriteElementString("Amount", Val(spr11a_Sheet1.Cells(i, 2).Value))
                writer.WriteElementString("Remarks", spr11a_Sheet1.Cells(i, 3).Text)
                writer.WriteEndElement()
            End If
        Next

        'amount credited to p&l
        For i = 0 To spr11b_Sheet1.Rows.Count - 1
            If spr11b_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("IncomeCreditedToPLAcc")
                ' Expenditure gives EXPNDTR and Income gives INCM, and any other text writes no
                ' Type.
                If spr11b_Sheet1.Cells(i, 0).Text = "Expenditure" Then
                    writer.WriteElementString("Type", "EXPNDTR")
                ElseIf spr11b_Sheet1.Cells(i, 0).Text = "Income" Then
                    writer.WriteElementString("Type", "INCM")
                End If
                writer.WriteElementString("Particulars", spr11b_Sheet1.Cells(i, 1).Text)
                writer.WriteElementString("Amount", spr11b_Sheet1.Cells(i, 2).Value)
                writer.WriteElementString("Year", spr11b_Sheet1.Cells(i, 3).Text)
                writer.WriteEndElement()
            End If
        Next

        'outstanding liabilities
        For i = 0 To spr11c_Sheet1.Rows.Count - 1
            If spr11c_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("ContLiabilityDbtdToPLAcc")
                writer.WriteElementString("Particulars", spr11c_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("Amount", spr11c_Sheet1.Cells(i, 1).Value)
                writer.WriteEndElement()
            End If
        Next

        ' The flag comes from the combo, while the grid below is read whatever the combo says.
        If cbo12.Text = "Yes" Then
            writer.WriteElementString("LoanFromNonBank", "Y")
        Else
            writer.WriteElementString("LoanFromNonBank", "N")
        End If

        For i = 0 To spr12_Sheet1.Rows.Count - 1
            If spr12_Sheet1.Cells(i, 0).Value <> Nothing Then

                writer.WriteStartElement("NonBankLoan")
                writer.WriteElementString("LenderName", spr12_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("LenderAddress", spr12_Sheet1.Cells(i, 1).Text)
                writer.WriteElementString("LenderPan", spr12_Sheet1.Cells(i, 2).Text)
                ' Each of these two columns gives Y only for the exact text Yes.
                writer.WriteElementString("BorrowedOnHundi", If(spr12_Sheet1.Cells(i, 3).Text = "Yes", "Y", "N"))
                writer.WriteElementString("SquaredUpDuringYear", If(spr12_Sheet1.Cells(i, 4).Text = "Yes", "Y", "N"))
                writer.WriteElementString("MaxOutstandingAmount", Val(spr12_Sheet1.Cells(i, 5).Value))
                writer.WriteElementString("InterestRate", Val(spr12_Sheet1.Cells(i, 6).Value))
                writer.WriteElementString("SecurityDetails", spr12_Sheet1.Cells(i, 7).Text)
                writer.WriteElementString("Guarantor", spr12_Sheet1.Cells(i, 8).Text)

                writer.WriteEndElement()
            End If
        Next

        If cbo13.Text = "Yes" Then
            writer.WriteElementString("LoanFromBank", "Y")
        Else
            writer.WriteElementString("LoanFromBank", "N")
        End If

        For i = 0 To spr13_Sheet1.Rows.Count - 1
            If spr13_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("BankLoan")

                writer.WriteElementString("InstName", spr13_Sheet1.Cells(i, 0).Text)
                ' Here Val reads the cell Text rather than its Value.
                writer.WriteElementString("MaxOutstandingAmount", Val(spr13_Sheet1.Cells(i, 1).Text))
                writer.WriteElementString("SecurityDetails", spr13_Sheet1.Cells(i, 2).Text)
                writer.WriteElementString("Guarantor", spr13_Sheet1.Cells(i, 3).Text)
                writer.WriteEndElement()
            End If
        Next

        ' Indexes 1, 2 and 3 give Y, N and X; index 0 or no selection writes nothing.
        If cbo14.SelectedIndex = 1 Then
            writer.WriteElementString("TaxDeductedAtSource", "Y")
        ElseIf cbo14.SelectedIndex = 2 Then
            writer.WriteElementString("TaxDeductedAtSource", "N")
        ElseIf cbo14.SelectedIndex = 3 Then
            writer.WriteElementString("TaxDeductedAtSource", "X")
        End If

        ' The four TDS grids are written in this order: not deducted, short deducted, deducted
        ' late, and deducted but not credited. Each grid becomes its own repeated element directly
        ' in Annexture.
        For i = 0 To spr14i_Sheet1.Rows.Count - 1
            If spr14i_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("DeductableNotDeducted")

                writer.WriteElementString("PartyName", spr14i_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("Pan", spr14i_Sheet1.Cells(i, 1).Text)
                writer.WriteElementString("TaxDeductionSection", spr14i_Sheet1.Cells(i, 2).Text)
                writer.WriteElementString("Amount", Val(spr14i_Sheet1.Cells(i, 3).Value))
                writer.WriteEndElement()
            End If
        Next


        For i = 0 To spr14ii_Sheet1.Rows.Count - 1
            If spr14ii_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("ShortfallOnAccount")

                writer.WriteElementString("PartyName", spr14ii_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("Pan", spr14ii_Sheet1.Cells(i, 1).Text)
                writer.WriteElementString("TaxDeductionSection", spr14ii_Sheet1.Cells(i, 2).Text)
                writer.WriteElementString("AmountShort", Val(spr14ii_Sheet1.Cells(i, 3).Value))
                writer.WriteEndElement()
            End If
        Next


        For i = 0 To spr14iii_Sheet1.Rows.Count - 1
            If spr14iii_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("LateDeduction")

                writer.WriteElementString("PartyName", spr14iii_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("Pan", spr14iii_Sheet1.Cells(i, 1).Text)
                writer.WriteElementString("TaxDeductionSection", spr14iii_Sheet1.Cells(i, 2).Text)
                ' Both dates go through CDate, so a blank or unreadable cell drops only that
                ' element while the rest of the row is still written.
                writer.WriteElementString("DeductionDueDate", Format(CDate(spr14iii_Sheet1.Cells(i, 3).Text), "yyyy-MM-dd"))
                writer.WriteElementString("DeductionActualDate", Format(CDate(spr14iii_Sheet1.Cells(i, 4).Text), "yyyy-MM-dd"))
                writer.WriteElementString("Amount", Val(spr14iii_Sheet1.Cells(i, 5).Value))
                writer.WriteEndElement()
            End If
        Next


        For i = 0 To spr14iv_Sheet1.Rows.Count - 1
            If spr14iv_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("DeductedNotCredited")

                writer.WriteElementString("PartyName", spr14iv_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("Pan", spr14iv_Sheet1.Cells(i, 1).Text)
                writer.WriteElementString("TaxDeductionSection", spr14iv_Sheet1.Cells(i, 2).Text)
                writer.WriteElementString("DeductionDate", Format(CDate(spr14iv_Sheet1.Cells(i, 3).Text), "yyyy-MM-dd"))
                writer.WriteElementString("AmountDeducted", Val(spr14iv_Sheet1.Cells(i, 4).Value))
                writer.WriteElementString("Reason", spr14iv_Sheet1.Cells(i, 5).Text)
                writer.WriteEndElement()
            End If
        Next

        For i = 0 To spr15_Sheet1.Rows.Count - 1
            If spr15_Sheet1.Cells(i, 0).Value <> Nothing Then
                writer.WriteStartElement("PrevYear_Tax_Duty")
                writer.WriteElementString("Description_Tax_Duty", spr15_Sheet1.Cells(i, 0).Text)
                writer.WriteElementString("PaymentDate", Format(CDate(spr15_Sheet1.Cells(i, 1).Text), "yyyy-MM-dd"))
                ' AmountPaid is the raw cell Value, not passed through Val.
                writer.WriteElementString("AmountPaid", spr15_Sheet1.Cells(i, 2).Value)
                writer.WriteEndElement()
            End If
        Next

        ' Follows the same pattern as 5(i) without the X option. Index 1 also writes the details
        ' text, and index 0 writes nothing.
        If cbo15b.SelectedIndex = 1 Then
            writer.WriteElementString("AmntDtDescrepancy", "Y")
            writer.WriteElementString("AmntDtDescrepancyDetails", txt15b.Text)
        End If

        If cbo15b.SelectedIndex = 2 Then
            writer.WriteElementString("AmntDtDescrepancy", "N")
        End If

        ' Closes Annexture; WriteEndDocument then closes FORM6B.
        writer.WriteEndElement()

        writer.WriteEndDocument()
        ' Close flushes the writer and releases the file, so the file on disk may be incomplete
        ' until this runs.
        writer.Close()
        ' The message depends on blnSave, so the flag must be read before it is cleared below.
        If blnSave = False Then
            MsgBox("XML File Generated Successfully")
        Else
            MsgBox("Data saved sucessfully")
        End If

        ' Clearing the flag makes the next call use the dialog path unless blnSave is set again.
        blnSave = False
    End Sub
End Class
