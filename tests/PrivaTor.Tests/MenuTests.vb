Imports PrivaTor.My.MyProject

<Collection("Program")>
Public Class MenuTests

    <Fact>
    Public Sub SelectForm_OpensEachFormAsAChildOfTheMainWindow()
        Dim main = Forms.frmMainForm
        main.Show()
        Try
            For Each item In {"mnu3CB:frm3CB3CD", "mnu29B:frm29B", "mnu10B:frm10B", "mnu10BB:frm10BB", "mnu6B:frm6B", "Form3CEBToolStripMenuItem:frm3CEB"}
                Dim parts = item.Split(":"c)
                Raise(main, parts(0) & "_Click")
                Dim child = Array.Find(main.MdiChildren, Function(f) f.GetType().Name = parts(1))
                Assert.NotNull(child)
                Assert.True(child.Visible)
            Next
        Finally
            main.Close()
            Forms.frmMainForm = Nothing
        End Try
    End Sub
End Class
