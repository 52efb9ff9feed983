''' <summary>
''' Web Utility > Uploaded Form (CA Login): the CA's login and the list of uploaded forms, which
''' frmWebbrowser copies from the portal into sprReturnDetails (five columns).
''' </summary>
Public Class frmUploadedReturnLIst
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtDOB As System.Windows.Forms.TextBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents sprReturnDetails As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprReturnDetails_Sheet1 As FarPoint.Win.Spread.SheetView

    Public Sub New()
        Dim i As Integer
        Dim strCaptions() As String = {"User ID", "Password", "Date of Birth (dd/mm/yyyy)"}
        Dim strColumns() As String = {"Form", "A.Y.", "Filed On", "Ack No", "Status"}
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtDOB = New System.Windows.Forms.TextBox
        Me.btnShow = New System.Windows.Forms.Button
        Me.sprReturnDetails = New FarPoint.Win.Spread.FpSpread
        Me.sprReturnDetails_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.txtPassword.PasswordChar = "*"c
        AddCaptionedBoxes(Me, strCaptions, New System.Windows.Forms.TextBox() {Me.txtUserID, Me.txtPassword, Me.txtDOB}, 160, 180)
        Me.btnShow.Location = New System.Drawing.Point(375, 72)
        Me.btnShow.Size = New System.Drawing.Size(150, 23)
        Me.btnShow.Text = "&Show Uploaded Forms"
        Me.sprReturnDetails_Sheet1.ColumnCount = 5
        Me.sprReturnDetails_Sheet1.RowCount = 1
        For i = 0 To 4
            Me.sprReturnDetails_Sheet1.Columns.Get(i).Label = strColumns(i)
            Me.sprReturnDetails_Sheet1.Columns.Get(i).Width = 130.0!
        Next
        Me.sprReturnDetails.Location = New System.Drawing.Point(12, 105)
        Me.sprReturnDetails.Size = New System.Drawing.Size(700, 300)
        Me.sprReturnDetails.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprReturnDetails_Sheet1})
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.sprReturnDetails)
        Me.ClientSize = New System.Drawing.Size(725, 420)
        Me.Name = "frmUploadedReturnLIst"
        Me.Text = "Uploaded Form (CA Login)"
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        frmWebbrowser.Show()
        frmWebbrowser.BringToFront()
    End Sub
End Class
