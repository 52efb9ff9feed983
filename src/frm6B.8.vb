Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Body is empty, so any click routed here prints nothing.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub
End Class
