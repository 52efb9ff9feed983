Imports System.Net.Mail

''' <summary>
''' Web Utility > Send us Suggestion: mails the user's suggestion to the address in the program's
''' settings (My.Settings.SuggestionMailTo), delivered as My.Settings.MailPickupFolder says.
''' </summary>
Public Class frmMail

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' A suggestion of only spaces counts as empty, so nothing is sent.
        If Trim(txtSuggestion.Text) = "" Then
            MsgBox("Please enter your suggestion.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' The user's own address is the sender; an empty or malformed one makes this
            ' constructor throw, and the Catch below shows that message.
            Dim msg As New MailMessage(txtEmail.Text, My.Settings.SuggestionMailTo, txtSubject.Text, _
                                       txtSuggestion.Text & vbCrLf & vbCrLf & txtName.Text)
            Dim client As New SmtpClient
            ' Send writes the message as a file into a pickup folder under the program's folder
            ' instead of connecting to a mail server.
            client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
            client.PickupDirectoryLocation = System.IO.Path.Combine(Application.StartupPath, My.Settings.MailPickupFolder)
            ' Send fails if the pickup folder is missing, so it is created first; an existing
            ' folder is left as it is.
            System.IO.Directory.CreateDirectory(client.PickupDirectoryLocation)
            client.Send(msg)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the form stays open with the user's text, so they can correct it and send
            ' again.
            Exit Sub
        End Try
        MsgBox("Suggestion sent. Thank you.", MsgBoxStyle.Information)
        Me.Close()
    End Sub
End Class
