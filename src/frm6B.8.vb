Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    Private Sub frm6B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMainForm
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrint.Click
        Cursor.Current = Cursors.WaitCursor
        Dim frmP As New frmPrint
        cr6B = Nothing
        cr6B = New Form6B
        Populate6B()
        strFormToPrint = "6B"
        frmP.Show()
        Cursor.Current = Cursors.Default
    End Sub
End Class
