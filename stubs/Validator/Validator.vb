' Stand-in for the external "GalreRen XML Validator.exe" that the forms start with the path of the
' year's .xsd (relative to the program's folder). It asks for the XML file and checks that it is
' well-formed and that its root is the form's (named by the .xsd: Form10B.xsd wants FORM10B). It
' does not check the XML against the schema; it says so when the .xsd is not there.
Module Validator

    Sub Main(ByVal args() As String)
        Dim strXsd As String = Join(args, " ").Trim(""""c).Replace("\", "/")
        Dim strForm As String = System.IO.Path.GetFileNameWithoutExtension(strXsd)
        If Not System.IO.Path.IsPathRooted(strXsd) Then strXsd = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly().Location.Replace("\", "/")), strXsd)
        If Not System.IO.File.Exists(strXsd) Then
            MsgBox("Schema not found: " & strXsd & vbCrLf & "The XML is checked for form only.", MsgBoxStyle.Exclamation, "XML Validator")
        End If
        Dim dlg As New OpenFileDialog
        dlg.Title = "XML file of " & strForm
        dlg.Filter = "XML files (*.xml)|*.xml"
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        MsgBox(Check(dlg.FileName, strForm), MsgBoxStyle.Information, "XML Validator")
    End Sub

    Function Check(ByVal strFile As String, ByVal strForm As String) As String
        Dim doc As New System.Xml.XmlDocument
        Try
            doc.Load(strFile)
        Catch ex As System.Xml.XmlException
            Return "Not well-formed: " & ex.Message
        End Try
        If String.Compare(doc.DocumentElement.LocalName, strForm, True) <> 0 Then
            Return "The root element is " & doc.DocumentElement.Name & ", not " & UCase(strForm) & "."
        End If
        Return "The file is well-formed and its root is " & doc.DocumentElement.Name & "."
    End Function
End Module
