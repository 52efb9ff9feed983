''' <summary>
''' Answers the message boxes and file dialogs that a handler opens, so that a test does not block:
''' a timer finds the open dialog, records a message box's text and closes it with the given answer,
''' and answers a file dialog with the given file (or cancels it when none is given).
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answer As DialogResult
    Private ReadOnly FileName As String
    Private WithEvents tmr As New Timer With {.Interval = 50}
    Private Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    Public Sub New(Optional ByVal answer As DialogResult = DialogResult.OK, Optional ByVal fileName As String = Nothing)
        Me.Answer = answer
        Me.FileName = fileName
        tmr.Start()
    End Sub

    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If frm.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(frm.GetType().GetField("msgbox_text", Hidden).GetValue(frm)))
                frm.DialogResult = Answer
            ElseIf frm.GetType().Name = "DialogForm" AndAlso TypeOf frm.GetType().GetField("owner", Hidden).GetValue(frm) Is FileDialog Then
                Dim dlg = frm.GetType().GetField("owner", Hidden).GetValue(frm)
                If FileName Is Nothing OrElse (TypeOf dlg Is OpenFileDialog AndAlso Not IO.File.Exists(FileName)) Then
                    frm.DialogResult = DialogResult.Cancel
                Else
                    CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dlg), Control).Text = FileName
                    CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dlg), Button).PerformClick()
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Stop()
    End Sub
End Class
