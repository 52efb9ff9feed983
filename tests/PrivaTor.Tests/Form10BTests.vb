Imports PrivaTor.My.MyProject
Imports FarPoint.Win.Spread

''' <summary>
''' Form 10B's jobs, each through the form's own handlers, opened as the program opens it (Select
''' Form > Form 10B on the main window, command line "2014 1 1"), and the rules they rest on.
''' </summary>
<Collection("Program")>
Public Class Form10BTests
    Implements IDisposable

    ''' <summary>
    ''' Kept for the MdiParent check and for the FormClosing handler in the close test.
    ''' </summary>
    Private ReadOnly main As frmMainForm
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' The file Save writes for this assessee; Dispose deletes it.
    ''' </summary>
    Private ReadOnly strSaved As String = IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "10BAAAPR1234C-2014-1.xml")
    ''' <summary>
    ''' The file that Generate XML is told to write; Dispose deletes it.
    ''' </summary>
    Private ReadOnly strFile As String = IO.Path.Combine(ProgramFixture.DataDir, "Form10B test.xml")

    Public Sub New()
        ' The form's dates are day first with slashes (masks "00/00/0000", Format "dd/MM/yyyy").
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        ' The command line is set before the main window is built. The saved file names and the
        ' AuditReport2014-15 schema paths asserted below carry its "2014".
        ProgramFixture.SetCommandLine("2014", "1", "1")
        main = Forms.frmMainForm
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The program is closed before the files are deleted and the culture is restored.
        CloseProgram()
        IO.File.Delete(strSaved)
        IO.File.Delete(strFile)
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    Private Function Open() As frm10B
        ' Each call raises the menu again. After a Close it yields a new form, which is what the
        ' load-import test relies on.
        Raise(main, "mnu10B_Click")
        Return Forms.frm10B
    End Function

    ''' <summary>Types one row into a grid, each cell followed by the Change that the grid raises.</summary>
    Private Sub Row(ByVal f As frm10B, ByVal spr As FpSpread, ByVal r As Integer, ByVal ParamArray cells() As String)
        For c = 0 To cells.Length - 1
            ' Setting a cell's text does not raise the grid's Change as typing would, so the
            ' handler is raised by hand with the same row and column. The running totals depend on
            ' it.
            spr.ActiveSheet.Cells(r, c).Text = cells(c)
            Raise(f, spr.Name & "_Change", New ChangeEventArgs(r, c))
        Next
    End Sub

    ''' <summary>Fills every tab with nothing missing; Annexure III gets a row more than its grid has.</summary>
    Private Sub Fill(ByVal f As frm10B)
        f.cboI.SelectedIndex = 2 : f.cbo2.SelectedIndex = 1
        ' Day-first dates, read by the en-GB culture.
        f.txt1.Text = "31/03/2014" : f.txt2.Text = "31/03/2014" : f.txt3.Text = "30/03/2014"
        f.txtComments.Text = "Books verified." : f.txtFirmRegNo.Text = "112233W"
        f.txtAnn1.Text = "10000" : f.cboAnn2.SelectedIndex = 1 : f.txtAnn2b.Text = "2000"
        f.cboAnn3a.SelectedIndex = 2 : f.cboAnn3c.SelectedIndex = 1 : f.cboAnn3.SelectedIndex = 1 : f.txtAnn3.Text = "1500"
        f.cboAnn4.SelectedIndex = 1 : Row(f, f.sprPoint4, 0, "Exempt A", "400") : Row(f, f.sprPoint4, 1, "Exempt B", "600")
        f.txtAnn5.Text = "300" : f.cboAnn6.SelectedIndex = 3 : f.cboAnn7.SelectedIndex = 1 : f.txtAnn7.Text = "Deposited"
        f.cboAnn8a.SelectedIndex = 2 : f.cboAnn8b.SelectedIndex = 1 : f.txtAnn8b.Text = "Bonds" : f.cboAnn8c.SelectedIndex = 2
        f.cboPart21.SelectedIndex = 1 : Row(f, f.sprPart21, 0, "Loan", "5000", "9%", "None")
        f.cboPart22.SelectedIndex = 2
        f.cboPart23.SelectedIndex = 1 : Row(f, f.sprPart23, 0, "Salary", "1200") : Row(f, f.sprPart23, 1, "Allowance", "300")
        f.cboPart24.SelectedIndex = 2
        f.cboPart25.SelectedIndex = 1 : Row(f, f.sprPart25, 0, "Shares", "700")
        f.cboPart26.SelectedIndex = 2 : f.cboPart27.SelectedIndex = 2 : f.cboPart28.SelectedIndex = 2
        ' An Advance with true adds one row (see the Tab test). The loop below writes rows 0 to
        ' 20, 21 rows, the last of which fits only because of this added row.
        Raise(f, "sprPart3_Advance", New AdvanceEventArgs(True))
        For r = 0 To 20
            ' Amounts 100 to 120, with Yes on even rows and No on odd ones, so each row differs.
            Row(f, f.sprPart3, r, "Concern " & r, "Equity", CStr(100 + r), "5", If(r Mod 2 = 0, "Yes", "No"))
        Next
    End Sub

    ''' <summary>What the form shows on its four tabs: each box's and combo's text and state, each grid's filled cells.</summary>
    Private Function Snapshot(ByVal f As frm10B) As List(Of String)
        Dim lst As New List(Of String)
        For Each page In {f.TabPage1, f.TabPage2, f.TabPage3, f.TabPage4}
            ' Only controls placed directly on a tab page are read; nested containers are not
            ' entered.
            For Each c As Control In page.Controls
                If TypeOf c Is FpSpread Then
                    Dim sh = CType(c, FpSpread).ActiveSheet
                    ' The grid's enabled state and filled-row count are recorded as well, so a
                    ' grid left open, or one with an extra row, also fails a comparison.
                    lst.Add(c.Name & " " & c.Enabled & " " & sh.NonEmptyRowCount)
                    ' Reads rows 0 to NonEmptyRowCount − 1, which covers the filled rows when they
                    ' run from the top without gaps, as Row fills them.
                    For r = 0 To sh.NonEmptyRowCount - 1
                        For col = 0 To sh.ColumnCount - 1
                            lst.Add(c.Name & "(" & r & "," & col & ") " & sh.Cells(r, col).Text)
                        Next
                    Next
                ElseIf TypeOf c Is TextBoxBase OrElse TypeOf c Is ComboBox Then
                    ' Name, enabled state and text together, so a box in the wrong state fails
                    ' even when its text matches.
                    lst.Add(c.Name & " " & c.Enabled & " " & c.Text)
                End If
            Next
        Next
        Return lst
    End Function

    Private Function Errors(ByVal f As frm10B) As List(Of String)
        ' Counts only non-empty rows, so blank rows after the last message are not listed.
        Return Enumerable.Range(0, f.sprError_Sheet1.NonEmptyRowCount).Select(Function(r) f.sprError_Sheet1.Cells(r, 0).Text).ToList()
    End Function

    Private Function ReportText(ByVal strName As String) As String
        Return CType(cr10B.ReportDefinition.ReportObjects(strName), CrystalDecisions.CrystalReports.Engine.TextObject).Text
    End Function

    <Fact>
    Public Sub Load_FillsTheAssesseeTheAuditorsAndToday()
        Dim f = Open()
        Assert.Same(main, f.MdiParent)
        Assert.Equal({"Ravi Traders", "AAAPR1234C", "Pune", Today.ToString("dd/MM/yyyy")}, {f.txtName.Text, f.txtPAN.Text, f.txtPlace.Text, f.txtdate.Text})
        Assert.Equal("Meena Shah", f.CboCAName.GetItemText(f.CboCAName.Items(0)))
        Assert.Equal("Ravi Traders", f.lblName.Text)
    End Sub

    <Fact>
    Public Sub Load_ImportsTheSavedFile_GivingBackTheSavedForm()
        Dim f = Open()
        ' Nothing is imported by hand. The reopened form must show the saved values by itself,
        ' equal to the snapshot taken before saving.
        Fill(f)
        Dim saved = Snapshot(f)
        Using New Dialogs
            Raise(f, "btnSave_Click_1")
        End Using
        f.Close()
        Assert.Equal(saved, Snapshot(Open()))
    End Sub

    <Fact>
    Public Sub CAName_Picked_FillsMembershipAddressAndFirmNumber_AndAnnexureIII()
        Dim f = Open()
        ' The three boxes are emptied and the pick cleared first, so the assertion shows that
        ' picking the auditor fills them.
        f.CboCAName.SelectedIndex = -1
        f.txtmembership.Text = ""
        f.txtCAaddr.Text = ""
        f.txtFirmRegNo.Text = ""
        f.CboCAName.SelectedIndex = 0
        Assert.Equal({"123456", "5 Camp, Pune", "112233W"}, {f.txtmembership.Text, f.txtCAaddr.Text, f.txtFirmRegNo.Text})
        Assert.Equal({"Meena Shah", "5 Camp, Pune", "123456"}, {f.txtPart3CAName.Text, f.txtPart3CAAddress.Text, f.txtPart3MembershipNo.Text})
    End Sub

    <Fact>
    Public Sub IWeAndTrustInstitution_ChangeTheWording()
        Dim f = Open()
        ' Index 1 gives the singular wording and index 2 the plural. cbo2 at 2 switches the
        ' wording to Institution.
        f.cboI.SelectedIndex = 1
        Assert.Contains("best of my knowledge", f.lbl1.Text)
        Assert.EndsWith("visited by me", f.lbl2.Text)
        f.cboI.SelectedIndex = 2
        Assert.Contains("best of our knowledge", f.lbl1.Text)
        Assert.Contains("information given to us", f.lbl4.Text)
        f.cbo2.SelectedIndex = 2
        Assert.Contains("above named Institution as at", f.lbl5.Text)
        Assert.Contains("property of the Institution was lent", f.lblPart21.Text)
    End Sub

    <Fact>
    Public Sub YesNoCombos_EnableTheirDetails_AndAnotherAnswerClearsAndDisablesThem()
        Dim f = Open()
        For Each p In {(f.cboAnn2, f.txtAnn2b), (f.cboAnn3, f.txtAnn3), (f.cboAnn6, f.txtAnn6), (f.cboAnn7, f.txtAnn7),
                       (f.cboAnn8a, f.txtAnn8a), (f.cboAnn8b, f.txtAnn8b), (f.cboAnn8c, f.txtAnn8c)}
            ' Yes enables each detail box. Typing and then No must disable it and empty it.
            p.Item1.SelectedIndex = 1
            Assert.True(p.Item2.Enabled, p.Item1.Name)
            p.Item2.Text = "details"
            p.Item1.SelectedIndex = 2
            Assert.False(p.Item2.Enabled, p.Item1.Name)
            Assert.Equal("", p.Item2.Text)
        Next
        For Each p In {(f.cboAnn4, f.sprPoint4), (f.cboPart21, f.sprPart21), (f.cboPart22, f.sprPart22), (f.cboPart23, f.sprPart23),
                       (f.cboPart24, f.sprPart24), (f.cboPart25, f.sprPart25), (f.cboPart26, f.sprPart26), (f.cboPart27, f.sprPart27), (f.cboPart28, f.sprPart28)}
            p.Item1.SelectedIndex = 1
            Assert.True(p.Item2.Enabled, p.Item1.Name)
            ' Two rows are typed through Row, so the grid sees them as the user would. After No,
            ' the row count must fall to 0.
            Row(f, p.Item2, 0, "row 1", "10")
            Row(f, p.Item2, 1, "row 2", "20")
            p.Item1.SelectedIndex = 2
            Assert.False(p.Item2.Enabled, p.Item1.Name)
            Assert.Equal(0, p.Item2.ActiveSheet.NonEmptyRowCount)
        Next
    End Sub

    <Fact>
    Public Sub SignatoryFields_AreCopiedToAnnexureIII()
        Dim f = Open()
        f.txtPlace.Text = "Nashik"
        f.txtdate.Text = "30/09/2014"
        f.txtCAaddr.Text = "1 New Road"
        f.txtmembership.Text = "111111"
        Assert.Equal({"Nashik", "30/09/2014", "1 New Road", "111111"},
                     {f.txtPart3Palce.Text, f.txtPart3Date.Text, f.txtPart3CAAddress.Text, f.txtPart3MembershipNo.Text})
    End Sub

    <Fact>
    Public Sub RunningTotals_SumTheAmountColumns()
        Dim f = Open()
        f.cboAnn4.SelectedIndex = 1
        Row(f, f.sprPoint4, 0, "A", "400")
        Row(f, f.sprPoint4, 1, "B", "250")
        ' 400 + 250 = 650, summed from the amount column as each Change comes in.
        Assert.Equal("650", f.txtPart1Total4.Text)
        For Each p In {(f.cboPart21, f.sprPart21, f.txtPart2Total1), (f.cboPart22, f.sprPart22, f.txtPart2Total2), (f.cboPart23, f.sprPart23, f.txtPart2Total3),
                       (f.cboPart24, f.sprPart24, f.txtPart2Total4), (f.cboPart25, f.sprPart25, f.txtPart2Total5), (f.cboPart26, f.sprPart26, f.txtPart2Total6),
                       (f.cboPart27, f.sprPart27, f.txtPart2Total7), (f.cboPart28, f.sprPart28, f.txtPart2Total8)}
            p.Item1.SelectedIndex = 1
            Row(f, p.Item2, 0, "A", "100")
            Row(f, p.Item2, 1, "B", "25")
            ' In each Annexure II grid, 100 + 25 = 125 in its total box.
            Assert.Equal("125", p.Item3.Text)
        Next
        Row(f, f.sprPart3, 0, "X Ltd", "Equity", "1000", "50")
        Row(f, f.sprPart3, 1, "Y Ltd", "Equity", "250", "25")
        ' Column 2 sums to 1000 + 250 = 1250, and column 3 to 50 + 25 = 75.
        Assert.Equal({"1250", "75"}, {f.txtPart31.Text, f.txtPart32.Text})
    End Sub

    <Fact>
    Public Sub TabPastTheLastRow_OfAnnexureIIAndIIIGrids_AddsARow()
        Dim f = Open()
        For Each spr In {f.sprPart21, f.sprPart22, f.sprPart23, f.sprPart24, f.sprPart25, f.sprPart26, f.sprPart27, f.sprPart28, f.sprPart3}
            Dim n = spr.ActiveSheet.RowCount
            ' An Advance that is not past the last row must leave the row count alone; only true
            ' adds a row.
            Raise(f, spr.Name & "_Advance", New AdvanceEventArgs(False))
            Assert.Equal(n, spr.ActiveSheet.RowCount)
            Raise(f, spr.Name & "_Advance", New AdvanceEventArgs(True))
            Assert.Equal(n + 1, spr.ActiveSheet.RowCount)
        Next
    End Sub

    <Fact>
    Public Sub Save_WritesTheAssesseesFileAndSaysSo_WithoutPANItRefuses()
        Dim f = Open()
        Using d As New Dialogs
            ' The PAN is left as loaded, so it matches the assessee and the save goes through.
            Raise(f, "btnSave_Click_1")
            Assert.Equal({"Data Saved"}, d.Messages)
        End Using
        Dim doc As New Xml.XmlDocument
        doc.Load(strSaved)
        Assert.Equal("FORM10B", doc.DocumentElement.Name)
        ' Removed so that a later load of this form finds no saved file.
        IO.File.Delete(strSaved)
        f.txtPAN.Text = ""
        Using d As New Dialogs
            Raise(f, "btnSave_Click_1")
            Assert.Equal({"To save the Details, PAN on Assessee Index and on Form 10B should be same."}, d.Messages)
        End Using
        ' With an empty PAN the name would be "10B-2014-1.xml". Its absence shows that the refusal
        ' wrote nothing.
        Assert.False(IO.File.Exists(IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "10B-2014-1.xml")))
    End Sub

    <Fact>
    Public Sub GenerateXml_WritesTheChosenFile_AndShowsTheValidationErrorTab()
        Dim f = Open()
        ' Point 2(2) and point 2(3) each get one row, so the XML can show which grid each element
        ' was read from.
        f.cboPart22.SelectedIndex = 1
        Row(f, f.sprPart22, 0, "Hall", "800")
        f.cboPart23.SelectedIndex = 1
        Row(f, f.sprPart23, 0, "Salary", "1200")
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(f, "btnGenerateXML_Click_1")
            Assert.Equal({"XML File Generated Successfully"}, d.Messages)
        End Using
        Assert.Same(f.TabPage5, f.TabControl1.SelectedTab)
        Dim doc As New Xml.XmlDocument
        doc.Load(strFile)
        Assert.Equal("FORM10B", doc.DocumentElement.Name)
        ' Point 3's rows come from point 3's grid.
        Assert.Equal("Hall", doc.GetElementsByTagName("PropertyMadeDtls")(0).InnerText)
        Assert.Equal("Salary", doc.GetElementsByTagName("PaymntMadeDtls")(0).InnerText)
        ' One typed row gives exactly one payment element; no blank rows are written.
        Assert.Equal(1, doc.GetElementsByTagName("PaymntMadeDtl").Count)
    End Sub

    <Fact>
    Public Sub GenerateXml_OfAFormWithNothingMissing_StartsTheValidator()
        Dim f = Open()
        Fill(f)
        Using New Dialogs(DialogResult.OK, strFile)
            Raise(f, "btnGenerateXML_Click_1")
        End Using
        ' With nothing missing, the validation tab has no rows, and the validator is started with
        ' the year's schema path.
        Assert.Empty(Errors(f))
        Assert.True(ProgramFixture.EndStarted("GalreRen XML Validator.exe AuditReport2014-15\Form10B.xsd"))
    End Sub

    <Fact>
    Public Sub ValidationErrorTab_ListsEachMissingField()
        Dim f = Open()
        f.txtdate.Text = ""
        ' "123" is too short for the seven-character firm number.
        f.txtFirmRegNo.Text = "123"
        f.TabControl1.SelectedIndex = 4
        ' Compared in order, so the form's checks must list in this order. The point 3 drop-down
        ' message appears twice, and both copies are required.
        Assert.Equal({"Please select an option from the list in Form 10B Tab.",
                      "Please select the date as on which the B/S and P&L A/c has been prepared.",
                      "Please select an option from the list in Form 10B.",
                      "Please select the date as on which B/S has been prepared.",
                      "Please select the date as on which P&L A/c has been prepared.",
                      "Please enter the valid date of signing of the report.",
                      "Please select one of the options in point 2 of Annexure-I.",
                      "Please select one of the options in point 3 of Annexure-I.",
                      "Please select an option from the drop down menu in point 3 of Annexure-I.",
                      "Please select an option from the drop down menu in point 3 of Annexure-I.",
                      "Please select one of the options in point 4 of Annexure-I.",
                      "Please select one of the options in point 6 of Annexure-I.",
                      "Please select one of the options in point 7 of Annexure-I.",
                      "Please select one of the options in point 8(a) of Annexure-I.",
                      "Please select one of the options in point 8(b) of Annexure-I.",
                      "Please select one of the options in point 8(c) of Annexure-I.",
                      "Please enter 7 character/digit firm registration No or leave blank."}, Errors(f))
        ' Filled in, a field leaves the list; a Yes asks for its details.
        f.txtdate.Text = "30/09/2014"
        f.txtFirmRegNo.Text = ""
        ' Yes on point 7 with no details adds the message asserted at the end.
        f.cboAnn7.SelectedIndex = 1
        ' Leaving the validation tab and selecting it again rebuilds the list with the current
        ' values.
        f.TabControl1.SelectedIndex = 0
        f.TabControl1.SelectedIndex = 4
        Assert.DoesNotContain("Please enter the valid date of signing of the report.", Errors(f))
        ' A partly typed date is listed too: the export could not write it.
        f.txtdate.Text = "30/09/20"
        f.TabControl1.SelectedIndex = 0
        f.TabControl1.SelectedIndex = 4
        Assert.Contains("Please enter the valid date of signing of the report.", Errors(f))
        Assert.DoesNotContain("Please enter 7 character/digit firm registration No or leave blank.", Errors(f))
        Assert.Contains("Please enter relevant amount in point 7 of Annexure-I as you have chosen Yes.", Errors(f))
    End Sub

    <Fact>
    Public Sub ImportFromXml_ClearsTheForm_AndReadsBackAllThatSaveWrote()
        Dim f = Open()
        Fill(f)
        Dim saved = Snapshot(f)
        Using New Dialogs
            Raise(f, "btnSave_Click_1")
        End Using
        ' After the save, the changes cover a text, a box, a grid answer turned to No, a detail
        ' box opened and a 22nd grid row. The import must undo every one, down to enabled states
        ' and row counts.
        f.txtComments.Text = "Changed"
        f.txtFirmRegNo.Text = ""
        f.cboPart21.SelectedIndex = 2
        f.cboAnn6.SelectedIndex = 1
        Raise(f, "sprPart3_Advance", New AdvanceEventArgs(True))
        Row(f, f.sprPart3, 21, "Extra Ltd", "Equity", "5000")
        Using New Dialogs(DialogResult.OK, strSaved)
            Raise(f, "btnImportXML_Click_1")
        End Using
        Assert.Equal(saved, Snapshot(f))
    End Sub

    <Fact>
    Public Sub CheckWithValidator_StartsItWithTheYearsSchema()
        Dim f = Open()
        Raise(f, "btnCheckWithValidator_Click")
        Assert.True(ProgramFixture.EndStarted("GalreRen XML Validator.exe AuditReport2014-15\Form10B.xsd"))
        ' strYear is shared with the program. It is put back to "2014" before the assertion, so
        ' later tests see 2014 even if that assertion fails.
        strYear = "2013"
        Raise(f, "btnCheckWithValidator_Click")
        strYear = "2014"
        ' A 2013 year gives the 2013-14 schema folder.
        Assert.True(ProgramFixture.EndStarted("GalreRen XML Validator.exe AuditReport2013-14\Form10B.xsd"))
    End Sub

    <Fact>
    Public Sub PreviewAndPrint_GiveTheFilledReport()
        Dim f = Open()
        f.cboPart21.SelectedIndex = 1
        Row(f, f.sprPart21, 0, "Loan", "5000", "9%", "None")
        Raise(f, "btnPreview_Click")
        Assert.True(Forms.frmRepPreview.Visible)
        Assert.Same(cr10B, Forms.frmRepPreview.crsReportViewer.ReportSource)
        Assert.Equal({"Ravi Traders", "Loan", "9%"}, {ReportText("txtName"), ReportText("txttrsDetail1"), ReportText("txttrsRate1")})
        ' The preview is closed before printing so that only the print window is left to find.
        Forms.frmRepPreview.Close()
        Dim strPrintout = IO.Path.Combine(IO.Path.GetTempPath(), "Form10B-printout.txt")
        ' Deleted first so the assertion reads this run's printout and not an older one.
        IO.File.Delete(strPrintout)
        Raise(f, "btnPrint_Click")
        Assert.Equal("10B", strFormToPrint)
        Raise(System.Windows.Forms.Application.OpenForms.OfType(Of frmPrint).Single(), "btnPrint_Click")
        Assert.Contains("Loan", IO.File.ReadAllText(strPrintout))
    End Sub

    <Fact>
    Public Sub Close_EndsTheProgram()
        Dim f = Open()
        ' The main window refuses the exit that Close asks for, so that the test host goes on.
        Dim reason As CloseReason = CloseReason.None
        ' Records why the main window is closing and cancels the close.
        Dim refuse As FormClosingEventHandler = Sub(sender, e)
                                                    reason = e.CloseReason
                                                    e.Cancel = True
                                                End Sub
        AddHandler main.FormClosing, refuse
        Raise(f, "btnClose_Click_1")
        ' Removed so that CloseProgram in Dispose can close the main window.
        RemoveHandler main.FormClosing, refuse
        ' ApplicationExitCall shows that the button's handler asked the whole application to exit,
        ' not just this form.
        Assert.Equal(CloseReason.ApplicationExitCall, reason)
    End Sub
End Class
