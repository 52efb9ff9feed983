''' <summary>
''' Help > How to enter data: short help on entering data in the forms.
''' </summary>
Public Class frmHelp
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtHelp As System.Windows.Forms.TextBox

    Public Sub New()
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.txtHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHelp.Multiline = True
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.Text = "Choosing a form: open it from the Select Form menu. The assessee and the year come from the command line." & vbCrLf & vbCrLf & _
            "Tabs: each form keeps its parts and annexures on tabs; fill them in order." & vbCrLf & vbCrLf & _
            "Yes/No combos: answer Yes to open the box or grid of that point; No clears and closes it." & vbCrLf & vbCrLf & _
            "Grids: press Tab past the last row to get a new row; right-click a grid to add or delete rows or preview the sheet." & vbCrLf & vbCrLf & _
            "Save: keeps the form's data for this assessee and year; it is read back when the form opens again." & vbCrLf & vbCrLf & _
            "Generate XML: writes the e-filing XML to a file you choose, then checks it." & vbCrLf & vbCrLf & _
            "Import: reads a saved or generated XML back into the form." & vbCrLf & vbCrLf & _
            "Validation Error: lists each field that is still missing." & vbCrLf & vbCrLf & _
            "Preview shows the report; Print sends it to the printer."
        Me.ClientSize = New System.Drawing.Size(520, 420)
        Me.Controls.Add(Me.txtHelp)
        Me.Name = "frmHelp"
        Me.Text = "How to enter data"
    End Sub
End Class
