' Prints: builds a new Form10BB in PrivaTor.cr10BB, runs Populate10BB, sets strFormToPrint to
' "10BB", then shows a frmPrint.
Option Strict Off
Option Explicit On
Partial Public Class frm10BB
    Inherits System.Windows.Forms.Form
#Region "PRINT"
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor.Current = Cursors.WaitCursor
        Dim frmPrint10 As New frmPrint
        PrivaTor.cr10BB = Nothing
        PrivaTor.cr10BB = New Form10BB
        Populate10BB()
        ' Set before Show, so the value is already in place when the print form opens.
        PrivaTor.strFormToPrint = "10BB"
        frmPrint10.Show()
        Cursor.Current = Cursors.Default
    End Sub
#End Region
End Class
