Imports PrivaTor.My.MyProject
Imports FarPoint.Win.Spread

''' <summary>Form 6B's jobs, each through the form's own handlers, opened as the program does.</summary>
<Collection("Program")>
Public Class Form6BTests
    Implements IDisposable

    ''' <summary>
    ''' The form instance that the constructor opens through the main window's menu handler. Every
    ''' helper reads its controls from this instance, except in the import tests, which reopen a
    ''' second instance.
    ''' </summary>
    Private ReadOnly frm As PrivaTor.frm6B
    ''' <summary>
    ''' Captured when the field is initialised, before the constructor switches the culture, so that
    ''' Dispose can restore the thread's previous culture.
    ''' </summary>
    Private ReadOnly oldCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' The path where the form's Save writes its draft for this PAN and year. The constructor
    ''' deletes it, so a test sees only its own save, and SaveRule can prove it stays absent.
    ''' </summary>
    Private ReadOnly strSaved As String = IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "6B-AAAPR1234C-2014-1.xml")
    ''' <summary>
    ''' The process id keeps this file name unique in the shared temp folder. It is the name the
    ''' file dialogs answer with for Generate XML and Import.
    ''' </summary>
    Private ReadOnly strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "Form6BTests-" & Process.GetCurrentProcess().Id & ".xml")

    ''' <summary>
    ''' Runs before every test, because each test gets a new class instance: switch the culture,
    ''' clear both files, then open the form through the menu handler.
    ''' </summary>
    Public Sub New()
        ' The form reads and writes its dates as dd/MM/yyyy through CDate: the culture it was made for.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-IN")
        ' File.Delete does nothing when the file is absent, so a first run needs no check.
        IO.File.Delete(strSaved)
        IO.File.Delete(strFile)
        ' The main window has to be showing before its menu handler opens the 6B child.
        Forms.frmMainForm.Show()
        Raise(Forms.frmMainForm, "mnu6B_Click")
        ' Read only after the handler has run, since the handler is what creates the default
        ' instance this returns.
        frm = Forms.frm6B
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Windows are closed before the culture is restored, so no late event runs under the wrong
        ' culture.
        CloseProgram()
        Threading.Thread.CurrentThread.CurrentCulture = oldCulture
    End Sub

    ''' <summary>The form's control of that name.</summary>
    Private Function Ctl(ByVal strName As String) As Control
        ' The second argument searches nested tab pages and panels too. Indexing (0) throws when
        ' no control has that name.
        Return frm.Controls.Find(strName, True)(0)
    End Function

    Private Function Sheet(ByVal strGrid As String) As SheetView
        ' The cast fails if the named control is not a spread grid.
        Return CType(Ctl(strGrid), FpSpread).ActiveSheet
    End Function

    ''' <summary>Clicks a button or menu item, or calls the named handler; the message boxes it showed.</summary>
    Private Function Messages(ByVal target As Object, Optional ByVal e As Object = Nothing, Optional ByVal strFileName As String = Nothing) As List(Of String)
        ' Dialogs is built with Yes and the optional file name. Its Messages list is read inside
        ' Using, before the object is disposed.
        Using d As New Dialogs(DialogResult.Yes, strFileName)
            ' A string is taken as a handler name and called through Raise, with e or
            ' EventArgs.Empty. Anything else is called late-bound and must have PerformClick, as a
            ' Button or ToolStripItem does.
            If TypeOf target Is String Then Raise(frm, target, e) Else target.PerformClick()
            Return d.Messages
        End Using
    End Function

    ''' <summary>Fills boxes, combos (each at an answer that keeps its details) and one row of each grid.</summary>
    Private Sub FillForm()
        ' Index 2 is the choice that fills the We/Our/Us pronouns, as the pronoun test shows.
        frm.cboi_we1.SelectedIndex = 2
        For Each t In {frm.txtname, frm.txtaddress, frm.txtoffice, frm.txtBranch, frm.txtcomments, frm.txtofficer, frm.txtorderNo, frm.txtPlace,
                       frm.txtCAName, frm.txtMembership, frm.txtOAddress, frm.txtFRN, frm.txt1, frm.txt3ia, frm.txt3ib, frm.txt3ic, frm.txt3id, frm.txt6b}
            ' Each box gets its own name plus " text", for example txtBranch becomes "txtBranch
            ' text". A value that lands in the wrong place then shows in the round-trip and report
            ' checks.
            t.Text = t.Name & " text"
        Next
        frm.txtPAN.Text = "AAAPR1234C"
        For Each d In {frm.txtdate1, frm.txtdate2, frm.txtdate3, frm.txtdate4, frm.txtdate5}
            ' A dd/MM/yyyy date under en-IN. The generated XML carries the same date as
            ' 2014-03-31.
            d.Text = "31/03/2014"
        Next
        For Each c In {frm.cbo2i, frm.cbo2ii, frm.cbo3ii, frm.cbo5i, frm.cbo7, frm.cbo8, frm.cbo8i, frm.cbo8ii, frm.cbo10, frm.cbo12, frm.cbo13, frm.cbo15b}
            ' Index 1 is the answer that enables each combo's box or grid, so the values filled
            ' below are kept.
            c.SelectedIndex = 1
        Next
        ' For point 14 the opening answer is index 2; index 3 clears and locks its four grids.
        frm.cbo14.SelectedIndex = 2
        frm.txt2ii.Text = "Changed" : frm.txt3iii.Text = "5000" : frm.txt5ii.Text = "None" : frm.txt15b.Text = "Late entries"
        frm.txt6ai.Text = "1000" : frm.txt6aii.Text = "2000" : frm.txt6aiii.Text = "3000" : frm.txt6aiv.Text = "4000"
        ' Each entry has the form "grid:cell|cell|…". The name before the colon picks the grid,
        ' and the values fill row 0 from column 0 onward.
        For Each row In {"spr4raw:Steel|102-kilograms|100|500|450|0|150|400|88|2", "spr4finished:Rods|102-kilograms|10|0|380|300|90|0|0",
                         "spr4by:Scrap|101-gms|1|0|5|4|2|0|0", "spr7:Interest|50000|Partner A", "spr8i:Mr D|Director|Benefit|25000|Car",
                         "spr8ii:Mrs R|Director|Yes|12000|Flat", "spr9a:Rent|15/07/2013|90000", "spr9b:Cash|10/08/2013|25000",
                         "spr10:Hundi loan|30000", "spr11a:drawbacks|Yes|7000|Received", "spr11b:Income|Old rent|4500|2012-13",
                         "spr11c:Guarantee|80000", "spr12:Shah Finance|Pune|AAAPS1111K|Yes|No|100000|12|Shares|Mr G",
                         "spr13:State Bank|500000|Stock|None", "spr14i:X|AAAPX1111K|194C|40000", "spr14ii:Y|AAAPY1111K|194J|300",
                         "spr14iii:Z|AAAPZ1111K|194I|07/05/2013|20/06/2013|900", "spr14iv:W|AAAPW1111K|194A|09/09/2013|800|Cash short",
                         "spr15:Sales tax|2013-04-20|15000"}
            ' No value contains a colon, so index 1 of the split is the whole list of cell values.
            Dim sh = Sheet(row.Split(":"c)(0))
            Dim values = row.Split(":"c)(1).Split("|"c)
            For c = 0 To values.Length - 1
                sh.Cells(0, c).Text = values(c)
            Next
        Next
    End Sub

    ''' <summary>The text of every box and combo and the first row of every grid of a form, by name.</summary>
    Private Shared Function Snapshot(ByVal f As Form) As Dictionary(Of String, String)
        Dim all As New Dictionary(Of String, String)
        For Each ctrl In AllControls(f)
            ' Combos are recorded by their displayed text, so an import that picks the right item
            ' under a different index still compares equal.
            If TypeOf ctrl Is TextBoxBase OrElse TypeOf ctrl Is ComboBox Then all(ctrl.Name) = ctrl.Text
            If TypeOf ctrl Is FpSpread Then
                Dim sh = CType(ctrl, FpSpread).ActiveSheet
                ' Only row 0 is recorded, with every column joined by "|", empty ones included. A
                ' grid with N columns therefore always yields N−1 separators.
                all(ctrl.Name) = String.Join("|", Enumerable.Range(0, sh.ColumnCount).Select(Function(c) sh.Cells(0, c).Text))
            End If
        Next
        Return all
    End Function

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Recursive and depth-first: each control is followed by all of its descendants, so
        ' controls inside tab pages and panels are reached.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    <Fact>
    Public Sub IWe_FillsThePronounBoxes_AndSelectClearsThem()
        ' Setting SelectedIndex runs the change handler synchronously, so the boxes can be checked
        ' on the very next line.
        frm.cboi_we1.SelectedIndex = 2
        Assert.Equal({"We", "Our", "Us", "Us", "Our"}, {frm.txtI_we1.Text, frm.txtmy_our1.Text, frm.txtMe_us1.Text, frm.txtMy_our4.Text, frm.txtMy_our7.Text})
        frm.cboi_we1.SelectedIndex = 1
        Assert.Equal({"I", "My", "Me", "Me", "My"}, {frm.txtI_we1.Text, frm.txtmy_our1.Text, frm.txtMe_us1.Text, frm.txtMy_our4.Text, frm.txtMy_our7.Text})
        ' Index 0, "Select", empties all twelve pronoun boxes, including the ones the I/We
        ' assertions above don't read.
        frm.cboi_we1.SelectedIndex = 0
        Assert.True({frm.txtI_we1, frm.txtmy_our1, frm.txtMy_our2, frm.txtMy_our3, frm.txtMy_our4, frm.txtMy_our5, frm.txtMy_our6, frm.txtMy_our7,
                     frm.txtMe_us1, frm.txtMe_us2, frm.txtMe_us3, frm.txtMe_us4}.All(Function(t) t.Text = ""))
    End Sub

    <Fact>
    Public Sub YesNoCombos_YesEnablesTheirBoxOrGrid_NoClearsAndDisablesIt()
        For Each pair In {"cbo2ii:txt2ii", "cbo3ii:txt3iii", "cbo15b:txt15b"}
            Dim cbo As ComboBox = Ctl(pair.Split(":"c)(0)), box As TextBox = Ctl(pair.Split(":"c)(1))
            ' Going to 2 and then 1 makes the change handler run with the Yes answer even if the
            ' combo already stood at 1.
            cbo.SelectedIndex = 2
            cbo.SelectedIndex = 1
            Assert.True(box.Enabled, cbo.Name)
            box.Text = "typed"
            cbo.SelectedIndex = 2
            Assert.False(box.Enabled, cbo.Name)
            ' The No answer both disables and empties the box, so text typed under Yes is not
            ' kept.
            Assert.Equal("", box.Text)
        Next
        For Each g In {frm.spr7, frm.spr8i, frm.spr8ii, frm.spr10, frm.spr12, frm.spr13}
            ' The combo's name comes from the grid's name with "spr" dropped, so spr8i pairs with
            ' cbo8i.
            Dim cbo As ComboBox = Ctl("cbo" & g.Name.Substring(3))
            cbo.SelectedIndex = 2
            cbo.SelectedIndex = 1
            Assert.True(g.Enabled, cbo.Name)
            ' Text in row 2 makes NonEmptyRowCount 1. Seeing 0 afterwards proves the rows were
            ' cleared, not merely locked.
            g.ActiveSheet.Cells(2, 1).Text = "typed"
            cbo.SelectedIndex = 2
            Assert.False(g.Enabled, cbo.Name)
            Assert.Equal(0, g.ActiveSheet.NonEmptyRowCount)
        Next
    End Sub

    <Fact>
    Public Sub Point14OpensItsGridsOnNo_Point8OpensItsQuestionsOnYes()
        Dim grids = {frm.spr14i, frm.spr14ii, frm.spr14iii, frm.spr14iv}
        ' Point 14 is reversed from the others: index 2 opens its grids.
        frm.cbo14.SelectedIndex = 2
        Assert.True(grids.All(Function(g) g.Enabled))
        For Each g In grids
            g.ActiveSheet.Cells(0, 0).Text = "Party"
        Next
        frm.cbo14.SelectedIndex = 3
        Assert.True(grids.All(Function(g) Not g.Enabled AndAlso g.ActiveSheet.NonEmptyRowCount = 0))
        frm.cbo8.SelectedIndex = 1
        Assert.True(frm.cbo8i.Enabled AndAlso frm.cbo8ii.Enabled)
        frm.cbo8.SelectedIndex = 2
        Assert.False(frm.cbo8i.Enabled OrElse frm.cbo8ii.Enabled)
    End Sub

    <Fact>
    Public Sub PanChecks_WarnInvalidPan_InTheBoxAndThePanColumnOfEachGrid()
        frm.txtPAN.Text = "AB12"
        ' The Leave handler is called directly, so no focus change is needed; Dialogs collects the
        ' warning.
        Assert.Equal({"Invalid Pan"}, Messages("txtPAN_Leave"))
        frm.spr12_Sheet1.Cells(0, 2).Text = "XYZ"
        ' In grid 12 the PAN sits in column 2; in the point-14 grids it sits in column 1.
        Assert.Equal({"Invalid Pan"}, Messages("spr12_LeaveCell", New LeaveCellEventArgs(0, 2)))
        For Each g In {"spr14i", "spr14ii", "spr14iii", "spr14iv"}
            Sheet(g).Cells(1, 1).Text = "12345"
            Assert.Equal({"Invalid Pan"}, Messages(g & "_LeaveCell", New LeaveCellEventArgs(1, 1)))
        Next
    End Sub

    <Fact>
    Public Sub PanRule_EmptyAndWellFormedPass_EachMalformedShapeWarns_OtherColumnsAreNotChecked()
        ' An empty PAN passes, so leaving the box blank raises no warning.
        For Each pan In {"", "AAAPR1234C"}
            frm.txtPAN.Text = pan
            Assert.Empty(Messages("txtPAN_Leave"))
        Next
        ' The four malformed shapes are: one character short, a digit first, a letter among the
        ' digits, and a digit last.
        For Each pan In {"AAAPR1234", "1AAPR1234C", "AAAPRX234C", "AAAPR12345"}
            frm.txtPAN.Text = pan
            Assert.Equal({"Invalid Pan"}, Messages("txtPAN_Leave"))
        Next
        frm.spr12_Sheet1.Cells(0, 1).Text = "XYZ"
        frm.spr14i_Sheet1.Cells(0, 0).Text = "XYZ"
        ' Neither of these columns holds a PAN, so "XYZ" draws nothing and the concatenated list
        ' is empty.
        Assert.Empty(Messages("spr12_LeaveCell", New LeaveCellEventArgs(0, 1)).Concat(Messages("spr14i_LeaveCell", New LeaveCellEventArgs(0, 0))))
    End Sub

    <Fact>
    Public Sub Grid11b_AFourDigitYear_BecomesAYearRange()
        frm.spr11b_Sheet1.Cells(0, 3).Text = "2013"
        Raise(frm, "spr11b_LeaveCell", New LeaveCellEventArgs(0, 3))
        ' The year becomes a range with the next year's last two digits: 2013 becomes 2013-14.
        Assert.Equal("2013-14", frm.spr11b_Sheet1.Cells(0, 3).Text)
    End Sub

    <Fact>
    Public Sub YearRule_OnlyAFourCharacterYearInColumn3IsExpanded()
        ' Each entry pairs an input with its expected result: an existing range and a two-digit
        ' value both stay as typed.
        For Each kv In {"2013-14:2013-14", "13:13"}
            frm.spr11b_Sheet1.Cells(0, 3).Text = kv.Split(":"c)(0)
            Raise(frm, "spr11b_LeaveCell", New LeaveCellEventArgs(0, 3))
            Assert.Equal(kv.Split(":"c)(1), frm.spr11b_Sheet1.Cells(0, 3).Text)
        Next
        ' The same "2013" in column 2 is left alone, because only column 3 is expanded.
        frm.spr11b_Sheet1.Cells(0, 2).Text = "2013"
        Raise(frm, "spr11b_LeaveCell", New LeaveCellEventArgs(0, 2))
        Assert.Equal("2013", frm.spr11b_Sheet1.Cells(0, 2).Text)
    End Sub

    <Fact>
    Public Sub GridMenu_AddsARowBelowTheActiveOne_DeletesIt_AndPreviewsTheSheet()
        Dim sh = frm.spr10_Sheet1
        sh.Cells(0, 0).Text = "A"
        sh.Cells(1, 0).Text = "B"
        ' Tab 5 holds spr10. The grid is made active so that the menu commands act on it.
        frm.TabControl1.SelectedIndex = 5
        frm.ActiveControl = frm.spr10
        sh.ActiveRowIndex = 0
        ' The new row is inserted below active row 0, so "B" moves down to row 2.
        frm.sprAddRow.PerformClick()
        Assert.Equal({"A", "", "B"}, {sh.Cells(0, 0).Text, sh.Cells(1, 0).Text, sh.Cells(2, 0).Text})
        sh.ActiveRowIndex = 1
        ' Dialogs answers the confirmation with Yes, so the empty row is removed and "B" returns
        ' to row 1.
        Assert.Equal({"Remove selected rows ?"}, Messages(frm.sprDeleteRow))
        Assert.Equal({"A", "B"}, {sh.Cells(0, 0).Text, sh.Cells(1, 0).Text})
        ' Going back one second allows for coarse file timestamps; only files written after that
        ' moment count.
        Dim started = Date.Now.AddSeconds(-1)
        frm.sprPreviewsheet.PerformClick()
        ' Single fails if the preview wrote no matching file or more than one.
        Dim printed = IO.Directory.GetFiles(IO.Path.GetTempPath(), "spr10 *.txt").Where(Function(f) IO.File.GetLastWriteTime(f) >= started).Single()
        ' Each row is written as its cells, each followed by a tab, then a line feed. CRs are
        ' stripped so either line ending matches.
        Assert.Contains(vbLf & "A" & vbTab & vbLf & "B" & vbTab & vbLf, IO.File.ReadAllText(printed).Replace(vbCr, ""))
        IO.File.Delete(printed)
    End Sub

    <Fact>
    Public Sub Load_ShowsTheAssessee_EveryChoiceAtSelect_AndTheGridsLocked()
        Assert.Equal({"Ravi Traders", "12 Main Road Near Park   Pune Maharashtra-411001", "AAAPR1234C"}, {frm.txtname.Text, frm.txtaddress.Text, frm.txtPAN.Text})
        Assert.Equal({"Select", "Select"}, {frm.cboi_we1.Text, frm.cbo15b.Text})
        Assert.False(frm.spr14iv.Enabled)
    End Sub

    <Fact>
    Public Sub ValidationTab_OfAFreshForm_ListsEachUnansweredChoiceAndEmptyBox_FilledOnesDropOut()
        frm.TabControl1.SelectedIndex = 8
        Dim items = frm.lstview.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
        ' A fresh form lists 11 unanswered choices plus 13 empty boxes.
        Assert.Equal(11 + 13, items.Count)
        Assert.Contains("Please select an option wheather the assessee is a firm or not", items)
        ' Clearing the PAN adds one entry and answering point 13 removes one, so the count stays
        ' at 24.
        frm.txtPAN.Text = ""
        frm.cbo13.SelectedIndex = 1
        ' Leaving tab 8 and selecting it again rebuilds the list.
        frm.TabControl1.SelectedIndex = 0
        frm.TabControl1.SelectedIndex = 8
        items = frm.lstview.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
        Assert.Equal(24, items.Count)
        Assert.Contains("Please Enter PAN of assessee", items)
        Assert.DoesNotContain("Please select either Yes or No in point 13", items)
    End Sub

    <Fact>
    Public Sub Save_WithAPan_WritesTheDataFolderFile()
        FillForm()
        Assert.Equal({"Data saved sucessfully"}, Messages(frm.btnSave))
        Assert.Equal("FORM6B", System.Xml.Linq.XDocument.Load(strSaved).Root.Name.LocalName)
    End Sub

    <Fact>
    Public Sub SaveRule_WithoutAPan_RefusesAndLeavesNothingArmed()
        ' After the refused save, Generate XML writes only the chosen file, and the data-folder
        ' file still does not exist.
        frm.txtPAN.Text = ""
        Assert.Equal({"PAN is mandatory"}, Messages(frm.btnSave))
        frm.txtPAN.Text = "AAAPR1234C"
        Assert.Equal({"XML File Generated Successfully"}, Messages(frm.btnGenerateXMl, strFileName:=strFile))
        Assert.True(IO.File.Exists(strFile))
        Assert.False(IO.File.Exists(strSaved))
    End Sub

    <Fact>
    Public Sub GenerateXml_WithAPan_WritesForm6BToTheChosenFile_WithoutOneRefuses()
        frm.txtPAN.Text = ""
        ' Generate XML keeps the same PAN rule, with its own message text, and writes no file.
        Assert.Equal({"PAN is mandatroy"}, Messages(frm.btnGenerateXMl, strFileName:=strFile))
        Assert.False(IO.File.Exists(strFile))
        FillForm()
        Assert.Equal({"XML File Generated Successfully"}, Messages(frm.btnGenerateXMl, strFileName:=strFile))
        Dim x = System.Xml.Linq.XDocument.Load(strFile)
        Assert.Equal("FORM6B", x.Root.Name.LocalName)
        Assert.Equal("AAAPR1234C", x.Descendants.First(Function(el) el.Name.LocalName = "AssesseePAN").Value)
        Assert.Equal("2014-03-31", x.Descendants.First(Function(el) el.Name.LocalName = "BalanceSheetYearEnding").Value)
    End Sub

    <Fact>
    Public Sub ImportXml_ReadsBackAllThatGenerateXmlWrites()
        FillForm()
        ' Messages is used here only so the save dialog is answered with strFile.
        Messages(frm.btnGenerateXMl, strFileName:=strFile)
        Dim before = Snapshot(frm)
        ' Close disposes the old form, so the menu handler builds a new default instance, which
        ' NotSame confirms.
        frm.btnClose.PerformClick()
        Raise(Forms.frmMainForm, "mnu6B_Click")
        Dim frmNew = Forms.frm6B
        Assert.NotSame(frm, frmNew)
        ' OK answers the open dialog with strFile; a successful import shows no message at all.
        Using d As New Dialogs(DialogResult.OK, strFile)
            frmNew.btnImportXML.PerformClick()
            Assert.Empty(d.Messages)
        End Using
        Dim after = Snapshot(frmNew)
        ' The date comes back formatted dd/MM/yyyy under en-IN, and grid 12's row comes back
        ' exactly as filled.
        Assert.Equal({Format(#3/31/2014#, "dd/MM/yyyy"), "Shah Finance|Pune|AAAPS1111K|Yes|No|100000|12|Shares|Mr G"}, {after("txtdate1"), after("spr12")})
        ' Both sides list only the names whose values differ, so two empty lists mean every box,
        ' combo and first grid row survived the round trip.
        Assert.Equal(before.Where(Function(kv) kv.Value <> after(kv.Key)).Select(Function(kv) kv.Key & ": " & kv.Value), after.Where(Function(kv) kv.Value <> before(kv.Key)).Select(Function(kv) kv.Key & ": " & kv.Value))
    End Sub

    <Fact>
    Public Sub ImportRule_ADraftWithoutBooksOfAccount_ComesBackWithItsAnnexureAndNotApplicableAnswers()
        FillForm()
        ' Compared with FillForm, txt1 is emptied and both combos are moved to index 3 before the
        ' draft is saved.
        frm.txt1.Text = ""
        frm.cbo5i.SelectedIndex = 3
        frm.cbo14.SelectedIndex = 3
        Messages(frm.btnSave)
        frm.btnClose.PerformClick()
        Raise(Forms.frmMainForm, "mnu6B_Click")
        Dim frmNew = Forms.frm6B
        Using d As New Dialogs(DialogResult.OK, strSaved)
            frmNew.btnImportXML.PerformClick()
        End Using
        ' Reopened from the saved draft, txt1 stays empty while the other boxes and both index-3
        ' answers are restored.
        Assert.Equal({"", "txt3ia text", "3", "3"}, {frmNew.txt1.Text, frmNew.txt3ia.Text, CStr(frmNew.cbo5i.SelectedIndex), CStr(frmNew.cbo14.SelectedIndex)})
        Assert.Equal("Hundi loan", frmNew.spr10_Sheet1.Cells(0, 0).Text)
    End Sub

    <Fact>
    Public Sub CheckWithValidator_StartsItWithTheYearsSchema()
        frm.btnValidate.PerformClick()
        ' EndStarted checks that the fixture recorded the validator being started with this year's
        ' schema path.
        Assert.True(ProgramFixture.EndStarted("GalreRen XML Validator.exe AuditReport2014-15\Form6B.xsd"))
    End Sub

    <Fact>
    Public Sub Preview_ShowsTheReportFilledFromTheForm()
        FillForm()
        ' This overrides the filled text, to show the report takes the box's current value.
        frm.txtBranch.Text = "Nashik"
        frm.btnPreview.PerformClick()
        Assert.True(Forms.frmRepPreview.Visible)
        Dim objects = PrivaTor.cr6B.ReportDefinition.ReportObjects
        Assert.Equal("Nashik", CType(objects.Item("txtBranch"), CrystalDecisions.CrystalReports.Engine.TextObject).Text)
        ' "300" is the last cell of spr14ii's row.
        Assert.Equal("300", CType(objects.Item("txtamtofshrtdeductn1"), CrystalDecisions.CrystalReports.Engine.TextObject).Text)
        ' Grids that share a field name each keep their own rows: a later grid fills the numbers after the earlier one's.
        For Each pair In {"txtitemnme1=Steel", "txtitemnme6=Rods", "txtitemnme11=Scrap", "txtnmeofcmpny1=Mr D", "txtnmeofcmpny6=Mrs R",
                          "txtparticularpymnt1=Rent", "txtparticularpymnt6=Cash", "txtamount11=25000", "txtrmksany16=Received",
                          "txtmaxamtstndngdurngyear1=100000", "txtmaxamtstndngdurngyear6=500000", "txtnmeofprty1=X", "txtnmeofprty16=W"}
            ' The first rows of spr14i and spr14iv land in txtnmeofprty1 and txtnmeofprty16,
            ' fifteen numbers apart across three grids, just as spr4raw, spr4finished and spr4by
            ' start at 1, 6 and 11.
            Assert.Equal(pair.Split("="c)(1), CType(objects.Item(pair.Split("="c)(0)), CrystalDecisions.CrystalReports.Engine.TextObject).Text)
        Next
    End Sub

    <Fact>
    Public Sub Print_OpensFrmPrint_WhichPrintsTheRebuiltReport()
        FillForm()
        frm.btnPrint.PerformClick()
        ' Print records the form's name in this shared field before frmPrint opens.
        Assert.Equal("6B", PrivaTor.strFormToPrint)
        ' Single fails unless exactly one print window is open.
        Dim p = Application.OpenForms.OfType(Of PrivaTor.frmPrint).Single()
        Assert.Equal("Report: Form 6B", p.lblReport.Text)
        p.btnPrint.PerformClick()
        ' Finding a filled box's text in the printout shows the report was rebuilt from the form.
        Assert.Contains("txtBranch text", IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), "Form6B-printout.txt")))
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        frm.btnClose.PerformClick()
        ' Close disposes the form rather than just hiding it.
        Assert.True(frm.IsDisposed)
    End Sub
End Class
