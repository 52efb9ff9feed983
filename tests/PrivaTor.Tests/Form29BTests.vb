Imports PrivaTor.My.MyProject
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Form 29B opened as the program does (command line "2014 1 1", Select Form > Form 29B), with a
''' second auditor and the TPIT figures of assessee 1 for 2014. The form writes and reads its dates
''' day first, so the tests run in a day-first culture.
''' </summary>
<Collection("Program")>
Public Class Form29BTests
    Implements IDisposable

    ''' <summary>
    ''' The program's main form; the menu handlers that open Form 29B are raised on it, in the
    ''' constructor and again when a test reopens the form.
    ''' </summary>
    Private ReadOnly main As frmMainForm
    Private ReadOnly frm As frm29B
    ''' <summary>
    ''' Field initialisers run before the constructor body, so this captures the culture in force
    ''' before the switch to en-GB, and Dispose puts it back.
    ''' </summary>
    Private ReadOnly oldCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' The process id in the name gives each test process its own export file; Dispose deletes it
    ''' after every test.
    ''' </summary>
    Private ReadOnly strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "Form29BTests-" & Process.GetCurrentProcess().Id & ".xml")
    ''' <summary>
    ''' Where Save writes this assessee's form for 2014, and where opening the form reads from.
    ''' Dispose deletes it, so a file one test saves is never seen by the next.
    ''' </summary>
    Private ReadOnly strSaved As String = IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "29BAAAPR1234C-2014-1.xml")

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        ' Rows left behind by a run that stopped early are removed first, so each insert below
        ' cannot add a duplicate.
        ClearRows()
        ProgramFixture.Execute("TPAdmin", "INSERT INTO AuditorInfo VALUES (?, ?, ?, ?)", "Anil Rao", "654321", "9 MG Road, Mumbai", "445566W")
        ' These two amounts come back as points 1 and 2, and the figure in the next insert as
        ' point 5.
        ProgramFixture.Execute("TPIT", "INSERT INTO TaxCredit115JAACreditLapsed VALUES (?, ?, ?, ?)", 1, "2014", 400000, 120000)
        ProgramFixture.Execute("TPIT", "INSERT INTO AOPCoTrustGenInfo VALUES (?, ?, ?)", 1, "2014", 500000)
        ' Each row's first pair feeds the point 6 grid and its second pair the point 7 grid, and
        ' an empty half gives no grid row. The three rows therefore give point 6 Income-tax 20000
        ' and Dividents 5000 (total 25000), and point 7 Loss brought forward 10000 and Profit of
        ' sick industrial company 3000 (total 13000).
        ProgramFixture.Execute("TPIT", "INSERT INTO BookProfitAdjustment VALUES (?, ?, ?, ?, ?, ?), (?, ?, ?, ?, ?, ?), (?, ?, ?, ?, ?, ?)",
                               1, "2014", "Income-tax", 20000, "Loss brought forward", 10000, 1, "2014", "Dividents paid or proposed", 5000, "", DBNull.Value,
                               1, "2014", "", DBNull.Value, "Profit of sick industrial company", 3000)
        ' The arguments are in place before the main form is created and shown.
        ProgramFixture.SetCommandLine("2014", "1", "1")
        main = Forms.frmMainForm
        main.Show()
        ' Raise calls the handler by name, as a menu click would. The form is then taken from the
        ' default instance that the handler opened.
        Raise(main, "mnu29B_Click")
        frm = Forms.frm29B
        ' The messages that opening left (Mono recreates a child's window when Load sets MdiParent)
        ' are handled now, while their forms exist, as the program's message loop would.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The program is closed before its data rows and files are removed.
        CloseProgram()
        ClearRows()
        IO.File.Delete(strFile)
        IO.File.Delete(strSaved)
        Threading.Thread.CurrentThread.CurrentCulture = oldCulture
    End Sub

    ''' <summary>
    ''' Shared because it runs both before a test's inserts and after the test. It removes every row
    ''' of assessee 1 in the three tables, whatever the year, but only the inserted auditor, so the
    ''' existing one stays.
    ''' </summary>
    Private Shared Sub ClearRows()
        ProgramFixture.Execute("TPAdmin", "DELETE FROM AuditorInfo WHERE AuditorName = ?", "Anil Rao")
        For Each strTable In {"TaxCredit115JAACreditLapsed", "AOPCoTrustGenInfo", "BookProfitAdjustment"}
            ProgramFixture.Execute("TPIT", "DELETE FROM " & strTable & " WHERE AssesseeNo = ?", 1)
        Next
    End Sub

    Private Function Wording() As String()
        ' The four texts that follow the I/We choice, in the form's order.
        Return {frm.txtI.Text, frm.txtI2.Text, frm.txtI3.Text, frm.txtI4.Text}
    End Function

    Private Function Row(ByVal grid As DataGridView, ByVal intRow As Integer) As String
        ' An empty row, such as the grid's new row, gives "=", because empty cell values join as
        ' empty text.
        Return grid(0, intRow).Value & "=" & grid(1, intRow).Value
    End Function

    <Fact>
    Public Sub Load_ShowsTheAuditors_TheAssessee_IWeFromThePAN_OneGridRowPerRecord_AndTheSavedFile()
        ' The existing auditor comes first and the one inserted in the constructor comes second.
        Assert.Equal({"Meena Shah", "Anil Rao"}, {frm.CboCAName.GetItemText(frm.CboCAName.Items(0)), frm.CboCAName.GetItemText(frm.CboCAName.Items(1))})
        Assert.Equal("Ravi Traders AY-2014-15", frm.lblName.Text)
        Assert.Equal("I", frm.cboI.Text)
        ' The grid shows its own labels for the stored texts, for example "Income-tax" as
        ' "a-Income tax". The third row is the grid's empty new row.
        Assert.Equal({"a-Income tax=20000", "e-Divident=5000", "="}, {Row(frm.dgvPoint6, 0), Row(frm.dgvPoint6, 1), Row(frm.dgvPoint6, 2)})
        Assert.Equal({"iii-Loss b/f or Unabsorbed depriciation=10000", "vii-Profit of sick industrial company=3000", "="},
                     {Row(frm.dgvPoint7, 0), Row(frm.dgvPoint7, 1), Row(frm.dgvPoint7, 2)})
        ' 20000 + 5000 = 25000 and 10000 + 3000 = 13000.
        Assert.Equal({"25000", "13000"}, {frm.txtPointNo6.Text, frm.txtPointNo7.Text})
        ' The file is written after the first opening and read by the second one. The reopened
        ' form is a new default instance, because the closed one is disposed.
        IO.File.WriteAllText(strSaved, "<FORM29B><F29B><Declaration><Point3><Comments>From the saved file</Comments></Point3></Declaration></F29B></FORM29B>")
        frm.Close()
        Raise(main, "mnu29B_Click")
        Assert.Equal("From the saved file", Forms.frm29B.txtComments.Text)
    End Sub

    <Fact>
    Public Sub AuditorPicked_FillsMembershipAddressAndFirmNumber()
        ' Index 1 is the auditor inserted by the constructor.
        frm.CboCAName.SelectedIndex = 1
        Assert.Equal({"654321", "9 MG Road, Mumbai", "445566W"}, {frm.txtmembership.Text, frm.txtCAaddr.Text, frm.txtFirmRegNo.Text})
    End Sub

    <Fact>
    Public Sub FillMasterData_FillsTheAssessee_ThePoints_AndTheAdjustmentGridsWithTheirTotals()
        ' The fields are emptied first, so the asserts prove that the button refills them.
        frm.txtName.Text = ""
        frm.txtPointNo1.Text = ""
        frm.dgvPoint6.Rows.Clear()
        frm.dgvPoint7.Rows.Clear()
        Raise(frm, "btnFillMaster_Click")
        ' The address parts are joined with spaces, and the place keeps a trailing space. The date
        ' is today's, day first, as the en-GB culture writes it.
        Assert.Equal({"Ravi Traders", "AAAPR1234C", "12 Main Road Near Park   Pune Maharashtra-411001", "Pune ", Format(Today, "dd/MM/yyyy")},
                     {frm.txtName.Text, frm.txtPAN.Text, frm.txtAddress.Text, frm.txtPlace.Text, frm.txtdate.Text})
        Assert.Equal({"400000", "120000", "500000"}, {frm.txtPointNo1.Text, frm.txtPointNo2.Text, frm.txtPointNo5.Text})
        Assert.Equal({"a-Income tax=20000", "e-Divident=5000", "="}, {Row(frm.dgvPoint6, 0), Row(frm.dgvPoint6, 1), Row(frm.dgvPoint6, 2)})
        Assert.Equal({"iii-Loss b/f or Unabsorbed depriciation=10000", "vii-Profit of sick industrial company=3000", "="},
                     {Row(frm.dgvPoint7, 0), Row(frm.dgvPoint7, 1), Row(frm.dgvPoint7, 2)})
        Assert.Equal({"25000", "13000"}, {frm.txtPointNo6.Text, frm.txtPointNo7.Text})
    End Sub

    <Fact>
    Public Sub IWe_AndThePANsFourthLetter_SetTheWording_AndNameAddressAndAYAreCopiedToTheAnnexure()
        frm.cboI.Text = "I"
        Assert.Equal({"I", "My", "My", "Me"}, Wording())
        frm.txtPAN.Text = "AAACC1234C"
        Assert.Equal("We", frm.cboI.Text)
        Assert.Equal({"We", "Our", "Our", "Us"}, Wording())
        frm.txtPAN.Text = "AAAPC1234C"
        Assert.Equal({"I", "I"}, {frm.cboI.Text, frm.txtI.Text})
        ' "Select" empties all four wording boxes.
        frm.cboI.Text = "Select"
        Assert.Equal({"", "", "", ""}, Wording())
        frm.txtName.Text = "Asha Mills"
        frm.txtAddress.Text = "1 Ring Road"
        ' The annexure's PAN holds the PAN last typed, and its AY comes from the year 2014.
        Assert.Equal({"Asha Mills", "1 Ring Road", "AAAPC1234C", "2014-15"}, {frm.txtName1.Text, frm.txtAddress1.Text, frm.txtPAN1.Text, frm.txtAY1.Text})
    End Sub

    <Fact>
    Public Sub Year_SetsTheAssessmentYear()
        ' The assessment year is the year, a dash and the next year's last two digits: 2013 gives
        ' 2013-14. It is copied to the annexure too.
        frm.cboYear.Text = "2013"
        Assert.Equal({"2013-14", "2013-14"}, {frm.txtAY.Text, frm.txtAY1.Text})
        frm.cboYear.Text = "2014"
        Assert.Equal("2014-15", frm.txtAY.Text)
    End Sub

    <Fact>
    Public Sub SectorAndSubSector_GiveTheBusinessCode()
        ' The code is the sector index and sub-sector index, two digits each: 2 and 3 give "0203".
        frm.cboEngBusiness1.SelectedIndex = 2
        frm.cboEngBusiness2.SelectedIndex = 3
        Assert.Equal("0203", frm.txtEngBusinessCode.Text)
        ' A new sector empties the code until a sub-sector is picked again; then 7 and 12 give
        ' "0712".
        frm.cboEngBusiness1.SelectedIndex = 7
        Assert.Equal("", frm.txtEngBusinessCode.Text)
        frm.cboEngBusiness2.SelectedIndex = 12
        Assert.Equal("0712", frm.txtEngBusinessCode.Text)
        ' Sector 10 gets its one sub-sector by itself, giving "1001" with no second pick.
        frm.cboEngBusiness1.SelectedIndex = 10
        Assert.Equal({"1001", "Other than (1) to (9) above"}, {frm.txtEngBusinessCode.Text, frm.cboEngBusiness2.Text})
    End Sub

    <Fact>
    Public Sub Point8No_EnablesItsExplanation_AnotherAnswerClearsIt()
        ' "No" opens the explanation box; "Yes" closes it and empties it, so no stale explanation
        ' is kept.
        frm.cboPointNo4.Text = "No"
        Assert.True(frm.txtPointNo4.Enabled)
        frm.txtPointNo4.Text = "Not as per schedule VI"
        frm.cboPointNo4.Text = "Yes"
        Assert.False(frm.txtPointNo4.Enabled)
        Assert.Equal("", frm.txtPointNo4.Text)
    End Sub

    <Fact>
    Public Sub ComputedAmounts_BookProfit_TaxAt18Point5_AndTheLargerOfPoints2And9()
        ' Points 6 and 7 hold 25000 and 13000 from the adjustments; point 2 holds 120000.
        frm.txtPointNo5.Text = "1000000"
        ' Point 8 = point 5 + point 6 − point 7 = 1000000 + 25000 − 13000 = 1012000. Point 9 =
        ' 18.5% of 1012000 = 187220. Point 10 = the larger of 187220 and point 2's 120000.
        Assert.Equal({"1012000", "187220", "187220"}, {frm.txtPointNo8.Text, frm.txtPointNo9.Text, frm.txtPointNo10.Text})
        frm.txtPointNo5.Text = "500000"
        ' 512000 × 18.5% = 94720, which is below 120000, so point 10 takes point 2.
        Assert.Equal({"512000", "94720", "120000"}, {frm.txtPointNo8.Text, frm.txtPointNo9.Text, frm.txtPointNo10.Text})
        frm.txtPointNo5.Text = "-100000"
        ' A negative book profit (-88000) gives a tax of 0, not a negative amount.
        Assert.Equal({"-88000", "0", "120000"}, {frm.txtPointNo8.Text, frm.txtPointNo9.Text, frm.txtPointNo10.Text})
    End Sub

    <Fact>
    Public Sub Grids_TotalTheirAmounts_NumberTheirRows_AndDeleteTheCurrentRow()
        For Each grid In {frm.dgvPoint6, frm.dgvPoint7}
            grid.Rows.Clear()
            grid.Rows.Add()
            grid.Rows.Add()
            grid.Rows.Add()
            grid(1, 0).Value = "100"
            grid(1, 1).Value = "250"
            grid(1, 2).Value = "50"
            ' Ending the edit of the last row recalculates the whole column: 100 + 250 + 50 = 400.
            ' It also numbers the row headers 1 to 3.
            Raise(frm, grid.Name & "_CellEndEdit", New DataGridViewCellEventArgs(1, 2))
        Next
        Assert.Equal({"400", "400"}, {frm.txtPointNo6.Text, frm.txtPointNo7.Text})
        Assert.Equal({"1", "2", "3"}, {frm.dgvPoint6.Rows(0).HeaderCell.Value, frm.dgvPoint6.Rows(1).HeaderCell.Value, frm.dgvPoint6.Rows(2).HeaderCell.Value})
        ' Deleting row 1 (250) leaves 150 in point 6, and deleting row 0 (100) leaves 300 in point
        ' 7.
        frm.dgvPoint6.CurrentCell = frm.dgvPoint6(1, 1)
        Raise(frm, "btnPointNo6_Click")
        frm.dgvPoint7.CurrentCell = frm.dgvPoint7(1, 0)
        Raise(frm, "btnPointNo7_Click")
        Assert.Equal({"150", "300"}, {frm.txtPointNo6.Text, frm.txtPointNo7.Text})
        ' The former third row moves up and is renumbered "2".
        Assert.Equal({"50", "2"}, {frm.dgvPoint6(1, 1).Value, frm.dgvPoint6.Rows(1).HeaderCell.Value})
        ' On the grid's empty new row, Delete removes nothing.
        Dim intRows = frm.dgvPoint6.Rows.Count
        ' The last row is the grid's new row, which Delete leaves in place.
        frm.dgvPoint6.CurrentCell = frm.dgvPoint6(1, intRows - 1)
        Raise(frm, "btnPointNo6_Click")
        Assert.Equal(intRows, frm.dgvPoint6.Rows.Count)
    End Sub

    <Fact>
    Public Sub Save_WritesTheSavedFile_AndSaysDataSaved_ElseSaysItCouldNot()
        ' A folder in the file's place: the file cannot be made.
        IO.Directory.CreateDirectory(strSaved)
        Try
            Using d As New Dialogs
                Raise(frm, "btnSave_Click")
                ' Single also checks that exactly one message was shown.
                Assert.StartsWith("XML File could not be generated: ", d.Messages.Single())
            End Using
        Finally
            ' Removed in Finally, so the save below and Dispose's delete work even if the assert
            ' fails.
            IO.Directory.Delete(strSaved)
        End Try
        Using d As New Dialogs
            Raise(frm, "btnSave_Click")
            Assert.Equal({"Data Saved"}, d.Messages)
        End Using
        Assert.Contains("<PAN>AAAPR1234C</PAN>", IO.File.ReadAllText(strSaved))
    End Sub

    <Fact>
    Public Sub GenerateXML_RefusesWithoutABusinessCode_ElseWritesTheChosenFile()
        ' The dialog helper answers the file dialog with OK and this path. Without a business code
        ' the form stops before the file is written.
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnGenerateXML_Click")
            Assert.Equal({"Please select Bisiness Code."}, d.Messages)
        End Using
        Assert.False(IO.File.Exists(strFile))
        frm.cboEngBusiness1.SelectedIndex = 2
        frm.cboEngBusiness2.SelectedIndex = 3
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnGenerateXML_Click")
            Assert.Equal({"XML File Generated Successfully"}, d.Messages)
        End Using
        Dim doc = XDocument.Load(strFile)
        Assert.Equal("FORM29B", doc.Root.Name.LocalName)
        ' The export holds the code built from sector 2 and sub-sector 3.
        Assert.Equal("0203", doc.Descendants.First(Function(x) x.Name.LocalName = "BusinessNature").Value)
    End Sub

    <Fact>
    Public Sub ImportFromXML_ReadsBackAllThatGenerateXMLWrites()
        ' Values unlike the defaults are set, so that reading back proves each one. Sector 10
        ' fills its sub-sector and the code 1001 by itself.
        frm.cboEngBusiness1.SelectedIndex = 10
        frm.cboI.Text = "I"
        frm.txtAmount115JB.Text = "120000"
        frm.txtComments.Text = "None"
        frm.CboCAName.SelectedIndex = 1
        frm.txtdate.Text = "05/04/2014"
        frm.cboPointNo3.Text = "Yes"
        frm.cboPointNo4.Text = "No"
        frm.txtPointNo4.Text = "Not as per schedule VI"
        Dim before = Snapshot()
        Using New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnGenerateXML_Click")
        End Using
        ' The sector is changed after the export, so the import must put index 10 and code 1001
        ' back.
        frm.cboEngBusiness1.SelectedIndex = 2
        Using New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnImportXML_Click")
        End Using
        Assert.Equal(before, Snapshot())
        Assert.Equal({"10", "1001"}, {frm.cboEngBusiness1.SelectedIndex.ToString, frm.txtEngBusinessCode.Text})
    End Sub

    ''' <summary>What Generate XML writes, as the form shows it (grid rows with an amount).</summary>
    Private Function Snapshot() As String
        ' The texts are trimmed, so trailing spaces such as the place's do not decide the
        ' comparison.
        Dim lst As New List(Of String)
        For Each ctl In {frm.cboI, frm.txtName, frm.txtAddress, frm.txtPAN, frm.cboEngBusiness1, frm.cboEngBusiness2, frm.txtEngBusinessCode, frm.cboYear,
                         frm.txtI, frm.txtAY, frm.txtAmount115JB, frm.txtI2, frm.txtI3, frm.txtI4, frm.txtComments, frm.CboCAName, frm.txtCAaddr,
                         frm.txtmembership, frm.txtPlace, frm.txtdate, frm.txtFirmRegNo, frm.txtName1, frm.txtAddress1, frm.txtPAN1, frm.txtAY1,
                         frm.txtPointNo1, frm.txtPointNo2, frm.cboPointNo3, frm.cboPointNo4, frm.txtPointNo4, frm.txtPointNo5, frm.txtPointNo6,
                         frm.txtPointNo7, frm.txtPointNo8, frm.txtPointNo9, frm.txtPointNo10}
            lst.Add(ctl.Name & "=" & ctl.Text.Trim())
        Next
        For Each grid In {frm.dgvPoint6, frm.dgvPoint7}
            For i = 0 To grid.RowCount - 1
                ' Only rows with a positive amount are taken, so the grid's empty new row is left
                ' out.
                If Val(grid(1, i).Value) > 0 Then lst.Add(Row(grid, i))
            Next
        Next
        ' One field per line, so a failed comparison shows which field differs.
        Return Join(lst.ToArray(), vbLf)
    End Function

    <Fact>
    Public Sub ImportFromXML_ABusinessCodeGivesItsSectorAndSubSector()
        ' A file holding only a business code. Import splits "0712" into sector 7 and sub-sector
        ' 12.
        IO.File.WriteAllText(strFile, "<FORM29B><F29B><Declaration><Point1><BusinessNature>0712</BusinessNature></Point1></Declaration></F29B></FORM29B>")
        Using New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnImportXML_Click")
        End Using
        Assert.Equal({"Service Sector", "Transporters", "0712"}, {frm.cboEngBusiness1.Text, frm.cboEngBusiness2.Text, frm.txtEngBusinessCode.Text})
    End Sub

    <Fact>
    Public Sub CheckWithValidator_StartsItWithTheYearsSchema()
        Raise(frm, "btnCheckWithValidator_Click")
        ' The schema's folder carries the assessment year 2014-15, taken from the command-line
        ' year 2014.
        Assert.True(ProgramFixture.EndStarted("GalreRen XML Validator.exe AuditReport2014-15\Form29B.xsd"))
    End Sub

    <Fact>
    Public Sub Preview_FillsTheReportFromTheForm()
        Raise(frm, "btnPreview_Click")
        Try
            ' The report object cr29B is given to the preview window, and its text objects are
            ' filled from the form.
            Assert.Same(cr29B, Forms.frmRepPreview.crsReportViewer.ReportSource)
            Assert.True(Forms.frmRepPreview.Visible)
            Dim objects = cr29B.ReportDefinition.ReportObjects
            ' The second point 6 row of the grid shows up as the report's Clause2 and Amount2.
            Assert.Equal({"Ravi Traders", "e-Divident", "5000", ""}, {CType(objects("txtName1"), TextObject).Text, CType(objects("txtPoint6Clause2"), TextObject).Text,
                         CType(objects("txtPoint6Amount2"), TextObject).Text, CType(objects("txtDetailsAs1"), TextObject).Text})
        Finally
            ' Closed in Finally, so the next test does not start with the preview window open.
            Forms.frmRepPreview.Close()
        End Try
    End Sub
End Class
