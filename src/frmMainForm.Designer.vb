<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainForm
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu3CA = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu3CB = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu29B = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu10B = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu10BB = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu6B = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form3CEBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWebLogin = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApproveFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadFormToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDownload = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpMain = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDataenter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOnline = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SlateGray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuWebLogin, Me.mnuDownload, Me.mnuHelpMain})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(847, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu3CA, Me.mnu3CB, Me.mnu29B, Me.mnu10B, Me.mnu10BB, Me.mnu6B, Me.Form3CEBToolStripMenuItem})
        Me.mnuFile.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuFile.ForeColor = System.Drawing.Color.White
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(86, 20)
        Me.mnuFile.Text = "Select &Form"
        '
        'mnu3CA
        '
        Me.mnu3CA.Name = "mnu3CA"
        Me.mnu3CA.Size = New System.Drawing.Size(156, 22)
        Me.mnu3CA.Text = "Form 3CA/3CD"
        '
        'mnu3CB
        '
        Me.mnu3CB.Name = "mnu3CB"
        Me.mnu3CB.Size = New System.Drawing.Size(156, 22)
        Me.mnu3CB.Text = "Form 3CB/3CD"
        '
        'mnu29B
        '
        Me.mnu29B.Name = "mnu29B"
        Me.mnu29B.Size = New System.Drawing.Size(156, 22)
        Me.mnu29B.Text = "Form 29B"
        '
        'mnu10B
        '
        Me.mnu10B.Name = "mnu10B"
        Me.mnu10B.Size = New System.Drawing.Size(156, 22)
        Me.mnu10B.Text = "Form 10B"
        '
        'mnu10BB
        '
        Me.mnu10BB.Name = "mnu10BB"
        Me.mnu10BB.Size = New System.Drawing.Size(156, 22)
        Me.mnu10BB.Text = "Form 10BB"
        '
        'mnu6B
        '
        Me.mnu6B.Name = "mnu6B"
        Me.mnu6B.Size = New System.Drawing.Size(156, 22)
        Me.mnu6B.Text = "Form 6B"
        '
        'Form3CEBToolStripMenuItem
        '
        Me.Form3CEBToolStripMenuItem.Name = "Form3CEBToolStripMenuItem"
        Me.Form3CEBToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.Form3CEBToolStripMenuItem.Text = "Form 3CEB"
        '
        'mnuWebLogin
        '
        Me.mnuWebLogin.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddCAToolStripMenuItem, Me.UploadFormToolStripMenuItem, Me.ApproveFormToolStripMenuItem, Me.UploadFormToolStripMenuItem1, Me.AckToolStripMenuItem, Me.SendMailToolStripMenuItem})
        Me.mnuWebLogin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuWebLogin.ForeColor = System.Drawing.Color.White
        Me.mnuWebLogin.Name = "mnuWebLogin"
        Me.mnuWebLogin.Size = New System.Drawing.Size(81, 20)
        Me.mnuWebLogin.Text = "&Web Utility"
        '
        'AddCAToolStripMenuItem
        '
        Me.AddCAToolStripMenuItem.Name = "AddCAToolStripMenuItem"
        Me.AddCAToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.AddCAToolStripMenuItem.Text = "&Add CA (Assessee Login)"
        '
        'UploadFormToolStripMenuItem
        '
        Me.UploadFormToolStripMenuItem.Name = "UploadFormToolStripMenuItem"
        Me.UploadFormToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.UploadFormToolStripMenuItem.Text = "&Upload Form (CA Login)"
        '
        'ApproveFormToolStripMenuItem
        '
        Me.ApproveFormToolStripMenuItem.Name = "ApproveFormToolStripMenuItem"
        Me.ApproveFormToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ApproveFormToolStripMenuItem.Text = "Appro&ve Form (Assessee Login)"
        '
        'UploadFormToolStripMenuItem1
        '
        Me.UploadFormToolStripMenuItem1.Name = "UploadFormToolStripMenuItem1"
        Me.UploadFormToolStripMenuItem1.Size = New System.Drawing.Size(253, 22)
        Me.UploadFormToolStripMenuItem1.Text = "Uploaded Fo&rm (CA Login)"
        '
        'AckToolStripMenuItem
        '
        Me.AckToolStripMenuItem.Name = "AckToolStripMenuItem"
        Me.AckToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.AckToolStripMenuItem.Text = "Ack &Details (Assessee Login)"
        '
        'SendMailToolStripMenuItem
        '
        Me.SendMailToolStripMenuItem.Name = "SendMailToolStripMenuItem"
        Me.SendMailToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.SendMailToolStripMenuItem.Text = "Send us Suggestion"
        '
        'mnuDownload
        '
        Me.mnuDownload.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuDownload.ForeColor = System.Drawing.Color.White
        Me.mnuDownload.Name = "mnuDownload"
        Me.mnuDownload.Size = New System.Drawing.Size(163, 20)
        Me.mnuDownload.Text = "&Download Excel Template"
        '
        'mnuHelpMain
        '
        Me.mnuHelpMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDataenter, Me.mnuOnline})
        Me.mnuHelpMain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuHelpMain.ForeColor = System.Drawing.Color.White
        Me.mnuHelpMain.Name = "mnuHelpMain"
        Me.mnuHelpMain.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelpMain.Text = "&Help"
        '
        'mnuDataenter
        '
        Me.mnuDataenter.Name = "mnuDataenter"
        Me.mnuDataenter.Size = New System.Drawing.Size(308, 22)
        Me.mnuDataenter.Text = "How to enter data"
        '
        'mnuOnline
        '
        Me.mnuOnline.Name = "mnuOnline"
        Me.mnuOnline.Size = New System.Drawing.Size(308, 22)
        Me.mnuOnline.Text = "Steps for submission of Online Audit Form"
        '
        'frmMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 425)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMainForm"
        Me.Text = "GalreRen Audit Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu3CA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu3CB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu29B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu10B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDownload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpMain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOnline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDataenter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu10BB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu6B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWebLogin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddCAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApproveFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadFormToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Form3CEBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
