''' <summary>Calls a form's own event handler, as a click or a change would.</summary>
Public Module Handlers
    Public Sub Raise(ByVal frm As Object, ByVal strHandler As String, Optional ByVal e As Object = Nothing)
        frm.GetType().GetMethod(strHandler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).
            Invoke(frm, New Object() {frm, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Closes every open window, then lets the closed windows' late events go by: Mono hands them
    ''' to the next dialog's message loop otherwise, which then ends at once or fails.
    ''' </summary>
    Public Sub CloseProgram()
        For Each frm In Application.OpenForms.Cast(Of Form).Reverse().ToArray()
            If Not frm.IsDisposed Then frm.Close()
        Next
        PrivaTor.My.MyProject.Forms.frmMainForm = Nothing
        For i = 1 To 10
            Threading.Thread.Sleep(20)
            Try
                Application.DoEvents()
            Catch ex As ObjectDisposedException
            End Try
        Next
    End Sub
End Module
