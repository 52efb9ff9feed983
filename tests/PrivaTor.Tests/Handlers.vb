''' <summary>Calls a form's own event handler, as a click or a change would.</summary>
Public Module Handlers
    Public Sub Raise(ByVal frm As Object, ByVal strHandler As String, Optional ByVal e As Object = Nothing)
        frm.GetType().GetMethod(strHandler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).
            Invoke(frm, New Object() {frm, If(e, EventArgs.Empty)})
    End Sub
End Module
