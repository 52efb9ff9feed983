Imports PrivaTor.My.MyProject

''' <summary>Form 10BB's jobs, each through the form's own handlers, opened as the program does.</summary>
<Collection("Program")>
Public Class Form10BBTests
    Implements IDisposable

    ''' <summary>
    ''' Not ReadOnly: the import test closes this form and points frm at the new instance that the
    ''' menu opens.
    ''' </summary>
    Private frm As PrivaTor.frm10BB
    ''' <summary>
    ''' Read when the instance is built, before the constructor sets en-GB, so Dispose can put back
    ''' the culture the thread had. Tests in the collection run one at a time on a shared thread, so
    ''' a culture left behind would reach the next test.
    ''' </summary>
    Private ReadOnly oldCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' The file that Save writes for this assessee. Its name carries the form, the PAN the tests
    ''' type and two further parts. The Save and import tests read it back.
    ''' </summary>
    Private ReadOnly strSaved As String = IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "10BBAAAPR1234C-2014-1.xml")

    Public Sub New()
        ' The form reads and writes its dates as dd/MM/yyyy (CDate, a "  /  /" blank mask): the culture it was made for.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        ' Deleted first so that the Save test's File.Exists check after a refused save cannot pass
        ' on a file left by an earlier test. File.Delete does nothing when the file is absent.
        IO.File.Delete(strSaved)
        ' The main window is shown before the menu handler runs. The Save test then checks that
        ' this window is the form's MdiParent.
        Forms.frmMainForm.Show()
        ' The form is opened through the main window's own menu handler, as a user opens it, and
        ' not by showing frm10BB directly.
        Raise(Forms.frmMainForm, "mnu10BB_Click")
        frm = Forms.frm10BB
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseProgram()
        ' The culture goes back only after CloseProgram, so the forms close while en-GB is still
        ' set.
        Threading.Thread.CurrentThread.CurrentCulture = oldCulture
    End Sub

    ''' <summary>Calls the named handler; the message boxes it showed (answered with answer).</summary>
    Private Function Messages(ByVal strHandler As String, Optional ByVal answer As DialogResult = DialogResult.OK, Optional ByVal strFileName As String = Nothing) As List(Of String)
        ' The Dialogs timer has to be running before the handler is raised, because the handler's
        ' message boxes are modal and Raise would not return until they close. Dispose only stops
        ' the timer, so the returned list keeps what was recorded.
        Using d As New Dialogs(answer, strFileName)
            Raise(frm, strHandler)
            Return d.Messages
        End Using
    End Function

    Private Function Errors() As List(Of String)
        ' Every row of the error grid is read, blank ones too, and the empty texts are dropped.
        ' Rows "A", "", "B" give {"A", "B"}, in grid order.
        Dim s = frm.sprError_Sheet1
        Return Enumerable.Range(0, s.RowCount).Select(Function(r) s.Cells(r, 0).Text).Where(Function(t) t <> "").ToList()
    End Function

    ''' <summary>Fills every field that Generate XML writes, each Yes/No at Yes (16: Yes and No).</summary>
    Private Sub FillForm()
        ' Index 2 is the choice that gives the "We"/"our" wording; see the I/We test.
        frm.cbo11.SelectedIndex = 2
        ' Dates are typed day first, which the en-GB culture set in the constructor reads. txt12
        ' is also copied to txt3c1Date.
        frm.txt12.Text = "31/03/2014"
        frm.txtdate.Text = "15/09/2014"
        For Each t In {frm.txtName, frm.txtHeadOfficeLocation, frm.txtNoOfBranches, frm.txtPlace, frm.txtCAaddr, frm.txtComments, frm.txtAnnexAAdd1,
                       frm.txtAnnexAAdd2, frm.txtAnnexAAdd3, frm.txtAnnexAAdd4, frm.txtAnnexAAdd5, frm.txtPoint7}
            ' Each box gets its own name plus " text", so every value is different. A value read
            ' back into the wrong box fails the import test's comparison.
            t.Text = t.Name & " text"
        Next
        frm.CboCAName.Text = "Meena Shah"
        frm.txtPAN.Text = "AAAPR1234C"
        frm.txtmembership.Text = "123456"
        ' Seven characters. The validation test shows that "1234" raises the 7-character firm
        ' number message.
        frm.txtFirmRegNo.Text = "112233W"
        frm.txtAnnexAAdd6.Text = "411001"
        ' Numeric texts, since points 8 and 9 warn on anything else (see the Points8And9 test).
        frm.txtPoint8.Text = "500000" : frm.txtPoint9.Text = "400000" : frm.txtPoint10.Text = "50000" : frm.txtPoint11.Text = "50000"
        ' Index 19 selects a state, so "State is mandatory." no longer appears.
        frm.cboState.SelectedIndex = 19
        frm.cboAY.SelectedIndex = 4
        frm.cboPoint5.SelectedIndex = 2
        ' Two rows of the point 6 grid, with the number in column 0 and the date in column 1. The
        ' import test reads back exactly these four cells.
        frm.sprPoint6_Sheet1.Cells(0, 0).Text = "DIT/12"
        frm.sprPoint6_Sheet1.Cells(0, 1).Text = "01/04/2010"
        frm.sprPoint6_Sheet1.Cells(1, 0).Text = "DIT/34"
        frm.sprPoint6_Sheet1.Cells(1, 1).Text = "20/05/2012"
        ' Index 1 is Yes. The YesNo test shows that it enables the detail box or grid and that
        ' index 2 closes and clears it.
        For Each c In {frm.cboPoint12a, frm.cboPoint13a, frm.cboPoint14a, frm.cboPoint15a, frm.cboPoint16a, frm.cboPoint17a, frm.cboPoint18a, frm.cboPoint19a}
            c.SelectedIndex = 1
        Next
        ' With 16(a) at Yes and 16(b) at No, the theory below gives an open 16(c), so its 7500 is
        ' kept.
        frm.cboPoint16b.SelectedIndex = 2
        For Each t In {frm.txtPoint12b, frm.txtPoint13b, frm.txtPoint14b, frm.txtPoint17b, frm.txtPoint18b, frm.txtPoint19b}
            t.Text = t.Name & " text"
        Next
        frm.txtPoint16c.Text = "7500"
        ' One row of the 15(b) grid, which is enabled because cboPoint15a is at Yes.
        frm.sprPoint15b_Sheet1.Cells(0, 0).Text = "Fixed deposit"
        frm.sprPoint15b_Sheet1.Cells(0, 1).Text = "250000"
        frm.sprPoint15b_Sheet1.Cells(0, 2).Text = "3 years"
    End Sub

    <Fact>
    Public Sub YesNo_EnablesTheDetailBoxOrGrid_AnotherAnswerClearsAndDisablesIt()
        ' Each combo is paired with its detail box. Yes (1) must enable the box; typing and then
        ' No (2) must disable it and empty it.
        For Each pair In {Tuple.Create(frm.cboPoint12a, frm.txtPoint12b), Tuple.Create(frm.cboPoint13a, frm.txtPoint13b), Tuple.Create(frm.cboPoint14a, frm.txtPoint14b),
                          Tuple.Create(frm.cboPoint17a, frm.txtPoint17b), Tuple.Create(frm.cboPoint18a, frm.txtPoint18b), Tuple.Create(frm.cboPoint19a, frm.txtPoint19b)}
            pair.Item1.SelectedIndex = 1
            Assert.True(pair.Item2.Enabled, pair.Item1.Name)
            pair.Item2.Text = "details"
            pair.Item1.SelectedIndex = 2
            Assert.False(pair.Item2.Enabled, pair.Item1.Name)
            Assert.Equal("", pair.Item2.Text)
        Next
        ' The grid version of the same rule: after No, NonEmptyRowCount 0 shows that the typed row
        ' was cleared.
        frm.cboPoint15a.SelectedIndex = 1
        Assert.True(frm.sprPoint15b.Enabled)
        frm.sprPoint15b_Sheet1.Cells(0, 0).Text = "Shares"
        frm.cboPoint15a.SelectedIndex = 2
        Assert.False(frm.sprPoint15b.Enabled)
        Assert.Equal(0, frm.sprPoint15b_Sheet1.NonEmptyRowCount)
    End Sub

    <Theory>
    <InlineData(1, 1, False)>
    <InlineData(1, 2, True)>
    <InlineData(2, 1, True)>
    <InlineData(2, 2, True)>
    Public Sub Point16c_IsOpenWhen16aOr16bIsNo_AndClearedOtherwise(ByVal a As Integer, ByVal b As Integer, ByVal blnOpen As Boolean)
        ' Both answers start at No, which opens 16(c), so it can hold "100" before the case's
        ' answers are set.
        frm.cboPoint16a.SelectedIndex = 2
        frm.cboPoint16b.SelectedIndex = 2
        frm.txtPoint16c.Text = "100"
        ' a is set before b. For the case (1, 1), a = 1 with b still at 2 keeps the box open; b =
        ' 1 then closes it and clears "100". For (1, 2) the box stays open and keeps "100".
        frm.cboPoint16a.SelectedIndex = a
        frm.cboPoint16b.SelectedIndex = b
        Assert.Equal(blnOpen, frm.txtPoint16c.Enabled)
        Assert.Equal(If(blnOpen, "100", ""), frm.txtPoint16c.Text)
    End Sub

    <Fact>
    Public Sub Points8And9_WarnWhenTheTextIsNotNumeric()
        ' Each text change runs the numeric check. "1200" passes, while "12a" and the emptied ""
        ' each warn, so there are two messages. The expected text keeps the form's own spelling.
        Using d As New Dialogs
            frm.txtPoint8.Text = "1200"
            frm.txtPoint9.Text = "12a"
            frm.txtPoint8.Text = ""
            Assert.Equal({"Enter Numeric valuse only.", "Enter Numeric valuse only."}, d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SignatorysDateAndPlace_GoToAnnexureC_AndTheBalanceSheetDateToPoint3c1()
        ' No handler is raised here: setting Text alone copies the values to Annexure C and point
        ' 3(c)(1).
        frm.txtdate.Text = "15/09/2014"
        frm.txtPlace.Text = "Pune"
        frm.txt12.Text = "31/03/2014"
        Assert.Equal({"15/09/2014", "Pune", "31/03/2014"}, {frm.txtPartCDate.Text, frm.txtPartCPlace.Text, frm.txt3c1Date.Text})
    End Sub

    <Fact>
    Public Sub Load_ShowsTheAssessee_AndTheAuditors_WhoseFirstFillsTheirDetails()
        ' The form fills these on load; the test types nothing before reading them.
        Assert.Equal({"Ravi Traders", "AAAPR1234C", "Ravi Traders"}, {frm.txtName.Text, frm.txtPAN.Text, frm.lblName.Text})
        Assert.Equal("Meena Shah", frm.CboCAName.Text)
        ' The first auditor's membership number, address and firm number are filled without a
        ' pick.
        Assert.Equal({"123456", "5 Camp, Pune", "112233W"}, {frm.txtmembership.Text, frm.txtCAaddr.Text, frm.txtFirmRegNo.Text})
    End Sub

    <Fact>
    Public Sub IWe_We_GivesWeAndOurInTheWording()
        frm.cbo11.SelectedIndex = 2
        Assert.Equal({"We", "We", "our", "our", "our", "our", "our"},
                     {frm.txt21.Text, frm.txt3a1.Text, frm.txt3a2.Text, frm.txt3b1.Text, frm.txt3b2.Text, frm.txt3c1.Text, frm.txt3c2.Text})
    End Sub

    <Fact>
    Public Sub Save_WritesTheAssesseesFile_AndRefusesAnotherPan()
        Assert.Same(Forms.frmMainForm, frm.MdiParent)
        Assert.Equal(FormWindowState.Maximized, frm.WindowState)
        ' A PAN that differs from the assessee's is refused, and the refusal writes nothing. The
        ' File.Exists check relies on the delete in the constructor.
        frm.txtPAN.Text = "AAAPR9999Z"
        Assert.Equal({"To save the Details, PAN on Assessee Index and on Form 10BB should be same."}, Messages("btnSave_Click"))
        Assert.False(IO.File.Exists(strSaved))
        frm.txtPAN.Text = "AAAPR1234C"
        Assert.Equal({"Data Saved"}, Messages("btnSave_Click"))
        ' TrustPAN is found by local name, so any namespace on the saved XML does not matter.
        Assert.Equal("AAAPR1234C", Xml.Linq.XDocument.Load(strSaved).Descendants().First(Function(n) n.Name.LocalName = "TrustPAN").Value)
    End Sub

    <Fact>
    Public Sub GenerateXml_WritesTheChosenFile_AndShowsTheValidationErrors()
        ' A temp file whose name includes the process id, so two runs of the suite do not share
        ' it.
        Dim strFile = IO.Path.Combine(IO.Path.GetTempPath(), "Form10BBTests-" & Process.GetCurrentProcess().Id & ".xml")
        frm.txtPAN.Text = "AAAPR1234C"
        ' The file name answers the save dialog. Dialogs cancels only an open dialog whose file is
        ' missing, so a file that does not exist yet is accepted here.
        Assert.Equal({"XML File Generated Successfully"}, Messages("btnGenerateXML_Click", DialogResult.OK, strFile))
        Assert.Equal("FORM10BB", Xml.Linq.XDocument.Load(strFile).Root.Name.LocalName)
        IO.File.Delete(strFile)
        ' The form is incomplete (no state), yet the XML is written. The handler then moves to the
        ' validation tab and lists what is missing.
        Assert.Same(frm.TabPage5, frm.TabControl1.SelectedTab)
        Assert.Contains("State is mandatory.", Errors())
    End Sub

    <Fact>
    Public Sub ValidationTab_ListsEachMissingField_AndDropsFilledOnes()
        ' Each change is meant to raise one listed message: no PAN, 16(a) and 16(b) both No with
        ' 16(c) empty, and a four-character firm number. Index 4 is the validation tab.
        frm.txtPAN.Text = ""
        frm.cboPoint16a.SelectedIndex = 2
        frm.cboPoint16b.SelectedIndex = 2
        frm.txtFirmRegNo.Text = "1234"
        frm.TabControl1.SelectedIndex = 4
        Dim lst = Errors()
        For Each strMessage In {"Please select the date as on which the B/S and P&L A/c has been prepared.", "Please enter the PAN of the Assessee.",
                                "State is mandatory.", "Please enter details of notifications.",
                                "Please enter 7 character/digit firm registration No or leave blank.",
                                "Please enter the details in point 16(c) of Annexure Part C."}
            Assert.Contains(strMessage, lst)
        Next
        ' After FillForm, the tab is left and selected again to rebuild the list. It must now be
        ' empty, so FillForm covers every check.
        FillForm()
        frm.TabControl1.SelectedIndex = 0
        frm.TabControl1.SelectedIndex = 4
        Assert.Empty(Errors())
        ' A partly typed date is listed too: the export could not write it.
        frm.txt12.Text = "31/03/20"
        frm.TabControl1.SelectedIndex = 0
        frm.TabControl1.SelectedIndex = 4
        Assert.Equal({"Please select the date as on which the B/S and P&L A/c has been prepared."}, Errors())
    End Sub

    <Fact>
    Public Sub ImportXml_ReadsBackAllThatSaveWrote()
        ' The form is filled and saved first, so the file holds every field that values reads.
        FillForm()
        Messages("btnSave_Click")
        ' A lambda, so it can be read from whichever form frm points to: once before closing, once
        ' after the reopen. It takes each control's text, the four point 6 cells and row 0 of the
        ' 15(b) grid.
        Dim values = Function() New Control() {frm.cbo11, frm.txt12, frm.txtName, frm.txtPAN, frm.txtHeadOfficeLocation, frm.txtNoOfBranches, frm.txtPlace,
                                              frm.txtdate, frm.CboCAName, frm.txtmembership, frm.txtCAaddr, frm.txtComments, frm.txtFirmRegNo, frm.txtAnnexAAdd1,
                                              frm.txtAnnexAAdd2, frm.txtAnnexAAdd3, frm.txtAnnexAAdd4, frm.txtAnnexAAdd5, frm.txtAnnexAAdd6, frm.cboState, frm.cboAY,
                                              frm.cboPoint5, frm.txtPoint7, frm.txtPoint8, frm.txtPoint9, frm.txtPoint10, frm.txtPoint11, frm.cboPoint12a,
                                              frm.txtPoint12b, frm.cboPoint13a, frm.txtPoint13b, frm.cboPoint14a, frm.txtPoint14b, frm.cboPoint15a, frm.cboPoint16a,
                                              frm.cboPoint16b, frm.txtPoint16c, frm.cboPoint17a, frm.txtPoint17b, frm.cboPoint18a, frm.txtPoint18b, frm.cboPoint19a,
                                              frm.txtPoint19b, frm.txtPartCDate, frm.txtPartCPlace}.Select(Function(c) c.Text).
                                    Concat(From r In {0, 1} From c In {0, 1} Select frm.sprPoint6_Sheet1.Cells(r, c).Text).
                                    Concat(From c In {0, 1, 2} Select frm.sprPoint15b_Sheet1.Cells(0, c).Text).ToList()
        Dim before = values()
        ' Closing and reopening through the menu gives a fresh form. frm must be taken again
        ' because the closed one is no longer used.
        frm.Close()
        Raise(Forms.frmMainForm, "mnu10BB_Click")
        frm = Forms.frm10BB
        ' The open dialog is answered with the file that Save wrote just above.
        Messages("btnImportXML_Click", DialogResult.OK, strSaved)
        Assert.Equal(before, values())
        ' Proves the grid value really reached the list, so the equality is not between two blank
        ' copies.
        Assert.Contains("3 years", before)
    End Sub

    <Fact>
    Public Sub PreviewAndPrint_ShowTheFormsReport()
        frm.txtPoint7.Text = "Education"
        frm.cboPoint14a.SelectedIndex = 1
        frm.txtPoint14b.Text = "Accumulated"
        ' The handler name is spelt as the form spells it.
        Raise(frm, "brnPreview_Click")
        Assert.True(Forms.frmRepPreview.Visible)
        Assert.Same(cr10BB, Forms.frmRepPreview.crsReportViewer.ReportSource)
        ' Reads a named text object's text from the report definition that the preview was given.
        Dim text = Function(strName As String) CType(cr10BB.ReportDefinition.ReportObjects(strName), CrystalDecisions.CrystalReports.Engine.TextObject).Text
        Assert.Equal({"Education", "Yes", "Accumulated"}, {text("txtpoint7"), text("cbopoint14a"), text("txtpoint14b")})
        ' Point 7 is changed after the preview. Finding "Relief" in the printout shows that
        ' printing takes the form's current text.
        frm.txtPoint7.Text = "Relief"
        Raise(frm, "btnPrint_Click")
        Assert.Equal("10BB", strFormToPrint)
        ' The print window is found among the open forms by name, and its own print handler is
        ' raised.
        Raise(Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = "frmPrint"), "btnPrint_Click")
        Assert.Contains("Relief", IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), "Form10BB-printout.txt")))
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Raise(frm, "btnClose_Click")
        ' Closing through the button disposes the form.
        Assert.True(frm.IsDisposed)
    End Sub
End Class
