Imports System.Net.Mail

''' <summary>
''' Web Utility > Send us Suggestion: mails the user's suggestion to the address in the program's
''' settings (My.Settings.SuggestionMailTo), delivered as My.Settings.MailPickupFolder says.
''' </summary>
Public Class frmMail
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtSuggestion As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button

    Public Sub New()
        Dim strCaptions() As String = {"Your Name", "Your E-mail", "Subject", "Suggestion"}
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtSubject = New System.Windows.Forms.TextBox
        Me.txtSuggestion = New System.Windows.Forms.TextBox
        Me.btnSend = New System.Windows.Forms.Button
        AddCaptionedBoxes(Me, strCaptions, New System.Windows.Forms.TextBox() {Me.txtName, Me.txtEmail, Me.txtSubject, Me.txtSuggestion}, 100, 360)
        Me.txtSuggestion.Multiline = True
        Me.txtSuggestion.Size = New System.Drawing.Size(360, 150)
        Me.btnSend.Location = New System.Drawing.Point(115, 260)
        Me.btnSend.Size = New System.Drawing.Size(100, 23)
        Me.btnSend.Text = "&Send"
        Me.Controls.Add(Me.btnSend)
        Me.ClientSize = New System.Drawing.Size(490, 295)
        Me.Name = "frmMail"
        Me.Text = "Send us Suggestion"
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        If Trim(txtSuggestion.Text) = "" Then
            MsgBox("Please enter your suggestion.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim msg As New MailMessage(txtEmail.Text, My.Settings.SuggestionMailTo, txtSubject.Text, _
                                       txtSuggestion.Text & vbCrLf & vbCrLf & txtName.Text)
            Dim client As New SmtpClient
            client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
            client.PickupDirectoryLocation = System.IO.Path.Combine(Application.StartupPath, My.Settings.MailPickupFolder)
            System.IO.Directory.CreateDirectory(client.PickupDirectoryLocation)
            client.Send(msg)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        MsgBox("Suggestion sent. Thank you.", MsgBoxStyle.Information)
        Me.Close()
    End Sub
End Class
