''' <summary>
''' The Form 3CA/3CD and 3CB/3CD window that the Select Form menu opens. The first commit holds
''' nothing of it beyond its callers, so it is their plainest form: an MDI child, maximised, titled
''' for the form chosen in strForm ("3CA" or "3CB").
''' </summary>
Public Class frm3CB3CD
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frm3CB3CD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono, making the form an MDI child runs Load again from inside that line.
        If Me.IsMdiChild Then Exit Sub
        Me.MdiParent = frmMainForm
        Me.Text = "Form " & strForm & "/3CD"
    End Sub
End Class
