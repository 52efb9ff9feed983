Imports PrivaTor.My.MyProject

''' <summary>The report's preview rule and printing through frmPrint, as Form 29B hands it on.</summary>
<Collection("Program")>
Public Class ReportTests
    Implements IDisposable

    ''' <summary>
    ''' The test treats this file as the printout: it exists after Print and not after Cancel.
    ''' </summary>
    Private ReadOnly strPrintout As String = IO.Path.Combine(IO.Path.GetTempPath(), "Form29B-printout.txt")

    Public Sub New()
        ' The main form needs all three arguments when it loads, and another test may have left
        ' fewer.
        ProgramFixture.SetCommandLine("2014", "1", "1")
        Forms.frmMainForm.Show()
        ' Deleting it first means a printout left by an earlier run cannot pass the existence
        ' check.
        IO.File.Delete(strPrintout)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting the licence type back to 0 before closing keeps this test's licence from leaking
        ' into the next test.
        LicenseType = 0
        CloseProgram()
    End Sub

    <Fact>
    Public Sub Preview_HidesPrintAndExport_OnlyForAnExpiredDemo()
        ' The active demo shows that the buttons are hidden for an expired demo only, not for
        ' every demo.
        For Each licence In {License_Type.DEMO_EXPIRED, License_Type.DEMO_ACTIVE}
            LicenseType = licence
            Dim frm As New frmRepPreview
            frm.Show()
            Assert.Equal(licence <> License_Type.DEMO_EXPIRED, frm.crsReportViewer.ShowPrintButton)
            Assert.Equal(licence <> License_Type.DEMO_EXPIRED, frm.crsReportViewer.ShowExportButton)
            frm.Close()
        Next
    End Sub

    <Fact>
    Public Sub Print_OfForm29B_PrintsTheRebuiltReport_CancelPrintsNothing()
        Using New Dialogs
            Raise(Forms.frmMainForm, "mnu29B_Click")
        End Using
        Dim frm29 = Forms.frm29B
        frm29.txtName.Text = "Ravi Traders (Print)"
        ' Cancel runs first, so the file must still be missing; Print then creates it, and the
        ' final check shows that the edited name reached the rebuilt report.
        For Each blnPrint In {False, True}
            Raise(frm29, "btnPrint_Click")
            ' Last takes the print window this click has just opened.
            Dim frmP = Application.OpenForms.OfType(Of frmPrint).Last()
            Assert.Contains("29B", frmP.lblReport.Text)
            If blnPrint Then frmP.btnPrint.PerformClick() Else frmP.btnCancel.PerformClick()
            Assert.Equal(blnPrint, IO.File.Exists(strPrintout))
        Next
        Assert.Contains("Ravi Traders (Print)", IO.File.ReadAllText(strPrintout))
    End Sub
End Class
