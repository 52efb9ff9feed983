<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMail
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
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblSubject = New System.Windows.Forms.Label
        Me.txtSubject = New System.Windows.Forms.TextBox
        Me.lblSuggestion = New System.Windows.Forms.Label
        Me.txtSuggestion = New System.Windows.Forms.TextBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(12, 15)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(100, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Your Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(115, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(360, 20)
        Me.txtName.TabIndex = 1
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(12, 45)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(100, 20)
        Me.lblEmail.TabIndex = 2
        Me.lblEmail.Text = "Your E-mail"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(115, 42)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(360, 20)
        Me.txtEmail.TabIndex = 3
        '
        'lblSubject
        '
        Me.lblSubject.Location = New System.Drawing.Point(12, 75)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(100, 20)
        Me.lblSubject.TabIndex = 4
        Me.lblSubject.Text = "Subject"
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(115, 72)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(360, 20)
        Me.txtSubject.TabIndex = 5
        '
        'lblSuggestion
        '
        Me.lblSuggestion.Location = New System.Drawing.Point(12, 105)
        Me.lblSuggestion.Name = "lblSuggestion"
        Me.lblSuggestion.Size = New System.Drawing.Size(100, 20)
        Me.lblSuggestion.TabIndex = 6
        Me.lblSuggestion.Text = "Suggestion"
        '
        'txtSuggestion
        '
        Me.txtSuggestion.Location = New System.Drawing.Point(115, 102)
        Me.txtSuggestion.Multiline = True
        Me.txtSuggestion.Name = "txtSuggestion"
        Me.txtSuggestion.Size = New System.Drawing.Size(360, 150)
        Me.txtSuggestion.TabIndex = 7
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(115, 260)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(100, 23)
        Me.btnSend.TabIndex = 8
        Me.btnSend.Text = "&Send"
        '
        'frmMail
        '
        Me.ClientSize = New System.Drawing.Size(490, 295)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.lblSuggestion)
        Me.Controls.Add(Me.txtSuggestion)
        Me.Controls.Add(Me.btnSend)
        Me.Name = "frmMail"
        Me.Text = "Send us Suggestion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblSuggestion As System.Windows.Forms.Label
    Friend WithEvents txtSuggestion As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
End Class
