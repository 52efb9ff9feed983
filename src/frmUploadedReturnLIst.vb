''' <summary>
''' Web Utility > Uploaded Form (CA Login): the CA's login and the list of uploaded forms, which
''' frmWebbrowser copies from the portal into sprReturnDetails (five columns).
''' </summary>
Public Class frmUploadedReturnLIst

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        frmWebbrowser.Show()
        frmWebbrowser.BringToFront()
    End Sub
End Class
