''' <summary>
''' Lays out the captioned text boxes of the small forms written without a designer (the mail and
''' CA login forms): one row each, the caption on the left, 30 pixels apart.
''' </summary>
Module FormLayout

    Public Sub AddCaptionedBoxes(ByVal frm As Form, ByVal strCaptions() As String, ByVal boxes() As TextBox, _
                                 ByVal intCaptionWidth As Integer, ByVal intBoxWidth As Integer)
        For i As Integer = 0 To boxes.Length - 1
            Dim lbl As New System.Windows.Forms.Label
            lbl.Text = strCaptions(i)
            lbl.Location = New System.Drawing.Point(12, 15 + i * 30)
            lbl.Size = New System.Drawing.Size(intCaptionWidth, 20)
            boxes(i).Location = New System.Drawing.Point(15 + intCaptionWidth, 12 + i * 30)
            boxes(i).Size = New System.Drawing.Size(intBoxWidth, 20)
            frm.Controls.Add(lbl)
            frm.Controls.Add(boxes(i))
        Next
    End Sub
End Module
