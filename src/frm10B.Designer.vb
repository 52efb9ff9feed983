Partial Class frm10B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border4 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm10B))
        Dim TipAppearance2 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border5 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance3 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border6 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance4 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border7 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance5 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border8 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance6 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border9 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance7 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border10 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance8 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border11 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance9 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border12 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType11 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance10 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border3 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim ComboBoxCellType1 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim TipAppearance11 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim Border13 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnPreview = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.btnCheckWithValidator = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnImportXML = New System.Windows.Forms.Button
        Me.btnGenerateXML = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtFirmRegNo = New System.Windows.Forms.TextBox
        Me.lblForm = New System.Windows.Forms.Label
        Me.CboCAName = New System.Windows.Forms.ComboBox
        Me.txtdate = New System.Windows.Forms.MaskedTextBox
        Me.txtCAaddr = New System.Windows.Forms.TextBox
        Me.txtPlace = New System.Windows.Forms.TextBox
        Me.txtmembership = New System.Windows.Forms.TextBox
        Me.txtPAN = New System.Windows.Forms.TextBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txt3 = New System.Windows.Forms.MaskedTextBox
        Me.lbl6 = New System.Windows.Forms.Label
        Me.txt2 = New System.Windows.Forms.MaskedTextBox
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.lbl3 = New System.Windows.Forms.Label
        Me.cbo2 = New System.Windows.Forms.ComboBox
        Me.lbl2 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.MaskedTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboI = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtPart1Total4 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.cboAnn3a = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboAnn8c = New System.Windows.Forms.ComboBox
        Me.cboAnn8b = New System.Windows.Forms.ComboBox
        Me.cboAnn8a = New System.Windows.Forms.ComboBox
        Me.txtAnn8c = New System.Windows.Forms.TextBox
        Me.txtAnn8b = New System.Windows.Forms.TextBox
        Me.txtAnn8a = New System.Windows.Forms.TextBox
        Me.txtAnn7 = New System.Windows.Forms.TextBox
        Me.cboAnn7 = New System.Windows.Forms.ComboBox
        Me.txtAnn6 = New System.Windows.Forms.TextBox
        Me.cboAnn6 = New System.Windows.Forms.ComboBox
        Me.txtAnn5 = New System.Windows.Forms.TextBox
        Me.sprPoint4 = New FarPoint.Win.Spread.FpSpread
        Me.sprPoint4_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboAnn4 = New System.Windows.Forms.ComboBox
        Me.txtAnn3 = New System.Windows.Forms.TextBox
        Me.cboAnn3 = New System.Windows.Forms.ComboBox
        Me.cboAnn3c = New System.Windows.Forms.ComboBox
        Me.txtAnn2b = New System.Windows.Forms.TextBox
        Me.cboAnn2 = New System.Windows.Forms.ComboBox
        Me.txtAnn1 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblAnnex1 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtPart2Total8 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtPart2Total7 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtPart2Total6 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtPart2Total5 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtPart2Total4 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtPart2Total3 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtPart2Total2 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtPart2Total1 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.cboPart27 = New System.Windows.Forms.ComboBox
        Me.sprPart27 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart27_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPart26 = New System.Windows.Forms.ComboBox
        Me.sprPart26 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart26_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPart25 = New System.Windows.Forms.ComboBox
        Me.sprPart25 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart25_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPart24 = New System.Windows.Forms.ComboBox
        Me.sprPart24 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart24_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPart23 = New System.Windows.Forms.ComboBox
        Me.sprPart23 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart23_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPart22 = New System.Windows.Forms.ComboBox
        Me.sprPart22 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart22_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPart21 = New System.Windows.Forms.ComboBox
        Me.sprPart21 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart21_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cboPart28 = New System.Windows.Forms.ComboBox
        Me.sprPart28 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart28_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblPart27 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblPart28 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblPart26 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblPart25 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblPart24 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblPart23 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblPart22 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblPart21 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtPart3CAName = New System.Windows.Forms.TextBox
        Me.txtPart3Date = New System.Windows.Forms.MaskedTextBox
        Me.txtPart3CAAddress = New System.Windows.Forms.TextBox
        Me.txtPart3Palce = New System.Windows.Forms.TextBox
        Me.txtPart3MembershipNo = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtPart32 = New System.Windows.Forms.TextBox
        Me.txtPart31 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.sprPart3 = New FarPoint.Win.Spread.FpSpread
        Me.sprPart3_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label11 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.sprError = New FarPoint.Win.Spread.FpSpread
        Me.sprError_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.sprPoint4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPoint4_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.sprPart27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart27_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart26_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart25_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart24_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart23_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart22_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart21_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart28_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.sprPart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprPart3_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.sprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprError_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btnPreview)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.btnCheckWithValidator)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnImportXML)
        Me.Panel1.Controls.Add(Me.btnGenerateXML)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 58)
        Me.Panel1.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Location = New System.Drawing.Point(601, 30)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(89, 24)
        Me.btnPrint.TabIndex = 202
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnPreview
        '
        Me.btnPreview.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Navy
        Me.btnPreview.Location = New System.Drawing.Point(487, 30)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(112, 24)
        Me.btnPreview.TabIndex = 201
        Me.btnPreview.Text = "&Preview"
        Me.btnPreview.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 21)
        Me.Label1.TabIndex = 199
        Me.Label1.Text = "Form No. 10B"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Blue
        Me.lblName.Location = New System.Drawing.Point(13, 21)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(320, 32)
        Me.lblName.TabIndex = 198
        Me.lblName.Text = "Bluefield Ledger Works"
        '
        'btnCheckWithValidator
        '
        Me.btnCheckWithValidator.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCheckWithValidator.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckWithValidator.ForeColor = System.Drawing.Color.Navy
        Me.btnCheckWithValidator.Location = New System.Drawing.Point(599, 4)
        Me.btnCheckWithValidator.Name = "btnCheckWithValidator"
        Me.btnCheckWithValidator.Size = New System.Drawing.Size(172, 24)
        Me.btnCheckWithValidator.TabIndex = 107
        Me.btnCheckWithValidator.Text = "Check With &Validator"
        Me.btnCheckWithValidator.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Gainsboro
        Me.btnClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Navy
        Me.btnClose.Location = New System.Drawing.Point(692, 30)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 24)
        Me.btnClose.TabIndex = 106
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnImportXML
        '
        Me.btnImportXML.BackColor = System.Drawing.Color.Gainsboro
        Me.btnImportXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportXML.ForeColor = System.Drawing.Color.Navy
        Me.btnImportXML.Location = New System.Drawing.Point(368, 29)
        Me.btnImportXML.Name = "btnImportXML"
        Me.btnImportXML.Size = New System.Drawing.Size(117, 24)
        Me.btnImportXML.TabIndex = 105
        Me.btnImportXML.Text = "&Import From XML"
        Me.btnImportXML.UseVisualStyleBackColor = False
        '
        'btnGenerateXML
        '
        Me.btnGenerateXML.BackColor = System.Drawing.Color.Gainsboro
        Me.btnGenerateXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerateXML.ForeColor = System.Drawing.Color.Navy
        Me.btnGenerateXML.Location = New System.Drawing.Point(483, 4)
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
        Me.btnSave.Location = New System.Drawing.Point(367, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(116, 24)
        Me.btnSave.TabIndex = 104
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 58)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1008, 663)
        Me.Panel2.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(25, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1008, 663)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.txtFirmRegNo)
        Me.TabPage1.Controls.Add(Me.lblForm)
        Me.TabPage1.Controls.Add(Me.CboCAName)
        Me.TabPage1.Controls.Add(Me.txtdate)
        Me.TabPage1.Controls.Add(Me.txtCAaddr)
        Me.TabPage1.Controls.Add(Me.txtPlace)
        Me.TabPage1.Controls.Add(Me.txtmembership)
        Me.TabPage1.Controls.Add(Me.txtPAN)
        Me.TabPage1.Controls.Add(Me.lbl1)
        Me.TabPage1.Controls.Add(Me.txtName)
        Me.TabPage1.Controls.Add(Me.Label175)
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.txt3)
        Me.TabPage1.Controls.Add(Me.lbl6)
        Me.TabPage1.Controls.Add(Me.txt2)
        Me.TabPage1.Controls.Add(Me.lbl5)
        Me.TabPage1.Controls.Add(Me.lbl4)
        Me.TabPage1.Controls.Add(Me.txtComments)
        Me.TabPage1.Controls.Add(Me.lbl3)
        Me.TabPage1.Controls.Add(Me.cbo2)
        Me.TabPage1.Controls.Add(Me.lbl2)
        Me.TabPage1.Controls.Add(Me.txt1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cboI)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1000, 635)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Form 10B"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(23, 507)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(121, 15)
        Me.Label47.TabIndex = 175
        Me.Label47.Text = "Firm Registration No"
        '
        'txtFirmRegNo
        '
        Me.txtFirmRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirmRegNo.Location = New System.Drawing.Point(149, 504)
        Me.txtFirmRegNo.MaxLength = 35
        Me.txtFirmRegNo.Name = "txtFirmRegNo"
        Me.txtFirmRegNo.Size = New System.Drawing.Size(212, 21)
        Me.txtFirmRegNo.TabIndex = 174
        '
        'lblForm
        '
        Me.lblForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForm.Location = New System.Drawing.Point(46, 11)
        Me.lblForm.Name = "lblForm"
        Me.lblForm.Size = New System.Drawing.Size(738, 22)
        Me.lblForm.TabIndex = 173
        Me.lblForm.Text = "Audit Report u/s 12A(b) of the income-tax act,1961,in the case of charitable or r" & _
            "eligious trusts or institutions"
        '
        'CboCAName
        '
        Me.CboCAName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCAName.FormattingEnabled = True
        Me.CboCAName.Location = New System.Drawing.Point(564, 449)
        Me.CboCAName.Name = "CboCAName"
        Me.CboCAName.Size = New System.Drawing.Size(406, 22)
        Me.CboCAName.TabIndex = 10
        '
        'txtdate
        '
        Me.txtdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate.Location = New System.Drawing.Point(149, 478)
        Me.txtdate.Mask = "00/00/0000"
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(212, 20)
        Me.txtdate.TabIndex = 9
        Me.txtdate.ValidatingType = GetType(Date)
        '
        'txtCAaddr
        '
        Me.txtCAaddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCAaddr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAaddr.Location = New System.Drawing.Point(564, 475)
        Me.txtCAaddr.MaxLength = 300
        Me.txtCAaddr.Multiline = True
        Me.txtCAaddr.Name = "txtCAaddr"
        Me.txtCAaddr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCAaddr.Size = New System.Drawing.Size(406, 47)
        Me.txtCAaddr.TabIndex = 11
        '
        'txtPlace
        '
        Me.txtPlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlace.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlace.Location = New System.Drawing.Point(149, 456)
        Me.txtPlace.MaxLength = 35
        Me.txtPlace.Name = "txtPlace"
        Me.txtPlace.Size = New System.Drawing.Size(212, 20)
        Me.txtPlace.TabIndex = 8
        '
        'txtmembership
        '
        Me.txtmembership.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmembership.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmembership.Location = New System.Drawing.Point(564, 526)
        Me.txtmembership.MaxLength = 6
        Me.txtmembership.Name = "txtmembership"
        Me.txtmembership.Size = New System.Drawing.Size(406, 20)
        Me.txtmembership.TabIndex = 12
        '
        'txtPAN
        '
        Me.txtPAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPAN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPAN.Location = New System.Drawing.Point(197, 98)
        Me.txtPAN.MaxLength = 10
        Me.txtPAN.Name = "txtPAN"
        Me.txtPAN.Size = New System.Drawing.Size(110, 20)
        Me.txtPAN.TabIndex = 2
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(19, 128)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(951, 15)
        Me.lbl1.TabIndex = 172
        Me.lbl1.Text = "of account maintained by the said trust or institution I have obtained all the in" & _
            "formation and explainations which to the best of my knowledge and belief were nec" & _
            "essary for the "
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(197, 69)
        Me.txtName.MaxLength = 125
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(776, 20)
        Me.txtName.TabIndex = 1
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(446, 531)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(95, 15)
        Me.Label175.TabIndex = 169
        Me.Label175.Text = "Membership No"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(22, 479)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(33, 15)
        Me.Label65.TabIndex = 163
        Me.Label65.Text = "Date"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(446, 452)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 15)
        Me.Label63.TabIndex = 164
        Me.Label63.Text = "Name"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(446, 476)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 15)
        Me.Label59.TabIndex = 165
        Me.Label59.Text = "Address"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(22, 456)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(38, 15)
        Me.Label67.TabIndex = 162
        Me.Label67.Text = "Place"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(22, 420)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(260, 15)
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "The prescribed particulars are annexed hereto"
        '
        'txt3
        '
        Me.txt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(583, 380)
        Me.txt3.Mask = "00/00/0000"
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(79, 20)
        Me.txt3.TabIndex = 7
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Location = New System.Drawing.Point(52, 383)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(534, 15)
        Me.lbl6.TabIndex = 37
        Me.lbl6.Text = "(ii) in the case of the profit and loss account,of the profit and loss of its acc" & _
            "ounting year ended on "
        '
        'txt2
        '
        Me.txt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(583, 355)
        Me.txt2.Mask = "00/00/0000"
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(79, 20)
        Me.txt2.TabIndex = 6
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Location = New System.Drawing.Point(52, 357)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(419, 15)
        Me.lbl5.TabIndex = 33
        Me.lbl5.Text = "(i) in the case of the balance sheet of the state of affairs of the above named"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Location = New System.Drawing.Point(22, 327)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(729, 15)
        Me.lbl4.TabIndex = 26
        Me.lbl4.Text = "In my In opinion and to the best of my Information, an according to information g" & _
            "iven to me the said account given a true and fair view-"
        '
        'txtComments
        '
        Me.txtComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComments.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.Location = New System.Drawing.Point(25, 223)
        Me.txtComments.MaxLength = 1000
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(945, 87)
        Me.txtComments.TabIndex = 5
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(19, 179)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(952, 37)
        Me.lbl3.TabIndex = 19
        Me.lbl3.Text = "so far as appears from examination of the books and proper return adequate for the" & _
            " purposes of audit have been received from branches not visited by me subject to" & _
            " the comments given below :"
        '
        'cbo2
        '
        Me.cbo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"Select", "Trust", "Institution"})
        Me.cbo2.Location = New System.Drawing.Point(731, 149)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(122, 22)
        Me.cbo2.TabIndex = 4
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(19, 154)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(919, 15)
        Me.lbl2.TabIndex = 8
        Me.lbl2.Text = "purposes of the audit. In my opinion,proper books of account habe been kept by the" & _
            " office and the branches of the above named *                                    " & _
            "          visited by me"
        '
        'txt1
        '
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(349, 98)
        Me.txt1.Mask = "00/00/0000"
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(74, 20)
        Me.txt1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(171, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Name of the trust or institution"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "PAN of the trust or institution"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(90, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(252, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "have examined the balance sheet of  Name *"
        '
        'cboI
        '
        Me.cboI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboI.FormattingEnabled = True
        Me.cboI.Items.AddRange(New Object() {"Select", "I", "We"})
        Me.cboI.Location = New System.Drawing.Point(23, 41)
        Me.cboI.Name = "cboI"
        Me.cboI.Size = New System.Drawing.Size(63, 22)
        Me.cboI.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(303, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(679, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = " as at *                           and the profit and loss account for the yea" & _
            "r ended on that date which are in agreement with the books "
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.txtPart1Total4)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.cboAnn3a)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.cboAnn8c)
        Me.TabPage2.Controls.Add(Me.cboAnn8b)
        Me.TabPage2.Controls.Add(Me.cboAnn8a)
        Me.TabPage2.Controls.Add(Me.txtAnn8c)
        Me.TabPage2.Controls.Add(Me.txtAnn8b)
        Me.TabPage2.Controls.Add(Me.txtAnn8a)
        Me.TabPage2.Controls.Add(Me.txtAnn7)
        Me.TabPage2.Controls.Add(Me.cboAnn7)
        Me.TabPage2.Controls.Add(Me.txtAnn6)
        Me.TabPage2.Controls.Add(Me.cboAnn6)
        Me.TabPage2.Controls.Add(Me.txtAnn5)
        Me.TabPage2.Controls.Add(Me.sprPoint4)
        Me.TabPage2.Controls.Add(Me.cboAnn4)
        Me.TabPage2.Controls.Add(Me.txtAnn3)
        Me.TabPage2.Controls.Add(Me.cboAnn3)
        Me.TabPage2.Controls.Add(Me.cboAnn3c)
        Me.TabPage2.Controls.Add(Me.txtAnn2b)
        Me.TabPage2.Controls.Add(Me.cboAnn2)
        Me.TabPage2.Controls.Add(Me.txtAnn1)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.lblAnnex1)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1000, 635)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annexure I"
        '
        'txtPart1Total4
        '
        Me.txtPart1Total4.BackColor = System.Drawing.Color.White
        Me.txtPart1Total4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart1Total4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart1Total4.Location = New System.Drawing.Point(807, 279)
        Me.txtPart1Total4.MaxLength = 14
        Me.txtPart1Total4.Name = "txtPart1Total4"
        Me.txtPart1Total4.ReadOnly = True
        Me.txtPart1Total4.Size = New System.Drawing.Size(164, 20)
        Me.txtPart1Total4.TabIndex = 166
        Me.txtPart1Total4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(769, 281)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(33, 15)
        Me.Label38.TabIndex = 165
        Me.Label38.Text = "Total"
        '
        'cboAnn3a
        '
        Me.cboAnn3a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn3a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn3a.FormattingEnabled = True
        Me.cboAnn3a.Items.AddRange(New Object() {"Select", "Accumulated or set apart", "Finally set apart"})
        Me.cboAnn3a.Location = New System.Drawing.Point(128, 101)
        Me.cboAnn3a.Name = "cboAnn3a"
        Me.cboAnn3a.Size = New System.Drawing.Size(172, 22)
        Me.cboAnn3a.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(870, 17)
        Me.Label10.TabIndex = 164
        Me.Label10.Text = "3.  Amount of income                                                            " & _
            "   for application to charitable or religious purposes,to the extent does not excee" & _
            "d 15 %  of the income "
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(8, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(653, 16)
        Me.Label7.TabIndex = 163
        Me.Label7.Text = "Application of Income for charitable or religious purposes :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAnn8c
        '
        Me.cboAnn8c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn8c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn8c.FormattingEnabled = True
        Me.cboAnn8c.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboAnn8c.Location = New System.Drawing.Point(885, 659)
        Me.cboAnn8c.Name = "cboAnn8c"
        Me.cboAnn8c.Size = New System.Drawing.Size(87, 22)
        Me.cboAnn8c.TabIndex = 41
        '
        'cboAnn8b
        '
        Me.cboAnn8b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn8b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn8b.FormattingEnabled = True
        Me.cboAnn8b.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboAnn8b.Location = New System.Drawing.Point(884, 578)
        Me.cboAnn8b.Name = "cboAnn8b"
        Me.cboAnn8b.Size = New System.Drawing.Size(89, 22)
        Me.cboAnn8b.TabIndex = 40
        '
        'cboAnn8a
        '
        Me.cboAnn8a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn8a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn8a.FormattingEnabled = True
        Me.cboAnn8a.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboAnn8a.Location = New System.Drawing.Point(884, 504)
        Me.cboAnn8a.Name = "cboAnn8a"
        Me.cboAnn8a.Size = New System.Drawing.Size(87, 22)
        Me.cboAnn8a.TabIndex = 39
        '
        'txtAnn8c
        '
        Me.txtAnn8c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn8c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn8c.Location = New System.Drawing.Point(25, 691)
        Me.txtAnn8c.MaxLength = 300
        Me.txtAnn8c.Multiline = True
        Me.txtAnn8c.Name = "txtAnn8c"
        Me.txtAnn8c.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnn8c.Size = New System.Drawing.Size(946, 38)
        Me.txtAnn8c.TabIndex = 38
        '
        'txtAnn8b
        '
        Me.txtAnn8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn8b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn8b.Location = New System.Drawing.Point(26, 612)
        Me.txtAnn8b.MaxLength = 300
        Me.txtAnn8b.Multiline = True
        Me.txtAnn8b.Name = "txtAnn8b"
        Me.txtAnn8b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnn8b.Size = New System.Drawing.Size(945, 42)
        Me.txtAnn8b.TabIndex = 37
        '
        'txtAnn8a
        '
        Me.txtAnn8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn8a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn8a.Location = New System.Drawing.Point(26, 531)
        Me.txtAnn8a.MaxLength = 300
        Me.txtAnn8a.Multiline = True
        Me.txtAnn8a.Name = "txtAnn8a"
        Me.txtAnn8a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnn8a.Size = New System.Drawing.Size(945, 42)
        Me.txtAnn8a.TabIndex = 36
        '
        'txtAnn7
        '
        Me.txtAnn7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn7.Location = New System.Drawing.Point(26, 434)
        Me.txtAnn7.MaxLength = 500
        Me.txtAnn7.Multiline = True
        Me.txtAnn7.Name = "txtAnn7"
        Me.txtAnn7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnn7.Size = New System.Drawing.Size(945, 44)
        Me.txtAnn7.TabIndex = 34
        '
        'cboAnn7
        '
        Me.cboAnn7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn7.FormattingEnabled = True
        Me.cboAnn7.Items.AddRange(New Object() {"Select", "Yes", "No", "NA"})
        Me.cboAnn7.Location = New System.Drawing.Point(884, 405)
        Me.cboAnn7.Name = "cboAnn7"
        Me.cboAnn7.Size = New System.Drawing.Size(87, 22)
        Me.cboAnn7.TabIndex = 33
        '
        'txtAnn6
        '
        Me.txtAnn6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn6.Location = New System.Drawing.Point(26, 355)
        Me.txtAnn6.MaxLength = 500
        Me.txtAnn6.Multiline = True
        Me.txtAnn6.Name = "txtAnn6"
        Me.txtAnn6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnn6.Size = New System.Drawing.Size(945, 44)
        Me.txtAnn6.TabIndex = 31
        '
        'cboAnn6
        '
        Me.cboAnn6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn6.FormattingEnabled = True
        Me.cboAnn6.Items.AddRange(New Object() {"Select", "Yes", "No", "NA"})
        Me.cboAnn6.Location = New System.Drawing.Point(884, 328)
        Me.cboAnn6.Name = "cboAnn6"
        Me.cboAnn6.Size = New System.Drawing.Size(87, 22)
        Me.cboAnn6.TabIndex = 30
        '
        'txtAnn5
        '
        Me.txtAnn5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn5.Location = New System.Drawing.Point(807, 303)
        Me.txtAnn5.MaxLength = 14
        Me.txtAnn5.Name = "txtAnn5"
        Me.txtAnn5.Size = New System.Drawing.Size(164, 20)
        Me.txtAnn5.TabIndex = 28
        Me.txtAnn5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sprPoint4
        '
        Me.sprPoint4.About = "3.0.2004.2005"
        Me.sprPoint4.AccessibleDescription = "sprPoint4, Sheet1, Row 0, Column 0, "
        Me.sprPoint4.BackColor = System.Drawing.SystemColors.Control
        Me.sprPoint4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPoint4.EditModeReplace = True
        Me.sprPoint4.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPoint4.Location = New System.Drawing.Point(407, 188)
        Me.sprPoint4.Name = "sprPoint4"
        Me.sprPoint4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPoint4.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Vertical
        Me.sprPoint4.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPoint4_Sheet1})
        Me.sprPoint4.Size = New System.Drawing.Size(564, 88)
        Me.sprPoint4.TabIndex = 26
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPoint4.TextTipAppearance = TipAppearance1
        '
        'sprPoint4_Sheet1
        '
        Me.sprPoint4_Sheet1.Reset()
        Me.sprPoint4_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPoint4_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPoint4_Sheet1.ColumnCount = 2
        Me.sprPoint4_Sheet1.RowCount = 50
        Me.sprPoint4_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPoint4_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details"
        Me.sprPoint4_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPoint4_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount"
        Me.sprPoint4_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPoint4_Sheet1.ColumnHeader.DefaultStyle.Border = Border4
        Me.sprPoint4_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPoint4_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPoint4_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPoint4_Sheet1.ColumnHeader.Rows.Get(0).Height = 23.0!
        TextCellType3.MaxLength = 150
        Me.sprPoint4_Sheet1.Columns.Get(0).CellType = TextCellType3
        Me.sprPoint4_Sheet1.Columns.Get(0).Label = "Details"
        Me.sprPoint4_Sheet1.Columns.Get(0).Width = 363.0!
        NumberCellType3.DecimalPlaces = 0
        NumberCellType3.FixedPoint = False
        NumberCellType3.MaximumValue = 99999999999999.0R
        NumberCellType3.MinimumValue = 0
        Me.sprPoint4_Sheet1.Columns.Get(1).CellType = NumberCellType3
        Me.sprPoint4_Sheet1.Columns.Get(1).Label = "Amount"
        Me.sprPoint4_Sheet1.Columns.Get(1).Width = 147.0!
        Me.sprPoint4_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPoint4_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPoint4_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPoint4_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPoint4_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(10).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(11).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(12).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(13).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(14).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(15).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(16).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(17).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(18).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(19).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(20).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(21).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(22).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(23).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(24).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(25).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(26).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(27).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(28).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(29).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(30).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(31).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(32).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(33).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(34).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(35).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(36).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(37).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(38).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(39).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(40).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(41).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(42).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(43).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(44).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(45).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(46).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(47).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(48).Height = 21.0!
        Me.sprPoint4_Sheet1.Rows.Get(49).Height = 21.0!
        Me.sprPoint4_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPoint4_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPoint4_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboAnn4
        '
        Me.cboAnn4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn4.FormattingEnabled = True
        Me.cboAnn4.Items.AddRange(New Object() {"Select", "Yes", "No", "NA"})
        Me.cboAnn4.Location = New System.Drawing.Point(885, 160)
        Me.cboAnn4.Name = "cboAnn4"
        Me.cboAnn4.Size = New System.Drawing.Size(87, 22)
        Me.cboAnn4.TabIndex = 25
        '
        'txtAnn3
        '
        Me.txtAnn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn3.Location = New System.Drawing.Point(809, 127)
        Me.txtAnn3.MaxLength = 14
        Me.txtAnn3.Name = "txtAnn3"
        Me.txtAnn3.Size = New System.Drawing.Size(164, 20)
        Me.txtAnn3.TabIndex = 23
        Me.txtAnn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboAnn3
        '
        Me.cboAnn3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn3.FormattingEnabled = True
        Me.cboAnn3.Items.AddRange(New Object() {"Select", "Yes", "No", "NA"})
        Me.cboAnn3.Location = New System.Drawing.Point(885, 101)
        Me.cboAnn3.Name = "cboAnn3"
        Me.cboAnn3.Size = New System.Drawing.Size(88, 22)
        Me.cboAnn3.TabIndex = 22
        '
        'cboAnn3c
        '
        Me.cboAnn3c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn3c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn3c.FormattingEnabled = True
        Me.cboAnn3c.Items.AddRange(New Object() {"Select", "Wholly", "In part"})
        Me.cboAnn3c.Location = New System.Drawing.Point(227, 127)
        Me.cboAnn3c.Name = "cboAnn3c"
        Me.cboAnn3c.Size = New System.Drawing.Size(73, 22)
        Me.cboAnn3c.TabIndex = 21
        '
        'txtAnn2b
        '
        Me.txtAnn2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn2b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn2b.Location = New System.Drawing.Point(808, 77)
        Me.txtAnn2b.MaxLength = 14
        Me.txtAnn2b.Name = "txtAnn2b"
        Me.txtAnn2b.Size = New System.Drawing.Size(164, 20)
        Me.txtAnn2b.TabIndex = 18
        Me.txtAnn2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboAnn2
        '
        Me.cboAnn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnn2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnn2.FormattingEnabled = True
        Me.cboAnn2.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboAnn2.Location = New System.Drawing.Point(885, 50)
        Me.cboAnn2.Name = "cboAnn2"
        Me.cboAnn2.Size = New System.Drawing.Size(88, 22)
        Me.cboAnn2.TabIndex = 17
        '
        'txtAnn1
        '
        Me.txtAnn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnn1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnn1.Location = New System.Drawing.Point(808, 25)
        Me.txtAnn1.MaxLength = 14
        Me.txtAnn1.Name = "txtAnn1"
        Me.txtAnn1.Size = New System.Drawing.Size(166, 20)
        Me.txtAnn1.TabIndex = 16
        Me.txtAnn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 657)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(874, 30)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = resources.GetString("Label36.Text")
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 577)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(839, 36)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "(b). has ceased to remain invested in any security referred to in setction 11(2)(b" & _
            ")(i) or deposited in any account referred to in section 11(2)(b)(ii) or section  " & _
            "     11(2)(b)(iii)"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 507)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(839, 17)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "(a). Has been applied for purposes other than charitable or religious porposes or " & _
            "has ceased to be accumulated or set apart for application thereto,or"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 485)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(720, 15)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "8.  Whether during the previous year,any part of income accumulated or set apart " & _
            "for specified purposes u/s 11(2) in any earlier year"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 402)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(874, 35)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = resources.GetString("Label32.Text")
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(5, 331)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(885, 17)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "6.  Whether the amount of income mentioned in item 5 above has been invested or d" & _
            "eposited in the manner laid down in section 11(2)(b) if so,the details thereof"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 304)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(742, 17)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "5.  Amount of income,in addition to the amount referred to in item 3 above accumu" & _
            "lated or set appart for specified purposes u/s 11(2)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 160)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(306, 15)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "4.  Amount of income eligible for exemption u/s 11(1)(c)"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(11, 129)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(750, 19)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = " derived from property held under trust                             only for s" & _
            "uch purpose"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(22, 79)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(759, 17)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "if so,the details of the amount of income deemed to have been applied to charitab" & _
            "le or religious purposes in india during the previous year"
        '
        'lblAnnex1
        '
        Me.lblAnnex1.AutoSize = True
        Me.lblAnnex1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnnex1.Location = New System.Drawing.Point(5, 55)
        Me.lblAnnex1.Name = "lblAnnex1"
        Me.lblAnnex1.Size = New System.Drawing.Size(573, 15)
        Me.lblAnnex1.TabIndex = 2
        Me.lblAnnex1.Text = "2.  Whether the  institution  has excercised the option under clause (2) of the e" & _
            "xplanation to section 11(1)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 28)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(603, 15)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "1.  Amount of income of the previous year applied to charitable or religious purp" & _
            "oses in india during that year *"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.txtPart2Total8)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.txtPart2Total7)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.txtPart2Total6)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.txtPart2Total5)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.txtPart2Total4)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.txtPart2Total3)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.txtPart2Total2)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.txtPart2Total1)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.cboPart27)
        Me.TabPage3.Controls.Add(Me.sprPart27)
        Me.TabPage3.Controls.Add(Me.cboPart26)
        Me.TabPage3.Controls.Add(Me.sprPart26)
        Me.TabPage3.Controls.Add(Me.cboPart25)
        Me.TabPage3.Controls.Add(Me.sprPart25)
        Me.TabPage3.Controls.Add(Me.cboPart24)
        Me.TabPage3.Controls.Add(Me.sprPart24)
        Me.TabPage3.Controls.Add(Me.cboPart23)
        Me.TabPage3.Controls.Add(Me.sprPart23)
        Me.TabPage3.Controls.Add(Me.cboPart22)
        Me.TabPage3.Controls.Add(Me.sprPart22)
        Me.TabPage3.Controls.Add(Me.cboPart21)
        Me.TabPage3.Controls.Add(Me.sprPart21)
        Me.TabPage3.Controls.Add(Me.cboPart28)
        Me.TabPage3.Controls.Add(Me.sprPart28)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.lblPart27)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.lblPart28)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.lblPart26)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.lblPart25)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.lblPart24)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.lblPart23)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.lblPart22)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.lblPart21)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1000, 635)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Annexure II"
        '
        'txtPart2Total8
        '
        Me.txtPart2Total8.BackColor = System.Drawing.Color.White
        Me.txtPart2Total8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total8.Location = New System.Drawing.Point(793, 1207)
        Me.txtPart2Total8.MaxLength = 14
        Me.txtPart2Total8.Name = "txtPart2Total8"
        Me.txtPart2Total8.ReadOnly = True
        Me.txtPart2Total8.Size = New System.Drawing.Size(160, 20)
        Me.txtPart2Total8.TabIndex = 275
        Me.txtPart2Total8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(752, 1210)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 15)
        Me.Label46.TabIndex = 274
        Me.Label46.Text = "Total"
        '
        'txtPart2Total7
        '
        Me.txtPart2Total7.BackColor = System.Drawing.Color.White
        Me.txtPart2Total7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total7.Location = New System.Drawing.Point(793, 1059)
        Me.txtPart2Total7.MaxLength = 14
        Me.txtPart2Total7.Name = "txtPart2Total7"
        Me.txtPart2Total7.ReadOnly = True
        Me.txtPart2Total7.Size = New System.Drawing.Size(160, 20)
        Me.txtPart2Total7.TabIndex = 273
        Me.txtPart2Total7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(752, 1062)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(33, 15)
        Me.Label45.TabIndex = 272
        Me.Label45.Text = "Total"
        '
        'txtPart2Total6
        '
        Me.txtPart2Total6.BackColor = System.Drawing.Color.White
        Me.txtPart2Total6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total6.Location = New System.Drawing.Point(793, 911)
        Me.txtPart2Total6.MaxLength = 14
        Me.txtPart2Total6.Name = "txtPart2Total6"
        Me.txtPart2Total6.ReadOnly = True
        Me.txtPart2Total6.Size = New System.Drawing.Size(160, 20)
        Me.txtPart2Total6.TabIndex = 271
        Me.txtPart2Total6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(752, 914)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 15)
        Me.Label44.TabIndex = 270
        Me.Label44.Text = "Total"
        '
        'txtPart2Total5
        '
        Me.txtPart2Total5.BackColor = System.Drawing.Color.White
        Me.txtPart2Total5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total5.Location = New System.Drawing.Point(793, 763)
        Me.txtPart2Total5.MaxLength = 14
        Me.txtPart2Total5.Name = "txtPart2Total5"
        Me.txtPart2Total5.ReadOnly = True
        Me.txtPart2Total5.Size = New System.Drawing.Size(160, 20)
        Me.txtPart2Total5.TabIndex = 269
        Me.txtPart2Total5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(752, 766)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(33, 15)
        Me.Label43.TabIndex = 268
        Me.Label43.Text = "Total"
        '
        'txtPart2Total4
        '
        Me.txtPart2Total4.BackColor = System.Drawing.Color.White
        Me.txtPart2Total4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total4.Location = New System.Drawing.Point(793, 615)
        Me.txtPart2Total4.MaxLength = 14
        Me.txtPart2Total4.Name = "txtPart2Total4"
        Me.txtPart2Total4.ReadOnly = True
        Me.txtPart2Total4.Size = New System.Drawing.Size(160, 20)
        Me.txtPart2Total4.TabIndex = 267
        Me.txtPart2Total4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(752, 618)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(33, 15)
        Me.Label42.TabIndex = 266
        Me.Label42.Text = "Total"
        '
        'txtPart2Total3
        '
        Me.txtPart2Total3.BackColor = System.Drawing.Color.White
        Me.txtPart2Total3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total3.Location = New System.Drawing.Point(793, 467)
        Me.txtPart2Total3.MaxLength = 14
        Me.txtPart2Total3.Name = "txtPart2Total3"
        Me.txtPart2Total3.ReadOnly = True
        Me.txtPart2Total3.Size = New System.Drawing.Size(160, 20)
        Me.txtPart2Total3.TabIndex = 265
        Me.txtPart2Total3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(752, 470)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 15)
        Me.Label41.TabIndex = 264
        Me.Label41.Text = "Total"
        '
        'txtPart2Total2
        '
        Me.txtPart2Total2.BackColor = System.Drawing.Color.White
        Me.txtPart2Total2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total2.Location = New System.Drawing.Point(793, 319)
        Me.txtPart2Total2.MaxLength = 14
        Me.txtPart2Total2.Name = "txtPart2Total2"
        Me.txtPart2Total2.ReadOnly = True
        Me.txtPart2Total2.Size = New System.Drawing.Size(160, 20)
        Me.txtPart2Total2.TabIndex = 263
        Me.txtPart2Total2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(752, 322)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(33, 15)
        Me.Label40.TabIndex = 262
        Me.Label40.Text = "Total"
        '
        'txtPart2Total1
        '
        Me.txtPart2Total1.BackColor = System.Drawing.Color.White
        Me.txtPart2Total1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total1.Location = New System.Drawing.Point(405, 176)
        Me.txtPart2Total1.MaxLength = 14
        Me.txtPart2Total1.Name = "txtPart2Total1"
        Me.txtPart2Total1.ReadOnly = True
        Me.txtPart2Total1.Size = New System.Drawing.Size(151, 20)
        Me.txtPart2Total1.TabIndex = 261
        Me.txtPart2Total1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(364, 178)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 15)
        Me.Label39.TabIndex = 260
        Me.Label39.Text = "Total"
        '
        'cboPart27
        '
        Me.cboPart27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart27.FormattingEnabled = True
        Me.cboPart27.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart27.Location = New System.Drawing.Point(866, 935)
        Me.cboPart27.Name = "cboPart27"
        Me.cboPart27.Size = New System.Drawing.Size(87, 23)
        Me.cboPart27.TabIndex = 259
        '
        'sprPart27
        '
        Me.sprPart27.About = "3.0.2004.2005"
        Me.sprPart27.AccessibleDescription = "sprPart27, Sheet1, Row 0, Column 0, "
        Me.sprPart27.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart27.EditModeReplace = True
        Me.sprPart27.Enabled = False
        Me.sprPart27.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart27.Location = New System.Drawing.Point(432, 962)
        Me.sprPart27.Name = "sprPart27"
        Me.sprPart27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart27.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart27_Sheet1})
        Me.sprPart27.Size = New System.Drawing.Size(521, 93)
        Me.sprPart27.TabIndex = 258
        TipAppearance2.BackColor = System.Drawing.SystemColors.Info
        TipAppearance2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart27.TextTipAppearance = TipAppearance2
        Me.sprPart27.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart27_Sheet1
        '
        Me.sprPart27_Sheet1.Reset()
        Me.sprPart27_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart27_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart27_Sheet1.ColumnCount = 2
        Me.sprPart27_Sheet1.ColumnHeader.RowCount = 3
        Me.sprPart27_Sheet1.RowCount = 20
        Me.sprPart27_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart27_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.sprPart27_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart27_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart27_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.sprPart27_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart27_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart27_Sheet1.ColumnHeader.DefaultStyle.Border = Border5
        Me.sprPart27_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart27_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart27_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart27_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        Me.sprPart27_Sheet1.ColumnHeader.Rows.Get(1).Height = 6.0!
        Me.sprPart27_Sheet1.ColumnHeader.Rows.Get(2).Height = 0.0!
        TextCellType4.MaxLength = 150
        TextCellType4.Multiline = True
        TextCellType4.WordWrap = True
        Me.sprPart27_Sheet1.Columns.Get(0).CellType = TextCellType4
        Me.sprPart27_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart27_Sheet1.Columns.Get(0).Width = 329.0!
        NumberCellType4.DecimalPlaces = 0
        NumberCellType4.MaximumValue = 99999999999999.0R
        NumberCellType4.MinimumValue = 0
        Me.sprPart27_Sheet1.Columns.Get(1).CellType = NumberCellType4
        Me.sprPart27_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart27_Sheet1.Columns.Get(1).Width = 137.0!
        Me.sprPart27_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart27_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart27_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart27_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPart26
        '
        Me.cboPart26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart26.FormattingEnabled = True
        Me.cboPart26.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart26.Location = New System.Drawing.Point(866, 787)
        Me.cboPart26.Name = "cboPart26"
        Me.cboPart26.Size = New System.Drawing.Size(87, 23)
        Me.cboPart26.TabIndex = 257
        '
        'sprPart26
        '
        Me.sprPart26.About = "3.0.2004.2005"
        Me.sprPart26.AccessibleDescription = "sprPart26, Sheet1, Row 0, Column 0, "
        Me.sprPart26.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart26.EditModeReplace = True
        Me.sprPart26.Enabled = False
        Me.sprPart26.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart26.Location = New System.Drawing.Point(432, 814)
        Me.sprPart26.Name = "sprPart26"
        Me.sprPart26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart26.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart26_Sheet1})
        Me.sprPart26.Size = New System.Drawing.Size(521, 93)
        Me.sprPart26.TabIndex = 256
        TipAppearance3.BackColor = System.Drawing.SystemColors.Info
        TipAppearance3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart26.TextTipAppearance = TipAppearance3
        Me.sprPart26.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart26_Sheet1
        '
        Me.sprPart26_Sheet1.Reset()
        Me.sprPart26_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart26_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart26_Sheet1.ColumnCount = 2
        Me.sprPart26_Sheet1.ColumnHeader.RowCount = 3
        Me.sprPart26_Sheet1.RowCount = 20
        Me.sprPart26_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart26_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.sprPart26_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart26_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart26_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.sprPart26_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart26_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart26_Sheet1.ColumnHeader.DefaultStyle.Border = Border6
        Me.sprPart26_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart26_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart26_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart26_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        Me.sprPart26_Sheet1.ColumnHeader.Rows.Get(1).Height = 6.0!
        Me.sprPart26_Sheet1.ColumnHeader.Rows.Get(2).Height = 0.0!
        TextCellType5.MaxLength = 150
        TextCellType5.Multiline = True
        TextCellType5.WordWrap = True
        Me.sprPart26_Sheet1.Columns.Get(0).CellType = TextCellType5
        Me.sprPart26_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart26_Sheet1.Columns.Get(0).Width = 329.0!
        NumberCellType5.DecimalPlaces = 0
        NumberCellType5.MaximumValue = 99999999999999.0R
        NumberCellType5.MinimumValue = 0
        Me.sprPart26_Sheet1.Columns.Get(1).CellType = NumberCellType5
        Me.sprPart26_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart26_Sheet1.Columns.Get(1).Width = 137.0!
        Me.sprPart26_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart26_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart26_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart26_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPart25
        '
        Me.cboPart25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart25.FormattingEnabled = True
        Me.cboPart25.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart25.Location = New System.Drawing.Point(866, 639)
        Me.cboPart25.Name = "cboPart25"
        Me.cboPart25.Size = New System.Drawing.Size(87, 23)
        Me.cboPart25.TabIndex = 255
        '
        'sprPart25
        '
        Me.sprPart25.About = "3.0.2004.2005"
        Me.sprPart25.AccessibleDescription = "sprPart25, Sheet1, Row 0, Column 0, "
        Me.sprPart25.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart25.EditModeReplace = True
        Me.sprPart25.Enabled = False
        Me.sprPart25.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart25.Location = New System.Drawing.Point(432, 666)
        Me.sprPart25.Name = "sprPart25"
        Me.sprPart25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart25.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart25_Sheet1})
        Me.sprPart25.Size = New System.Drawing.Size(521, 93)
        Me.sprPart25.TabIndex = 254
        TipAppearance4.BackColor = System.Drawing.SystemColors.Info
        TipAppearance4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart25.TextTipAppearance = TipAppearance4
        Me.sprPart25.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart25_Sheet1
        '
        Me.sprPart25_Sheet1.Reset()
        Me.sprPart25_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart25_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart25_Sheet1.ColumnCount = 2
        Me.sprPart25_Sheet1.ColumnHeader.RowCount = 3
        Me.sprPart25_Sheet1.RowCount = 20
        Me.sprPart25_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart25_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.sprPart25_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart25_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart25_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.sprPart25_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart25_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart25_Sheet1.ColumnHeader.DefaultStyle.Border = Border7
        Me.sprPart25_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart25_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart25_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart25_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        Me.sprPart25_Sheet1.ColumnHeader.Rows.Get(1).Height = 6.0!
        Me.sprPart25_Sheet1.ColumnHeader.Rows.Get(2).Height = 0.0!
        TextCellType6.MaxLength = 150
        TextCellType6.Multiline = True
        TextCellType6.WordWrap = True
        Me.sprPart25_Sheet1.Columns.Get(0).CellType = TextCellType6
        Me.sprPart25_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart25_Sheet1.Columns.Get(0).Width = 329.0!
        NumberCellType6.DecimalPlaces = 0
        NumberCellType6.MaximumValue = 99999999999999.0R
        NumberCellType6.MinimumValue = 0
        Me.sprPart25_Sheet1.Columns.Get(1).CellType = NumberCellType6
        Me.sprPart25_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart25_Sheet1.Columns.Get(1).Width = 137.0!
        Me.sprPart25_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart25_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart25_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart25_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPart24
        '
        Me.cboPart24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart24.FormattingEnabled = True
        Me.cboPart24.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart24.Location = New System.Drawing.Point(866, 491)
        Me.cboPart24.Name = "cboPart24"
        Me.cboPart24.Size = New System.Drawing.Size(87, 23)
        Me.cboPart24.TabIndex = 253
        '
        'sprPart24
        '
        Me.sprPart24.About = "3.0.2004.2005"
        Me.sprPart24.AccessibleDescription = "sprPart24, Sheet1, Row 0, Column 0, "
        Me.sprPart24.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart24.EditModeReplace = True
        Me.sprPart24.Enabled = False
        Me.sprPart24.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart24.Location = New System.Drawing.Point(432, 518)
        Me.sprPart24.Name = "sprPart24"
        Me.sprPart24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart24.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart24_Sheet1})
        Me.sprPart24.Size = New System.Drawing.Size(521, 93)
        Me.sprPart24.TabIndex = 252
        TipAppearance5.BackColor = System.Drawing.SystemColors.Info
        TipAppearance5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart24.TextTipAppearance = TipAppearance5
        Me.sprPart24.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart24_Sheet1
        '
        Me.sprPart24_Sheet1.Reset()
        Me.sprPart24_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart24_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart24_Sheet1.ColumnCount = 2
        Me.sprPart24_Sheet1.ColumnHeader.RowCount = 3
        Me.sprPart24_Sheet1.RowCount = 20
        Me.sprPart24_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart24_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.sprPart24_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart24_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart24_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.sprPart24_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart24_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart24_Sheet1.ColumnHeader.DefaultStyle.Border = Border8
        Me.sprPart24_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart24_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart24_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart24_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        Me.sprPart24_Sheet1.ColumnHeader.Rows.Get(1).Height = 6.0!
        Me.sprPart24_Sheet1.ColumnHeader.Rows.Get(2).Height = 0.0!
        TextCellType7.MaxLength = 150
        TextCellType7.Multiline = True
        TextCellType7.WordWrap = True
        Me.sprPart24_Sheet1.Columns.Get(0).CellType = TextCellType7
        Me.sprPart24_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart24_Sheet1.Columns.Get(0).Width = 329.0!
        NumberCellType7.DecimalPlaces = 0
        NumberCellType7.MaximumValue = 99999999999999.0R
        NumberCellType7.MinimumValue = 0
        Me.sprPart24_Sheet1.Columns.Get(1).CellType = NumberCellType7
        Me.sprPart24_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart24_Sheet1.Columns.Get(1).Width = 137.0!
        Me.sprPart24_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart24_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart24_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart24_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPart23
        '
        Me.cboPart23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart23.FormattingEnabled = True
        Me.cboPart23.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart23.Location = New System.Drawing.Point(866, 343)
        Me.cboPart23.Name = "cboPart23"
        Me.cboPart23.Size = New System.Drawing.Size(87, 23)
        Me.cboPart23.TabIndex = 251
        '
        'sprPart23
        '
        Me.sprPart23.About = "3.0.2004.2005"
        Me.sprPart23.AccessibleDescription = "sprPart23, Sheet1, Row 0, Column 0, "
        Me.sprPart23.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart23.EditModeReplace = True
        Me.sprPart23.Enabled = False
        Me.sprPart23.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart23.Location = New System.Drawing.Point(432, 370)
        Me.sprPart23.Name = "sprPart23"
        Me.sprPart23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart23.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart23_Sheet1})
        Me.sprPart23.Size = New System.Drawing.Size(521, 93)
        Me.sprPart23.TabIndex = 250
        TipAppearance6.BackColor = System.Drawing.SystemColors.Info
        TipAppearance6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart23.TextTipAppearance = TipAppearance6
        Me.sprPart23.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart23_Sheet1
        '
        Me.sprPart23_Sheet1.Reset()
        Me.sprPart23_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart23_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart23_Sheet1.ColumnCount = 2
        Me.sprPart23_Sheet1.ColumnHeader.RowCount = 3
        Me.sprPart23_Sheet1.RowCount = 20
        Me.sprPart23_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart23_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.sprPart23_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart23_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart23_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.sprPart23_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart23_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart23_Sheet1.ColumnHeader.DefaultStyle.Border = Border9
        Me.sprPart23_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart23_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart23_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart23_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        Me.sprPart23_Sheet1.ColumnHeader.Rows.Get(1).Height = 6.0!
        Me.sprPart23_Sheet1.ColumnHeader.Rows.Get(2).Height = 0.0!
        TextCellType8.MaxLength = 150
        TextCellType8.Multiline = True
        TextCellType8.WordWrap = True
        Me.sprPart23_Sheet1.Columns.Get(0).CellType = TextCellType8
        Me.sprPart23_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart23_Sheet1.Columns.Get(0).Width = 329.0!
        NumberCellType8.DecimalPlaces = 0
        NumberCellType8.MaximumValue = 99999999999999.0R
        NumberCellType8.MinimumValue = 0
        Me.sprPart23_Sheet1.Columns.Get(1).CellType = NumberCellType8
        Me.sprPart23_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart23_Sheet1.Columns.Get(1).Width = 137.0!
        Me.sprPart23_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart23_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart23_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart23_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPart22
        '
        Me.cboPart22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart22.FormattingEnabled = True
        Me.cboPart22.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart22.Location = New System.Drawing.Point(866, 195)
        Me.cboPart22.Name = "cboPart22"
        Me.cboPart22.Size = New System.Drawing.Size(87, 23)
        Me.cboPart22.TabIndex = 249
        '
        'sprPart22
        '
        Me.sprPart22.About = "3.0.2004.2005"
        Me.sprPart22.AccessibleDescription = "sprPart22, Sheet1, Row 0, Column 0, "
        Me.sprPart22.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart22.EditModeReplace = True
        Me.sprPart22.Enabled = False
        Me.sprPart22.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart22.Location = New System.Drawing.Point(432, 222)
        Me.sprPart22.Name = "sprPart22"
        Me.sprPart22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart22.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart22_Sheet1})
        Me.sprPart22.Size = New System.Drawing.Size(521, 93)
        Me.sprPart22.TabIndex = 248
        TipAppearance7.BackColor = System.Drawing.SystemColors.Info
        TipAppearance7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart22.TextTipAppearance = TipAppearance7
        Me.sprPart22.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart22_Sheet1
        '
        Me.sprPart22_Sheet1.Reset()
        Me.sprPart22_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart22_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart22_Sheet1.ColumnCount = 2
        Me.sprPart22_Sheet1.ColumnHeader.RowCount = 3
        Me.sprPart22_Sheet1.RowCount = 20
        Me.sprPart22_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart22_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.sprPart22_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart22_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart22_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.sprPart22_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart22_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart22_Sheet1.ColumnHeader.DefaultStyle.Border = Border10
        Me.sprPart22_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart22_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart22_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart22_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        Me.sprPart22_Sheet1.ColumnHeader.Rows.Get(1).Height = 6.0!
        Me.sprPart22_Sheet1.ColumnHeader.Rows.Get(2).Height = 0.0!
        TextCellType9.MaxLength = 150
        TextCellType9.Multiline = True
        TextCellType9.WordWrap = True
        Me.sprPart22_Sheet1.Columns.Get(0).CellType = TextCellType9
        Me.sprPart22_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart22_Sheet1.Columns.Get(0).Width = 329.0!
        NumberCellType9.DecimalPlaces = 0
        NumberCellType9.MaximumValue = 99999999999999.0R
        NumberCellType9.MinimumValue = 0
        Me.sprPart22_Sheet1.Columns.Get(1).CellType = NumberCellType9
        Me.sprPart22_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart22_Sheet1.Columns.Get(1).Width = 137.0!
        Me.sprPart22_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart22_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart22_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart22_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPart21
        '
        Me.cboPart21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart21.FormattingEnabled = True
        Me.cboPart21.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart21.Location = New System.Drawing.Point(866, 30)
        Me.cboPart21.Name = "cboPart21"
        Me.cboPart21.Size = New System.Drawing.Size(87, 23)
        Me.cboPart21.TabIndex = 247
        '
        'sprPart21
        '
        Me.sprPart21.About = "3.0.2004.2005"
        Me.sprPart21.AccessibleDescription = "sprPart21, Sheet1, Row 0, Column 0, "
        Me.sprPart21.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart21.EditModeReplace = True
        Me.sprPart21.Enabled = False
        Me.sprPart21.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart21.Location = New System.Drawing.Point(30, 85)
        Me.sprPart21.Name = "sprPart21"
        Me.sprPart21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart21.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart21_Sheet1})
        Me.sprPart21.Size = New System.Drawing.Size(923, 87)
        Me.sprPart21.TabIndex = 246
        TipAppearance8.BackColor = System.Drawing.SystemColors.Info
        TipAppearance8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart21.TextTipAppearance = TipAppearance8
        Me.sprPart21.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart21_Sheet1
        '
        Me.sprPart21_Sheet1.Reset()
        Me.sprPart21_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart21_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart21_Sheet1.ColumnCount = 4
        Me.sprPart21_Sheet1.RowCount = 20
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 2).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Rate of Interest Charged"
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 3).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart21_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Nature of Security, if any"
        Me.sprPart21_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart21_Sheet1.ColumnHeader.DefaultStyle.Border = Border11
        Me.sprPart21_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart21_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart21_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart21_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        TextCellType10.MaxLength = 150
        TextCellType10.Multiline = True
        TextCellType10.WordWrap = True
        Me.sprPart21_Sheet1.Columns.Get(0).CellType = TextCellType10
        Me.sprPart21_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart21_Sheet1.Columns.Get(0).Label = "Details *"
        Me.sprPart21_Sheet1.Columns.Get(0).Width = 340.0!
        NumberCellType10.DecimalPlaces = 0
        NumberCellType10.MaximumValue = 99999999999999.0R
        NumberCellType10.MinimumValue = 0
        Me.sprPart21_Sheet1.Columns.Get(1).CellType = NumberCellType10
        Me.sprPart21_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart21_Sheet1.Columns.Get(1).Label = "Amount *"
        Me.sprPart21_Sheet1.Columns.Get(1).Width = 150.0!
        Me.sprPart21_Sheet1.Columns.Get(2).Label = "Rate of Interest Charged"
        Me.sprPart21_Sheet1.Columns.Get(2).Width = 162.0!
        Me.sprPart21_Sheet1.Columns.Get(3).Label = "Nature of Security, if any"
        Me.sprPart21_Sheet1.Columns.Get(3).Locked = False
        Me.sprPart21_Sheet1.Columns.Get(3).Width = 216.0!
        Me.sprPart21_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart21_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart21_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart21_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPart28
        '
        Me.cboPart28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPart28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPart28.FormattingEnabled = True
        Me.cboPart28.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPart28.Location = New System.Drawing.Point(866, 1083)
        Me.cboPart28.Name = "cboPart28"
        Me.cboPart28.Size = New System.Drawing.Size(87, 23)
        Me.cboPart28.TabIndex = 245
        '
        'sprPart28
        '
        Me.sprPart28.About = "3.0.2004.2005"
        Me.sprPart28.AccessibleDescription = "sprPart28, Sheet1, Row 0, Column 0, "
        Me.sprPart28.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart28.EditModeReplace = True
        Me.sprPart28.Enabled = False
        Me.sprPart28.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart28.Location = New System.Drawing.Point(432, 1110)
        Me.sprPart28.Name = "sprPart28"
        Me.sprPart28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart28.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart28_Sheet1})
        Me.sprPart28.Size = New System.Drawing.Size(521, 93)
        Me.sprPart28.TabIndex = 244
        TipAppearance9.BackColor = System.Drawing.SystemColors.Info
        TipAppearance9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart28.TextTipAppearance = TipAppearance9
        Me.sprPart28.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart28_Sheet1
        '
        Me.sprPart28_Sheet1.Reset()
        Me.sprPart28_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart28_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart28_Sheet1.ColumnCount = 2
        Me.sprPart28_Sheet1.ColumnHeader.RowCount = 3
        Me.sprPart28_Sheet1.RowCount = 20
        Me.sprPart28_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart28_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.sprPart28_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Details *"
        Me.sprPart28_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.Control
        Me.sprPart28_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.sprPart28_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPart28_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart28_Sheet1.ColumnHeader.DefaultStyle.Border = Border12
        Me.sprPart28_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart28_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart28_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart28_Sheet1.ColumnHeader.Rows.Get(0).Height = 22.0!
        Me.sprPart28_Sheet1.ColumnHeader.Rows.Get(1).Height = 6.0!
        Me.sprPart28_Sheet1.ColumnHeader.Rows.Get(2).Height = 0.0!
        TextCellType11.MaxLength = 150
        TextCellType11.Multiline = True
        TextCellType11.WordWrap = True
        Me.sprPart28_Sheet1.Columns.Get(0).CellType = TextCellType11
        Me.sprPart28_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart28_Sheet1.Columns.Get(0).Width = 329.0!
        NumberCellType11.DecimalPlaces = 0
        NumberCellType11.MaximumValue = 99999999999999.0R
        NumberCellType11.MinimumValue = 0
        Me.sprPart28_Sheet1.Columns.Get(1).CellType = NumberCellType11
        Me.sprPart28_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart28_Sheet1.Columns.Get(1).Width = 137.0!
        Me.sprPart28_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart28_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart28_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart28_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(25, 964)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(401, 35)
        Me.Label37.TabIndex = 180
        Me.Label37.Text = "If so, give the details thereof together with the amount of income or value of pro" & _
            "perty so diverted."
        '
        'lblPart27
        '
        Me.lblPart27.AutoSize = True
        Me.lblPart27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart27.Location = New System.Drawing.Point(8, 938)
        Me.lblPart27.Name = "lblPart27"
        Me.lblPart27.Size = New System.Drawing.Size(485, 15)
        Me.lblPart27.TabIndex = 179
        Me.lblPart27.Text = "7.  Whether any income or property of the during the previous year to any such pe" & _
            "rson? *"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(25, 1116)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(124, 15)
        Me.Label24.TabIndex = 178
        Me.Label24.Text = "If so, give the details ."
        '
        'lblPart28
        '
        Me.lblPart28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart28.Location = New System.Drawing.Point(6, 1087)
        Me.lblPart28.Name = "lblPart28"
        Me.lblPart28.Size = New System.Drawing.Size(801, 16)
        Me.lblPart28.TabIndex = 177
        Me.lblPart28.Text = "8.  Whether the income or property of the  was used or applied during the previous" & _
            " year for the benefit of any such person in any other manner? *"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(25, 814)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(379, 15)
        Me.Label21.TabIndex = 176
        Me.Label21.Text = "If so, give the details thereof together with the consideration received"
        '
        'lblPart26
        '
        Me.lblPart26.AutoSize = True
        Me.lblPart26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart26.Location = New System.Drawing.Point(8, 789)
        Me.lblPart26.Name = "lblPart26"
        Me.lblPart26.Size = New System.Drawing.Size(694, 15)
        Me.lblPart26.TabIndex = 175
        Me.lblPart26.Text = "6.  Whether any share, security or other property was sold by or on behalf of the" & _
            " during  the previous year to any such person? *"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(25, 669)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(357, 15)
        Me.Label19.TabIndex = 174
        Me.Label19.Text = "If so, give the details thereof together with the consideration paid"
        '
        'lblPart25
        '
        Me.lblPart25.AutoSize = True
        Me.lblPart25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart25.Location = New System.Drawing.Point(8, 640)
        Me.lblPart25.Name = "lblPart25"
        Me.lblPart25.Size = New System.Drawing.Size(741, 15)
        Me.lblPart25.TabIndex = 173
        Me.lblPart25.Text = "5.  Whether any share, security or other property was purchased by or on behalf o" & _
            "f the during the previous year from any such person? *"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(25, 518)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(418, 33)
        Me.Label17.TabIndex = 172
        Me.Label17.Text = "If so, give the details thereof together with remuneration or compensation receive" & _
            "d, if any"
        '
        'lblPart24
        '
        Me.lblPart24.AutoSize = True
        Me.lblPart24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart24.Location = New System.Drawing.Point(8, 493)
        Me.lblPart24.Name = "lblPart24"
        Me.lblPart24.Size = New System.Drawing.Size(541, 15)
        Me.lblPart24.TabIndex = 171
        Me.lblPart24.Text = "4.  Whether the services of the trust were made available to any person during the" & _
            " previous year? *"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(25, 374)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 15)
        Me.Label15.TabIndex = 170
        Me.Label15.Text = "If so, give the details."
        '
        'lblPart23
        '
        Me.lblPart23.AutoSize = True
        Me.lblPart23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart23.Location = New System.Drawing.Point(8, 347)
        Me.lblPart23.Name = "lblPart23"
        Me.lblPart23.Size = New System.Drawing.Size(678, 15)
        Me.lblPart23.TabIndex = 169
        Me.lblPart23.Text = "3.  Whether any payment was made to any such person during the previous year by wa" & _
            "y of salary, allowance or otherwise? *"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(25, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(401, 31)
        Me.Label13.TabIndex = 168
        Me.Label13.Text = "If so, give the details of property and the amount of rent or compensation cgarged" & _
            ", if any."
        '
        'lblPart22
        '
        Me.lblPart22.AutoSize = True
        Me.lblPart22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart22.Location = New System.Drawing.Point(8, 199)
        Me.lblPart22.Name = "lblPart22"
        Me.lblPart22.Size = New System.Drawing.Size(810, 15)
        Me.lblPart22.TabIndex = 167
        Me.lblPart22.Text = "2.  Whether any part of the income or property of the trust was made, or continue" & _
            "s to be made, available for the use of any such person during PY ? *"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(22, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(770, 18)
        Me.Label12.TabIndex = 166
        Me.Label12.Text = "If so, give the details of the amount, rate of interest charged and the nature of" & _
            " security, if any."
        '
        'lblPart21
        '
        Me.lblPart21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart21.Location = New System.Drawing.Point(8, 33)
        Me.lblPart21.Name = "lblPart21"
        Me.lblPart21.Size = New System.Drawing.Size(871, 34)
        Me.lblPart21.TabIndex = 165
        Me.lblPart21.Text = resources.GetString("lblPart21.Text")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(653, 16)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "Application or use of income or property for the benefit of referred to in sectio" & _
            "n 13(3)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.txtPart3CAName)
        Me.TabPage4.Controls.Add(Me.txtPart3Date)
        Me.TabPage4.Controls.Add(Me.txtPart3CAAddress)
        Me.TabPage4.Controls.Add(Me.txtPart3Palce)
        Me.TabPage4.Controls.Add(Me.txtPart3MembershipNo)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.txtPart32)
        Me.TabPage4.Controls.Add(Me.txtPart31)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.sprPart3)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1000, 635)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Annexure III"
        '
        'txtPart3CAName
        '
        Me.txtPart3CAName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3CAName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3CAName.Location = New System.Drawing.Point(581, 493)
        Me.txtPart3CAName.MaxLength = 125
        Me.txtPart3CAName.Name = "txtPart3CAName"
        Me.txtPart3CAName.Size = New System.Drawing.Size(406, 20)
        Me.txtPart3CAName.TabIndex = 261
        '
        'txtPart3Date
        '
        Me.txtPart3Date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3Date.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3Date.Location = New System.Drawing.Point(110, 520)
        Me.txtPart3Date.Mask = "00/00/0000"
        Me.txtPart3Date.Name = "txtPart3Date"
        Me.txtPart3Date.Size = New System.Drawing.Size(134, 20)
        Me.txtPart3Date.TabIndex = 252
        Me.txtPart3Date.ValidatingType = GetType(Date)
        '
        'txtPart3CAAddress
        '
        Me.txtPart3CAAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3CAAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3CAAddress.Location = New System.Drawing.Point(581, 517)
        Me.txtPart3CAAddress.MaxLength = 300
        Me.txtPart3CAAddress.Multiline = True
        Me.txtPart3CAAddress.Name = "txtPart3CAAddress"
        Me.txtPart3CAAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPart3CAAddress.Size = New System.Drawing.Size(406, 47)
        Me.txtPart3CAAddress.TabIndex = 254
        '
        'txtPart3Palce
        '
        Me.txtPart3Palce.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3Palce.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3Palce.Location = New System.Drawing.Point(110, 498)
        Me.txtPart3Palce.MaxLength = 35
        Me.txtPart3Palce.Name = "txtPart3Palce"
        Me.txtPart3Palce.Size = New System.Drawing.Size(134, 20)
        Me.txtPart3Palce.TabIndex = 251
        '
        'txtPart3MembershipNo
        '
        Me.txtPart3MembershipNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3MembershipNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3MembershipNo.Location = New System.Drawing.Point(581, 568)
        Me.txtPart3MembershipNo.MaxLength = 6
        Me.txtPart3MembershipNo.Name = "txtPart3MembershipNo"
        Me.txtPart3MembershipNo.Size = New System.Drawing.Size(406, 20)
        Me.txtPart3MembershipNo.TabIndex = 255
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(463, 573)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 15)
        Me.Label16.TabIndex = 260
        Me.Label16.Text = "Membership No"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(39, 521)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 15)
        Me.Label18.TabIndex = 257
        Me.Label18.Text = "Date"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(463, 494)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 15)
        Me.Label20.TabIndex = 258
        Me.Label20.Text = "Name"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(463, 518)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 15)
        Me.Label22.TabIndex = 259
        Me.Label22.Text = "Address"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(39, 498)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 15)
        Me.Label26.TabIndex = 256
        Me.Label26.Text = "Place"
        '
        'txtPart32
        '
        Me.txtPart32.BackColor = System.Drawing.Color.White
        Me.txtPart32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart32.Location = New System.Drawing.Point(644, 434)
        Me.txtPart32.Name = "txtPart32"
        Me.txtPart32.ReadOnly = True
        Me.txtPart32.Size = New System.Drawing.Size(123, 20)
        Me.txtPart32.TabIndex = 250
        Me.txtPart32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart31
        '
        Me.txtPart31.BackColor = System.Drawing.Color.White
        Me.txtPart31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart31.Location = New System.Drawing.Point(518, 434)
        Me.txtPart31.Name = "txtPart31"
        Me.txtPart31.ReadOnly = True
        Me.txtPart31.Size = New System.Drawing.Size(123, 20)
        Me.txtPart31.TabIndex = 249
        Me.txtPart31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(467, 436)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 19)
        Me.Label14.TabIndex = 248
        Me.Label14.Text = "Total"
        '
        'sprPart3
        '
        Me.sprPart3.About = "3.0.2004.2005"
        Me.sprPart3.AccessibleDescription = "sprPart3, Sheet1, Row 0, Column 0, "
        Me.sprPart3.BackColor = System.Drawing.SystemColors.Control
        Me.sprPart3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPart3.EditModeReplace = True
        Me.sprPart3.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPart3.Location = New System.Drawing.Point(21, 42)
        Me.sprPart3.Name = "sprPart3"
        Me.sprPart3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPart3.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPart3_Sheet1})
        Me.sprPart3.Size = New System.Drawing.Size(976, 387)
        Me.sprPart3.TabIndex = 247
        TipAppearance10.BackColor = System.Drawing.SystemColors.Info
        TipAppearance10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPart3.TextTipAppearance = TipAppearance10
        Me.sprPart3.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPart3_Sheet1
        '
        Me.sprPart3_Sheet1.Reset()
        Me.sprPart3_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPart3_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPart3_Sheet1.ColumnCount = 5
        Me.sprPart3_Sheet1.RowCount = 20
        Me.sprPart3_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the concern"
        Me.sprPart3_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Whether the concern is acompany, number and class of shares held"
        Me.sprPart3_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Nominal value of Investment"
        Me.sprPart3_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Income from the Investment"
        Me.sprPart3_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Whether the amount in col. 4 exceeded 5 percent of the capital of the concern dur" & _
            "ing the previous year-say, Yes/No"
        Me.sprPart3_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprPart3_Sheet1.ColumnHeader.DefaultStyle.Border = Border3
        Me.sprPart3_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPart3_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPart3_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPart3_Sheet1.ColumnHeader.Rows.Get(0).Height = 75.0!
        TextCellType2.MaxLength = 300
        TextCellType2.Multiline = True
        TextCellType2.WordWrap = True
        Me.sprPart3_Sheet1.Columns.Get(0).CellType = TextCellType2
        Me.sprPart3_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart3_Sheet1.Columns.Get(0).Label = "Name and Address of the concern"
        Me.sprPart3_Sheet1.Columns.Get(0).Width = 350.0!
        TextCellType1.MaxLength = 300
        TextCellType1.Multiline = True
        TextCellType1.WordWrap = True
        Me.sprPart3_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprPart3_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart3_Sheet1.Columns.Get(1).Label = "Whether the concern is acompany, number and class of shares held"
        Me.sprPart3_Sheet1.Columns.Get(1).Width = 121.0!
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.FixedPoint = False
        NumberCellType2.MaximumValue = 99999999999999.0R
        NumberCellType2.MinimumValue = 0
        Me.sprPart3_Sheet1.Columns.Get(2).CellType = NumberCellType2
        Me.sprPart3_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart3_Sheet1.Columns.Get(2).Label = "Nominal value of Investment"
        Me.sprPart3_Sheet1.Columns.Get(2).Width = 124.0!
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.FixedPoint = False
        NumberCellType1.MaximumValue = 99999999999999.0R
        NumberCellType1.MinimumValue = 0
        Me.sprPart3_Sheet1.Columns.Get(3).CellType = NumberCellType1
        Me.sprPart3_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPart3_Sheet1.Columns.Get(3).Label = "Income from the Investment"
        Me.sprPart3_Sheet1.Columns.Get(3).Locked = False
        Me.sprPart3_Sheet1.Columns.Get(3).Width = 124.0!
        ComboBoxCellType1.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType1.Items = New String() {"Yes", "No"}
        Me.sprPart3_Sheet1.Columns.Get(4).CellType = ComboBoxCellType1
        Me.sprPart3_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPart3_Sheet1.Columns.Get(4).Label = "Whether the amount in col. 4 exceeded 5 percent of the capital of the concern dur" & _
            "ing the previous year-say, Yes/No"
        Me.sprPart3_Sheet1.Columns.Get(4).Width = 202.0!
        Me.sprPart3_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPart3_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPart3_Sheet1.Rows.Get(9).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprPart3_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(8, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(653, 16)
        Me.Label11.TabIndex = 165
        Me.Label11.Text = "III. Investment held at any time during the previous year(s) in concerns in which" & _
            " persons referred to in section 13(3) have a substantial interest"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.sprError)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1000, 635)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Validation Error"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(15, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(653, 16)
        Me.Label8.TabIndex = 246
        Me.Label8.Text = "Validation Errors :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sprError
        '
        Me.sprError.About = "3.0.2004.2005"
        Me.sprError.AccessibleDescription = "sprError, Sheet1, Row 0, Column 0, "
        Me.sprError.BackColor = System.Drawing.SystemColors.Control
        Me.sprError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprError.EditModeReplace = True
        Me.sprError.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprError.Location = New System.Drawing.Point(18, 35)
        Me.sprError.Name = "sprError"
        Me.sprError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprError.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprError_Sheet1})
        Me.sprError.Size = New System.Drawing.Size(965, 547)
        Me.sprError.TabIndex = 245
        TipAppearance11.BackColor = System.Drawing.SystemColors.Info
        TipAppearance11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprError.TextTipAppearance = TipAppearance11
        '
        'sprError_Sheet1
        '
        Me.sprError_Sheet1.Reset()
        Me.sprError_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprError_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprError_Sheet1.ColumnCount = 2
        Me.sprError_Sheet1.RowCount = 50
        Me.sprError_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.Control
        Me.sprError_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprError_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Error Description"
        Me.sprError_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "TabIndex"
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Honeydew
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.Border = Border13
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        TextCellType12.MaxLength = 60000
        TextCellType12.WordWrap = True
        Me.sprError_Sheet1.Columns.Get(0).CellType = TextCellType12
        Me.sprError_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprError_Sheet1.Columns.Get(0).Label = "Error Description"
        Me.sprError_Sheet1.Columns.Get(0).Locked = True
        Me.sprError_Sheet1.Columns.Get(0).Width = 910.0!
        Me.sprError_Sheet1.Columns.Get(1).Label = "TabIndex"
        Me.sprError_Sheet1.Columns.Get(1).Visible = False
        Me.sprError_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprError_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(10).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(11).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(12).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(13).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(14).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(15).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(16).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(17).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(18).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(19).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(20).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(21).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(22).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(23).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(24).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(25).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(26).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(27).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(28).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(29).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(30).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(31).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(32).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(33).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(34).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(35).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(36).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(37).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(38).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(39).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(40).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(41).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(42).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(43).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(44).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(45).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(46).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(47).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(48).Height = 21.0!
        Me.sprError_Sheet1.Rows.Get(49).Height = 21.0!
        '  Formulas and custom names must be loaded with A1 reference style
        Me.sprError_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frm10B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 721)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm10B"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.sprPoint4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPoint4_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.sprPart27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart27_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart26_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart25_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart24_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart23_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart22_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart21_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart28_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.sprPart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPart3_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.sprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprError_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
