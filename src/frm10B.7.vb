Imports System.Xml

Partial Public Class frm10B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the Annexture element (Part1, Part2, Part3 with their grids) back into the form.
    ''' </summary>
    Private Sub LoadAnnexture(ByVal XDoc As XmlDocument, ByVal N As XmlNode)
    End Sub
End Class
