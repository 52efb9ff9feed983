Imports PrivaTor.My.MyProject

<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub Start_OpensMainWindowAndForm3CA()
        ' The first two arguments come back below as strYear and strAssesseeNo.
        ProgramFixture.SetCommandLine("2014", "1", "1")
        Forms.frmMainForm.Show()
        Try
            Assert.StartsWith("GalreRen Audit Report Ver ", Forms.frmMainForm.Text)
            ' Showing the main window also opens Form 3CA/3CD as its MDI child.
            Assert.True(Forms.frm3CB3CD.Visible)
            Assert.Same(Forms.frmMainForm, Forms.frm3CB3CD.MdiParent)
            Assert.Equal("Form 3CA/3CD", Forms.frm3CB3CD.Text)
            Assert.Equal("2014", strYear)
            Assert.Equal("1", strAssesseeNo)
        Finally
            ' Closing in Finally lets the next test show a fresh main form even after a failed
            ' assertion.
            CloseProgram()
        End Try
    End Sub

    <Fact>
    Public Sub Start_WithFewerThanThreeArguments_SaysSoAndCloses()
        ' Only two arguments are given, so the main form's Load reports the missing parameter.
        ProgramFixture.SetCommandLine("2014", "1")
        Dim frm = Forms.frmMainForm
        Using d As New Dialogs
            Try
                frm.Show()
            Catch ex As ObjectDisposedException
                ' Mono's way of showing a form that closed itself in Load.
            End Try
            ' That message is the only one shown, and the main form is disposed afterwards.
            Assert.Equal({"Some parameter missing"}, d.Messages)
        End Using
        Assert.True(frm.IsDisposed)
        CloseProgram()
        ' All three arguments are restored for the tests that follow in the collection.
        ProgramFixture.SetCommandLine("2014", "1", "1")
    End Sub
End Class
