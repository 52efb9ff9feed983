''' <summary>
''' Prints the report that the calling form has just rebuilt: strFormToPrint names it ("10B" is cr10B,
''' "10BB" cr10BB, "29B" cr29B, "6B" cr6B). The callers set strFormToPrint after New and before Show,
''' so the report is chosen on Load.
''' </summary>
Public Class frmPrint

    Private crReport As CrystalDecisions.CrystalReports.Engine.ReportDocument

    Private Sub frmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case strFormToPrint
            Case "10B"
                crReport = cr10B
            Case "10BB"
                crReport = cr10BB
            Case "29B"
                crReport = cr29B
            Case "6B"
                crReport = cr6B
        End Select
        lblReport.Text = "Report: Form " & strFormToPrint
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        crReport.PrintToPrinter(CInt(nudCopies.Value), False, 0, 0)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
