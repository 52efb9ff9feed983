Imports PrivaTor.My.MyProject
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Form 3CEB opened as the program does (command line "2014 1 1", Select Form > Form 3CEB), with a
''' second auditor, and no saved report unless a test saves one.
''' </summary>
<Collection("Program")>
Public Class Form3CEBTests
    Implements IDisposable

    ''' <summary>
    ''' Not ReadOnly: Open assigns a new form each time the form is reopened after Close.
    ''' </summary>
    Private main As frmMainForm
    Private frm As frm3CEB
    ''' <summary>
    ''' Per-process export path, deleted by Dispose.
    ''' </summary>
    Private ReadOnly strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "Form3CEBTests-" & Process.GetCurrentProcess().Id & ".xml")
    ''' <summary>
    ''' The saved report for this PAN and year. It is deleted before opening, so Load finds none
    ''' unless a test saves one.
    ''' </summary>
    Private ReadOnly strSaved As String = IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "3CEBAAAPR1234C-2014-1.xml")

    ''' <summary>Each point's grid with its Yes/No combo ("" for none), amount columns and total boxes.</summary>
    Private ReadOnly arrPoints As Object() = {
        New Object() {"sprPartB10", "", New Integer() {}, New String() {}},
        New Object() {"sprPartB11A", "cboPartB11A", New Integer() {6, 7}, New String() {"txtPart2Total111", "txtPart2Total112"}},
        New Object() {"sprPartB11B", "cboPartB11B", New Integer() {6, 7}, New String() {"txtPart2Total11B1", "txtPart2Total11B2"}},
        New Object() {"sprPartB11C", "cboPartB11C", New Integer() {6, 7}, New String() {"txtPart2Total11C1", "txtPart2Total11C2"}},
        New Object() {"sprPartB12", "cboPartB12", New Integer() {5, 6}, New String() {"txtPart2Total121", "txtPart2Total122"}},
        New Object() {"sprPartB13", "cboPartB13", New Integer() {5, 6}, New String() {"txtPart2Total131", "txtPart2Total132"}},
        New Object() {"sprPartB14", "cboPartB14", New Integer() {7, 8}, New String() {"txtPart2Total141", "txtPart2Total142"}},
        New Object() {"sprPartB15", "cboPartB15", New Integer() {5}, New String() {"txtPart2Total15"}},
        New Object() {"sprPartB16", "cboPartB16", New Integer() {5}, New String() {"txtPart2Total16"}},
        New Object() {"sprPartB17", "cboPartB17", New Integer() {4, 5}, New String() {"txtPart2Total171", "txtPart2Total172"}},
        New Object() {"sprPartB18", "cboPartB18", New Integer() {}, New String() {}},
        New Object() {"sprPartB19", "cboPartB19", New Integer() {4, 5}, New String() {"txtPart2Total191", "txtPart2Total192"}},
        New Object() {"sprPartB20", "cboPartB20", New Integer() {4, 5}, New String() {"txtPart2Total201", "txtPart2Total202"}},
        New Object() {"sprPartC21", "", New Integer() {}, New String() {}},
        New Object() {"sprPartC22", "cboPartC22", New Integer() {2, 3}, New String() {"txtPartC221", "txtPartC222"}},
        New Object() {"sprPartC23A", "cboPartC23A", New Integer() {3, 4}, New String() {"txtPartC23A1", "txtPartC23A2"}},
        New Object() {"sprPartC23B", "cboPartC23B", New Integer() {3, 4}, New String() {"txtPartC23B1", "txtPartC23B2"}},
        New Object() {"sprPartC24", "cboPartC24", New Integer() {3, 4}, New String() {"txtPartC241", "txtPartC242"}},
        New Object() {"sprPartC25", "cboPartC25", New Integer() {3, 4}, New String() {"txtPartC251", "txtPartC252"}}}

    Public Sub New()
        ' The second auditor goes in before the main form opens, so the auditor list holds two
        ' names.
        ProgramFixture.Execute("TPAdmin", "INSERT INTO AuditorInfo VALUES (?, ?, ?, ?)", "Arun Rao", "654321", "9 MG Road, Pune", "445566W")
        IO.File.Delete(strSaved)
        ProgramFixture.SetCommandLine("2014", "1", "1")
        main = Forms.frmMainForm
        main.Show()
        Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The program is closed before the auditor row and the files are removed.
        CloseProgram()
        ProgramFixture.Execute("TPAdmin", "DELETE FROM AuditorInfo WHERE AuditorName = ?", "Arun Rao")
        IO.File.Delete(strFile)
        IO.File.Delete(strSaved)
    End Sub

    Private Sub Open()
        ' Each call opens a new form instance through the menu handler and handles the messages
        ' that opening left.
        Raise(main, "Form3CEBToolStripMenuItem_Click")
        frm = Forms.frm3CEB
        Application.DoEvents()
    End Sub

    Private Function Ctl(ByVal strName As String) As Control
        ' The search goes into child controls, since the grids and boxes sit on tab pages.
        ' Indexing the result fails if no control has that name.
        Return frm.Controls.Find(strName, True)(0)
    End Function

    Private Function Sheet(ByVal strSpread As String) As SheetView
        Return CType(Ctl(strSpread), FpSpread).ActiveSheet
    End Function

    ''' <summary>The texts of the error grid's first column, down to its last message.</summary>
    Private Function Errors() As String()
        ' NonEmptyRowCount ends at the last row holding text, so the result runs down to the last
        ' message.
        Return Enumerable.Range(0, frm.sprError_Sheet1.NonEmptyRowCount).Select(Function(r) frm.sprError_Sheet1.Cells(r, 0).Text).ToArray()
    End Function

    <Fact>
    Public Sub Load_FillsTheAssesseeAndAuditors_AndImportsTheSavedReport()
        Assert.Equal({"Ravi Traders", "AAAPR1234C", "Pune", "Meena Shah", "123456", "5 Camp, Pune"},
                     {frm.txtName.Text, frm.txtPAN.Text, frm.txtPlace.Text, frm.CboCAName.Text, frm.txtmembership.Text, frm.txtCAaddr.Text})
        Assert.StartsWith("12 Main Road Near Park", frm.txtAddress.Text)
        Assert.EndsWith("Pune Maharashtra-411001", frm.txtAddress.Text)
        Assert.Equal(2, frm.CboCAName.Items.Count)
        Assert.Equal("2014", frm.cboPY.Text)
        ' The label stays hidden because the constructor deleted any saved report.
        Assert.False(frm.lblSaves.Visible)

        frm.txtPlace.Text = "Mumbai"
        ' Index 2 is "We". The save and the reopening that follow prove that Load imports the
        ' saved file.
        frm.cbo1.SelectedIndex = 2
        Using d As New Dialogs
            Raise(frm, "btnSave_Click")
            Assert.Equal({"Data Saved"}, d.Messages)
        End Using
        frm.Close()
        Open()
        Assert.True(frm.lblSaves.Visible)
        Assert.Equal({"Mumbai", "We"}, {frm.txtPlace.Text, frm.cbo1.Text})
    End Sub

    <Fact>
    Public Sub AuditorPicked_GivesMembershipAndAddress_AndTheNameInPart3()
        frm.CboCAName.SelectedIndex = 1
        Assert.Equal({"654321", "9 MG Road, Pune"}, {frm.txtmembership.Text, frm.txtCAaddr.Text})
        Assert.Equal({"Arun Rao", "654321", "9 MG Road, Pune"}, {frm.txtPart3CAName.Text, frm.txtPart3MembershipNo.Text, frm.txtPart3CAAddress.Text})
    End Sub

    <Fact>
    Public Sub Wording_Years_AndPart1Copies()
        ' Index 1 gives "my"/"me" in the declaration texts, and index 2 gives "our"/"us".
        frm.cbo1.SelectedIndex = 1
        Assert.Contains("from my examination", frm.lbl1.Text)
        Assert.Contains("given to me", frm.lbl2.Text)
        frm.cbo1.SelectedIndex = 2
        Assert.Contains("from our examination", frm.lbl1.Text)
        Assert.Contains("given to us", frm.lbl2.Text)

        ' Index 3 gives the previous year 2013 and the assessment year 2013-14. Index 0 also gives
        ' 2013-14.
        frm.cboPY.SelectedIndex = 3
        Assert.Equal({"2013", "2013-14"}, {frm.txtPartAPY.Text, frm.txtPartAAY.Text})
        frm.cboPY.SelectedIndex = 0
        Assert.Equal("2013-14", frm.txtPartAAY.Text)

        ' Name, address, PAN and status are copied to Part A, and place and date to Part 3, as
        ' each is typed.
        frm.txtName.Text = "Asha Exports"
        frm.txtAddress.Text = "1 Hill Road"
        frm.txtPAN.Text = "AAAPA1111A"
        frm.cbo3CDPartAStatus.SelectedIndex = 4
        frm.txtPlace.Text = "Nashik"
        frm.txtdate.Text = "01/04/2014"
        Assert.Equal({"Asha Exports", "1 Hill Road", "AAAPA1111A", "Company"}, {frm.txtPartAName.Text, frm.txtPartAAddress.Text, frm.txtPartAPAN.Text, frm.cboPartAStatus.Text})
        Assert.Equal({"Nashik", "01/04/2014"}, {frm.txtPart3Palce.Text, frm.txtPart3Date.Text})
    End Sub

    <Fact>
    Public Sub BusinessGrid_SectorGivesItsSubSectors_AndTheSubSectorTheCode()
        Dim sh = frm.sprPartABusiness_Sheet1
        ' Sets the cell, makes it active and raises ComboCloseUp, as closing the cell's list
        ' would.
        Dim Pick = Sub(r As Integer, c As Integer, strItem As String)
                       sh.Cells(r, c).Text = strItem
                       sh.ActiveRowIndex = r
                       sh.ActiveColumnIndex = c
                       Raise(frm, "sprPartABusiness_ComboCloseUp", New EditorNotifyEventArgs(r, c))
                   End Sub
        Pick(0, 0, "Service Sector")
        ' Picking the sector fills the sub-sector cell's list of the same row with that sector's
        ' 14 items.
        Assert.Equal(14, CType(sh.Cells(0, 1).CellType, ComboBoxCellType).Items.Length)
        Pick(0, 1, "Hotels")
        Assert.Equal("0708", sh.Cells(0, 2).Text)
        ' A second row's sector, then another sub-sector on the first row.
        Pick(1, 0, "Trading")
        Pick(0, 1, "Transporters")
        Assert.Equal("0712", sh.Cells(0, 2).Text)
    End Sub

    <Fact>
    Public Sub EachYesNo_EnablesItsGrid_AnyOtherAnswerClearsAndDisablesItWithItsTotals()
        ' Only points with a Yes/No combo. Index 1 enables the grid, and index 0 must empty and
        ' disable it and clear each total box, even after text was typed in them.
        For Each pt In arrPoints.Where(Function(p) p(1) <> "")
            Dim cbo = CType(Ctl(pt(1)), ComboBox)
            cbo.SelectedIndex = 1
            ' The second argument names the grid in the failure message.
            Assert.True(Ctl(pt(0)).Enabled, pt(0))
            Sheet(pt(0)).Cells(0, 0).Text = "Kept"
            For Each strTotal As String In pt(3)
                Ctl(strTotal).Text = "100"
            Next
            cbo.SelectedIndex = 0
            Assert.False(Ctl(pt(0)).Enabled, pt(0))
            Assert.Equal(0, Sheet(pt(0)).NonEmptyRowCount)
            Assert.All(CType(pt(3), String()), Sub(s) Assert.Equal("", Ctl(s).Text))
        Next
    End Sub

    <Fact>
    Public Sub RunningTotals_OfEachPoint_SumItsAmountColumns()
        ' For each amount column, row 0 gets 100 and row 2 gets 250 with row 1 left blank. A
        ' Change event on row 2 gives 350, so the blank row counts as nothing.
        For Each pt In arrPoints.Where(Function(p) p(2).Length > 0)
            For k As Integer = 0 To pt(2).Length - 1
                Sheet(pt(0)).Cells(0, pt(2)(k)).Text = "100"
                Sheet(pt(0)).Cells(2, pt(2)(k)).Text = "250"
                Raise(frm, pt(0) & "_Change", New ChangeEventArgs(2, pt(2)(k)))
                Assert.Equal("350", Ctl(pt(3)(k)).Text)
            Next
        Next
        ' While a 23A amount is typed, its total counts the editor's text, not yet the cell's.
        Raise(frm, "sprPartC23A_EditChange", New EditorNotifyEventArgs(2, 3, New TextBox With {.Text = "400"}))
        Assert.Equal("500", frm.txtPartC23A1.Text)
    End Sub

    <Fact>
    Public Sub DerivedColumns_PaidOrReceived_FollowTheDirection()
        For Each strSpread In {"sprPartB11A", "sprPartB11B"}
            ' The direction in column 2 fills column 5, and an empty direction empties it. Setting
            ' "Purchased" again after the empty case shows that the column refills.
            For Each pair In {"Purchased=Paid/Payable", "Sold=Received/Receivable", "=", "Purchased=Paid/Payable"}
                Sheet(strSpread).Cells(1, 2).Text = pair.Split("="c)(0)
                Raise(frm, strSpread & "_Change", New ChangeEventArgs(1, 2))
                Assert.Equal(pair.Split("="c)(1), Sheet(strSpread).Cells(1, 5).Text)
            Next
        Next
        For Each strHandler In {"sprPartB13_Change", "sprPartB13_CellClick"}
            ' In point 13 the derived column 4 reads the other way: "Provided to AE" gives
            ' Received/Receivable. Both handlers must apply the rule.
            For Each pair In {"Provided to AE=Received/Receivable", "Availed from AE=Paid/Payable", "="}
                frm.sprPartB13_Sheet1.Cells(0, 2).Text = pair.Split("="c)(0)
                ' CObj gives If's two branches one type.
                Raise(frm, strHandler, If(strHandler.EndsWith("Change"), New ChangeEventArgs(0, 2), CObj(New CellClickEventArgs(0, 2))))
                Assert.Equal(pair.Split("="c)(1), frm.sprPartB13_Sheet1.Cells(0, 4).Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub Rows_TabPastTheLastAddsOne_AndTheContextMenuAddsDeletesAndPrints()
        For Each pt In arrPoints
            Dim intRows = Sheet(pt(0)).RowCount
            ' One raise backwards and one forwards past the last cell: together they add exactly
            ' one row.
            Raise(frm, pt(0) & "_Advance", New AdvanceEventArgs(False))
            Raise(frm, pt(0) & "_Advance", New AdvanceEventArgs(True))
            Assert.Equal(intRows + 1, Sheet(pt(0)).RowCount)
        Next

        Dim sh = frm.sprPartB10_Sheet1
        ' The tab and active control are set to point 10's grid before the context menu handlers
        ' run.
        frm.TabControl1.SelectedIndex = 2
        frm.ActiveControl = frm.sprPartB10
        sh.Cells(3, 0).Text = "Fourth"
        sh.ActiveRowIndex = 2
        ' A row is inserted below active row 2, so "Fourth" moves from row 3 to row 4 and the grid
        ' grows from 21 to 22 rows.
        Raise(frm, "sprAddRow_Click")
        Assert.Equal({"", "Fourth", 22}, {sh.Cells(3, 0).Text, sh.Cells(4, 0).Text, sh.RowCount})
        sh.ActiveRowIndex = 4
        ' "No" keeps the row, and "Yes" removes it and brings the count back to 21.
        Using d As New Dialogs(DialogResult.No)
            Raise(frm, "sprDeleteRow_Click")
            Assert.Equal({"Remove selected rows ?"}, d.Messages)
        End Using
        Assert.Equal("Fourth", sh.Cells(4, 0).Text)
        Using d As New Dialogs(DialogResult.Yes)
            Raise(frm, "sprDeleteRow_Click")
        End Using
        Assert.Equal({"", 21}, {sh.Cells(4, 0).Text, sh.RowCount})

        sh.Cells(0, 0).Text = "Lanka Traders"
        ' One second of leeway, so a file written in the same second still counts. Only a file
        ' newer than this is taken as the one just printed.
        Dim dtStart = Date.Now.AddSeconds(-1)
        Raise(frm, "sprPreviewsheet_Click")
        Dim strPrinted = IO.Directory.GetFiles(IO.Path.GetTempPath(), "sprPartB10 *.txt").Single(Function(f) IO.File.GetLastWriteTime(f) >= dtStart)
        Assert.Contains("Lanka Traders", IO.File.ReadAllText(strPrinted))
        IO.File.Delete(strPrinted)
    End Sub

    <Fact>
    Public Sub ValidationTab_ListsEachMissingFieldAndCell()
        ' Point 12 is answered Yes and its row 0 is filled except column 3, so the list names that
        ' cell. Rows are counted from 0 in the messages.
        frm.cboPartB11A.SelectedIndex = 1
        frm.cboPartB12.SelectedIndex = 1
        For c As Integer = 0 To 7
            If c <> 3 Then frm.sprPartB12_Sheet1.Cells(0, c).Text = "1"
        Next
        ' Selecting tab 5 runs the check.
        frm.TabControl1.SelectedIndex = 5
        Assert.Equal({"Please select I/We an from the drop down option in Point 1.",
                      "Please select Nature of Business or Activities in Point 4",
                      "Please enter Aggregate value of international transactions as per books of accounts.",
                      "Please enter Aggregate value of specified domestic transactions as per books of accounts.",
                      "Point 11 A is compulsory. If there is no Information to be provided Select No from the Options.",
                      "Please enter Nature of transaction Row : 0 in point 12."}, Errors())
        ' A partly typed signing date is listed: the export could not write it.
        frm.txtdate.Text = "15/09/20"
        ' Leaving the tab and coming back runs the check again with the new date.
        frm.TabControl1.SelectedIndex = 0
        frm.TabControl1.SelectedIndex = 5
        Assert.Contains("Please enter a valid date of signing of the report.", Errors())
    End Sub

    <Fact>
    Public Sub Generate_InACultureWithAnotherDateSeparator_WritesTheSigningDate()
        Dim oldCulture = Threading.Thread.CurrentThread.CurrentCulture
        ' The form is reopened after the culture change, so it loads under en-IN, whose date
        ' separator is not "/". The XML must still hold 2014-04-01.
        frm.Close()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-IN")
        Try
            Open()
            frm.txtdate.Text = "01/04/2014"
            Using New Dialogs(DialogResult.OK, strFile)
                Raise(frm, "btnGenerateXML_Click")
            End Using
            Assert.Equal("2014-04-01", Xml.Linq.XDocument.Load(strFile).Descendants("{http://incometaxindiaefiling.gov.in/Form3CEB}Date").Single().Value)
        Finally
            ' The culture is restored in Finally so that a failure does not leak it into other
            ' tests.
            Threading.Thread.CurrentThread.CurrentCulture = oldCulture
        End Try
    End Sub

    <Fact>
    Public Sub ValidationTab_ClearsTheWholeErrorListBeforeEachCheck()
        ' Point 1 and both aggregates are filled, so their messages drop out.
        frm.cbo1.SelectedIndex = 1
        frm.txtPartAInternationalAgg.Text = "1"
        frm.txtPartADomesticAgg.Text = "1"
        ' One message for the business grid, three for each of 16 blank rows of point 10 and one for
        ' row 17: the list's 50 rows are full.
        frm.sprPartB10_Sheet1.Cells(16, 0).Text = "A"
        frm.sprPartB10_Sheet1.Cells(16, 2).Text = "B"
        frm.TabControl1.SelectedIndex = 5
        Assert.Equal(50, Errors().Length)
        ' Clears the data of rows 0 to 19, columns 0 to 2. The next check must show only the
        ' business message, not what is left of the 50 earlier ones.
        frm.sprPartB10_Sheet1.ClearRange(0, 0, 20, 3, True)
        frm.TabControl1.SelectedIndex = 0
        frm.TabControl1.SelectedIndex = 5
        Assert.Equal({"Please select Nature of Business or Activities in Point 4"}, Errors())
    End Sub

    <Fact>
    Public Sub SaveAndGenerate_AskForThePAN()
        ' With no PAN both buttons refuse before writing, so neither file exists afterwards.
        frm.txtPAN.Text = ""
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnSave_Click")
            Raise(frm, "btnGenerateXML_Click")
            Assert.Equal({"PAN is mandatory", "PAN is mandatory"}, d.Messages)
        End Using
        Assert.False(IO.File.Exists(strSaved))
        Assert.False(IO.File.Exists(strFile))
    End Sub

    <Fact>
    Public Sub GenerateThenImport_GivesBackEveryFieldAndCell_AndRecomputesTheTotals()
        frm.cbo1.SelectedIndex = 2
        frm.cbo3CDPartAStatus.SelectedIndex = 4
        frm.cboPY.SelectedIndex = 3
        frm.txtdate.Text = "01/04/2014"
        frm.CboCAName.SelectedIndex = 1
        frm.txtFRN.Text = "445566W"
        frm.txtPartAInternationalAgg.Text = "500000"
        frm.txtPartADomesticAgg.Text = "200000"
        With frm.sprPartABusiness_Sheet1
            For Each row In {"Service Sector#Hotels#0708", "Trading#Retailers#0202"}
                ' After column 0 is set, NonEmptyRowCount has grown by one, so "- 1" addresses the
                ' same new row for the other two cells.
                .Cells(.NonEmptyRowCount, 0).Text = row.Split("#"c)(0)
                .Cells(.NonEmptyRowCount - 1, 1).Text = row.Split("#"c)(1)
                .Cells(.NonEmptyRowCount - 1, 2).Text = row.Split("#"c)(2)
            Next
        End With
        ' Two rows in every grid: each list cell takes its last item, each amount 100 + its column,
        ' each other cell its point, row and column.
        For Each pt In arrPoints
            ' "Yes" enables the grid so its cells can be filled.
            If pt(1) <> "" Then CType(Ctl(pt(1)), ComboBox).SelectedIndex = 1
            Dim sh = Sheet(pt(0))
            For r As Integer = 0 To 1
                For c As Integer = 0 To sh.ColumnCount - 1
                    If TypeOf sh.Columns(c).CellType Is ComboBoxCellType Then
                        ' A list cell takes the last item of its column's list, so the import must
                        ' map that item back.
                        sh.Cells(r, c).Text = CType(sh.Columns(c).CellType, ComboBoxCellType).Items.Last()
                    ElseIf TypeOf sh.Columns(c).CellType Is NumberCellType Then
                        sh.Cells(r, c).Value = 100 + c
                    Else
                        sh.Cells(r, c).Text = pt(0) & " " & r & c
                    End If
                Next
            Next
        Next
        ' Taken before export. The import goes into a new form, so every value must come from the
        ' file.
        Dim strBefore = Snapshot()
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnGenerateXML_Click")
            Assert.Equal({"XML File Generated Successfully"}, d.Messages)
        End Using

        frm.Close()
        Open()
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnImportXML_Click")
            Assert.Equal({"Data Imported Successfully"}, d.Messages)
        End Using
        Assert.Equal(strBefore, Snapshot())
        Assert.Equal("(f) such other method as may be prescribed by the Board.", frm.sprPartB11A_Sheet1.Cells(1, 8).Text)
        Assert.Equal("(m) there exists between the two enterprises, any relationship of mutual interests, as may be prescribed.", frm.sprPartB10_Sheet1.Cells(1, 1).Text)
        For Each pt In arrPoints
            For k As Integer = 0 To pt(3).Length - 1
                ' Each total is two rows of 100 + its column: column 6 gives 2 × 106 = 212.
                Assert.Equal(CStr(2 * (100 + pt(2)(k))), Ctl(pt(3)(k)).Text)
            Next
        Next
    End Sub

    ''' <summary>Every field of the form and every cell of its grids, as text.</summary>
    Private Function Snapshot() As String
        Dim text As New Text.StringBuilder
        For Each c In {frm.cbo1, frm.txtName, frm.txtAddress, frm.txtPAN, frm.cbo3CDPartAStatus, frm.cboPY, frm.txtPlace, frm.txtdate, frm.CboCAName, frm.txtmembership,
                       frm.txtCAaddr, frm.txtFRN, frm.txtPartAName, frm.txtPartAAddress, frm.txtPartAPAN, frm.cboPartAStatus, frm.txtPartAPY, frm.txtPartAAY,
                       frm.txtPartAInternationalAgg, frm.txtPartADomesticAgg, frm.txtPart3Palce, frm.txtPart3Date, frm.txtPart3CAName, frm.txtPart3MembershipNo, frm.txtPart3CAAddress}
            text.AppendLine(c.Name & "=" & c.Text)
        Next
        ' The business grid is added with no combo, so only its rows are written.
        For Each pt In arrPoints.Concat({New Object() {"sprPartABusiness", ""}})
            If pt(1) <> "" Then text.AppendLine(pt(1) & "=" & Ctl(pt(1)).Text)
            Dim sh = Sheet(pt(0))
            ' Rows run down to the last non-empty one, so trailing empty rows are not compared.
            For r As Integer = 0 To sh.NonEmptyRowCount - 1
                text.AppendLine(pt(0) & r & "=" & String.Join("|", Enumerable.Range(0, sh.ColumnCount).Select(Function(c) sh.Cells(r, c).Text)))
            Next
        Next
        Return text.ToString()
    End Function

    <Fact>
    Public Sub Import_OfAFileThatCannotBeRead_SaysSoAndKeepsTheForm()
        frm.txtPartAInternationalAgg.Text = "500000"
        ' Truncated XML. The import must report that it cannot read the file and leave the form's
        ' values as they were.
        IO.File.WriteAllText(strFile, "<FORM3CEB><PartA>")
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnImportXML_Click")
            Assert.StartsWith("The selected file could not be read: ", d.Messages.Single())
        End Using
        Assert.Equal("500000", frm.txtPartAInternationalAgg.Text)
    End Sub

    <Fact>
    Public Sub CheckWithValidator_StartsItWithTheYearsSchema()
        ' The validator is found by its command line, since Mono names its process after the runtime.
        Dim Validators = Function() Process.GetProcesses().Where(Function(p) IO.File.Exists("/proc/" & p.Id & "/cmdline") AndAlso
                             IO.File.ReadAllText("/proc/" & p.Id & "/cmdline").EndsWith("GalreRen XML Validator.exe" & vbNullChar & "AuditReport2014-15\Form3CEB.xsd" & vbNullChar)).ToList()
        ' Validators already running are noted, so only a process started by the button counts.
        Dim arrBefore = Validators().Select(Function(p) p.Id).ToList()
        Raise(frm, "btnCheckWithValidator_Click")
        Dim started As Process = Nothing
        ' Polls every 100 ms for up to about 5 seconds, since the start does not wait for the
        ' process.
        For i As Integer = 1 To 50
            started = Validators().FirstOrDefault(Function(p) Not arrBefore.Contains(p.Id))
            If started IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(started)
        ' Killed so that the validator does not outlive the test.
        started.Kill()
    End Sub

    <Fact>
    Public Sub Preview_ShowsTheReportWithEachPointsRows()
        frm.cbo1.SelectedIndex = 2
        For c As Integer = 0 To 5
            ' Row 0 of 23A: columns 3 and 4 take the numbers 3 and 4, the other columns text.
            frm.sprPartC23A_Sheet1.Cells(0, c).Text = If(c = 3 Or c = 4, CStr(c), "23A" & c)
        Next
        Raise(frm, "btnPreview_Click")
        Try
            Assert.True(Forms.frmRepPreview.Visible)
            Assert.Same(cr3CEB, Forms.frmRepPreview.crsReportViewer.ReportSource)
            Dim arrNames = {"My_Our4", "txtPoint23AName1", "txtPoint23ADetails1", "txtPoint23ADesc1", "txtPoint23ABooks1", "txtPoint23AComputed1", "txtPoint23AMethod1"}
            ' The report's text objects take the row's columns 0 to 5 in order. "Our" comes from
            ' the We choice.
            Assert.Equal({"Our", "23A0", "23A1", "23A2", "3", "4", "23A5"}, arrNames.Select(Function(s) CType(cr3CEB.ReportDefinition.ReportObjects(s), TextObject).Text))
        Finally
            Forms.frmRepPreview.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Close_EndsTheProgram()
        ' Application.Exit closes every form; the test process goes on.
        Raise(frm, "btnClose_Click")
        ' Both the form and the main form are disposed after the exit.
        Assert.True(frm.IsDisposed)
        Assert.True(main.IsDisposed)
    End Sub
End Class
