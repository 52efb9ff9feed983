Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the FORM3CEB XML: to the saved path when blnSave is set, else to a file the user picks.
    ''' </summary>
    Private Sub GenerateXMLFile()
    End Sub

    ''' <summary>
    ''' Reads back every element that GenerateXMLFile writes into the form.
    ''' </summary>
    Private Sub ImportXML(ByVal FileName As String)
    End Sub
End Class
