Partial Class frm3CEB
    Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3CEB))
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType13 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType14 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType7 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance7 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder5 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType15 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType16 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType8 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance8 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder6 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType17 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType18 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType9 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance9 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder7 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim MaskCellType1 As FarPoint.Win.Spread.CellType.MaskCellType = New FarPoint.Win.Spread.CellType.MaskCellType
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        '
        'sprPartC23B_Sheet1
        '
        TextCellType13.MaxLength = 500
        TextCellType13.Multiline = True
        TextCellType13.WordWrap = True
        Me.sprPartC23B_Sheet1.Columns.Get(1).CellType = TextCellType13
        Me.sprPartC23B_Sheet1.Columns.Get(1).Label = "Details"
        Me.sprPartC23B_Sheet1.Columns.Get(1).Width = 152.0!
        TextCellType14.MaxLength = 100
        TextCellType14.Multiline = True
        TextCellType14.WordWrap = True
        Me.sprPartC23B_Sheet1.Columns.Get(2).CellType = TextCellType14
        Me.sprPartC23B_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC23B_Sheet1.Columns.Get(2).Label = "Address"
        Me.sprPartC23B_Sheet1.Columns.Get(2).Width = 145.0!
        NumberCellType13.DecimalPlaces = 0
        NumberCellType13.MaximumValue = 99999999999999.0R
        NumberCellType13.MinimumValue = 0.0R
        Me.sprPartC23B_Sheet1.Columns.Get(3).CellType = NumberCellType13
        Me.sprPartC23B_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPartC23B_Sheet1.Columns.Get(3).Label = "as per books of account"
        Me.sprPartC23B_Sheet1.Columns.Get(3).Width = 140.0!
        NumberCellType14.DecimalPlaces = 0
        NumberCellType14.MaximumValue = 99999999999999.0R
        NumberCellType14.MinimumValue = 0.0R
        Me.sprPartC23B_Sheet1.Columns.Get(4).CellType = NumberCellType14
        Me.sprPartC23B_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPartC23B_Sheet1.Columns.Get(4).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC23B_Sheet1.Columns.Get(4).Locked = False
        Me.sprPartC23B_Sheet1.Columns.Get(4).Width = 150.0!
        ComboBoxCellType7.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType7.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        Me.sprPartC23B_Sheet1.Columns.Get(5).CellType = ComboBoxCellType7
        Me.sprPartC23B_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC23B_Sheet1.Columns.Get(5).Width = 156.0!
        Me.sprPartC23B_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartC23B_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartC23B_Sheet1.RowHeader.Columns.Get(0).Width = 29.0!
        Me.sprPartC23B_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23B_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartC23B_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartC23B_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartC23B_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23B_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartC23B_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprPartC23A
        '
        Me.sprPartC23A.About = "3.0.2004.2005"
        Me.sprPartC23A.AccessibleDescription = "sprPartC23A, Sheet1, Row 0, Column 0, "
        Me.sprPartC23A.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartC23A.ContextMenuStrip = Me.mnuSpread
        Me.sprPartC23A.EditModeReplace = True
        Me.sprPartC23A.Enabled = False
        Me.sprPartC23A.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartC23A.Location = New System.Drawing.Point(11, 602)
        Me.sprPartC23A.Name = "sprPartC23A"
        Me.sprPartC23A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartC23A.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartC23A_Sheet1})
        Me.sprPartC23A.Size = New System.Drawing.Size(962, 183)
        Me.sprPartC23A.TabIndex = 279
        TipAppearance7.BackColor = System.Drawing.SystemColors.Info
        TipAppearance7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartC23A.TextTipAppearance = TipAppearance7
        Me.sprPartC23A.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprPartC23A_Sheet1
        '
        Me.sprPartC23A_Sheet1.Reset()
        Me.sprPartC23A_Sheet1.SheetName = "Sheet1"
        Me.sprPartC23A_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartC23A_Sheet1.ColumnCount = 6
        Me.sprPartC23A_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartC23A_Sheet1.RowCount = 20
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and details of business to which goods or services have been transferred"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Descriptions of goods or services transferred"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 2
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount received/receivable for transferring of such goods or services -"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Nature of the relationship with the associated enterprise"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 5).RowSpan = 2
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Method used for determining the arm's length price.(section 92C(1)))"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Details"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Address"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "as per books of account"
        Me.sprPartC23A_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC23A_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23A_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder5
        Me.sprPartC23A_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartC23A_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartC23A_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartC23A_Sheet1.ColumnHeader.Rows.Get(0).Height = 33.0!
        Me.sprPartC23A_Sheet1.ColumnHeader.Rows.Get(1).Height = 43.0!
        TextCellType15.MaxLength = 125
        TextCellType15.Multiline = True
        TextCellType15.WordWrap = True
        Me.sprPartC23A_Sheet1.Columns.Get(0).CellType = TextCellType15
        Me.sprPartC23A_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC23A_Sheet1.Columns.Get(0).Label = "Name"
        Me.sprPartC23A_Sheet1.Columns.Get(0).Width = 169.0!
        Me.sprPartC23A_Sheet1.Columns.Get(1).Label = "Details"
        Me.sprPartC23A_Sheet1.Columns.Get(1).Width = 152.0!
        TextCellType16.MaxLength = 100
        TextCellType16.Multiline = True
        TextCellType16.WordWrap = True
        Me.sprPartC23A_Sheet1.Columns.Get(2).CellType = TextCellType16
        Me.sprPartC23A_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC23A_Sheet1.Columns.Get(2).Label = "Address"
        Me.sprPartC23A_Sheet1.Columns.Get(2).Width = 147.0!
        NumberCellType15.DecimalPlaces = 0
        NumberCellType15.MaximumValue = 99999999999999.0R
        NumberCellType15.MinimumValue = 0.0R
        Me.sprPartC23A_Sheet1.Columns.Get(3).CellType = NumberCellType15
        Me.sprPartC23A_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPartC23A_Sheet1.Columns.Get(3).Label = "as per books of account"
        Me.sprPartC23A_Sheet1.Columns.Get(3).Width = 138.0!
        NumberCellType16.DecimalPlaces = 0
        NumberCellType16.MaximumValue = 99999999999999.0R
        NumberCellType16.MinimumValue = 0.0R
        Me.sprPartC23A_Sheet1.Columns.Get(4).CellType = NumberCellType16
        Me.sprPartC23A_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPartC23A_Sheet1.Columns.Get(4).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC23A_Sheet1.Columns.Get(4).Locked = False
        Me.sprPartC23A_Sheet1.Columns.Get(4).Width = 154.0!
        ComboBoxCellType8.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType8.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        Me.sprPartC23A_Sheet1.Columns.Get(5).CellType = ComboBoxCellType8
        Me.sprPartC23A_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC23A_Sheet1.Columns.Get(5).Width = 151.0!
        Me.sprPartC23A_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartC23A_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartC23A_Sheet1.RowHeader.Columns.Get(0).Width = 29.0!
        Me.sprPartC23A_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23A_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartC23A_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartC23A_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartC23A_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23A_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartC23A_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprPartC22
        '
        Me.sprPartC22.About = "3.0.2004.2005"
        Me.sprPartC22.AccessibleDescription = "sprPartC22, Sheet1, Row 0, Column 0, "
        Me.sprPartC22.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartC22.ContextMenuStrip = Me.mnuSpread
        Me.sprPartC22.EditModeReplace = True
        Me.sprPartC22.Enabled = False
        Me.sprPartC22.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartC22.Location = New System.Drawing.Point(11, 311)
        Me.sprPartC22.Name = "sprPartC22"
        Me.sprPartC22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartC22.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartC22_Sheet1})
        Me.sprPartC22.Size = New System.Drawing.Size(962, 182)
        Me.sprPartC22.TabIndex = 278
        TipAppearance8.BackColor = System.Drawing.SystemColors.Info
        TipAppearance8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartC22.TextTipAppearance = TipAppearance8
        Me.sprPartC22.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprPartC22_Sheet1
        '
        Me.sprPartC22_Sheet1.Reset()
        Me.sprPartC22_Sheet1.SheetName = "Sheet1"
        Me.sprPartC22_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartC22_Sheet1.ColumnCount = 5
        Me.sprPartC22_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartC22_Sheet1.RowCount = 20
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Nature of person with whom the specified domestic transaction has been entered into."
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Description of transaction along with quantitative details, if any"
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 2
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Total amount paid or payable in the transaction -"
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Nature of the relationship with the associated enterprise"
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 4).RowSpan = 2
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Method used for determining the arm's length price.(section 92C(1)))"
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name"
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address"
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "as per books of account"
        Me.sprPartC22_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC22_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC22_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder6
        Me.sprPartC22_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartC22_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartC22_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartC22_Sheet1.ColumnHeader.Rows.Get(0).Height = 27.0!
        Me.sprPartC22_Sheet1.ColumnHeader.Rows.Get(1).Height = 48.0!
        TextCellType17.MaxLength = 125
        TextCellType17.Multiline = True
        TextCellType17.WordWrap = True
        Me.sprPartC22_Sheet1.Columns.Get(0).CellType = TextCellType17
        Me.sprPartC22_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC22_Sheet1.Columns.Get(0).Label = "Name"
        Me.sprPartC22_Sheet1.Columns.Get(0).Width = 208.0!
        TextCellType18.MaxLength = 100
        TextCellType18.Multiline = True
        TextCellType18.WordWrap = True
        Me.sprPartC22_Sheet1.Columns.Get(1).CellType = TextCellType18
        Me.sprPartC22_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC22_Sheet1.Columns.Get(1).Label = "Address"
        Me.sprPartC22_Sheet1.Columns.Get(1).Width = 194.0!
        NumberCellType17.DecimalPlaces = 0
        NumberCellType17.MaximumValue = 99999999999999.0R
        NumberCellType17.MinimumValue = 0.0R
        Me.sprPartC22_Sheet1.Columns.Get(2).CellType = NumberCellType17
        Me.sprPartC22_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPartC22_Sheet1.Columns.Get(2).Label = "as per books of account"
        Me.sprPartC22_Sheet1.Columns.Get(2).Width = 148.0!
        NumberCellType18.DecimalPlaces = 0
        NumberCellType18.MaximumValue = 99999999999999.0R
        NumberCellType18.MinimumValue = 0.0R
        Me.sprPartC22_Sheet1.Columns.Get(3).CellType = NumberCellType18
        Me.sprPartC22_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPartC22_Sheet1.Columns.Get(3).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC22_Sheet1.Columns.Get(3).Locked = False
        Me.sprPartC22_Sheet1.Columns.Get(3).Width = 177.0!
        ComboBoxCellType9.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType9.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        Me.sprPartC22_Sheet1.Columns.Get(4).CellType = ComboBoxCellType9
        Me.sprPartC22_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC22_Sheet1.Columns.Get(4).Width = 186.0!
        Me.sprPartC22_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartC22_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartC22_Sheet1.RowHeader.Columns.Get(0).Width = 29.0!
        Me.sprPartC22_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC22_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartC22_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartC22_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartC22_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC22_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartC22_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(30, 1384)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(752, 15)
        Me.Label29.TabIndex = 277
        Me.Label29.Text = "Has the assessee entered into any other specified domestic transaction(s) not spe" & _
            "cifically referred to above, with associated enterprise?"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 1363)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(282, 15)
        Me.Label30.TabIndex = 276
        Me.Label30.Text = "25.  Particulars in respect of any other transaction :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(30, 1408)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(548, 15)
        Me.Label31.TabIndex = 275
        Me.Label31.Text = "If ""yes"", provide the following details in respect of each associated enterprise" & _
            " and each transaction :"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(30, 1112)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(849, 32)
        Me.Label20.TabIndex = 274
        Me.Label20.Text = resources.GetString("Label20.Text")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 1092)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(561, 15)
        Me.Label27.TabIndex = 273
        Me.Label27.Text = "24.  Particulars in respect of specified domestic transaction  in the nature of an" & _
            "y business transacted :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(30, 1145)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(207, 15)
        Me.Label28.TabIndex = 272
        Me.Label28.Text = "If ""yes"", provide the following details :"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(48, 853)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(515, 15)
        Me.Label25.TabIndex = 271
        Me.Label25.Text = "If ""yes"", provide the following details in respect of each unit or enterprise or " & _
            "eligible business :"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(32, 814)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(850, 40)
        Me.Label23.TabIndex = 269
        Me.Label23.Text = resources.GetString("Label23.Text")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(30, 290)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(634, 15)
        Me.Label17.TabIndex = 268
        Me.Label17.Text = "If ""yes"", provide the following details in respect of each of such person and eac" & _
            "h transaction or class of transaction :"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(32, 544)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(850, 31)
        Me.Label18.TabIndex = 267
        Me.Label18.Text = resources.GetString("Label18.Text")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(9, 522)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(578, 15)
        Me.Label19.TabIndex = 266
        Me.Label19.Text = "23.  Particulars in respect of transactions in the nature of transfer or acquisit" & _
            "ion of any goods or services :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(48, 581)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(515, 15)
        Me.Label16.TabIndex = 265
        Me.Label16.Text = "If ""yes"", provide the following details in respect of each unit or enterprise or " & _
            "eligible business :"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(30, 255)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(854, 30)
        Me.Label15.TabIndex = 264
        Me.Label15.Text = "Has the assessee entered into any specified domestic transaction(s) being any exp" & _
            "enditure in respect of which payment has been made or is to be made to any perso" & _
            "n referred to in section 40(2)(b)?"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 235)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(409, 15)
        Me.Label14.TabIndex = 263
        Me.Label14.Text = "22.  Particulars in respect of transactions in the nature of any expenditure :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(751, 15)
        Me.Label7.TabIndex = 262
        Me.Label7.Text = "21.  LIst of associared enterprises with whom the assessee has entered into speci" & _
            "fied domestic transactions, with the following details :"
        '
        'txtPart3CAName
        '
        Me.txtPart3CAName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3CAName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3CAName.Location = New System.Drawing.Point(570, 1659)
        Me.txtPart3CAName.MaxLength = 125
        Me.txtPart3CAName.Name = "txtPart3CAName"
        Me.txtPart3CAName.Size = New System.Drawing.Size(403, 20)
        Me.txtPart3CAName.TabIndex = 261
        '
        'txtPart3Date
        '
        Me.txtPart3Date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3Date.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3Date.Location = New System.Drawing.Point(102, 1659)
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
        Me.txtPart3CAAddress.Location = New System.Drawing.Point(570, 1683)
        Me.txtPart3CAAddress.MaxLength = 300
        Me.txtPart3CAAddress.Multiline = True
        Me.txtPart3CAAddress.Name = "txtPart3CAAddress"
        Me.txtPart3CAAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPart3CAAddress.Size = New System.Drawing.Size(403, 47)
        Me.txtPart3CAAddress.TabIndex = 254
        '
        'txtPart3Palce
        '
        Me.txtPart3Palce.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3Palce.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3Palce.Location = New System.Drawing.Point(102, 1637)
        Me.txtPart3Palce.MaxLength = 35
        Me.txtPart3Palce.Name = "txtPart3Palce"
        Me.txtPart3Palce.Size = New System.Drawing.Size(134, 20)
        Me.txtPart3Palce.TabIndex = 251
        '
        'txtPart3MembershipNo
        '
        Me.txtPart3MembershipNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart3MembershipNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart3MembershipNo.Location = New System.Drawing.Point(570, 1635)
        Me.txtPart3MembershipNo.MaxLength = 6
        Me.txtPart3MembershipNo.Name = "txtPart3MembershipNo"
        Me.txtPart3MembershipNo.Size = New System.Drawing.Size(403, 20)
        Me.txtPart3MembershipNo.TabIndex = 255
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(452, 1638)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(95, 15)
        Me.Label56.TabIndex = 260
        Me.Label56.Text = "Membership No"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(31, 1660)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(33, 15)
        Me.Label57.TabIndex = 257
        Me.Label57.Text = "Date"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(452, 1660)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 15)
        Me.Label58.TabIndex = 258
        Me.Label58.Text = "Name"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(452, 1684)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(53, 15)
        Me.Label60.TabIndex = 259
        Me.Label60.Text = "Address"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(31, 1637)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(38, 15)
        Me.Label61.TabIndex = 256
        Me.Label61.Text = "Place"
        '
        'txtPartC222
        '
        Me.txtPartC222.BackColor = System.Drawing.Color.White
        Me.txtPartC222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC222.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC222.Location = New System.Drawing.Point(590, 496)
        Me.txtPartC222.Name = "txtPartC222"
        Me.txtPartC222.ReadOnly = True
        Me.txtPartC222.Size = New System.Drawing.Size(177, 20)
        Me.txtPartC222.TabIndex = 250
        Me.txtPartC222.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPartC221
        '
        Me.txtPartC221.BackColor = System.Drawing.Color.White
        Me.txtPartC221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC221.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC221.Location = New System.Drawing.Point(442, 496)
        Me.txtPartC221.Name = "txtPartC221"
        Me.txtPartC221.ReadOnly = True
        Me.txtPartC221.Size = New System.Drawing.Size(145, 20)
        Me.txtPartC221.TabIndex = 249
        Me.txtPartC221.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(391, 499)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 17)
        Me.Label62.TabIndex = 248
        Me.Label62.Text = "Total"
        '
        'sprPartC21
        '
        Me.sprPartC21.About = "3.0.2004.2005"
        Me.sprPartC21.AccessibleDescription = "sprPartC21, Sheet1, Row 0, Column 0, "
        Me.sprPartC21.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartC21.ContextMenuStrip = Me.mnuSpread
        Me.sprPartC21.EditModeReplace = True
        Me.sprPartC21.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartC21.Location = New System.Drawing.Point(11, 63)
        Me.sprPartC21.Name = "sprPartC21"
        Me.sprPartC21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartC21.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartC21_Sheet1})
        Me.sprPartC21.Size = New System.Drawing.Size(962, 167)
        Me.sprPartC21.TabIndex = 247
        Me.sprPartC21.TabStrip.BackColor = System.Drawing.SystemColors.ActiveBorder
        TipAppearance9.BackColor = System.Drawing.SystemColors.Info
        TipAppearance9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartC21.TextTipAppearance = TipAppearance9
        Me.sprPartC21.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprPartC21_Sheet1
        '
        Me.sprPartC21_Sheet1.Reset()
        Me.sprPartC21_Sheet1.SheetName = "Sheet1"
        Me.sprPartC21_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartC21_Sheet1.ColumnCount = 5
        Me.sprPartC21_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartC21_Sheet1.RowCount = 20
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 3
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name, Address and PAN of the associated enterprise"
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Whether the concern is acompany, number and class of shares held"
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Nominal value of Investment"
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Nature of the relationship with the associated enterprise"
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 4).RowSpan = 2
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Brief description of the business carried on by the said associated enterprise."
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name"
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address"
        Me.sprPartC21_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "PAN"
        Me.sprPartC21_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC21_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder7
        Me.sprPartC21_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartC21_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartC21_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartC21_Sheet1.ColumnHeader.Rows.Get(0).Height = 27.0!
        Me.sprPartC21_Sheet1.ColumnHeader.Rows.Get(1).Height = 33.0!
        TextCellType19.MaxLength = 125
        TextCellType19.Multiline = True
        TextCellType19.WordWrap = True
        Me.sprPartC21_Sheet1.Columns.Get(0).CellType = TextCellType19
        Me.sprPartC21_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC21_Sheet1.Columns.Get(0).Label = "Name"
        Me.sprPartC21_Sheet1.Columns.Get(0).Width = 213.0!
        TextCellType20.MaxLength = 150
        TextCellType20.Multiline = True
        TextCellType20.WordWrap = True
        Me.sprPartC21_Sheet1.Columns.Get(1).CellType = TextCellType20
        Me.sprPartC21_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC21_Sheet1.Columns.Get(1).Label = "Address"
        Me.sprPartC21_Sheet1.Columns.Get(1).Width = 199.0!
        MaskCellType1.CustomMaskCharacters = New String() {"", "", "", "", "", "", "", "", "", ""}
        MaskCellType1.Mask = "UUUUU####U"
        Me.sprPartC21_Sheet1.Columns.Get(2).CellType = MaskCellType1
        Me.sprPartC21_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprPartC21_Sheet1.Columns.Get(2).Label = "PAN"
        Me.sprPartC21_Sheet1.Columns.Get(2).Width = 93.0!
        TextCellType21.MaxLength = 100
        TextCellType21.Multiline = True
        TextCellType21.WordWrap = True
        Me.sprPartC21_Sheet1.Columns.Get(3).CellType = TextCellType21
        Me.sprPartC21_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC21_Sheet1.Columns.Get(3).Locked = False
        Me.sprPartC21_Sheet1.Columns.Get(3).Width = 206.0!
        TextCellType22.MaxLength = 100
        TextCellType22.Multiline = True
        TextCellType22.WordWrap = True
        Me.sprPartC21_Sheet1.Columns.Get(4).CellType = TextCellType22
        Me.sprPartC21_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC21_Sheet1.Columns.Get(4).Width = 200.0!
        Me.sprPartC21_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartC21_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartC21_Sheet1.RowHeader.Columns.Get(0).Width = 29.0!
        Me.sprPartC21_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC21_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartC21_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartC21_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartC21_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
