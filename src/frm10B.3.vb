' Exports what the user entered on this form as a Form 10B XML document and checks the same
' entries for gaps. A click on btnGenerateXML runs GenerateXMLFile, which writes the whole
' document in one forward pass with an XmlTextWriter. In interactive mode it then calls
' ValidateFile, whose True result means problems were found and listed in the error grid; a False
' result clears that grid and starts an external validator program with the year's schema path.
' blnSave is form state shared with other code: when True, the export writes silently to a fixed
' folder, skips the message and the checks, and then sets blnSave back to False. Two combo
' handlers enable the grids for points 1 and 2 of Part 2 only while their combo is on its second
' entry, and they empty those grids otherwise.
Imports System.Xml
Imports System.Text
Imports System.Windows.Forms
Imports excel = Microsoft.Office.Interop.Excel
Imports System.IO
Imports Excel_Excel = Microsoft.Office.Interop.Excel
Partial Public Class frm10B
    Inherits Form

    ''' <summary>
    ''' Every click takes whichever path blnSave currently selects; a run that reaches its end
    ''' always leaves blnSave False, so the next click shows the save dialog.
    ''' </summary>
    Private Sub btnGenerateXML_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateXML.Click
        GenerateXMLFile()
    End Sub


    ''' <summary>
    ''' Elements come out in exactly the order they are written, because the writer is forward-only.
    ''' Each WriteStartElement must be closed by a matching WriteEndElement in reverse nesting
    ''' order, or later sections land inside the wrong parent.
    ''' </summary>
    Private Sub GenerateXMLFile()

        ' Any failing statement is skipped and the next one runs. A date box that cannot be parsed
        ' drops only that one element, and the success message still appears; the checks after it
        ' then list the date and the validator is not started.
        On Error Resume Next

        Dim file As New SaveFileDialog
        Dim Writer As XmlTextWriter
        Dim i As Integer
        Dim path As String

        ' Silent mode builds its own file name and never shows a dialog, a success message or the
        ' checks; only the interactive branch does those after the file is closed.
        If blnSave = True Then

            ' The name is "10B" followed directly by the PAN. With PAN ABCDE1234F, year 2014 and
            ' assessee number 7, this gives DBPath & "PrivaTor\10BABCDE1234F-2014-7.xml".
            Writer = New XmlTextWriter(DBPath & "PrivaTor\10B" & txtPAN.Text + "-" + strYear + "-" + strAssesseeNo + ".xml", New UTF8Encoding(False))

        Else

            file.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
            file.FilterIndex = 0
            ' The suggested name has no "10B" prefix and no extension. When the user types none,
            ' the dialog adds .xml from the selected filter.
            file.FileName = txtPAN.Text + "-" + strYear + "-" + strForm
            ' Cancel leaves before any file is created or opened.
            If file.ShowDialog = DialogResult.Cancel Then Exit Sub
            ' New UTF8Encoding(False) writes UTF-8 without a byte order mark, so the file starts
            ' directly with the XML declaration.
            Writer = New XmlTextWriter(file.FileName, New UTF8Encoding(False))

        End If
        ' A writer that cannot be made (a missing folder, a locked file) ends the export here.
        If Err.Number <> 0 Then
            MsgBox("XML File could not be generated: " & Err.Description)
            Exit Sub
        End If

        ' Indented output only adds line breaks and indentation; element content is unchanged.
        Writer.Formatting = Formatting.Indented


        Writer.WriteStartDocument()
        Writer.WriteStartElement("FORM10B")
        ' An attribute named xmlns declares the default namespace. Every element written below,
        ' including all of Annexture, therefore belongs to it.
        Writer.WriteAttributeString("xmlns", "http://incometaxindiaefiling.gov.in/Form10B")

        Writer.WriteStartElement("CreationInfo")
        Writer.WriteElementString("SWVersionNo", "1.0")
        Writer.WriteElementString("SWCreatedBy", "GalreRen")
        Writer.WriteElementString("XMLCreatedBy", "GalreRen")
        ' The custom pattern gives a four-digit year with zero-padded month and day. A creation on
        ' 5 March becomes "...-03-05".
        Writer.WriteElementString("XMLCreationDate", Format(Date.Now, "yyyy-MM-dd"))
        Writer.WriteElementString("IntermediaryCity", "Delhi")
        Writer.WriteEndElement()

        Writer.WriteStartElement("Form_Details")
        Writer.WriteElementString("FormName", "FORM10B")
        Writer.WriteElementString("Description", lblForm.Text)
        Writer.WriteElementString("AssessmentYear", strYear)
        ' Only the exact text "2014" gets Ver1.0; any other year string, such as "2013" or a
        ' blank, gets Ver1.2. The same test later picks the schema folder for the validator.
        If strYear = "2014" Then
            Writer.WriteElementString("SchemaVer", "Ver1.0")
            Writer.WriteElementString("FormVer", "Ver1.0")
        Else
            Writer.WriteElementString("SchemaVer", "Ver1.2")
            Writer.WriteElementString("FormVer", "Ver1.2")
        End If
        
        Writer.WriteEndElement()

        Writer.WriteStartElement("Declaration")
        Writer.WriteStartElement("Point1")
        ' The combo's position, not its text, is written; implicit conversion turns the Integer
        ' into text, so the third entry gives "2" and no selection gives "-1".
        Writer.WriteElementString("IWe1", cboI.SelectedIndex)
        Writer.WriteElementString("TrustName", txtName.Text)
        Writer.WriteElementString("TrustPAN", txtPAN.Text)
        ' ParseExact needs the box in dd/MM/yyyy, and Format rewrites the value as yyyy-MM-dd, so
        ' "31/03/2014" becomes "2014-03-31". A day or month without its leading zero does not
        ' match the pattern.
        Writer.WriteElementString("BSPLDate", Format(Date.ParseExact(txt1.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        Writer.WriteElementString("TrustInstType", cbo2.SelectedIndex)
        ' Optional fields are left out entirely when blank rather than written as empty elements;
        ' FirmRegNum below follows the same rule.
        If txtComments.Text <> "" Then
            Writer.WriteElementString("Comments", txtComments.Text)
        End If
        Writer.WriteElementString("BSDate", Format(Date.ParseExact(txt2.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        Writer.WriteElementString("PLACDate", Format(Date.ParseExact(txt3.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        Writer.WriteElementString("PlaceofSign", txtPlace.Text)
        Writer.WriteElementString("DateOfSign", Format(Date.ParseExact(txtdate.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        Writer.WriteElementString("Name", CboCAName.Text)
        Writer.WriteElementString("MembershipNo", txtmembership.Text)
        Writer.WriteElementString("Address", txtCAaddr.Text)
        If txtFirmRegNo.Text <> "" Then
            Writer.WriteElementString("FirmRegNum", txtFirmRegNo.Text)
        End If
        ' The first close ends Point1 and the next ends Declaration, before Annexture opens as a
        ' sibling under FORM10B.
        Writer.WriteEndElement()

        Writer.WriteEndElement()

        Writer.WriteStartElement("Annexture")

        Writer.WriteStartElement("Part1")
        ' A blank box is sent as "0" so that the element always carries a value. Any other text,
        ' numeric or not, is passed through as typed.
        Writer.WriteElementString("IncomePrvs", IIf(txtAnn1.Text = "", "0", txtAnn1.Text))
        ' Two-state question: only index 1 writes "Y" plus its detail. Every other index,
        ' including no selection, writes "N" with no detail element.
        If cboAnn2.SelectedIndex = 1 Then
            Writer.WriteElementString("Section11_1", "Y")
            Writer.WriteElementString("Section11_1Dtl", txtAnn2b.Text)
        Else
            Writer.WriteElementString("Section11_1", "N")

        End If

        ' As with IWe1, these two elements hold the raw SelectedIndex of their combos.
        Writer.WriteElementString("AccmltdType", cboAnn3a.SelectedIndex)
        Writer.WriteElementString("PropertyType", cboAnn3c.SelectedIndex)
        ' Three-state question: index 1 gives "Y" plus detail, 2 gives "N" and 3 gives "X". Index
        ' 0 or -1 writes no IncmAcuumulated element at all, which ValidateFile reports.
        If cboAnn3.SelectedIndex = 1 Then
            Writer.WriteElementString("IncmAcuumulated", "Y")
            Writer.WriteElementString("IncmAcuumulatedDtl", txtAnn3.Text)
        ElseIf cboAnn3.SelectedIndex = 2 Then
            Writer.WriteElementString("IncmAcuumulated", "N")
        ElseIf cboAnn3.SelectedIndex = 3 Then
            Writer.WriteElementString("IncmAcuumulated", "X")
        End If

        If cboAnn4.SelectedIndex = 1 Then
            Writer.WriteElementString("Section11_c", "Y")
            ' Each grid row from 0 up to NonEmptyRowCount - 1 becomes one detail element holding
            ' column 0 text and column 1 text. With a count of 3, rows 0, 1 and 2 are written;
            ' with 0, "Y" appears with no detail elements.
            For i = 0 To sprPoint4_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("Section11_cDtl")
                Writer.WriteElementString("DtlsSection11_c", sprPoint4_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("AmtSection11_c", sprPoint4_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        ElseIf cboAnn4.SelectedIndex = 2 Then
            Writer.WriteElementString("Section11_c", "N")
        ElseIf cboAnn4.SelectedIndex = 3 Then
            Writer.WriteElementString("Section11_c", "X")
        End If

        ' Same blank-to-"0" rule as IncomePrvs.
        Writer.WriteElementString("Incm11_2", IIf(txtAnn5.Text = "", "0", txtAnn5.Text))
        If cboAnn6.SelectedIndex = 1 Then
            Writer.WriteElementString("Incm11_2_b", "Y")
            Writer.WriteElementString("Incm11_2_b_Dtl", txtAnn6.Text)
        ElseIf cboAnn6.SelectedIndex = 2 Then
            Writer.WriteElementString("Incm11_2_b", "N")
        ElseIf cboAnn6.SelectedIndex = 3 Then
            Writer.WriteElementString("Incm11_2_b", "X")
        End If


        If cboAnn7.SelectedIndex = 1 Then
            Writer.WriteElementString("Section11_1_b", "Y")
            Writer.WriteElementString("Section11_1_b_Dtl", txtAnn7.Text)
        ElseIf cboAnn7.SelectedIndex = 2 Then
            Writer.WriteElementString("Section11_1_b", "N")
        ElseIf cboAnn7.SelectedIndex = 3 Then
            Writer.WriteElementString("Section11_1_b", "X")
        End If

        ' Points 8(a) to 8(c) are two-state like Section11_1: only index 1 writes "Y" and its
        ' detail, and anything else writes "N".
        If cboAnn8a.SelectedIndex = 1 Then
            Writer.WriteElementString("OthethanCharity", "Y")
            Writer.WriteElementString("OthethanCharityDtl", txtAnn8a.Text)
        Else
            Writer.WriteElementString("OthethanCharity", "N")

        End If
        If cboAnn8b.SelectedIndex = 1 Then
            Writer.WriteElementString("RemainInvstd", "Y")
            Writer.WriteElementString("RemainInvstdDtl", txtAnn8b.Text)
        Else
            Writer.WriteElementString("RemainInvstd", "N")

        End If
        If cboAnn8c.SelectedIndex = 1 Then
            Writer.WriteElementString("NotUtilized", "Y")
            Writer.WriteElementString("NotUtilizedDtl", txtAnn8c.Text)
        Else
            Writer.WriteElementString("NotUtilized", "N")

        End If

        Writer.WriteEndElement()
        ' Part1 is closed just above, so Part2 opens as its sibling inside Annexture.
        Writer.WriteStartElement("Part2")

        ' Each Part 2 point writes a Y or N flag, followed by one detail element per grid row only
        ' when the flag is "Y". This grid supplies four columns per row; the other points below
        ' read two.
        If cboPart21.SelectedIndex = 1 Then
            Writer.WriteElementString("PropertyLent", "Y")
            For i = 0 To sprPart21_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("PropertyLentDtl")
                Writer.WriteElementString("PropertyLentDtls", sprPart21_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("PropertyLentAmt", sprPart21_Sheet1.Cells(i, 1).Text)
                Writer.WriteElementString("PropertyLentRate", sprPart21_Sheet1.Cells(i, 2).Text)
                Writer.WriteElementString("PropertyLentNatr", sprPart21_Sheet1.Cells(i, 3).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("PropertyLent", "N")

        End If
        ' The cboPart21 and cboPart22 handlers empty and disable these grids whenever their combo
        ' leaves index 1, so a "N" here never has stale rows behind it.
        If cboPart22.SelectedIndex = 1 Then
            Writer.WriteElementString("PropertyMade", "Y")
            For i = 0 To sprPart22_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("PropertyMadeDtl")
                Writer.WriteElementString("PropertyMadeDtls", sprPart22_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("PropertyMadeAmt", sprPart22_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("PropertyMade", "N")

        End If
        If cboPart23.SelectedIndex = 1 Then
            Writer.WriteElementString("PaymntMade", "Y")
            For i = 0 To sprPart23_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("PaymntMadeDtl")
                Writer.WriteElementString("PaymntMadeDtls", sprPart23_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("PaymntMadeAmt", sprPart23_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("PaymntMade", "N")

        End If
        If cboPart24.SelectedIndex = 1 Then
            Writer.WriteElementString("ServiceTrust", "Y")
            For i = 0 To sprPart24_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("ServiceTrustDtl")
                Writer.WriteElementString("ServiceTrustDtls", sprPart24_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("ServiceTrustAmt", sprPart24_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("ServiceTrust", "N")

        End If
        If cboPart25.SelectedIndex = 1 Then
            Writer.WriteElementString("ShareSecrty", "Y")
            For i = 0 To sprPart25_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("ShareSecrtyDtl")
                Writer.WriteElementString("ShareSecrtyDtls", sprPart25_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("ShareSecrtyAmt", sprPart25_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("ShareSecrty", "N")

        End If
        If cboPart26.SelectedIndex = 1 Then
            Writer.WriteElementString("ShareSecrtyBhalf", "Y")
            For i = 0 To sprPart26_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("ShareSecrtyBhalfDtl")
                Writer.WriteElementString("ShareSecrtyBhalfDtls", sprPart26_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("ShareSecrtyBhalfAmt", sprPart26_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("ShareSecrtyBhalf", "N")

        End If
        If cboPart27.SelectedIndex = 1 Then
            Writer.WriteElementString("IncomePrprtyDivrt", "Y")
            For i = 0 To sprPart27_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("IncomePrprtyDivrtDtl")
                Writer.WriteElementString("IncomePrprtyDivrtDtls", sprPart27_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("IncomePrprtyDivrtAmt", sprPart27_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("IncomePrprtyDivrt", "N")

        End If
        If cboPart28.SelectedIndex = 1 Then
            Writer.WriteElementString("IncomePrprty", "Y")
            For i = 0 To sprPart28_Sheet1.NonEmptyRowCount - 1
                Writer.WriteStartElement("IncomePrprtyDtl")
                Writer.WriteElementString("IncomePrprtyDtls", sprPart28_Sheet1.Cells(i, 0).Text)
                Writer.WriteElementString("IncomePrprtyAmt", sprPart28_Sheet1.Cells(i, 1).Text)
                Writer.WriteEndElement()
            Next
        Else
            Writer.WriteElementString("IncomePrprty", "N")

        End If

        Writer.WriteEndElement()

        Writer.WriteStartElement("Part3")
        ' Part3 has no flag. Each grid row becomes one InvstmtHeld, and with no rows Part3 holds
        ' only the place and date of signing.
        For i = 0 To sprPart3_Sheet1.NonEmptyRowCount - 1
            Writer.WriteStartElement("InvstmtHeld")
            Writer.WriteElementString("ConcernNameAdr", sprPart3_Sheet1.Cells(i, 0).Text)
            Writer.WriteElementString("ClassOfShare", sprPart3_Sheet1.Cells(i, 1).Text)
            Writer.WriteElementString("NominalValue", sprPart3_Sheet1.Cells(i, 2).Text)
            Writer.WriteElementString("IncmInvstmnt", sprPart3_Sheet1.Cells(i, 3).Text)
            ' Only the exact cell text "Yes" gives "Y". A blank cell or any other spelling gives
            ' "N".
            If sprPart3_Sheet1.Cells(i, 4).Text = "Yes" Then
                Writer.WriteElementString("AmtExcds5Per", "Y")
            Else
                Writer.WriteElementString("AmtExcds5Per", "N")
            End If

            Writer.WriteEndElement()
        Next
        Writer.WriteElementString("PlaceofSign", txtPart3Palce.Text)
        ' ValidateFile checks only the Declaration dates, so an unreadable date here is not listed
        ' in the error grid and DateofSign is simply missing.
        Writer.WriteElementString("DateofSign", Format(Date.ParseExact(txtPart3Date.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture), "yyyy-MM-dd"))
        Writer.WriteEndElement()


        ' These two closes end Annexture and then the FORM10B root, leaving nothing open for
        ' WriteEndDocument.
        Writer.WriteEndElement()
        Writer.WriteEndElement()

        Writer.WriteEndDocument()
        ' Close flushes the buffered output and releases the file. Only after this is the file
        ' complete on disk.
        Writer.Close()

        ' The file has already been written at this point, so it stays on disk even when the
        ' checks that follow find problems.
        If blnSave = False Then MsgBox("XML File Generated Successfully")

        If blnSave = False Then
            ' ValidateFile returns True when it found at least one problem, not when the data is
            ' valid.
            If ValidateFile() Then
                ' With problems listed, the form moves to TabPage5 and the external validator is
                ' not started.
                TabControl1.SelectedTab = TabPage5
            Else
                ' With no problems found, any earlier messages are cleared before the validator
                ' program runs.
                sprError_Sheet1.ClearRange(0, 0, sprError_Sheet1.NonEmptyRowCount, sprError_Sheet1.ColumnCount, True) 'Modified on 16.04.2013
                ' "2014" picks the 2014-15 schema folder and any other year picks the 2013-14 one.
                ' This pairs with the SchemaVer choice made above.
                If strYear = "2014" Then
                    path = "AuditReport2014-15\Form10B.xsd"
                Else
                    path = "AuditReport2013-14\Form10B.xsd"
                End If
                ' The executable path is wrapped in quotes because its file name contains spaces.
                ' The schema path follows after one space as a single argument, since it contains
                ' none.
                Call Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" " & path, AppWinStyle.MaximizedFocus)
            End If
        End If

        ' Both early exits above leave blnSave as it was; only a run that reaches this line resets
        ' it.
        blnSave = False

    End Sub

    ''' <summary>
    ''' Each failing check writes its message to column 0 of the next free error row and adds one to
    ''' iErrors; blnStatus becomes True at the first failure and stays True. For example, with cboI
    ''' on index 0 and the name and PAN blank, rows 0, 1 and 2 get messages, iErrors ends at 3 and
    ''' the result is True.
    ''' </summary>
    Private Function ValidateFile() As Boolean

        Dim blnStatus As Boolean
        Dim iErrors As Short

        ' The grid is wiped first, so a shorter list of messages from this run does not leave
        ' older ones visible below it.
        sprError_Sheet1.ClearRange(0, 0, sprError_Sheet1.Rows.Count, sprError_Sheet1.ColumnCount - 1, True)
        iErrors = 0

        ' -1 means nothing is selected; index 0 is also rejected, so the first entry never counts
        ' as a real answer.
        If cboI.SelectedIndex = -1 Or cboI.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select an option from the list in Form 10B Tab."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        If txtName.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter the Name of trust or institution."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        If txtPAN.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter the PAN of trust or institution."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        ' A date box passes only when its text reads as a date the way the export reads it, so a
        ' blank or partly typed date is listed here and the export's missing element is not missed.
        If Not Date.TryParseExact(txt1.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, Nothing) Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select the date as on which the B/S and P&L A/c has been prepared."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        If cbo2.SelectedIndex = -1 Or cbo2.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select an option from the list in Form 10B."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        If Not Date.TryParseExact(txt2.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, Nothing) Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select the date as on which B/S has been prepared."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        If Not Date.TryParseExact(txt3.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, Nothing) Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select the date as on which P&L A/c has been prepared."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        If CboCAName.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter the name of the CA/ Signing partner of the Firm."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If txtmembership.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter the Membership No. of CA/ Signing partner of the Firm."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If txtCAaddr.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter the office address of the Firm."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If txtPlace.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter the place of signing of the report."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If Not Date.TryParseExact(txtdate.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, Nothing) Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter the valid date of signing of the report."
            blnStatus = True
            iErrors = iErrors + 1
        End If

        ' The -1 and 0 checks give the same message, and since only one of them can match, each
        ' combo adds at most one row for a missing answer.
        If cboAnn2.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 2 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn2.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 2 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        ' Choosing Yes (index 1) makes the matching detail box required. This mirrors the export,
        ' which writes that detail only for index 1.
        If cboAnn2.SelectedIndex = 1 And txtAnn2b.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 2 of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn3.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 3 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn3.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 3 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn3.SelectedIndex = 1 And txtAnn3.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 3 of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn3a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select an option from the drop down menu in point 3 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn3a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select an option from the drop down menu in point 3 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If


        If cboAnn3c.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select an option from the drop down menu in point 3 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn3c.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select an option from the drop down menu in point 3 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn4.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 4 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn4.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 4 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        ' For point 4, Yes needs at least one filled grid row rather than a text box.
        If cboAnn4.SelectedIndex = 1 And sprPoint4_Sheet1.NonEmptyRowCount = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 4 of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        ' txtAnn1 and txtAnn5 have no check here; the export sends "0" for them when blank.
        If cboAnn6.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 6 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn6.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 6 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn6.SelectedIndex = 1 And txtAnn6.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 6 of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn7.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 7 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn7.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 7 of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn7.SelectedIndex = 1 And txtAnn7.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 7 of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8a.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 8(a) of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8a.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 8(a) of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8a.SelectedIndex = 1 And txtAnn8a.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 8(a) of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8b.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 8(b) of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8b.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 8(b) of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8b.SelectedIndex = 1 And txtAnn8b.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 8(b) of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8c.SelectedIndex = -1 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 8(c) of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8c.SelectedIndex = 0 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please select one of the options in point 8(c) of Annexure-I."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        If cboAnn8c.SelectedIndex = 1 And txtAnn8c.Text = "" Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter relevant amount in point 8(c) of Annexure-I as you have chosen Yes."
            blnStatus = True
            iErrors = iErrors + 1
        End If
        ' The firm registration number must be blank or exactly 7 characters. A 6-character entry
        ' fails, adds a row and moves focus to the box; a blank one passes.
        If Len(txtFirmRegNo.Text) <> 0 And Len(txtFirmRegNo.Text) <> 7 Then
            sprError_Sheet1.Cells(iErrors, 0).Text = "Please enter 7 character/digit firm registration No or leave blank."
            blnStatus = True
            txtFirmRegNo.Focus()
            iErrors = iErrors + 1
        End If


        ' Returning blnStatus, which starts False, gives False only when every check passed.
        ValidateFile = blnStatus

    End Function

    ''' <summary>
    ''' Keeps the point 1 grid of Part 2 usable only while the answer is Yes (index 1).
    ''' </summary>
    Private Sub cboPart21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart21.SelectedIndexChanged

        ' No selection leaves the grid's contents and enabled state untouched.
        If cboPart21.SelectedIndex = -1 Then
            Exit Sub
        End If


        If cboPart21.SelectedIndex = 1 Then
            sprPart21.Enabled = True

        Else
            ' Any answer other than index 1 empties the filled rows and locks the grid. Switching
            ' back to Yes therefore starts with an empty table, and the export never sees rows
            ' under a "N".
            sprPart21_Sheet1.ClearRange(0, 0, sprPart21_Sheet1.NonEmptyRowCount, sprPart21_Sheet1.ColumnCount, True)
            sprPart21.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Same rule as cboPart21, applied to the point 2 grid of Part 2.
    ''' </summary>
    Private Sub cboPart22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart22.SelectedIndexChanged

        ' No selection changes nothing.
        If cboPart22.SelectedIndex = -1 Then
            Exit Sub
        End If


        If cboPart22.SelectedIndex = 1 Then
            sprPart22.Enabled = True

        Else
            ' The grid is emptied before being disabled, so a later Yes starts with no earlier
            ' rows.
            sprPart22_Sheet1.ClearRange(0, 0, sprPart22_Sheet1.NonEmptyRowCount, sprPart22_Sheet1.ColumnCount, True)
            sprPart22.Enabled = False
        End If


    End Sub
End Class
