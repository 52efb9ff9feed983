Partial Class frm29B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm29B))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtdate = New System.Windows.Forms.MaskedTextBox()
        Me.txtPlace = New System.Windows.Forms.TextBox()
        Me.txtCAaddr = New System.Windows.Forms.TextBox()
        Me.txtmembership = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtEngBusinessCode = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtI4 = New System.Windows.Forms.TextBox()
        Me.txtI3 = New System.Windows.Forms.TextBox()
        Me.cboI = New System.Windows.Forms.ComboBox()
        Me.txtI2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPAN = New System.Windows.Forms.TextBox()
        Me.txtAmount115JB = New System.Windows.Forms.TextBox()
        Me.cboEngBusiness2 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAY = New System.Windows.Forms.TextBox()
        Me.cboEngBusiness1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtI = New System.Windows.Forms.TextBox()
        Me.cboYear = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.dgvPoint6 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.dgvPoint7 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPointNo2 = New System.Windows.Forms.TextBox()
        Me.txtPointNo4 = New System.Windows.Forms.TextBox()
        Me.cboPointNo4 = New System.Windows.Forms.ComboBox()
        Me.cboPointNo3 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtPointNo1 = New System.Windows.Forms.TextBox()
        Me.txtPointNo5 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnPreview = New System.Windows.Forms.Button()
        Me.lblName = New System.Windows.Forms.Label()
        Me.btnCheckWithValidator = New System.Windows.Forms.Button()
        Me.btnFillMaster = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnImportXML = New System.Windows.Forms.Button()
        Me.btnGenerateXML = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtFirmRegNo = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnPointNo7 = New System.Windows.Forms.Button()
        Me.btnPointNo6 = New System.Windows.Forms.Button()
        Me.txtPAN1 = New System.Windows.Forms.TextBox()
        Me.txtAY1 = New System.Windows.Forms.TextBox()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPointNo7 = New System.Windows.Forms.TextBox()
        Me.txtPointNo6 = New System.Windows.Forms.TextBox()
        Me.CboCAName = New System.Windows.Forms.ComboBox()
        Me.txtPointNo10 = New System.Windows.Forms.TextBox()
        Me.txtPointNo9 = New System.Windows.Forms.TextBox()
        Me.txtPointNo8 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dgvPoint6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPoint7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtdate
        '
        Me.txtdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate.Location = New System.Drawing.Point(167, 386)
        Me.txtdate.Mask = "00/00/0000"
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(208, 20)
        Me.txtdate.TabIndex = 49
        Me.txtdate.ValidatingType = GetType(Date)
        '
        'txtPlace
        '
        Me.txtPlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlace.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlace.Location = New System.Drawing.Point(167, 362)
        Me.txtPlace.Name = "txtPlace"
        Me.txtPlace.Size = New System.Drawing.Size(208, 20)
        Me.txtPlace.TabIndex = 47
        '
        'txtCAaddr
        '
        Me.txtCAaddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCAaddr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAaddr.Location = New System.Drawing.Point(546, 415)
        Me.txtCAaddr.Multiline = True
        Me.txtCAaddr.Name = "txtCAaddr"
        Me.txtCAaddr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCAaddr.Size = New System.Drawing.Size(330, 43)
        Me.txtCAaddr.TabIndex = 46
        '
        'txtmembership
        '
        Me.txtmembership.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmembership.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmembership.Location = New System.Drawing.Point(546, 390)
        Me.txtmembership.MaxLength = 6
        Me.txtmembership.Name = "txtmembership"
        Me.txtmembership.Size = New System.Drawing.Size(330, 20)
        Me.txtmembership.TabIndex = 44
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(399, 391)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 15)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Membership Number *"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(399, 365)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 15)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Name *"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(38, 363)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 15)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Place *"
        '
        'txtEngBusinessCode
        '
        Me.txtEngBusinessCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEngBusinessCode.Enabled = False
        Me.txtEngBusinessCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngBusinessCode.Location = New System.Drawing.Point(836, 118)
        Me.txtEngBusinessCode.Name = "txtEngBusinessCode"
        Me.txtEngBusinessCode.Size = New System.Drawing.Size(40, 20)
        Me.txtEngBusinessCode.TabIndex = 39
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(38, 389)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 15)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Date *"
        '
        'txtComments
        '
        Me.txtComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComments.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.Location = New System.Drawing.Point(39, 311)
        Me.txtComments.MaxLength = 1000
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(837, 47)
        Me.txtComments.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(36, 292)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(745, 15)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "where any of the matter stated in this report is answered in the negative or with " & _
            "a qualification, the report shall state the reason therefore"
        '
        'txtI4
        '
        Me.txtI4.BackColor = System.Drawing.Color.White
        Me.txtI4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtI4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI4.Location = New System.Drawing.Point(632, 244)
        Me.txtI4.Name = "txtI4"
        Me.txtI4.ReadOnly = True
        Me.txtI4.Size = New System.Drawing.Size(67, 20)
        Me.txtI4.TabIndex = 31
        '
        'txtI3
        '
        Me.txtI3.BackColor = System.Drawing.Color.White
        Me.txtI3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtI3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI3.Location = New System.Drawing.Point(256, 242)
        Me.txtI3.Name = "txtI3"
        Me.txtI3.ReadOnly = True
        Me.txtI3.Size = New System.Drawing.Size(66, 20)
        Me.txtI3.TabIndex = 30
        '
        'cboI
        '
        Me.cboI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboI.FormattingEnabled = True
        Me.cboI.Items.AddRange(New Object() {"Select", "I", "We"})
        Me.cboI.Location = New System.Drawing.Point(40, 29)
        Me.cboI.Name = "cboI"
        Me.cboI.Size = New System.Drawing.Size(54, 23)
        Me.cboI.TabIndex = 6
        '
        'txtI2
        '
        Me.txtI2.BackColor = System.Drawing.Color.White
        Me.txtI2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtI2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI2.Location = New System.Drawing.Point(58, 241)
        Me.txtI2.Name = "txtI2"
        Me.txtI2.ReadOnly = True
        Me.txtI2.Size = New System.Drawing.Size(49, 20)
        Me.txtI2.TabIndex = 29
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(36, 266)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(323, 15)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "the particulars  given in the Annexure A are true and correct"
        '
        'txtAddress
        '
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress.Location = New System.Drawing.Point(99, 80)
        Me.txtAddress.MaxLength = 150
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(777, 34)
        Me.txtAddress.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(328, 246)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(300, 15)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "* knowledge and according to the explanation given to"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(99, 56)
        Me.txtName.MaxLength = 125
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(777, 20)
        Me.txtName.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(110, 243)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(140, 15)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "* opinion and the best of"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(96, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(205, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "*   have the accounts and records of "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 15)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "3.    In "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "1. "
        '
        'txtPAN
        '
        Me.txtPAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPAN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPAN.Location = New System.Drawing.Point(99, 118)
        Me.txtPAN.MaxLength = 10
        Me.txtPAN.Name = "txtPAN"
        Me.txtPAN.Size = New System.Drawing.Size(153, 20)
        Me.txtPAN.TabIndex = 9
        '
        'txtAmount115JB
        '
        Me.txtAmount115JB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmount115JB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount115JB.Location = New System.Drawing.Point(422, 195)
        Me.txtAmount115JB.MaxLength = 14
        Me.txtAmount115JB.Name = "txtAmount115JB"
        Me.txtAmount115JB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAmount115JB.Size = New System.Drawing.Size(203, 20)
        Me.txtAmount115JB.TabIndex = 23
        '
        'cboEngBusiness2
        '
        Me.cboEngBusiness2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEngBusiness2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEngBusiness2.FormattingEnabled = True
        Me.cboEngBusiness2.Location = New System.Drawing.Point(628, 118)
        Me.cboEngBusiness2.Name = "cboEngBusiness2"
        Me.cboEngBusiness2.Size = New System.Drawing.Size(205, 22)
        Me.cboEngBusiness2.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(372, 198)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 15)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "is (Rs)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(254, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 15)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "* engaged in Business of"
        '
        'txtAY
        '
        Me.txtAY.BackColor = System.Drawing.Color.White
        Me.txtAY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAY.Enabled = False
        Me.txtAY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAY.Location = New System.Drawing.Point(304, 195)
        Me.txtAY.Name = "txtAY"
        Me.txtAY.ReadOnly = True
        Me.txtAY.Size = New System.Drawing.Size(66, 20)
        Me.txtAY.TabIndex = 21
        '
        'cboEngBusiness1
        '
        Me.cboEngBusiness1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEngBusiness1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEngBusiness1.FormattingEnabled = True
        Me.cboEngBusiness1.Items.AddRange(New Object() {"Select", "Manufacturing Industry ", "Trading", "Commission Agents", "Builders", "Contractors", "Professionals", "Service Sector", "Financial Service Sector", "Entertainment Industry", "Others"})
        Me.cboEngBusiness1.Location = New System.Drawing.Point(401, 118)
        Me.cboEngBusiness1.Name = "cboEngBusiness1"
        Me.cboEngBusiness1.Size = New System.Drawing.Size(224, 22)
        Me.cboEngBusiness1.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(37, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(266, 15)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "income tax Act in respect of the assesment year"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(37, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(531, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "(Nature of Business) in order to arrive at the Book profit during the year ended" & _
            " on the 31st March,"
        '
        'txtI
        '
        Me.txtI.BackColor = System.Drawing.Color.White
        Me.txtI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtI.Enabled = False
        Me.txtI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI.Location = New System.Drawing.Point(44, 169)
        Me.txtI.Name = "txtI"
        Me.txtI.ReadOnly = True
        Me.txtI.Size = New System.Drawing.Size(53, 20)
        Me.txtI.TabIndex = 18
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Items.AddRange(New Object() {"2014", "2013"})
        Me.cboYear.Location = New System.Drawing.Point(566, 144)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(59, 22)
        Me.cboYear.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(15, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 15)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "2(a)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(97, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(765, 15)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "* Certfy that the book profit has been computed in accordance with the provisions" & _
            " of this section. The tax payable under section 115JB of the"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(23, 1078)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(709, 35)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = resources.GetString("Label42.Text")
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(23, 1054)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(290, 15)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "13.   18.5% of ""book profit"" as computed in 12 above"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(23, 1030)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(432, 15)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "12.   Book profit as computed according to Explanation given in Sub-section(2)"
        '
        'dgvPoint6
        '
        Me.dgvPoint6.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvPoint6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPoint6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvPoint6.Location = New System.Drawing.Point(532, 805)
        Me.dgvPoint6.Name = "dgvPoint6"
        Me.dgvPoint6.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvPoint6.RowHeadersVisible = False
        Me.dgvPoint6.RowTemplate.Height = 20
        Me.dgvPoint6.Size = New System.Drawing.Size(344, 84)
        Me.dgvPoint6.TabIndex = 33
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn1.HeaderText = "Clause"
        Me.DataGridViewTextBoxColumn1.Items.AddRange(New Object() {"a-Income tax", "b-Reserve", "c-Provision", "d-Provisions (Subsidiary Company)", "e-Divident", "f-Expenditure on Exempt Income", "g-Depriciation", "h-Deferred Tax", "i-Provision of Diminuation of value", "j-Regulation Reserve"})
        Me.DataGridViewTextBoxColumn1.MaxDropDownItems = 10
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Amount(Rs)"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(23, 917)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(502, 68)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = "11.The amount as referred to in item 10 as reduced by the amounts referred to in " & _
            "clauses(i) to(vii) of Explanation of sub-section(2) of this section(file working" & _
            " separately,where Required)"
        '
        'dgvPoint7
        '
        Me.dgvPoint7.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvPoint7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPoint7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.dgvPoint7.Location = New System.Drawing.Point(532, 917)
        Me.dgvPoint7.Name = "dgvPoint7"
        Me.dgvPoint7.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvPoint7.RowHeadersVisible = False
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.dgvPoint7.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvPoint7.RowTemplate.Height = 20
        Me.dgvPoint7.Size = New System.Drawing.Size(344, 84)
        Me.dgvPoint7.TabIndex = 25
        '
        'Column1
        '
        Me.Column1.DropDownWidth = 250
        Me.Column1.HeaderText = "Clause"
        Me.Column1.Items.AddRange(New Object() {"i-Withdrawn from Reserve/provision", "ii-Exempt Income", "iia-Depriciation", "iib-Withdrawn from Revaluation Reserve", "iii-Loss b/f or Unabsorbed depriciation", "vii-Profit of sick industrial company", "viii-Deffered Tax"})
        Me.Column1.MaxDropDownItems = 10
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.HeaderText = "Amount(Rs)"
        Me.Column2.MaxInputLength = 14
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 120
        '
        'txtPointNo2
        '
        Me.txtPointNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo2.Location = New System.Drawing.Point(733, 597)
        Me.txtPointNo2.MaxLength = 14
        Me.txtPointNo2.Name = "txtPointNo2"
        Me.txtPointNo2.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo2.TabIndex = 24
        Me.txtPointNo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPointNo4
        '
        Me.txtPointNo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo4.Enabled = False
        Me.txtPointNo4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo4.Location = New System.Drawing.Point(50, 732)
        Me.txtPointNo4.MaxLength = 250
        Me.txtPointNo4.Multiline = True
        Me.txtPointNo4.Name = "txtPointNo4"
        Me.txtPointNo4.Size = New System.Drawing.Size(826, 45)
        Me.txtPointNo4.TabIndex = 23
        '
        'cboPointNo4
        '
        Me.cboPointNo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPointNo4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPointNo4.FormattingEnabled = True
        Me.cboPointNo4.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPointNo4.Location = New System.Drawing.Point(816, 666)
        Me.cboPointNo4.Name = "cboPointNo4"
        Me.cboPointNo4.Size = New System.Drawing.Size(60, 22)
        Me.cboPointNo4.TabIndex = 22
        '
        'cboPointNo3
        '
        Me.cboPointNo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPointNo3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPointNo3.FormattingEnabled = True
        Me.cboPointNo3.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPointNo3.Location = New System.Drawing.Point(816, 621)
        Me.cboPointNo3.Name = "cboPointNo3"
        Me.cboPointNo3.Size = New System.Drawing.Size(60, 22)
        Me.cboPointNo3.TabIndex = 21
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(28, 784)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(405, 15)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "9.    Net profit according to Profit and Loss Account referred to in (7) above"
        '
        'txtPointNo1
        '
        Me.txtPointNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo1.Location = New System.Drawing.Point(733, 573)
        Me.txtPointNo1.MaxLength = 14
        Me.txtPointNo1.Name = "txtPointNo1"
        Me.txtPointNo1.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo1.TabIndex = 19
        Me.txtPointNo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPointNo5
        '
        Me.txtPointNo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo5.Location = New System.Drawing.Point(733, 781)
        Me.txtPointNo5.MaxLength = 14
        Me.txtPointNo5.Name = "txtPointNo5"
        Me.txtPointNo5.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo5.TabIndex = 18
        Me.txtPointNo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(23, 806)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(502, 72)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = resources.GetString("Label36.Text")
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(28, 625)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(704, 45)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "7.   Wheather Profit and Loss Account is Prepared in accordance with the provisio" & _
            "ns of part II and III of schedule VI to the                       Companies Act, 19" & _
            "56(1of 1956)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(28, 603)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(218, 15)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "6.   Income tax payable on total Income"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(28, 575)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(317, 15)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "5.   Total income of the company under the Income tax Act"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 462)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(716, 15)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Details relating to the computation of book profits for the purposes of section 1" & _
            "15JB of the Income-tax Act, 1961 (Annexure-A)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(742, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Report under section 115JB of the Income tax Act, 1961 for computing the book pro" & _
            "fits of the company"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 666)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(725, 63)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btnPreview)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.btnCheckWithValidator)
        Me.Panel1.Controls.Add(Me.btnFillMaster)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnImportXML)
        Me.Panel1.Controls.Add(Me.btnGenerateXML)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 53)
        Me.Panel1.TabIndex = 50
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Location = New System.Drawing.Point(709, 1)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(124, 24)
        Me.btnPrint.TabIndex = 200
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnPreview
        '
        Me.btnPreview.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Navy
        Me.btnPreview.Location = New System.Drawing.Point(584, 1)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(124, 24)
        Me.btnPreview.TabIndex = 199
        Me.btnPreview.Text = "&Preview"
        Me.btnPreview.UseVisualStyleBackColor = False
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Blue
        Me.lblName.Location = New System.Drawing.Point(3, 25)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(325, 19)
        Me.lblName.TabIndex = 198
        Me.lblName.Text = "Northwind Ledger Co"
        '
        'btnCheckWithValidator
        '
        Me.btnCheckWithValidator.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCheckWithValidator.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckWithValidator.ForeColor = System.Drawing.Color.Navy
        Me.btnCheckWithValidator.Location = New System.Drawing.Point(585, 25)
        Me.btnCheckWithValidator.Name = "btnCheckWithValidator"
        Me.btnCheckWithValidator.Size = New System.Drawing.Size(146, 24)
        Me.btnCheckWithValidator.TabIndex = 102
        Me.btnCheckWithValidator.Text = "Check with &Validator"
        Me.btnCheckWithValidator.UseVisualStyleBackColor = False
        '
        'btnFillMaster
        '
        Me.btnFillMaster.BackColor = System.Drawing.Color.Gainsboro
        Me.btnFillMaster.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFillMaster.ForeColor = System.Drawing.Color.Navy
        Me.btnFillMaster.Location = New System.Drawing.Point(336, 25)
        Me.btnFillMaster.Name = "btnFillMaster"
        Me.btnFillMaster.Size = New System.Drawing.Size(124, 24)
        Me.btnFillMaster.TabIndex = 101
        Me.btnFillMaster.Text = "Fill &Master Data"
        Me.btnFillMaster.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(84, 21)
        Me.Label39.TabIndex = 100
        Me.Label39.Text = "Form No. 29B"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Gainsboro
        Me.btnClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Navy
        Me.btnClose.Location = New System.Drawing.Point(734, 25)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(99, 24)
        Me.btnClose.TabIndex = 93
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnImportXML
        '
        Me.btnImportXML.BackColor = System.Drawing.Color.Gainsboro
        Me.btnImportXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportXML.ForeColor = System.Drawing.Color.Navy
        Me.btnImportXML.Location = New System.Drawing.Point(461, 25)
        Me.btnImportXML.Name = "btnImportXML"
        Me.btnImportXML.Size = New System.Drawing.Size(124, 24)
        Me.btnImportXML.TabIndex = 92
        Me.btnImportXML.Text = "&Import From XML"
        Me.btnImportXML.UseVisualStyleBackColor = False
        '
        'btnGenerateXML
        '
        Me.btnGenerateXML.BackColor = System.Drawing.Color.Gainsboro
        Me.btnGenerateXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerateXML.ForeColor = System.Drawing.Color.Navy
        Me.btnGenerateXML.Location = New System.Drawing.Point(460, 1)
        Me.btnGenerateXML.Name = "btnGenerateXML"
        Me.btnGenerateXML.Size = New System.Drawing.Size(124, 24)
        Me.btnGenerateXML.TabIndex = 90
        Me.btnGenerateXML.Text = "&Generate XML"
        Me.btnGenerateXML.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Navy
        Me.btnSave.Location = New System.Drawing.Point(335, 1)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(124, 24)
        Me.btnSave.TabIndex = 91
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(37, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 15)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Address"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(37, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 15)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "PAN"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.txtFirmRegNo)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.btnPointNo7)
        Me.Panel2.Controls.Add(Me.btnPointNo6)
        Me.Panel2.Controls.Add(Me.txtPAN1)
        Me.Panel2.Controls.Add(Me.txtAY1)
        Me.Panel2.Controls.Add(Me.txtName1)
        Me.Panel2.Controls.Add(Me.txtAddress1)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.txtPointNo7)
        Me.Panel2.Controls.Add(Me.txtPointNo6)
        Me.Panel2.Controls.Add(Me.CboCAName)
        Me.Panel2.Controls.Add(Me.txtPointNo10)
        Me.Panel2.Controls.Add(Me.txtPointNo9)
        Me.Panel2.Controls.Add(Me.txtPointNo8)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.dgvPoint7)
        Me.Panel2.Controls.Add(Me.txtPointNo2)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.txtName)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.cboPointNo4)
        Me.Panel2.Controls.Add(Me.txtdate)
        Me.Panel2.Controls.Add(Me.cboPointNo3)
        Me.Panel2.Controls.Add(Me.dgvPoint6)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtPointNo1)
        Me.Panel2.Controls.Add(Me.txtCAaddr)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.txtPointNo5)
        Me.Panel2.Controls.Add(Me.txtPointNo4)
        Me.Panel2.Controls.Add(Me.cboI)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.txtAddress)
        Me.Panel2.Controls.Add(Me.txtPlace)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.cboEngBusiness2)
        Me.Panel2.Controls.Add(Me.txtmembership)
        Me.Panel2.Controls.Add(Me.txtPAN)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.cboEngBusiness1)
        Me.Panel2.Controls.Add(Me.txtEngBusinessCode)
        Me.Panel2.Controls.Add(Me.cboYear)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.txtI)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.txtAY)
        Me.Panel2.Controls.Add(Me.txtAmount115JB)
        Me.Panel2.Controls.Add(Me.txtI4)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.txtComments)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.txtI2)
        Me.Panel2.Controls.Add(Me.txtI3)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 53)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1008, 676)
        Me.Panel2.TabIndex = 53
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(41, 416)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(121, 15)
        Me.Label47.TabIndex = 167
        Me.Label47.Text = "Firm Registration No"
        '
        'txtFirmRegNo
        '
        Me.txtFirmRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirmRegNo.Location = New System.Drawing.Point(167, 413)
        Me.txtFirmRegNo.MaxLength = 50
        Me.txtFirmRegNo.Name = "txtFirmRegNo"
        Me.txtFirmRegNo.Size = New System.Drawing.Size(212, 21)
        Me.txtFirmRegNo.TabIndex = 166
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(694, 1008)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 15)
        Me.Label35.TabIndex = 99
        Me.Label35.Text = "Total"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(694, 895)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 15)
        Me.Label33.TabIndex = 98
        Me.Label33.Text = "Total"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(36, 221)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(206, 15)
        Me.Label30.TabIndex = 97
        Me.Label30.Text = "the details in Annexure A to this Form"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(37, 56)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 15)
        Me.Label29.TabIndex = 96
        Me.Label29.Text = "Name"
        '
        'btnPointNo7
        '
        Me.btnPointNo7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPointNo7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPointNo7.Location = New System.Drawing.Point(879, 917)
        Me.btnPointNo7.Name = "btnPointNo7"
        Me.btnPointNo7.Size = New System.Drawing.Size(80, 27)
        Me.btnPointNo7.TabIndex = 95
        Me.btnPointNo7.Text = "Delete Row"
        Me.btnPointNo7.UseVisualStyleBackColor = True
        '
        'btnPointNo6
        '
        Me.btnPointNo6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPointNo6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPointNo6.Location = New System.Drawing.Point(879, 804)
        Me.btnPointNo6.Name = "btnPointNo6"
        Me.btnPointNo6.Size = New System.Drawing.Size(80, 27)
        Me.btnPointNo6.TabIndex = 94
        Me.btnPointNo6.Text = "Delete Row"
        Me.btnPointNo6.UseVisualStyleBackColor = True
        '
        'txtPAN1
        '
        Me.txtPAN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPAN1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAN1.Location = New System.Drawing.Point(733, 519)
        Me.txtPAN1.MaxLength = 10
        Me.txtPAN1.Multiline = True
        Me.txtPAN1.Name = "txtPAN1"
        Me.txtPAN1.Size = New System.Drawing.Size(143, 23)
        Me.txtPAN1.TabIndex = 93
        '
        'txtAY1
        '
        Me.txtAY1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAY1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAY1.Location = New System.Drawing.Point(733, 546)
        Me.txtAY1.MaxLength = 7
        Me.txtAY1.Multiline = True
        Me.txtAY1.Name = "txtAY1"
        Me.txtAY1.Size = New System.Drawing.Size(143, 23)
        Me.txtAY1.TabIndex = 92
        '
        'txtName1
        '
        Me.txtName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName1.Location = New System.Drawing.Point(191, 492)
        Me.txtName1.MaxLength = 125
        Me.txtName1.Multiline = True
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(685, 23)
        Me.txtName1.TabIndex = 91
        '
        'txtAddress1
        '
        Me.txtAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.Location = New System.Drawing.Point(191, 519)
        Me.txtAddress1.MaxLength = 150
        Me.txtAddress1.Multiline = True
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress1.Size = New System.Drawing.Size(419, 50)
        Me.txtAddress1.TabIndex = 90
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(28, 493)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(131, 15)
        Me.Label28.TabIndex = 89
        Me.Label28.Text = "1.   Name of Assessee"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(28, 522)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(146, 15)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "2.   Particulars of Address"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(614, 523)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 15)
        Me.Label25.TabIndex = 87
        Me.Label25.Text = "3. PAN"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(613, 551)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(119, 15)
        Me.Label23.TabIndex = 86
        Me.Label23.Text = "4.  Assessment Year"
        '
        'txtPointNo7
        '
        Me.txtPointNo7.BackColor = System.Drawing.Color.White
        Me.txtPointNo7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo7.Location = New System.Drawing.Point(733, 1006)
        Me.txtPointNo7.MaxLength = 14
        Me.txtPointNo7.Name = "txtPointNo7"
        Me.txtPointNo7.ReadOnly = True
        Me.txtPointNo7.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo7.TabIndex = 85
        Me.txtPointNo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPointNo6
        '
        Me.txtPointNo6.BackColor = System.Drawing.Color.White
        Me.txtPointNo6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo6.Location = New System.Drawing.Point(733, 893)
        Me.txtPointNo6.MaxLength = 14
        Me.txtPointNo6.Name = "txtPointNo6"
        Me.txtPointNo6.ReadOnly = True
        Me.txtPointNo6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPointNo6.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo6.TabIndex = 84
        Me.txtPointNo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CboCAName
        '
        Me.CboCAName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCAName.FormattingEnabled = True
        Me.CboCAName.Location = New System.Drawing.Point(546, 363)
        Me.CboCAName.Name = "CboCAName"
        Me.CboCAName.Size = New System.Drawing.Size(330, 22)
        Me.CboCAName.TabIndex = 83
        '
        'txtPointNo10
        '
        Me.txtPointNo10.BackColor = System.Drawing.Color.White
        Me.txtPointNo10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo10.Location = New System.Drawing.Point(733, 1084)
        Me.txtPointNo10.MaxLength = 14
        Me.txtPointNo10.Name = "txtPointNo10"
        Me.txtPointNo10.ReadOnly = True
        Me.txtPointNo10.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo10.TabIndex = 57
        Me.txtPointNo10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPointNo9
        '
        Me.txtPointNo9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo9.Location = New System.Drawing.Point(733, 1054)
        Me.txtPointNo9.MaxLength = 14
        Me.txtPointNo9.Name = "txtPointNo9"
        Me.txtPointNo9.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo9.TabIndex = 56
        Me.txtPointNo9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPointNo8
        '
        Me.txtPointNo8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointNo8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointNo8.Location = New System.Drawing.Point(733, 1030)
        Me.txtPointNo8.MaxLength = 14
        Me.txtPointNo8.Name = "txtPointNo8"
        Me.txtPointNo8.Size = New System.Drawing.Size(143, 20)
        Me.txtPointNo8.TabIndex = 55
        Me.txtPointNo8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(399, 416)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 15)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(627, 198)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 15)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Which has been determined on the basis of"
        '
        'frm29B
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm29B"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvPoint6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPoint7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
