Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnGenerateXMl = New System.Windows.Forms.Button
        Me.btnPreview = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnValidate = New System.Windows.Forms.Button
        Me.btnImportXML = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtMy_our2 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtMy_our3 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtMy_our4 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtMy_our5 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtMy_our6 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtMy_our7 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtMe_us1 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtMe_us2 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtMe_us3 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtMe_us4 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtcomments = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtdate2 = New System.Windows.Forms.MaskedTextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtdate3 = New System.Windows.Forms.MaskedTextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtofficer = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.txtorderNo = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtdate4 = New System.Windows.Forms.MaskedTextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.txtPlace = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtdate5 = New System.Windows.Forms.MaskedTextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.txtCAName = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.txtMembership = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtFRN = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.txtOAddress = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtmy_our1 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtI_we1 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtBranch = New System.Windows.Forms.TextBox
        Me.txtoffice = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtdate1 = New System.Windows.Forms.MaskedTextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtPAN = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtaddress = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtname = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.cboi_we1 = New System.Windows.Forms.ComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txt2ii = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.txt3iii = New System.Windows.Forms.TextBox
        Me.cbo3ii = New System.Windows.Forms.ComboBox
        Me.txt3id = New System.Windows.Forms.TextBox
        Me.txt3ic = New System.Windows.Forms.TextBox
        Me.txt3ib = New System.Windows.Forms.TextBox
        Me.txt3ia = New System.Windows.Forms.TextBox
        Me.cbo2ii = New System.Windows.Forms.ComboBox
        Me.cbo2i = New System.Windows.Forms.ComboBox
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.spr4by = New FarPoint.Win.Spread.FpSpread
        Me.mnuSpread = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.sprDeleteRow = New System.Windows.Forms.ToolStripMenuItem
        Me.sprAddRow = New System.Windows.Forms.ToolStripMenuItem
        Me.sprPreviewsheet = New System.Windows.Forms.ToolStripMenuItem
        Me.spr4by_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label49 = New System.Windows.Forms.Label
        Me.spr4finished = New FarPoint.Win.Spread.FpSpread
        Me.spr4finished_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label48 = New System.Windows.Forms.Label
        Me.spr4raw = New FarPoint.Win.Spread.FpSpread
        Me.spr4raw_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.spr7 = New FarPoint.Win.Spread.FpSpread
        Me.spr7_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cbo7 = New System.Windows.Forms.ComboBox
        Me.txt6b = New System.Windows.Forms.TextBox
        Me.txt6aiv = New System.Windows.Forms.TextBox
        Me.txt6aiii = New System.Windows.Forms.TextBox
        Me.txt6aii = New System.Windows.Forms.TextBox
        Me.txt6ai = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txt5ii = New System.Windows.Forms.TextBox
        Me.cbo5i = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.txt9f = New System.Windows.Forms.TextBox
        Me.txt9e = New System.Windows.Forms.TextBox
        Me.txt9d = New System.Windows.Forms.TextBox
        Me.txt9c = New System.Windows.Forms.TextBox
        Me.spr9b = New FarPoint.Win.Spread.FpSpread
        Me.spr9b_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.spr9a = New FarPoint.Win.Spread.FpSpread
        Me.spr9a_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.spr8ii = New FarPoint.Win.Spread.FpSpread
        Me.spr8ii_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cbo8ii = New System.Windows.Forms.ComboBox
        Me.spr8i = New FarPoint.Win.Spread.FpSpread
        Me.spr8i_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cbo8i = New System.Windows.Forms.ComboBox
        Me.cbo8 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label19 = New System.Windows.Forms.Label
        Me.spr12 = New FarPoint.Win.Spread.FpSpread
        Me.spr12_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cbo12 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.spr11c = New FarPoint.Win.Spread.FpSpread
        Me.spr11c_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label17 = New System.Windows.Forms.Label
        Me.spr11b = New FarPoint.Win.Spread.FpSpread
        Me.spr11b_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label16 = New System.Windows.Forms.Label
        Me.spr11a = New FarPoint.Win.Spread.FpSpread
        Me.spr11a_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label15 = New System.Windows.Forms.Label
        Me.spr10 = New FarPoint.Win.Spread.FpSpread
        Me.spr10_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cbo10 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.spr14iv = New FarPoint.Win.Spread.FpSpread
        Me.spr14iv_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.spr14iii = New FarPoint.Win.Spread.FpSpread
        Me.spr14iii_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.spr14ii = New FarPoint.Win.Spread.FpSpread
        Me.spr14ii_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.spr14i = New FarPoint.Win.Spread.FpSpread
        Me.spr14i_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cbo14 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.spr13 = New FarPoint.Win.Spread.FpSpread
        Me.spr13_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cbo13 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.txt15b = New System.Windows.Forms.TextBox
        Me.spr15 = New FarPoint.Win.Spread.FpSpread
        Me.spr15_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbo15b = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.lstview = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.spr4by, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuSpread.SuspendLayout()
        CType(Me.spr4by_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr4finished, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr4finished_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr4raw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr4raw_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.spr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr7_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.spr9b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr9b_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr9a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr9a_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr8ii, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr8ii_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr8i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr8i_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.spr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr12_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr11c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr11c_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr11b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr11b_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr11a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr11a_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr10_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.spr14iv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr14iv_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr14iii, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr14iii_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr14ii, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr14ii_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr14i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr14i_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr13_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.spr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr15_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnGenerateXMl)
        Me.Panel1.Controls.Add(Me.btnPreview)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btnValidate)
        Me.Panel1.Controls.Add(Me.btnImportXML)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1364, 62)
        Me.Panel1.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Navy
        Me.lblName.Location = New System.Drawing.Point(6, 6)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(320, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Form 6B"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Navy
        Me.btnSave.Location = New System.Drawing.Point(101, 32)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(116, 24)
        Me.btnSave.TabIndex = 199
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnGenerateXMl
        '
        Me.btnGenerateXMl.BackColor = System.Drawing.Color.Gainsboro
        Me.btnGenerateXMl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerateXMl.ForeColor = System.Drawing.Color.Navy
        Me.btnGenerateXMl.Location = New System.Drawing.Point(219, 32)
        Me.btnGenerateXMl.Name = "btnGenerateXMl"
        Me.btnGenerateXMl.Size = New System.Drawing.Size(116, 24)
        Me.btnGenerateXMl.TabIndex = 200
        Me.btnGenerateXMl.Text = "&Generate XML"
        Me.btnGenerateXMl.UseVisualStyleBackColor = False
        '
        'btnValidate
        '
        Me.btnValidate.BackColor = System.Drawing.Color.Gainsboro
        Me.btnValidate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidate.ForeColor = System.Drawing.Color.Navy
        Me.btnValidate.Location = New System.Drawing.Point(573, 32)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(132, 24)
        Me.btnValidate.TabIndex = 203
        Me.btnValidate.Text = "Check With Validator"
        Me.btnValidate.UseVisualStyleBackColor = False
        '
        'btnImportXML
        '
        Me.btnImportXML.BackColor = System.Drawing.Color.Gainsboro
        Me.btnImportXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportXML.ForeColor = System.Drawing.Color.Navy
        Me.btnImportXML.Location = New System.Drawing.Point(707, 32)
        Me.btnImportXML.Name = "btnImportXML"
        Me.btnImportXML.Size = New System.Drawing.Size(116, 24)
        Me.btnImportXML.TabIndex = 204
        Me.btnImportXML.Text = "&Import From XML"
        Me.btnImportXML.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Gainsboro
        Me.btnClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Navy
        Me.btnClose.Location = New System.Drawing.Point(825, 32)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(116, 24)
        Me.btnClose.TabIndex = 205
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1364, 683)
        Me.Panel2.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1364, 683)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.txtMy_our2)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.txtMy_our3)
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.txtMy_our4)
        Me.TabPage1.Controls.Add(Me.Label72)
        Me.TabPage1.Controls.Add(Me.txtMy_our5)
        Me.TabPage1.Controls.Add(Me.Label73)
        Me.TabPage1.Controls.Add(Me.txtMy_our6)
        Me.TabPage1.Controls.Add(Me.Label75)
        Me.TabPage1.Controls.Add(Me.txtMy_our7)
        Me.TabPage1.Controls.Add(Me.Label76)
        Me.TabPage1.Controls.Add(Me.Label77)
        Me.TabPage1.Controls.Add(Me.txtMe_us1)
        Me.TabPage1.Controls.Add(Me.Label78)
        Me.TabPage1.Controls.Add(Me.txtMe_us2)
        Me.TabPage1.Controls.Add(Me.Label79)
        Me.TabPage1.Controls.Add(Me.txtMe_us3)
        Me.TabPage1.Controls.Add(Me.Label80)
        Me.TabPage1.Controls.Add(Me.txtMe_us4)
        Me.TabPage1.Controls.Add(Me.Label81)
        Me.TabPage1.Controls.Add(Me.Label83)
        Me.TabPage1.Controls.Add(Me.txtcomments)
        Me.TabPage1.Controls.Add(Me.Label84)
        Me.TabPage1.Controls.Add(Me.txtdate2)
        Me.TabPage1.Controls.Add(Me.Label85)
        Me.TabPage1.Controls.Add(Me.txtdate3)
        Me.TabPage1.Controls.Add(Me.Label86)
        Me.TabPage1.Controls.Add(Me.Label87)
        Me.TabPage1.Controls.Add(Me.txtofficer)
        Me.TabPage1.Controls.Add(Me.Label88)
        Me.TabPage1.Controls.Add(Me.txtorderNo)
        Me.TabPage1.Controls.Add(Me.Label90)
        Me.TabPage1.Controls.Add(Me.txtdate4)
        Me.TabPage1.Controls.Add(Me.Label91)
        Me.TabPage1.Controls.Add(Me.Label92)
        Me.TabPage1.Controls.Add(Me.txtPlace)
        Me.TabPage1.Controls.Add(Me.Label93)
        Me.TabPage1.Controls.Add(Me.txtdate5)
        Me.TabPage1.Controls.Add(Me.Label94)
        Me.TabPage1.Controls.Add(Me.Label95)
        Me.TabPage1.Controls.Add(Me.txtCAName)
        Me.TabPage1.Controls.Add(Me.Label96)
        Me.TabPage1.Controls.Add(Me.txtMembership)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.txtFRN)
        Me.TabPage1.Controls.Add(Me.Label97)
        Me.TabPage1.Controls.Add(Me.txtOAddress)
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.txtmy_our1)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.txtI_we1)
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.txtBranch)
        Me.TabPage1.Controls.Add(Me.txtoffice)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.txtdate1)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.txtPAN)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.txtaddress)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.txtname)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.cboi_we1)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1356, 657)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Audit Report"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(26, 7)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 25
        Me.Label52.Text = "Form No. 6B"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(800, 10)
        Me.Label67.Name = "Label67"
        Me.Label67.TabIndex = 26
        Me.Label67.Text = "* Mandatory"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(26, 225)
        Me.Label68.Name = "Label68"
        Me.Label68.TabIndex = 27
        Me.Label68.Text = "My/Our in the report (filled from the I/We choice)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(29, 250)
        Me.Label69.Name = "Label69"
        Me.Label69.TabIndex = 28
        Me.Label69.Text = "My/Our (2)"
        '
        'txtMy_our2
        '
        Me.txtMy_our2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMy_our2.Enabled = False
        Me.txtMy_our2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMy_our2.Location = New System.Drawing.Point(104, 250)
        Me.txtMy_our2.Name = "txtMy_our2"
        Me.txtMy_our2.Size = New System.Drawing.Size(68, 20)
        Me.txtMy_our2.TabIndex = 29
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(179, 250)
        Me.Label70.Name = "Label70"
        Me.Label70.TabIndex = 30
        Me.Label70.Text = "My/Our (3)"
        '
        'txtMy_our3
        '
        Me.txtMy_our3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMy_our3.Enabled = False
        Me.txtMy_our3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMy_our3.Location = New System.Drawing.Point(254, 250)
        Me.txtMy_our3.Name = "txtMy_our3"
        Me.txtMy_our3.Size = New System.Drawing.Size(68, 20)
        Me.txtMy_our3.TabIndex = 31
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(329, 250)
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 32
        Me.Label71.Text = "My/Our (4)"
        '
        'txtMy_our4
        '
        Me.txtMy_our4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMy_our4.Enabled = False
        Me.txtMy_our4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMy_our4.Location = New System.Drawing.Point(404, 250)
        Me.txtMy_our4.Name = "txtMy_our4"
        Me.txtMy_our4.Size = New System.Drawing.Size(68, 20)
        Me.txtMy_our4.TabIndex = 33
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(479, 250)
        Me.Label72.Name = "Label72"
        Me.Label72.TabIndex = 34
        Me.Label72.Text = "My/Our (5)"
        '
        'txtMy_our5
        '
        Me.txtMy_our5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMy_our5.Enabled = False
        Me.txtMy_our5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMy_our5.Location = New System.Drawing.Point(554, 250)
        Me.txtMy_our5.Name = "txtMy_our5"
        Me.txtMy_our5.Size = New System.Drawing.Size(68, 20)
        Me.txtMy_our5.TabIndex = 35
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(629, 250)
        Me.Label73.Name = "Label73"
        Me.Label73.TabIndex = 36
        Me.Label73.Text = "My/Our (6)"
        '
        'txtMy_our6
        '
        Me.txtMy_our6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMy_our6.Enabled = False
        Me.txtMy_our6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMy_our6.Location = New System.Drawing.Point(704, 250)
        Me.txtMy_our6.Name = "txtMy_our6"
        Me.txtMy_our6.Size = New System.Drawing.Size(68, 20)
        Me.txtMy_our6.TabIndex = 37
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(779, 250)
        Me.Label75.Name = "Label75"
        Me.Label75.TabIndex = 38
        Me.Label75.Text = "My/Our (7)"
        '
        'txtMy_our7
        '
        Me.txtMy_our7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMy_our7.Enabled = False
        Me.txtMy_our7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMy_our7.Location = New System.Drawing.Point(854, 250)
        Me.txtMy_our7.Name = "txtMy_our7"
        Me.txtMy_our7.Size = New System.Drawing.Size(68, 20)
        Me.txtMy_our7.TabIndex = 39
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(26, 282)
        Me.Label76.Name = "Label76"
        Me.Label76.TabIndex = 40
        Me.Label76.Text = "Me/Us in the report (filled from the I/We choice)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(29, 307)
        Me.Label77.Name = "Label77"
        Me.Label77.TabIndex = 41
        Me.Label77.Text = "Me/Us (1)"
        '
        'txtMe_us1
        '
        Me.txtMe_us1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMe_us1.Enabled = False
        Me.txtMe_us1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMe_us1.Location = New System.Drawing.Point(104, 307)
        Me.txtMe_us1.Name = "txtMe_us1"
        Me.txtMe_us1.Size = New System.Drawing.Size(68, 20)
        Me.txtMe_us1.TabIndex = 42
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(179, 307)
        Me.Label78.Name = "Label78"
        Me.Label78.TabIndex = 43
        Me.Label78.Text = "Me/Us (2)"
        '
        'txtMe_us2
        '
        Me.txtMe_us2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMe_us2.Enabled = False
        Me.txtMe_us2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMe_us2.Location = New System.Drawing.Point(254, 307)
        Me.txtMe_us2.Name = "txtMe_us2"
        Me.txtMe_us2.Size = New System.Drawing.Size(68, 20)
        Me.txtMe_us2.TabIndex = 44
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(329, 307)
        Me.Label79.Name = "Label79"
        Me.Label79.TabIndex = 45
        Me.Label79.Text = "Me/Us (3)"
        '
        'txtMe_us3
        '
        Me.txtMe_us3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMe_us3.Enabled = False
        Me.txtMe_us3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMe_us3.Location = New System.Drawing.Point(404, 307)
        Me.txtMe_us3.Name = "txtMe_us3"
        Me.txtMe_us3.Size = New System.Drawing.Size(68, 20)
        Me.txtMe_us3.TabIndex = 46
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(479, 307)
        Me.Label80.Name = "Label80"
        Me.Label80.TabIndex = 47
        Me.Label80.Text = "Me/Us (4)"
        '
        'txtMe_us4
        '
        Me.txtMe_us4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMe_us4.Enabled = False
        Me.txtMe_us4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMe_us4.Location = New System.Drawing.Point(554, 307)
        Me.txtMe_us4.Name = "txtMe_us4"
        Me.txtMe_us4.Size = New System.Drawing.Size(68, 20)
        Me.txtMe_us4.TabIndex = 48
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(26, 345)
        Me.Label81.Name = "Label81"
        Me.Label81.TabIndex = 49
        Me.Label81.Text = "Accounts"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(29, 370)
        Me.Label83.Name = "Label83"
        Me.Label83.TabIndex = 50
        Me.Label83.Text = "Comments"
        '
        'txtcomments
        '
        Me.txtcomments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcomments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcomments.Location = New System.Drawing.Point(230, 370)
        Me.txtcomments.Multiline = True
        Me.txtcomments.Name = "txtcomments"
        Me.txtcomments.Size = New System.Drawing.Size(700, 41)
        Me.txtcomments.TabIndex = 51
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(29, 419)
        Me.Label84.Name = "Label84"
        Me.Label84.TabIndex = 52
        Me.Label84.Text = "Balance sheet as at"
        '
        'txtdate2
        '
        Me.txtdate2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate2.Location = New System.Drawing.Point(230, 419)
        Me.txtdate2.Mask = "00/00/0000"
        Me.txtdate2.Name = "txtdate2"
        Me.txtdate2.Size = New System.Drawing.Size(100, 20)
        Me.txtdate2.TabIndex = 53
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(380, 419)
        Me.Label85.Name = "Label85"
        Me.Label85.TabIndex = 54
        Me.Label85.Text = "Accounting year ending on"
        '
        'txtdate3
        '
        Me.txtdate3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate3.Location = New System.Drawing.Point(560, 419)
        Me.txtdate3.Mask = "00/00/0000"
        Me.txtdate3.Name = "txtdate3"
        Me.txtdate3.Size = New System.Drawing.Size(100, 20)
        Me.txtdate3.TabIndex = 55
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(26, 457)
        Me.Label86.Name = "Label86"
        Me.Label86.TabIndex = 56
        Me.Label86.Text = "Order of the Assessing Officer"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(29, 482)
        Me.Label87.Name = "Label87"
        Me.Label87.TabIndex = 57
        Me.Label87.Text = "Assessing Officer *"
        '
        'txtofficer
        '
        Me.txtofficer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtofficer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtofficer.Location = New System.Drawing.Point(230, 482)
        Me.txtofficer.Name = "txtofficer"
        Me.txtofficer.Size = New System.Drawing.Size(700, 20)
        Me.txtofficer.TabIndex = 58
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(29, 510)
        Me.Label88.Name = "Label88"
        Me.Label88.TabIndex = 59
        Me.Label88.Text = "Order No. *"
        '
        'txtorderNo
        '
        Me.txtorderNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtorderNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtorderNo.Location = New System.Drawing.Point(230, 510)
        Me.txtorderNo.Name = "txtorderNo"
        Me.txtorderNo.Size = New System.Drawing.Size(250, 20)
        Me.txtorderNo.TabIndex = 60
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(500, 510)
        Me.Label90.Name = "Label90"
        Me.Label90.TabIndex = 61
        Me.Label90.Text = "Order date"
        '
        'txtdate4
        '
        Me.txtdate4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate4.Location = New System.Drawing.Point(590, 510)
        Me.txtdate4.Mask = "00/00/0000"
        Me.txtdate4.Name = "txtdate4"
        Me.txtdate4.Size = New System.Drawing.Size(100, 20)
        Me.txtdate4.TabIndex = 62
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(26, 548)
        Me.Label91.Name = "Label91"
        Me.Label91.TabIndex = 63
        Me.Label91.Text = "Place and date"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(29, 573)
        Me.Label92.Name = "Label92"
        Me.Label92.TabIndex = 64
        Me.Label92.Text = "Place *"
        '
        'txtPlace
        '
        Me.txtPlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlace.Location = New System.Drawing.Point(230, 573)
        Me.txtPlace.Name = "txtPlace"
        Me.txtPlace.Size = New System.Drawing.Size(250, 20)
        Me.txtPlace.TabIndex = 65
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(500, 573)
        Me.Label93.Name = "Label93"
        Me.Label93.TabIndex = 66
        Me.Label93.Text = "Date"
        '
        'txtdate5
        '
        Me.txtdate5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate5.Location = New System.Drawing.Point(590, 573)
        Me.txtdate5.Mask = "00/00/0000"
        Me.txtdate5.Name = "txtdate5"
        Me.txtdate5.Size = New System.Drawing.Size(100, 20)
        Me.txtdate5.TabIndex = 67
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(26, 611)
        Me.Label94.Name = "Label94"
        Me.Label94.TabIndex = 68
        Me.Label94.Text = "Chartered Accountant"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(29, 636)
        Me.Label95.Name = "Label95"
        Me.Label95.TabIndex = 69
        Me.Label95.Text = "Name of the CA *"
        '
        'txtCAName
        '
        Me.txtCAName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCAName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAName.Location = New System.Drawing.Point(230, 636)
        Me.txtCAName.Name = "txtCAName"
        Me.txtCAName.Size = New System.Drawing.Size(450, 20)
        Me.txtCAName.TabIndex = 70
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(29, 664)
        Me.Label96.Name = "Label96"
        Me.Label96.TabIndex = 71
        Me.Label96.Text = "Membership No. *"
        '
        'txtMembership
        '
        Me.txtMembership.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMembership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMembership.Location = New System.Drawing.Point(230, 664)
        Me.txtMembership.Name = "txtMembership"
        Me.txtMembership.Size = New System.Drawing.Size(150, 20)
        Me.txtMembership.TabIndex = 72
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(400, 664)
        Me.Label61.Name = "Label61"
        Me.Label61.TabIndex = 73
        Me.Label61.Text = "Firm Registration No."
        '
        'txtFRN
        '
        Me.txtFRN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFRN.Location = New System.Drawing.Point(560, 664)
        Me.txtFRN.Name = "txtFRN"
        Me.txtFRN.Size = New System.Drawing.Size(150, 20)
        Me.txtFRN.TabIndex = 74
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(29, 692)
        Me.Label97.Name = "Label97"
        Me.Label97.TabIndex = 75
        Me.Label97.Text = "Office address *"
        '
        'txtOAddress
        '
        Me.txtOAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOAddress.Location = New System.Drawing.Point(230, 692)
        Me.txtOAddress.Multiline = True
        Me.txtOAddress.Name = "txtOAddress"
        Me.txtOAddress.Size = New System.Drawing.Size(700, 41)
        Me.txtOAddress.TabIndex = 76
        '
        'frm6B
        '
        Me.Text = "Form 6B"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        '
        'Label65
        '
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()

    End Sub
End Class
