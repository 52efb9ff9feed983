''' <summary>
''' Hides the report viewer's export and print buttons on load when the license is an expired demo,
''' and shows them for any other license type.
''' </summary>
Public Class frmRepPreview

    Private Sub frmRepPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PrivaTor.LicenseType = PrivaTor.License_Type.DEMO_EXPIRED Then
            crsReportViewer.ShowExportButton = False
            crsReportViewer.ShowPrintButton = False
        Else
            crsReportViewer.ShowExportButton = True
            crsReportViewer.ShowPrintButton = True
        End If
    End Sub
End Class
