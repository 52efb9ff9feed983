Partial Class frm3CEB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3CEB))
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim ComboBoxCellType1 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim ComboBoxCellType2 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.Label9 = New System.Windows.Forms.Label
        Me.CboCAName = New System.Windows.Forms.ComboBox
        Me.txtdate = New System.Windows.Forms.MaskedTextBox
        Me.txtCAaddr = New System.Windows.Forms.TextBox
        Me.txtPlace = New System.Windows.Forms.TextBox
        Me.txtmembership = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnPreview = New System.Windows.Forms.Button
        Me.btnCheckWithValidator = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnImportXML = New System.Windows.Forms.Button
        Me.btnGenerateXML = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.lblName = New System.Windows.Forms.Label
        Me.lblSaves = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblForm = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtFRN = New System.Windows.Forms.TextBox
        Me.cbo3CDPartAStatus = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.cboPY = New System.Windows.Forms.ComboBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.cbo1 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPAN = New System.Windows.Forms.TextBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lbl2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtPartADomesticAgg = New System.Windows.Forms.TextBox
        Me.txtPartAInternationalAgg = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.sprPartABusiness = New FarPoint.Win.Spread.FpSpread
        Me.mnuSpread = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.sprDeleteRow = New System.Windows.Forms.ToolStripMenuItem
        Me.sprAddRow = New System.Windows.Forms.ToolStripMenuItem
        Me.sprPreviewsheet = New System.Windows.Forms.ToolStripMenuItem
        Me.sprPartABusiness_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.txtPartAAY = New System.Windows.Forms.TextBox
        Me.txtPartAPY = New System.Windows.Forms.TextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.lbl8a = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.txtPartAName = New System.Windows.Forms.TextBox
        Me.txtPartAAddress = New System.Windows.Forms.TextBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.txtPartAPAN = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.cboPartAStatus = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.sprPartB13 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB13_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.txtPart2Total132 = New System.Windows.Forms.TextBox
        Me.txtPart2Total131 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtPart2Total122 = New System.Windows.Forms.TextBox
        Me.txtPart2Total121 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.sprPartB12 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB12_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtPart2Total11C2 = New System.Windows.Forms.TextBox
        Me.txtPart2Total11C1 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.cboPartB11C = New System.Windows.Forms.ComboBox
        Me.sprPartB11C = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB11C_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtPart2Total11B2 = New System.Windows.Forms.TextBox
        Me.txtPart2Total11B1 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.sprPartB11B = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB11B_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtPart2Total112 = New System.Windows.Forms.TextBox
        Me.cboPartB11A = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPart2Total111 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.cboPartB13 = New System.Windows.Forms.ComboBox
        Me.cboPartB12 = New System.Windows.Forms.ComboBox
        Me.cboPartB11B = New System.Windows.Forms.ComboBox
        Me.sprPartB11A = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB11A_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.sprPartB10 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB10_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.lblPart25 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.lblPart24 = New System.Windows.Forms.Label
        Me.lblPart23 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.lblPart22 = New System.Windows.Forms.Label
        Me.lblPart21 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txtPart2Total202 = New System.Windows.Forms.TextBox
        Me.txtPart2Total201 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.sprPartB20 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB20_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.txtPart2Total192 = New System.Windows.Forms.TextBox
        Me.txtPart2Total191 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.cboPartB20 = New System.Windows.Forms.ComboBox
        Me.sprPartB19 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB19_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPartB19 = New System.Windows.Forms.ComboBox
        Me.sprPartB18 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB18_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPartB18 = New System.Windows.Forms.ComboBox
        Me.txtPart2Total172 = New System.Windows.Forms.TextBox
        Me.txtPart2Total171 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.sprPartB17 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB17_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.txtPart2Total16 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.sprPartB16 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB16_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPartB16 = New System.Windows.Forms.ComboBox
        Me.txtPart2Total15 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.sprPartB15 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB15_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.txtPart2Total142 = New System.Windows.Forms.TextBox
        Me.txtPart2Total141 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.cboPartB15 = New System.Windows.Forms.ComboBox
        Me.cboPartB17 = New System.Windows.Forms.ComboBox
        Me.lblPart27 = New System.Windows.Forms.Label
        Me.lblPart28 = New System.Windows.Forms.Label
        Me.sprPartB14 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartB14_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPartB14 = New System.Windows.Forms.ComboBox
        Me.lblPart26 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.cboPartC25 = New System.Windows.Forms.ComboBox
        Me.txtPartC252 = New System.Windows.Forms.TextBox
        Me.txtPartC251 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtPartC242 = New System.Windows.Forms.TextBox
        Me.txtPartC241 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.cboPartC24 = New System.Windows.Forms.ComboBox
        Me.txtPartC23B2 = New System.Windows.Forms.TextBox
        Me.txtPartC23B1 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtPartC23A2 = New System.Windows.Forms.TextBox
        Me.txtPartC23A1 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.cboPartC23B = New System.Windows.Forms.ComboBox
        Me.cboPartC23A = New System.Windows.Forms.ComboBox
        Me.cboPartC22 = New System.Windows.Forms.ComboBox
        Me.sprPartC25 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartC25_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.sprPartC24 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartC24_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.sprPartC23B = New FarPoint.Win.Spread.FpSpread
        Me.sprPartC23B_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.sprPartC23A = New FarPoint.Win.Spread.FpSpread
        Me.sprPartC23A_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.sprPartC22 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartC22_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPart3CAName = New System.Windows.Forms.TextBox
        Me.txtPart3Date = New System.Windows.Forms.MaskedTextBox
        Me.txtPart3CAAddress = New System.Windows.Forms.TextBox
        Me.txtPart3Palce = New System.Windows.Forms.TextBox
        Me.txtPart3MembershipNo = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtPartC222 = New System.Windows.Forms.TextBox
        Me.txtPartC221 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.sprPartC21 = New FarPoint.Win.Spread.FpSpread
        Me.sprPartC21_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label64 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label66 = New System.Windows.Forms.Label
        Me.sprError = New FarPoint.Win.Spread.FpSpread
        Me.sprError_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.sprPartABusiness, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuSpread.SuspendLayout()
        CType(Me.sprPartABusiness_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.sprPartB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB13_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB12_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB11C_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB11B_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB11A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB11A_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB10_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.sprPartB20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB20_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB19_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB18_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB17_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB16_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB15_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartB14_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.sprPartC25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC25_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC24_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC23B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC23B_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC23A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC23A_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC22_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPartC21_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.sprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprError_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(19, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(653, 16)
        Me.Label9.TabIndex = 247
        Me.Label9.Text = "Form No. 10B :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboCAName
        '
        Me.CboCAName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCAName.FormattingEnabled = True
        Me.CboCAName.Location = New System.Drawing.Point(564, 350)
        Me.CboCAName.Name = "CboCAName"
        Me.CboCAName.Size = New System.Drawing.Size(406, 22)
        Me.CboCAName.TabIndex = 8
        '
        'txtdate
        '
        Me.txtdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate.Location = New System.Drawing.Point(93, 378)
        Me.txtdate.Mask = "00/00/0000"
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(134, 20)
        Me.txtdate.TabIndex = 7
        Me.txtdate.ValidatingType = GetType(Date)
        '
        'txtCAaddr
        '
        Me.txtCAaddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCAaddr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAaddr.Location = New System.Drawing.Point(564, 376)
        Me.txtCAaddr.MaxLength = 300
        Me.txtCAaddr.Multiline = True
        Me.txtCAaddr.Name = "txtCAaddr"
        Me.txtCAaddr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCAaddr.Size = New System.Drawing.Size(406, 47)
        Me.txtCAaddr.TabIndex = 9
        '
        'txtPlace
        '
        Me.txtPlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlace.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlace.Location = New System.Drawing.Point(93, 353)
        Me.txtPlace.MaxLength = 35
        Me.txtPlace.Name = "txtPlace"
        Me.txtPlace.Size = New System.Drawing.Size(134, 20)
        Me.txtPlace.TabIndex = 6
        '
        'txtmembership
        '
        Me.txtmembership.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmembership.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmembership.Location = New System.Drawing.Point(564, 427)
        Me.txtmembership.MaxLength = 6
        Me.txtmembership.Name = "txtmembership"
        Me.txtmembership.Size = New System.Drawing.Size(116, 20)
        Me.txtmembership.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnPreview)
        Me.Panel1.Controls.Add(Me.btnCheckWithValidator)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnImportXML)
        Me.Panel1.Controls.Add(Me.btnGenerateXML)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.lblSaves)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblForm)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 46)
        Me.Panel1.TabIndex = 1
        '
        'btnPreview
        '
        Me.btnPreview.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Navy
        Me.btnPreview.Location = New System.Drawing.Point(879, 5)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(116, 24)
        Me.btnPreview.TabIndex = 200
        Me.btnPreview.Text = "&Preview"
        Me.btnPreview.UseVisualStyleBackColor = False
        '
        'btnCheckWithValidator
        '
        Me.btnCheckWithValidator.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCheckWithValidator.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckWithValidator.ForeColor = System.Drawing.Color.Navy
        Me.btnCheckWithValidator.Location = New System.Drawing.Point(515, 5)
        Me.btnCheckWithValidator.Name = "btnCheckWithValidator"
        Me.btnCheckWithValidator.Size = New System.Drawing.Size(132, 24)
        Me.btnCheckWithValidator.TabIndex = 107
        Me.btnCheckWithValidator.Text = "Check With &Validator"
        Me.btnCheckWithValidator.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Gainsboro
        Me.btnClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Navy
        Me.btnClose.Location = New System.Drawing.Point(762, 5)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(116, 24)
        Me.btnClose.TabIndex = 106
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnImportXML
        '
        Me.btnImportXML.BackColor = System.Drawing.Color.Gainsboro
        Me.btnImportXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportXML.ForeColor = System.Drawing.Color.Navy
        Me.btnImportXML.Location = New System.Drawing.Point(646, 5)
        Me.btnImportXML.Name = "btnImportXML"
        Me.btnImportXML.Size = New System.Drawing.Size(116, 24)
        Me.btnImportXML.TabIndex = 105
        Me.btnImportXML.Text = "&Import From XML"
        Me.btnImportXML.UseVisualStyleBackColor = False
        '
        'btnGenerateXML
        '
        Me.btnGenerateXML.BackColor = System.Drawing.Color.Gainsboro
        Me.btnGenerateXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerateXML.ForeColor = System.Drawing.Color.Navy
        Me.btnGenerateXML.Location = New System.Drawing.Point(397, 5)
        Me.btnGenerateXML.Name = "btnGenerateXML"
        Me.btnGenerateXML.Size = New System.Drawing.Size(116, 24)
        Me.btnGenerateXML.TabIndex = 103
        Me.btnGenerateXML.Text = "&Generate XML"
        Me.btnGenerateXML.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Navy
        Me.btnSave.Location = New System.Drawing.Point(282, 5)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(116, 24)
        Me.btnSave.TabIndex = 104
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Blue
        Me.lblName.Location = New System.Drawing.Point(6, 25)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(279, 19)
        Me.lblName.TabIndex = 199
        Me.lblName.Text = "Northwind Software Works"
        '
        'lblSaves
        '
        Me.lblSaves.AutoSize = True
        Me.lblSaves.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaves.ForeColor = System.Drawing.Color.Maroon
        Me.lblSaves.Location = New System.Drawing.Point(144, 6)
        Me.lblSaves.Name = "lblSaves"
        Me.lblSaves.Size = New System.Drawing.Size(134, 14)
        Me.lblSaves.TabIndex = 102
        Me.lblSaves.Text = "(Load from Saved Data)"
        Me.lblSaves.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 21)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Form 3CEB"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblForm
        '
        Me.lblForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForm.Location = New System.Drawing.Point(3, 6)
        Me.lblForm.Name = "lblForm"
        Me.lblForm.Size = New System.Drawing.Size(18, 16)
        Me.lblForm.TabIndex = 0
        Me.lblForm.Text = "Report from an accountant to be furnished under section 92E relating to internati" & _
            "onal transaction(s) and specified domestic transaction(s)"
        Me.lblForm.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(25, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1008, 675)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.txtFRN)
        Me.TabPage1.Controls.Add(Me.cbo3CDPartAStatus)
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.cboPY)
        Me.TabPage1.Controls.Add(Me.txtAddress)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.cbo1)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.CboCAName)
        Me.TabPage1.Controls.Add(Me.txtdate)
        Me.TabPage1.Controls.Add(Me.txtCAaddr)
        Me.TabPage1.Controls.Add(Me.txtPlace)
        Me.TabPage1.Controls.Add(Me.txtmembership)
        Me.TabPage1.Controls.Add(Me.txtPAN)
        Me.TabPage1.Controls.Add(Me.lbl1)
        Me.TabPage1.Controls.Add(Me.txtName)
        Me.TabPage1.Controls.Add(Me.lbl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1000, 647)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Form 3CEB"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(686, 431)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(183, 15)
        Me.Label67.TabIndex = 256
        Me.Label67.Text = "FRN(Firm Registration Number)"
        '
        'txtFRN
        '
        Me.txtFRN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFRN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFRN.Location = New System.Drawing.Point(875, 427)
        Me.txtFRN.MaxLength = 7
        Me.txtFRN.Name = "txtFRN"
        Me.txtFRN.Size = New System.Drawing.Size(95, 20)
        Me.txtFRN.TabIndex = 11
        '
        'cbo3CDPartAStatus
        '
        Me.cbo3CDPartAStatus.BackColor = System.Drawing.Color.White
        Me.cbo3CDPartAStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo3CDPartAStatus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbo3CDPartAStatus.FormattingEnabled = True
        Me.cbo3CDPartAStatus.Items.AddRange(New Object() {"Individual", "HUF", "Partnership Firm", "LLP", "Company", "Trust", "AOP/BOI", "Local Authoriy", "Artificial Juridical Person", "Co-Operative Society", "Co-Operative Bank"})
        Me.cbo3CDPartAStatus.Location = New System.Drawing.Point(841, 91)
        Me.cbo3CDPartAStatus.Name = "cbo3CDPartAStatus"
        Me.cbo3CDPartAStatus.Size = New System.Drawing.Size(140, 23)
        Me.cbo3CDPartAStatus.TabIndex = 4
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(782, 93)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(50, 15)
        Me.Label69.TabIndex = 251
        Me.Label69.Text = "(Status)"
        '
        'cboPY
        '
        Me.cboPY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPY.FormattingEnabled = True
        Me.cboPY.Items.AddRange(New Object() {"Select", "2011", "2012", "2013", "2014"})
        Me.cboPY.Location = New System.Drawing.Point(907, 118)
        Me.cboPY.Name = "cboPY"
        Me.cboPY.Size = New System.Drawing.Size(74, 22)
        Me.cboPY.TabIndex = 5
        '
        'txtAddress
        '
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.Location = New System.Drawing.Point(104, 67)
        Me.txtAddress.MaxLength = 300
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(670, 47)
        Me.txtAddress.TabIndex = 2
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(31, 69)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(69, 15)
        Me.Label68.TabIndex = 248
        Me.Label68.Text = "(Address) *"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(19, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(653, 16)
        Me.Label6.TabIndex = 247
        Me.Label6.Text = "Form 3CEB"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(446, 432)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 15)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "Membership No *"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(22, 380)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 15)
        Me.Label10.TabIndex = 163
        Me.Label10.Text = "Date *"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(446, 353)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 15)
        Me.Label11.TabIndex = 164
        Me.Label11.Text = "Name *"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(446, 377)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 15)
        Me.Label12.TabIndex = 165
        Me.Label12.Text = "Address *"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 357)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 15)
        Me.Label13.TabIndex = 162
        Me.Label13.Text = "Place *"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(783, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 15)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "(PAN) *"
        '
        'cbo1
        '
        Me.cbo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"Select", "I", "We"})
        Me.cbo1.Location = New System.Drawing.Point(34, 41)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(63, 22)
        Me.cbo1.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(32, 122)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(869, 15)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "relating to the international transaction(s) and specified domestic transaction(s" & _
            ") entered into by the assessee during the previous year ending on 31st March, *"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(386, 15)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "1.                          have examined the accounts and records of * (Name)"
        '
        'txtPAN
        '
        Me.txtPAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPAN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPAN.Location = New System.Drawing.Point(841, 67)
        Me.txtPAN.MaxLength = 10
        Me.txtPAN.Name = "txtPAN"
        Me.txtPAN.Size = New System.Drawing.Size(140, 20)
        Me.txtPAN.TabIndex = 3
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(13, 170)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(968, 36)
        Me.lbl1.TabIndex = 253
        Me.lbl1.Text = resources.GetString("lbl1.Text")
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(399, 43)
        Me.txtName.MaxLength = 125
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(582, 20)
        Me.txtName.TabIndex = 1
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(13, 227)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(968, 36)
        Me.lbl2.TabIndex = 254
        Me.lbl2.Text = resources.GetString("lbl2.Text")
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.txtPartADomesticAgg)
        Me.TabPage2.Controls.Add(Me.txtPartAInternationalAgg)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.sprPartABusiness)
        Me.TabPage2.Controls.Add(Me.txtPartAAY)
        Me.TabPage2.Controls.Add(Me.txtPartAPY)
        Me.TabPage2.Controls.Add(Me.Label163)
        Me.TabPage2.Controls.Add(Me.Label162)
        Me.TabPage2.Controls.Add(Me.lbl8a)
        Me.TabPage2.Controls.Add(Me.Label165)
        Me.TabPage2.Controls.Add(Me.Label159)
        Me.TabPage2.Controls.Add(Me.txtPartAName)
        Me.TabPage2.Controls.Add(Me.txtPartAAddress)
        Me.TabPage2.Controls.Add(Me.Label160)
        Me.TabPage2.Controls.Add(Me.txtPartAPAN)
        Me.TabPage2.Controls.Add(Me.Label161)
        Me.TabPage2.Controls.Add(Me.cboPartAStatus)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1000, 647)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annexure Part A"
        '
        'txtPartADomesticAgg
        '
        Me.txtPartADomesticAgg.BackColor = System.Drawing.Color.White
        Me.txtPartADomesticAgg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartADomesticAgg.Location = New System.Drawing.Point(504, 432)
        Me.txtPartADomesticAgg.MaxLength = 125
        Me.txtPartADomesticAgg.Name = "txtPartADomesticAgg"
        Me.txtPartADomesticAgg.Size = New System.Drawing.Size(304, 21)
        Me.txtPartADomesticAgg.TabIndex = 251
        '
        'txtPartAInternationalAgg
        '
        Me.txtPartAInternationalAgg.BackColor = System.Drawing.Color.White
        Me.txtPartAInternationalAgg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartAInternationalAgg.Location = New System.Drawing.Point(504, 407)
        Me.txtPartAInternationalAgg.MaxLength = 125
        Me.txtPartAInternationalAgg.Name = "txtPartAInternationalAgg"
        Me.txtPartAInternationalAgg.Size = New System.Drawing.Size(303, 21)
        Me.txtPartAInternationalAgg.TabIndex = 250
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(51, 435)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(447, 15)
        Me.Label4.TabIndex = 249
        Me.Label4.Text = "9. Aggregate value of specified domestic transactions as per books of accounts *"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 410)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(411, 15)
        Me.Label3.TabIndex = 248
        Me.Label3.Text = "8. Aggregate value of international transactions as per books of accounts *"
        '
        'sprPartABusiness
        '
        Me.sprPartABusiness.About = "3.0.2004.2005"
        Me.sprPartABusiness.AccessibleDescription = "sprPartABusiness, Sheet1, Row 0, Column 0, "
        Me.sprPartABusiness.BackColor = System.Drawing.Color.Transparent
        Me.sprPartABusiness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartABusiness.ContextMenuStrip = Me.mnuSpread
        Me.sprPartABusiness.EditModeReplace = True
        Me.sprPartABusiness.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartABusiness.Location = New System.Drawing.Point(69, 194)
        Me.sprPartABusiness.Name = "sprPartABusiness"
        Me.sprPartABusiness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartABusiness.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartABusiness_Sheet1})
        Me.sprPartABusiness.Size = New System.Drawing.Size(739, 129)
        Me.sprPartABusiness.TabIndex = 247
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartABusiness.TextTipAppearance = TipAppearance1
        Me.sprPartABusiness.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'mnuSpread
        '
        Me.mnuSpread.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sprDeleteRow, Me.sprAddRow, Me.sprPreviewsheet})
        Me.mnuSpread.Name = "mnuSpread"
        Me.mnuSpread.Size = New System.Drawing.Size(144, 70)
        '
        'sprDeleteRow
        '
        Me.sprDeleteRow.Name = "sprDeleteRow"
        Me.sprDeleteRow.Size = New System.Drawing.Size(143, 22)
        Me.sprDeleteRow.Text = "Delete Row"
        '
        'sprAddRow
        '
        Me.sprAddRow.Name = "sprAddRow"
        Me.sprAddRow.Size = New System.Drawing.Size(143, 22)
        Me.sprAddRow.Text = "Add Row"
        '
        'sprPreviewsheet
        '
        Me.sprPreviewsheet.Name = "sprPreviewsheet"
        Me.sprPreviewsheet.Size = New System.Drawing.Size(143, 22)
        Me.sprPreviewsheet.Text = "Preview Sheet"
        '
        'sprPartABusiness_Sheet1
        '
        Me.sprPartABusiness_Sheet1.Reset()
        Me.sprPartABusiness_Sheet1.SheetName = "Sheet1"
        Me.sprPartABusiness_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartABusiness_Sheet1.ColumnCount = 3
        Me.sprPartABusiness_Sheet1.RowCount = 20
        Me.sprPartABusiness_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Sector *"
        Me.sprPartABusiness_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Sub Sector *"
        Me.sprPartABusiness_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Code"
        Me.sprPartABusiness_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartABusiness_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder1
        Me.sprPartABusiness_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartABusiness_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartABusiness_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartABusiness_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        ComboBoxCellType1.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType1.Items = New String() {"Manufacturing Industry", "Trading", "Commission Agents", "Builders", "Contractors", "Professionals", "Service Sector", "Financial Service Sector", "Entertainment Industry", "Others"}
        Me.sprPartABusiness_Sheet1.Columns.Get(0).CellType = ComboBoxCellType1
        Me.sprPartABusiness_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartABusiness_Sheet1.Columns.Get(0).Label = "Sector *"
        Me.sprPartABusiness_Sheet1.Columns.Get(0).Width = 290.0!
        ComboBoxCellType2.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        Me.sprPartABusiness_Sheet1.Columns.Get(1).CellType = ComboBoxCellType2
        Me.sprPartABusiness_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartABusiness_Sheet1.Columns.Get(1).Label = "Sub Sector *"
        Me.sprPartABusiness_Sheet1.Columns.Get(1).Width = 321.0!
        Me.sprPartABusiness_Sheet1.Columns.Get(2).CellType = TextCellType1
        Me.sprPartABusiness_Sheet1.Columns.Get(2).Label = "Code"
        Me.sprPartABusiness_Sheet1.Columns.Get(2).Width = 72.0!
        Me.sprPartABusiness_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartABusiness_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartABusiness_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartABusiness_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartABusiness_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartABusiness_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartABusiness_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartABusiness_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartABusiness_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'txtPartAAY
        '
        Me.txtPartAAY.BackColor = System.Drawing.Color.White
        Me.txtPartAAY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartAAY.Location = New System.Drawing.Point(504, 382)
        Me.txtPartAAY.MaxLength = 125
        Me.txtPartAAY.Name = "txtPartAAY"
        Me.txtPartAAY.ReadOnly = True
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()

    End Sub
End Class
