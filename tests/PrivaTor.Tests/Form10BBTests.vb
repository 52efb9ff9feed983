Imports PrivaTor.My.MyProject

''' <summary>Form 10BB's jobs, each through the form's own handlers, opened as the program does.</summary>
<Collection("Program")>
Public Class Form10BBTests
    Implements IDisposable

    Private frm As Form
    Private ReadOnly oldCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' The form reads and writes its dates as dd/MM/yyyy through CDate: the culture it was made for.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-IN")
        Forms.frmMainForm.Show()
        Raise(Forms.frmMainForm, "mnu10BB_Click")
        frm = Forms.frm10BB
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Name = "frmPrint").ToArray()
            f.Close()
        Next
        Forms.frmMainForm.Close()
        Forms.frmMainForm = Nothing
        Forms.frm10BB = Nothing
        Threading.Thread.CurrentThread.CurrentCulture = oldCulture
    End Sub

    ''' <summary>The form's control of that name.</summary>
    Private Function C(ByVal strName As String) As Object
        Return frm.Controls.Find(strName, True)(0)
    End Function

    Private Function Sheet(ByVal strGrid As String) As FarPoint.Win.Spread.SheetView
        Return C(strGrid).ActiveSheet
    End Function

    Private Function Errors() As List(Of String)
        Dim s = Sheet("sprError")
        Return Enumerable.Range(0, s.RowCount).Select(Function(r) s.Cells(r, 0).Text).Where(Function(t) t <> "").ToList()
    End Function

    ''' <summary>Fills every field that Generate XML writes.</summary>
    Private Sub FillForm()
        C("cbo11").SelectedIndex = 2
        C("txt12").Text = "31/03/2014"
        C("txtName").Text = "Ravi Traders"
        C("txtPAN").Text = "AAAPR1234C"
        C("txtHeadOfficeLocation").Text = "Pune"
        C("txtNoOfBranches").Text = "Nashik"
        C("txtPlace").Text = "Pune"
        C("txtdate").Text = "15/09/2014"
        C("CboCAName").Text = "Meena Shah"
        C("txtmembership").Text = "123456"
        C("txtCAaddr").Text = "5 Camp, Pune"
        C("txtComments").Text = "None"
        C("txtFirmRegNo").Text = "112233W"
        For Each kv In {"txtAnnexAAdd1:12", "txtAnnexAAdd2:Sun Plaza", "txtAnnexAAdd3:Main Road", "txtAnnexAAdd4:Camp", "txtAnnexAAdd5:Pune", "txtAnnexAAdd6:411001", "txtPoint7:Education", "txtPoint8:500000", "txtPoint9:400000", "txtPoint10:50000", "txtPoint11:50000"}
            C(kv.Split(":"c)(0)).Text = kv.Split(":"c)(1)
        Next
        C("cboState").SelectedIndex = 19
        C("cboAY").SelectedIndex = 4
        C("cboPoint5").SelectedIndex = 2
        Sheet("sprPoint6").Cells(0, 0).Text = "DIT/12"
        Sheet("sprPoint6").Cells(0, 1).Text = "01/04/2010"
        Sheet("sprPoint6").Cells(1, 0).Text = "DIT/34"
        Sheet("sprPoint6").Cells(1, 1).Text = "20/05/2012"
        For Each p In {"12", "13", "14", "15", "17", "18", "19"}
            C("cboPoint" & p & "a").SelectedIndex = 1
        Next
        C("txtPoint12b").Text = "Applied to schools"
        C("txtPoint13b").Text = "Applied to hospital"
        C("txtPoint14b").Text = "Accumulated"
        Sheet("sprPoint15b").Cells(0, 0).Text = "Fixed deposit"
        Sheet("sprPoint15b").Cells(0, 1).Text = "250000"
        Sheet("sprPoint15b").Cells(0, 2).Text = "3 years"
        C("cboPoint16a").SelectedIndex = 1
        C("cboPoint16b").SelectedIndex = 2
        C("txtPoint16c").Text = "7500"
        C("txtPoint17b").Text = "Paid to trustee"
        C("txtPoint18b").Text = "From members"
        C("txtPoint19b").Text = "10000"
    End Sub

    <Fact>
    Public Sub YesNo_EnablesTheDetailBoxOrGrid_AnotherAnswerClearsAndDisablesIt()
        For Each p In {"12", "13", "14", "17", "18", "19"}
            C("cboPoint" & p & "a").SelectedIndex = 1
            Assert.True(C("txtPoint" & p & "b").Enabled, p)
            C("txtPoint" & p & "b").Text = "details"
            C("cboPoint" & p & "a").SelectedIndex = 2
            Assert.False(C("txtPoint" & p & "b").Enabled, p)
            Assert.Equal("", C("txtPoint" & p & "b").Text)
        Next
        C("cboPoint15a").SelectedIndex = 1
        Assert.True(C("sprPoint15b").Enabled)
        Sheet("sprPoint15b").Cells(0, 0).Text = "Shares"
        C("cboPoint15a").SelectedIndex = 2
        Assert.False(C("sprPoint15b").Enabled)
        Assert.Equal(0, Sheet("sprPoint15b").NonEmptyRowCount)
    End Sub

    <Theory>
    <InlineData(1, 1, False)>
    <InlineData(1, 2, True)>
    <InlineData(2, 1, True)>
    <InlineData(2, 2, True)>
    <InlineData(0, 2, False)>
    Public Sub Point16c_IsOpenWhen16aOr16bIsNo_AndClearedOtherwise(ByVal a As Integer, ByVal b As Integer, ByVal blnOpen As Boolean)
        C("cboPoint16a").SelectedIndex = 2
        C("cboPoint16b").SelectedIndex = 2
        C("txtPoint16c").Text = "100"
        C("cboPoint16a").SelectedIndex = a
        C("cboPoint16b").SelectedIndex = b
        Assert.Equal(blnOpen, C("txtPoint16c").Enabled)
        Assert.Equal(If(blnOpen, "100", ""), C("txtPoint16c").Text)
    End Sub

    <Fact>
    Public Sub Points8And9_WarnWhenTheTextIsNotNumeric()
        Using d As New Dialogs
            C("txtPoint8").Text = "1200"
            C("txtPoint9").Text = "12a"
            C("txtPoint8").Text = ""
            Assert.Equal({"Enter Numeric valuse only.", "Enter Numeric valuse only."}, d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Point6Buttons_AddDeleteAndCopyTheActiveRow()
        Dim s = Sheet("sprPoint6")
        s.Cells(0, 0).Text = "DIT/12"
        s.Cells(1, 0).Text = "DIT/34"
        s.ActiveRowIndex = 0
        Raise(frm, "btnAdd_Click")
        Assert.Equal({"DIT/12", "", "DIT/34"}, {s.Cells(0, 0).Text, s.Cells(1, 0).Text, s.Cells(2, 0).Text})
        s.ActiveRowIndex = 1
        Using d As New Dialogs(DialogResult.No)
            Raise(frm, "btnDelete_Click")
            Assert.Equal({"Remove selected rows ?"}, d.Messages)
        End Using
        Assert.Equal("DIT/34", s.Cells(2, 0).Text)
        Using d As New Dialogs(DialogResult.Yes)
            Raise(frm, "btnDelete_Click")
        End Using
        Assert.Equal("DIT/34", s.Cells(1, 0).Text)
        s.Cells(0, 1).Text = "01/04/2010"
        s.ActiveRowIndex = 0
        Raise(frm, "btnCopy_Click")
        Assert.Equal({"DIT/12", "DIT/12", "DIT/34"}, {s.Cells(0, 0).Text, s.Cells(1, 0).Text, s.Cells(2, 0).Text})
        Assert.Equal(s.Cells(0, 1).Value, s.Cells(1, 1).Value)
    End Sub

    <Fact>
    Public Sub SignatoryFields_AreCopiedToAnnexureC()
        C("CboCAName").Text = "Meena Shah"
        C("txtdate").Text = "15/09/2014"
        C("txtPlace").Text = "Pune"
        C("txtCAaddr").Text = "5 Camp, Pune"
        C("txtmembership").Text = "123456"
        Assert.Equal({"Meena Shah", "15/09/2014", "Pune", "5 Camp, Pune", "123456"},
                     {C("txtPartCName").Text, C("txtPartCDate").Text, C("txtPartCPlace").Text, C("txtPartCAddress").Text, C("txtPartCMembershipNo").Text})
    End Sub

    <Fact>
    Public Sub Save_WritesTheAssesseesFile_AndRefusesAnotherPan()
        Assert.Same(Forms.frmMainForm, frm.MdiParent)
        Assert.Equal(FormWindowState.Maximized, frm.WindowState)
        Dim strFile = IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "10BBAAAPR1234C-2014-1.xml")
        IO.File.Delete(strFile)
        C("txtPAN").Text = "AAAPR9999Z"
        Using d As New Dialogs
            Raise(frm, "btnSave_Click")
            Assert.Equal({"To save the Details, PAN on Assessee Index and on Form 29B should be same."}, d.Messages)
        End Using
        Assert.False(IO.File.Exists(strFile))
        C("txtPAN").Text = "AAAPR1234C"
        Using d As New Dialogs
            Raise(frm, "btnSave_Click")
            Assert.Equal({"Data Saved"}, d.Messages)
        End Using
        Assert.Equal("FORM10BB", Xml.Linq.XDocument.Load(strFile).Root.Name.LocalName)
    End Sub

    <Fact>
    Public Sub GenerateXml_WritesTheChosenFile_AndShowsTheValidationErrors()
        Dim strFile = IO.Path.Combine(IO.Path.GetTempPath(), "f10bb-generate.xml")
        IO.File.Delete(strFile)
        C("txtPAN").Text = "AAAPR1234C"
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnGenerateXML_Click")
            Assert.Equal({"XML File Generated Successfully"}, d.Messages)
        End Using
        Dim x = Xml.Linq.XDocument.Load(strFile)
        Assert.Equal("AAAPR1234C", x.Descendants().First(Function(n) n.Name.LocalName = "TrustPAN").Value)
        Assert.Same(C("TabPage5"), C("TabControl1").SelectedTab)
        Assert.Contains("Please enter the Name of the Assessee.", Errors())
    End Sub

    <Fact>
    Public Sub ValidationTab_ListsEachMissingField()
        C("cboPoint16a").SelectedIndex = 2
        C("cboPoint16b").SelectedIndex = 2
        C("txtFirmRegNo").Text = "1234"
        C("TabControl1").SelectedIndex = 4
        Dim lst = Errors()
        Assert.Contains("Please enter the PAN of the Assessee.", lst)
        Assert.Contains("Please enter details of notifications.", lst)
        Assert.Contains("Please enter 7 character/digit firm registration No or leave blank.", lst)
        Assert.Contains("Please enter the details in point 16(c) of Annexure Part C.", lst)
        FillForm()
        C("TabControl1").SelectedIndex = 0
        C("TabControl1").SelectedIndex = 4
        Assert.Empty(Errors())
    End Sub

    <Fact>
    Public Sub ImportXml_ReadsBackAllThatSaveWrote()
        FillForm()
        Using d As New Dialogs
            Raise(frm, "btnSave_Click")
        End Using
        Dim strFile = IO.Path.Combine(ProgramFixture.DataDir, "PrivaTor", "10BBAAAPR1234C-2014-1.xml")
        Dim names = {"cbo11", "txt12", "txtName", "txtPAN", "txtHeadOfficeLocation", "txtNoOfBranches", "txtPlace", "txtdate", "CboCAName", "txtmembership",
                     "txtCAaddr", "txtComments", "txtFirmRegNo", "txtAnnexAAdd1", "txtAnnexAAdd2", "txtAnnexAAdd3", "txtAnnexAAdd4", "txtAnnexAAdd5", "txtAnnexAAdd6",
                     "cboState", "cboAY", "cboPoint5", "txtPoint7", "txtPoint8", "txtPoint9", "txtPoint10", "txtPoint11", "cboPoint12a", "txtPoint12b", "cboPoint13a",
                     "txtPoint13b", "cboPoint14a", "txtPoint14b", "cboPoint15a", "cboPoint16a", "cboPoint16b", "txtPoint16c", "cboPoint17a", "txtPoint17b",
                     "cboPoint18a", "txtPoint18b", "cboPoint19a", "txtPoint19b", "txtPartCDate", "txtPartCPlace"}
        Dim before = names.Select(Function(n) CStr(C(n).Text)).ToList()
        Dim cells = Function() String.Join("|", {Sheet("sprPoint6").Cells(0, 0).Text, Sheet("sprPoint6").Cells(0, 1).Text, Sheet("sprPoint6").Cells(1, 0).Text, Sheet("sprPoint6").Cells(1, 1).Text,
                                                Sheet("sprPoint15b").Cells(0, 0).Text, Sheet("sprPoint15b").Cells(0, 1).Text, Sheet("sprPoint15b").Cells(0, 2).Text})
        Dim strCells = cells()
        frm.Close()
        Forms.frm10BB = Nothing
        Raise(Forms.frmMainForm, "mnu10BB_Click")
        frm = Forms.frm10BB
        Using d As New Dialogs(DialogResult.OK, strFile)
            Raise(frm, "btnImportXML_Click")
        End Using
        Assert.Equal(before, names.Select(Function(n) CStr(C(n).Text)).ToList())
        Assert.Equal(strCells, cells())
        Assert.Contains("3 years", strCells)
    End Sub

    <Fact>
    Public Sub PreviewAndPrint_ShowTheFormsReport()
        C("txtPoint7").Text = "Education"
        Raise(frm, "brnPreview_Click")
        Assert.True(Forms.frmRepPreview.Visible)
        Dim viewer As Object = Forms.frmRepPreview.Controls.Find("crsReportViewer", True)(0)
        Dim txt As Object = cr10BB.ReportDefinition.ReportObjects("txtpoint7")
        Assert.Same(cr10BB, viewer.ReportSource)
        Assert.Equal("Education", txt.Text)
        Forms.frmRepPreview.Close()
        C("txtPoint7").Text = "Relief"
        Raise(frm, "btnPrint_Click")
        Dim frmPrint = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = "frmPrint")
        Assert.Equal("10BB", strFormToPrint)
        Raise(frmPrint, "btnPrint_Click")
        Assert.Contains("Relief", IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), "Form10BB-printout.txt")))
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Raise(frm, "btnClose_Click")
        Assert.True(frm.IsDisposed)
    End Sub
End Class
