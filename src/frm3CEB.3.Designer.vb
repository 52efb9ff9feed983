Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.



    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3CEB))
        Dim LineBorder5 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType3 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType4 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance5 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder6 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType27 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType5 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType6 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance6 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder7 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType7 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance7 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder8 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType8 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType9 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        '
        'sprPartB11B_Sheet1
        '
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transac" & _
            "tion has been entered into"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 3
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of transaction and quantity purchased/sold"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 5).ColumnSpan = 3
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Total amount paid/received or payable/receivable in the transaction"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 8).RowSpan = 2
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Type *"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Description *"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "Quantity *"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "Type"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "As per books of account *"
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(1, 7).Value = "as computed by the assessee having regard to the arm's length price. *"
        Me.sprPartB11B_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11B_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder5
        Me.sprPartB11B_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB11B_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB11B_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB11B_Sheet1.ColumnHeader.Rows.Get(0).Height = 50.0!
        Me.sprPartB11B_Sheet1.ColumnHeader.Rows.Get(1).Height = 81.0!
        TextCellType21.MaxLength = 125
        TextCellType21.Multiline = True
        TextCellType21.WordWrap = True
        Me.sprPartB11B_Sheet1.Columns.Get(0).CellType = TextCellType21
        Me.sprPartB11B_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB11B_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB11B_Sheet1.Columns.Get(0).Width = 116.0!
        TextCellType22.MaxLength = 150
        TextCellType22.Multiline = True
        TextCellType22.WordWrap = True
        Me.sprPartB11B_Sheet1.Columns.Get(1).CellType = TextCellType22
        Me.sprPartB11B_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB11B_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB11B_Sheet1.Columns.Get(1).Width = 108.0!
        ComboBoxCellType3.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType3.Items = New String() {"Purchased", "Sold"}
        Me.sprPartB11B_Sheet1.Columns.Get(2).CellType = ComboBoxCellType3
        Me.sprPartB11B_Sheet1.Columns.Get(2).Label = "Type *"
        Me.sprPartB11B_Sheet1.Columns.Get(2).Width = 82.0!
        TextCellType23.MaxLength = 75
        TextCellType23.Multiline = True
        TextCellType23.WordWrap = True
        Me.sprPartB11B_Sheet1.Columns.Get(3).CellType = TextCellType23
        Me.sprPartB11B_Sheet1.Columns.Get(3).Label = "Description *"
        Me.sprPartB11B_Sheet1.Columns.Get(3).Width = 97.0!
        TextCellType24.MaxLength = 50
        TextCellType24.Multiline = True
        TextCellType24.WordWrap = True
        Me.sprPartB11B_Sheet1.Columns.Get(4).CellType = TextCellType24
        Me.sprPartB11B_Sheet1.Columns.Get(4).Label = "Quantity *"
        Me.sprPartB11B_Sheet1.Columns.Get(4).Width = 75.0!
        TextCellType25.WordWrap = True
        Me.sprPartB11B_Sheet1.Columns.Get(5).CellType = TextCellType25
        Me.sprPartB11B_Sheet1.Columns.Get(5).Label = "Type"
        Me.sprPartB11B_Sheet1.Columns.Get(5).Width = 119.0!
        NumberCellType5.DecimalPlaces = 0
        NumberCellType5.MaximumValue = 99999999999999.0R
        NumberCellType5.MinimumValue = 0.0R
        Me.sprPartB11B_Sheet1.Columns.Get(6).CellType = NumberCellType5
        Me.sprPartB11B_Sheet1.Columns.Get(6).Label = "As per books of account *"
        Me.sprPartB11B_Sheet1.Columns.Get(6).Width = 101.0!
        NumberCellType6.DecimalPlaces = 0
        NumberCellType6.MaximumValue = 99999999999999.0R
        NumberCellType6.MinimumValue = 0.0R
        Me.sprPartB11B_Sheet1.Columns.Get(7).CellType = NumberCellType6
        Me.sprPartB11B_Sheet1.Columns.Get(7).Label = "as computed by the assessee having regard to the arm's length price. *"
        Me.sprPartB11B_Sheet1.Columns.Get(7).Width = 104.0!
        ComboBoxCellType4.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType4.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType4.ListWidth = 320
        Me.sprPartB11B_Sheet1.Columns.Get(8).CellType = ComboBoxCellType4
        Me.sprPartB11B_Sheet1.Columns.Get(8).Width = 122.0!
        Me.sprPartB11B_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB11B_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB11B_Sheet1.RowHeader.Columns.Get(0).Width = 24.0!
        Me.sprPartB11B_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11B_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB11B_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB11B_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB11B_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11B_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB11B_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(25, 510)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(788, 17)
        Me.Label36.TabIndex = 279
        Me.Label36.Text = "B.            Has the assessee entered into any international transaction(s) in re" & _
            "spect of purchase/sale of trede/finished goods?"
        '
        'txtPart2Total112
        '
        Me.txtPart2Total112.BackColor = System.Drawing.Color.White
        Me.txtPart2Total112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total112.Location = New System.Drawing.Point(735, 483)
        Me.txtPart2Total112.MaxLength = 14
        Me.txtPart2Total112.Name = "txtPart2Total112"
        Me.txtPart2Total112.ReadOnly = True
        Me.txtPart2Total112.Size = New System.Drawing.Size(108, 20)
        Me.txtPart2Total112.TabIndex = 278
        Me.txtPart2Total112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboPartB11A
        '
        Me.cboPartB11A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB11A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB11A.FormattingEnabled = True
        Me.cboPartB11A.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB11A.Location = New System.Drawing.Point(897, 209)
        Me.cboPartB11A.Name = "cboPartB11A"
        Me.cboPartB11A.Size = New System.Drawing.Size(72, 23)
        Me.cboPartB11A.TabIndex = 277
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(69, 244)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(668, 15)
        Me.Label5.TabIndex = 276
        Me.Label5.Text = "if 'yes', provide the following details in respect of each associated enterprise a" & _
            "nd each transaction or class of transaction :"
        '
        'txtPart2Total111
        '
        Me.txtPart2Total111.BackColor = System.Drawing.Color.White
        Me.txtPart2Total111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total111.Location = New System.Drawing.Point(625, 483)
        Me.txtPart2Total111.MaxLength = 14
        Me.txtPart2Total111.Name = "txtPart2Total111"
        Me.txtPart2Total111.ReadOnly = True
        Me.txtPart2Total111.Size = New System.Drawing.Size(108, 20)
        Me.txtPart2Total111.TabIndex = 263
        Me.txtPart2Total111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(569, 485)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(33, 15)
        Me.Label40.TabIndex = 262
        Me.Label40.Text = "Total"
        '
        'cboPartB13
        '
        Me.cboPartB13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB13.FormattingEnabled = True
        Me.cboPartB13.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB13.Location = New System.Drawing.Point(897, 1460)
        Me.cboPartB13.Name = "cboPartB13"
        Me.cboPartB13.Size = New System.Drawing.Size(72, 23)
        Me.cboPartB13.TabIndex = 255
        '
        'cboPartB12
        '
        Me.cboPartB12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB12.FormattingEnabled = True
        Me.cboPartB12.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB12.Location = New System.Drawing.Point(897, 1130)
        Me.cboPartB12.Name = "cboPartB12"
        Me.cboPartB12.Size = New System.Drawing.Size(72, 23)
        Me.cboPartB12.TabIndex = 253
        '
        'cboPartB11B
        '
        Me.cboPartB11B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB11B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB11B.FormattingEnabled = True
        Me.cboPartB11B.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB11B.Location = New System.Drawing.Point(897, 507)
        Me.cboPartB11B.Name = "cboPartB11B"
        Me.cboPartB11B.Size = New System.Drawing.Size(72, 23)
        Me.cboPartB11B.TabIndex = 251
        '
        'sprPartB11A
        '
        Me.sprPartB11A.About = "3.0.2004.2005"
        Me.sprPartB11A.AccessibleDescription = "sprPartB11A, Sheet1, Row 0, Column 0, "
        Me.sprPartB11A.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB11A.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB11A.EditModeReplace = True
        Me.sprPartB11A.Enabled = False
        Me.sprPartB11A.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB11A.Location = New System.Drawing.Point(11, 262)
        Me.sprPartB11A.Name = "sprPartB11A"
        Me.sprPartB11A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB11A.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB11A_Sheet1})
        Me.sprPartB11A.Size = New System.Drawing.Size(970, 217)
        Me.sprPartB11A.TabIndex = 248
        TipAppearance5.BackColor = System.Drawing.SystemColors.Info
        TipAppearance5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB11A.TextTipAppearance = TipAppearance5
        '
        'sprPartB11A_Sheet1
        '
        Me.sprPartB11A_Sheet1.Reset()
        Me.sprPartB11A_Sheet1.SheetName = "Sheet1"
        Me.sprPartB11A_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB11A_Sheet1.ColumnCount = 9
        Me.sprPartB11A_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB11A_Sheet1.RowCount = 20
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transac" & _
            "tion has been entered into"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 3
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of transaction and quantity purchased/sold"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 5).ColumnSpan = 3
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Total amount paid/received or payable/receivable in the transaction"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 8).RowSpan = 2
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "Method used for determining the arm's length price. (Section 92C(1)) *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Type *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Description *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "Quantity *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "Type"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "As per books of account *"
        Me.sprPartB11A_Sheet1.ColumnHeader.Cells.Get(1, 7).Value = "as computed by the assessee having regard to the arm's length price. *"
        Me.sprPartB11A_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11A_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder6
        Me.sprPartB11A_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB11A_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB11A_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB11A_Sheet1.ColumnHeader.Rows.Get(0).Height = 50.0!
        Me.sprPartB11A_Sheet1.ColumnHeader.Rows.Get(1).Height = 81.0!
        TextCellType26.MaxLength = 125
        TextCellType26.Multiline = True
        TextCellType26.WordWrap = True
        Me.sprPartB11A_Sheet1.Columns.Get(0).CellType = TextCellType26
        Me.sprPartB11A_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB11A_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB11A_Sheet1.Columns.Get(0).Width = 116.0!
        TextCellType27.MaxLength = 150
        TextCellType27.Multiline = True
        TextCellType27.WordWrap = True
        Me.sprPartB11A_Sheet1.Columns.Get(1).CellType = TextCellType27
        Me.sprPartB11A_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB11A_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB11A_Sheet1.Columns.Get(1).Width = 108.0!
        ComboBoxCellType5.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType5.Items = New String() {"Purchased", "Sold"}
        Me.sprPartB11A_Sheet1.Columns.Get(2).CellType = ComboBoxCellType5
        Me.sprPartB11A_Sheet1.Columns.Get(2).Label = "Type *"
        Me.sprPartB11A_Sheet1.Columns.Get(2).Width = 82.0!
        TextCellType28.MaxLength = 75
        TextCellType28.Multiline = True
        TextCellType28.WordWrap = True
        Me.sprPartB11A_Sheet1.Columns.Get(3).CellType = TextCellType28
        Me.sprPartB11A_Sheet1.Columns.Get(3).Label = "Description *"
        Me.sprPartB11A_Sheet1.Columns.Get(3).Width = 97.0!
        TextCellType29.MaxLength = 50
        TextCellType29.Multiline = True
        TextCellType29.WordWrap = True
        Me.sprPartB11A_Sheet1.Columns.Get(4).CellType = TextCellType29
        Me.sprPartB11A_Sheet1.Columns.Get(4).Label = "Quantity *"
        Me.sprPartB11A_Sheet1.Columns.Get(4).Width = 75.0!
        TextCellType30.WordWrap = True
        Me.sprPartB11A_Sheet1.Columns.Get(5).CellType = TextCellType30
        Me.sprPartB11A_Sheet1.Columns.Get(5).Label = "Type"
        Me.sprPartB11A_Sheet1.Columns.Get(5).Width = 119.0!
        NumberCellType7.DecimalPlaces = 0
        NumberCellType7.MaximumValue = 99999999999999.0R
        NumberCellType7.MinimumValue = 0.0R
        Me.sprPartB11A_Sheet1.Columns.Get(6).CellType = NumberCellType7
        Me.sprPartB11A_Sheet1.Columns.Get(6).Label = "As per books of account *"
        Me.sprPartB11A_Sheet1.Columns.Get(6).Width = 101.0!
        NumberCellType8.DecimalPlaces = 0
        NumberCellType8.MaximumValue = 99999999999999.0R
        NumberCellType8.MinimumValue = 0.0R
        Me.sprPartB11A_Sheet1.Columns.Get(7).CellType = NumberCellType8
        Me.sprPartB11A_Sheet1.Columns.Get(7).Label = "as computed by the assessee having regard to the arm's length price. *"
        Me.sprPartB11A_Sheet1.Columns.Get(7).Width = 104.0!
        ComboBoxCellType6.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType6.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType6.ListWidth = 320
        Me.sprPartB11A_Sheet1.Columns.Get(8).CellType = ComboBoxCellType6
        Me.sprPartB11A_Sheet1.Columns.Get(8).Width = 122.0!
        Me.sprPartB11A_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB11A_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB11A_Sheet1.RowHeader.Columns.Get(0).Width = 24.0!
        Me.sprPartB11A_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11A_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB11A_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB11A_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB11A_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11A_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB11A_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprPartB10
        '
        Me.sprPartB10.About = "3.0.2004.2005"
        Me.sprPartB10.AccessibleDescription = "sprPartB10, Sheet1, Row 0, Column 0, "
        Me.sprPartB10.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB10.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB10.EditModeReplace = True
        Me.sprPartB10.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB10.Location = New System.Drawing.Point(11, 54)
        Me.sprPartB10.Name = "sprPartB10"
        Me.sprPartB10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB10.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB10_Sheet1})
        Me.sprPartB10.Size = New System.Drawing.Size(969, 130)
        Me.sprPartB10.TabIndex = 246
        TipAppearance6.BackColor = System.Drawing.SystemColors.Info
        TipAppearance6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB10.TextTipAppearance = TipAppearance6
        Me.sprPartB10.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPartB10_Sheet1
        '
        Me.sprPartB10_Sheet1.Reset()
        Me.sprPartB10_Sheet1.SheetName = "Sheet1"
        Me.sprPartB10_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB10_Sheet1.ColumnCount = 3
        Me.sprPartB10_Sheet1.RowCount = 20
        Me.sprPartB10_Sheet1.Cells.Get(0, 0).NoteStyle = FarPoint.Win.Spread.NoteStyle.PopupNote
        Me.sprPartB10_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of the associated enterprise *"
        Me.sprPartB10_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Nature of the relationship with the associated enterprise as referred enterprise " & _
            "as referred to in Section 92A(2) *"
        Me.sprPartB10_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Brief description of the business carried on by the associated enterrise *"
        Me.sprPartB10_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB10_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder7
        Me.sprPartB10_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB10_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB10_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB10_Sheet1.ColumnHeader.Rows.Get(0).Height = 44.0!
        TextCellType31.MaxLength = 150
        TextCellType31.Multiline = True
        TextCellType31.WordWrap = True
        Me.sprPartB10_Sheet1.Columns.Get(0).CellType = TextCellType31
        Me.sprPartB10_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB10_Sheet1.Columns.Get(0).Label = "Name of the associated enterprise *"
        Me.sprPartB10_Sheet1.Columns.Get(0).Width = 355.0!
        ComboBoxCellType7.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType7.Items = New String() {"(a) one enterprise holds, directly or indirectly, shares carrying at least 26% o" & _
                "f the voting power in the other enterprise; or", "(b) any person or enterprise holds, directly or indirectly, shares carrying a" & _
                "t least 26% of the voting power in each of such enterprises;or", "(c) a loan advanced by one enterprise to the other enterprise constitutes no" & _
                "t less than 51% of the book value of the total assets of the other enterprise;or", "(d) one enterprise guarantees not less than 10% of the total borrowings of th" & _
                "e other enterprise;or", resources.GetString("ComboBoxCellType13.Items"), resources.GetString("ComboBoxCellType13.Items1"), resources.GetString("ComboBoxCellType13.Items2"), resources.GetString("ComboBoxCellType13.Items3"), resources.GetString("ComboBoxCellType13.Items4"), "(j) where one enterprise is controlled by an individual, the other enterprise is" & _
                " also controlled by such individual or his relative or jointly by such individu" & _
                "al and relative of such individual;or", resources.GetString("ComboBoxCellType13.Items5"), resources.GetString("ComboBoxCellType13.Items6"), "(m) there exists between the two enterprises, any relationship of mutual intere" & _
                "sts, as may be prescribed."}
        ComboBoxCellType7.ListWidth = 1500
        ComboBoxCellType7.MaxDrop = 20
        ComboBoxCellType7.MaxLength = 255255
        Me.sprPartB10_Sheet1.Columns.Get(1).CellType = ComboBoxCellType7
        Me.sprPartB10_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPartB10_Sheet1.Columns.Get(1).Label = "Nature of the relationship with the associated enterprise as referred enterprise " & _
            "as referred to in Section 92A(2) *"
        Me.sprPartB10_Sheet1.Columns.Get(1).VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprPartB10_Sheet1.Columns.Get(1).Width = 332.0!
        Me.sprPartB10_Sheet1.Columns.Get(2).Label = "Brief description of the business carried on by the associated enterrise *"
        Me.sprPartB10_Sheet1.Columns.Get(2).Width = 225.0!
        Me.sprPartB10_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.White
        Me.sprPartB10_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprPartB10_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB10_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB10_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB10_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB10_Sheet1.Rows.Get(0).Height = 19.0!
        Me.sprPartB10_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB10_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB10_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB10_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB10_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'lblPart25
        '
        Me.lblPart25.AutoSize = True
        Me.lblPart25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart25.Location = New System.Drawing.Point(9, 1442)
        Me.lblPart25.Name = "lblPart25"
        Me.lblPart25.Size = New System.Drawing.Size(840, 60)
        Me.lblPart25.TabIndex = 173
        Me.lblPart25.Text = resources.GetString("lblPart25.Text")
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(25, 1128)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(878, 33)
        Me.Label51.TabIndex = 172
        Me.Label51.Text = resources.GetString("Label51.Text")
        '
        'lblPart24
        '
        Me.lblPart24.AutoSize = True
        Me.lblPart24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart24.Location = New System.Drawing.Point(8, 1109)
        Me.lblPart24.Name = "lblPart24"
        Me.lblPart24.Size = New System.Drawing.Size(354, 15)
        Me.lblPart24.TabIndex = 171
        Me.lblPart24.Text = "12.  Particulars in respect of transactions in intangible Property :"
        '
        'lblPart23
        '
        Me.lblPart23.AutoSize = True
        Me.lblPart23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart23.Location = New System.Drawing.Point(72, 532)
        Me.lblPart23.Name = "lblPart23"
        Me.lblPart23.Size = New System.Drawing.Size(666, 15)
        Me.lblPart23.TabIndex = 169
        Me.lblPart23.Text = "if 'Yes' provide the following details in respect of each associated enterprise a" & _
            "nd each transaction or class of transaction :"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(25, 209)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(903, 31)
        Me.Label53.TabIndex = 168
        Me.Label53.Text = resources.GetString("Label53.Text")
        '
        'lblPart22
        '
        Me.lblPart22.AutoSize = True
        Me.lblPart22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart22.Location = New System.Drawing.Point(8, 191)
        Me.lblPart22.Name = "lblPart22"
        Me.lblPart22.Size = New System.Drawing.Size(339, 15)
        Me.lblPart22.TabIndex = 167
        Me.lblPart22.Text = "11.  Particulars in respect of transactions in tangible Property."
        '
        'lblPart21
        '
        Me.lblPart21.AutoSize = True
        Me.lblPart21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart21.Location = New System.Drawing.Point(8, 33)
        Me.lblPart21.Name = "lblPart21"
        Me.lblPart21.Size = New System.Drawing.Size(703, 15)
        Me.lblPart21.TabIndex = 165
        Me.lblPart21.Text = "10.   List of associated enterprises with whom the assessee has entered into inte" & _
            "rnational transaction, with th following details :"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Navy
        Me.Label55.Location = New System.Drawing.Point(8, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(653, 16)
        Me.Label55.TabIndex = 164
        Me.Label55.Text = "PART B (International Transactions) (10-13)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.txtPart2Total202)
        Me.TabPage6.Controls.Add(Me.txtPart2Total201)
        Me.TabPage6.Controls.Add(Me.Label65)
        Me.TabPage6.Controls.Add(Me.sprPartB20)
        Me.TabPage6.Controls.Add(Me.txtPart2Total192)
        Me.TabPage6.Controls.Add(Me.txtPart2Total191)
        Me.TabPage6.Controls.Add(Me.Label63)
        Me.TabPage6.Controls.Add(Me.cboPartB20)
        Me.TabPage6.Controls.Add(Me.sprPartB19)
        Me.TabPage6.Controls.Add(Me.cboPartB19)
        Me.TabPage6.Controls.Add(Me.sprPartB18)
        Me.TabPage6.Controls.Add(Me.cboPartB18)
        Me.TabPage6.Controls.Add(Me.txtPart2Total172)
        Me.TabPage6.Controls.Add(Me.txtPart2Total171)
        Me.TabPage6.Controls.Add(Me.Label59)
        Me.TabPage6.Controls.Add(Me.sprPartB17)
        Me.TabPage6.Controls.Add(Me.txtPart2Total16)
        Me.TabPage6.Controls.Add(Me.Label54)
        Me.TabPage6.Controls.Add(Me.sprPartB16)
        Me.TabPage6.Controls.Add(Me.cboPartB16)
        Me.TabPage6.Controls.Add(Me.txtPart2Total15)
        Me.TabPage6.Controls.Add(Me.Label50)
        Me.TabPage6.Controls.Add(Me.sprPartB15)
        Me.TabPage6.Controls.Add(Me.txtPart2Total142)
        Me.TabPage6.Controls.Add(Me.txtPart2Total141)
        Me.TabPage6.Controls.Add(Me.Label49)
        Me.TabPage6.Controls.Add(Me.Label48)
        Me.TabPage6.Controls.Add(Me.Label45)
        Me.TabPage6.Controls.Add(Me.Label44)
        Me.TabPage6.Controls.Add(Me.Label43)
        Me.TabPage6.Controls.Add(Me.cboPartB15)
        Me.TabPage6.Controls.Add(Me.cboPartB17)
        Me.TabPage6.Controls.Add(Me.lblPart27)
        Me.TabPage6.Controls.Add(Me.lblPart28)
        Me.TabPage6.Controls.Add(Me.sprPartB14)
        Me.TabPage6.Controls.Add(Me.cboPartB14)
        Me.TabPage6.Controls.Add(Me.lblPart26)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1000, 647)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Annexure Part B (14 - 20)"
        '
        'txtPart2Total202
        '
        Me.txtPart2Total202.BackColor = System.Drawing.Color.White
        Me.txtPart2Total202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total202.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total202.Location = New System.Drawing.Point(712, 2029)
        Me.txtPart2Total202.MaxLength = 14
        Me.txtPart2Total202.Name = "txtPart2Total202"
        Me.txtPart2Total202.ReadOnly = True
        Me.txtPart2Total202.Size = New System.Drawing.Size(114, 20)
        Me.txtPart2Total202.TabIndex = 334
        Me.txtPart2Total202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total201
        '
        Me.txtPart2Total201.BackColor = System.Drawing.Color.White
        Me.txtPart2Total201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total201.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total201.Location = New System.Drawing.Point(589, 2029)
        Me.txtPart2Total201.MaxLength = 14
        Me.txtPart2Total201.Name = "txtPart2Total201"
        Me.txtPart2Total201.ReadOnly = True
        Me.txtPart2Total201.Size = New System.Drawing.Size(119, 20)
        Me.txtPart2Total201.TabIndex = 333
        Me.txtPart2Total201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(550, 2032)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(33, 15)
        Me.Label65.TabIndex = 332
        Me.Label65.Text = "Total"
        '
        'sprPartB20
        '
        Me.sprPartB20.About = "3.0.2004.2005"
        Me.sprPartB20.AccessibleDescription = "sprPartB20, Sheet1, Row 0, Column 0, "
        Me.sprPartB20.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB20.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB20.EditModeReplace = True
        Me.sprPartB20.Enabled = False
        Me.sprPartB20.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB20.Location = New System.Drawing.Point(11, 1830)
        Me.sprPartB20.Name = "sprPartB20"
        Me.sprPartB20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB20.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB20_Sheet1})
        Me.sprPartB20.Size = New System.Drawing.Size(967, 194)
        Me.sprPartB20.TabIndex = 331
        TipAppearance7.BackColor = System.Drawing.SystemColors.Info
        TipAppearance7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB20.TextTipAppearance = TipAppearance7
        '
        'sprPartB20_Sheet1
        '
        Me.sprPartB20_Sheet1.Reset()
        Me.sprPartB20_Sheet1.SheetName = "Sheet1"
        Me.sprPartB20_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB20_Sheet1.ColumnCount = 7
        Me.sprPartB20_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB20_Sheet1.RowCount = 20
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transac" & _
            "tion has been entered into"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of the transaction"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 3
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount paid/received or payable/receivable in the transaction --"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Consideration charged/ paid in respect of the transaction"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 2
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Type"
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "As per books of account."
        Me.sprPartB20_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB20_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB20_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder8
        Me.sprPartB20_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB20_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB20_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB20_Sheet1.ColumnHeader.Rows.Get(0).Height = 44.0!
        Me.sprPartB20_Sheet1.ColumnHeader.Rows.Get(1).Height = 64.0!
        TextCellType32.MaxLength = 125
        TextCellType32.Multiline = True
        TextCellType32.WordWrap = True
        Me.sprPartB20_Sheet1.Columns.Get(0).CellType = TextCellType32
        Me.sprPartB20_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB20_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB20_Sheet1.Columns.Get(0).Width = 151.0!
        TextCellType33.MaxLength = 150
        TextCellType33.Multiline = True
        TextCellType33.WordWrap = True
        Me.sprPartB20_Sheet1.Columns.Get(1).CellType = TextCellType33
        Me.sprPartB20_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB20_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB20_Sheet1.Columns.Get(1).Width = 135.0!
        Me.sprPartB20_Sheet1.Columns.Get(2).CellType = TextCellType34
        Me.sprPartB20_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB20_Sheet1.Columns.Get(2).Width = 121.0!
        ComboBoxCellType8.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType8.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartB20_Sheet1.Columns.Get(3).CellType = ComboBoxCellType8
        Me.sprPartB20_Sheet1.Columns.Get(3).Label = "Type"
        Me.sprPartB20_Sheet1.Columns.Get(3).Width = 142.0!
        NumberCellType9.DecimalPlaces = 0
        NumberCellType9.MaximumValue = 99999999999999.0R
        NumberCellType9.MinimumValue = 0.0R
        Me.sprPartB20_Sheet1.Columns.Get(4).CellType = NumberCellType9
        Me.sprPartB20_Sheet1.Columns.Get(4).Label = "As per books of account."
        Me.sprPartB20_Sheet1.Columns.Get(4).Width = 120.0!
        NumberCellType10.DecimalPlaces = 0
        NumberCellType10.MaximumValue = 99999999999999.0R
        NumberCellType10.MinimumValue = 0.0R
        Me.sprPartB20_Sheet1.Columns.Get(5).CellType = NumberCellType10
        Me.sprPartB20_Sheet1.Columns.Get(5).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB20_Sheet1.Columns.Get(5).Width = 119.0!
        ComboBoxCellType9.ButtonAlign = FarPoint.Win.ButtonAlign.Left
        ComboBoxCellType9.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType9.ListWidth = 320
        Me.sprPartB20_Sheet1.Columns.Get(6).CellType = ComboBoxCellType9
        Me.sprPartB20_Sheet1.Columns.Get(6).Width = 130.0!
        Me.sprPartB20_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB20_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB20_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        Me.sprPartB20_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB20_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB20_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB20_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB20_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB20_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB20_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'txtPart2Total192
        '
        Me.txtPart2Total192.BackColor = System.Drawing.Color.White
        Me.txtPart2Total192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total192.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total192.Location = New System.Drawing.Point(712, 1738)
        Me.txtPart2Total192.MaxLength = 14
        Me.txtPart2Total192.Name = "txtPart2Total192"
        Me.txtPart2Total192.ReadOnly = True
        Me.txtPart2Total192.Size = New System.Drawing.Size(114, 20)
        Me.txtPart2Total192.TabIndex = 330
        Me.txtPart2Total192.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total191
        '
        Me.txtPart2Total191.BackColor = System.Drawing.Color.White
        Me.txtPart2Total191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total191.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total191.Location = New System.Drawing.Point(589, 1738)
        Me.txtPart2Total191.MaxLength = 14
        Me.txtPart2Total191.Name = "txtPart2Total191"
        Me.txtPart2Total191.ReadOnly = True
        Me.txtPart2Total191.Size = New System.Drawing.Size(119, 20)
        Me.txtPart2Total191.TabIndex = 329
        Me.txtPart2Total191.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(550, 1741)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(33, 15)
        Me.Label63.TabIndex = 328
        Me.Label63.Text = "Total"
        '
        'cboPartB20
        '
        Me.cboPartB20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB20.FormattingEnabled = True
        Me.cboPartB20.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB20.Location = New System.Drawing.Point(910, 1786)
        Me.cboPartB20.Name = "cboPartB20"
        Me.cboPartB20.Size = New System.Drawing.Size(68, 23)
        Me.cboPartB20.TabIndex = 327
        '
        'sprPartB19
        '
        Me.sprPartB19.About = "3.0.2004.2005"
        Me.sprPartB19.AccessibleDescription = "sprPartB19, Sheet1, Row 0, Column 0, "
        Me.sprPartB19.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB19.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB19.EditModeReplace = True
        Me.sprPartB19.Enabled = False
        Me.sprPartB19.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB19.Location = New System.Drawing.Point(11, 1540)
        Me.sprPartB19.Name = "sprPartB19"
        Me.sprPartB19.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
