' Builds and shows a print preview of Form 3CEB from the form's grids, and sizes grid rows as they
' are edited. The preview click closes any earlier report, creates a new Form3CEB, fills it
' through putData, hands it to the shared preview window and applies stored page margins.
' showLabels works on that same cr3CEB instance, so it is only meaningful once a report has been
' created.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        'This function calls for storage of data and then calls to relevant printing class

        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The earlier report is closed before the variable is replaced, so each preview starts
        ' from a fresh report object rather than one still holding the last run's data and
        ' settings.
        CloseReport(cr3CEB)
        cr3CEB = Nothing
        cr3CEB = New Form3CEB
        ' Data must be put in before the report is given to the viewer, so the preview shows the
        ' current grid contents.
        putData()
        frmRepPreview.crsReportViewer.ReportSource = cr3CEB
        Dim margins As PageMargins = cr3CEB.PrintOptions.PageMargins
        ' The stored value is scaled by 56.7 twips per millimetre, since 1440 twips per inch
        ' divided by 25.4 is about 56.7. For example, 10 becomes 567 twips. Val turns non-numeric
        ' text into 0, which gives a zero margin.
        margins.topMargin = CInt(Val(GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 3CEB Top Margin")) * 56.7)
        margins.leftMargin = CInt(Val(GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 3CEB Left Margin")) * 56.7)
        cr3CEB.PrintOptions.ApplyPageMargins(margins)
        frmRepPreview.Show()

        Windows.Forms.Cursor.Current = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' After a cell in this grid changes, the row is resized to its preferred height so that the
    ''' edited text fits. CInt rounds the height to a whole number.
    ''' </summary>
    Private Sub sprPartB10_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB10.Change
        Dim rowHeight As Integer = CInt(sprPartB10_Sheet1.GetPreferredRowHeight(e.Row))
        sprPartB10_Sheet1.Rows(e.Row).Height = rowHeight
    End Sub


    Private Sub sprError_CellClick(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprError.CellClick

    End Sub

    ''' <summary>
    ''' Each label stays suppressed unless its grid has more than five non-empty rows. For example,
    ''' six rows show the label, while five leave it as the report defines it. This method only ever
    ''' turns suppression off, so it depends on the new report that each preview creates.
    ''' </summary>
    Sub showLabels()
        If sprPartABusiness_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl4").ObjectFormat.EnableSuppress = False
        If sprPartB10_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl10").ObjectFormat.EnableSuppress = False
        If sprPartB11A_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl11A").ObjectFormat.EnableSuppress = False
        If sprPartB11B_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl11B").ObjectFormat.EnableSuppress = False
        If sprPartB11C_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl11C").ObjectFormat.EnableSuppress = False
        If sprPartB12_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl12").ObjectFormat.EnableSuppress = False

        If sprPartB13_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl13").ObjectFormat.EnableSuppress = False
        If sprPartB14_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl14").ObjectFormat.EnableSuppress = False
        If sprPartB15_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl15").ObjectFormat.EnableSuppress = False
        If sprPartB16_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl16").ObjectFormat.EnableSuppress = False
        If sprPartB17_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl17").ObjectFormat.EnableSuppress = False

        If sprPartB18_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl18").ObjectFormat.EnableSuppress = False

        If sprPartB19_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl19").ObjectFormat.EnableSuppress = False

        If sprPartB20_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl20").ObjectFormat.EnableSuppress = False

        If sprPartC21_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl21").ObjectFormat.EnableSuppress = False

        If sprPartC22_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl22").ObjectFormat.EnableSuppress = False

        If sprPartC23A_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl23A").ObjectFormat.EnableSuppress = False

        If sprPartC23B_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl23B").ObjectFormat.EnableSuppress = False

        If sprPartC24_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl24").ObjectFormat.EnableSuppress = False

        If sprPartC25_Sheet1.NonEmptyRowCount > 5 Then cr3CEB.ReportDefinition.ReportObjects("lbl25").ObjectFormat.EnableSuppress = False
    End Sub

    Private Sub sprPartB14_CellClick(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprPartB14.CellClick

    End Sub
End Class
