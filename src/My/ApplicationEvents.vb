Namespace My

    Partial Friend Class MyApplication

        ' Mono cannot show a main form that closed itself in its Load (as frmMainForm does when a
        ' parameter is missing): it throws ObjectDisposedException where .NET just ends the program.
        Protected Overrides Sub OnRun()
            Try
                MyBase.OnRun()
            Catch ex As Global.System.ObjectDisposedException When ex.ObjectName = GetType(Global.PrivaTor.frmMainForm).FullName
            End Try
        End Sub
    End Class
End Namespace
