<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtHelp
        '
        Me.txtHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHelp.Location = New System.Drawing.Point(0, 0)
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Size = New System.Drawing.Size(520, 420)
        Me.txtHelp.TabIndex = 0
        Me.txtHelp.Text = "Choosing a form: open it from the Select Form menu. The assessee and the year come from the command line." & vbCrLf & vbCrLf & _
            "Tabs: each form keeps its parts and annexures on tabs; fill them in order." & vbCrLf & vbCrLf & _
            "Yes/No combos: answer Yes to open the box or grid of that point; No clears and closes it." & vbCrLf & vbCrLf & _
            "Grids: press Tab past the last row to get a new row; right-click a grid to add or delete rows or preview the sheet." & vbCrLf & vbCrLf & _
            "Save: keeps the form's data for this assessee and year; it is read back when the form opens again." & vbCrLf & vbCrLf & _
            "Generate XML: writes the e-filing XML to a file you choose, then checks it." & vbCrLf & vbCrLf & _
            "Import: reads a saved or generated XML back into the form." & vbCrLf & vbCrLf & _
            "Validation Error: lists each field that is still missing." & vbCrLf & vbCrLf & _
            "Preview shows the report; Print sends it to the printer."
        '
        'frmHelp
        '
        Me.ClientSize = New System.Drawing.Size(520, 420)
        Me.Controls.Add(Me.txtHelp)
        Me.Name = "frmHelp"
        Me.Text = "How to enter data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
End Class
