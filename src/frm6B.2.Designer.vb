Partial Class frm6B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm6B))
        Dim TipAppearance41 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim ComboBoxCellType25 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType41 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim MaskCellType13 As FarPoint.Win.Spread.CellType.MaskCellType = New FarPoint.Win.Spread.CellType.MaskCellType()
        Dim TipAppearance42 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim ComboBoxCellType26 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType27 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim NumberCellType42 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance43 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType43 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance44 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim MaskCellType14 As FarPoint.Win.Spread.CellType.MaskCellType = New FarPoint.Win.Spread.CellType.MaskCellType()
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim DateTimeCellType17 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim NumberCellType44 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TipAppearance45 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim MaskCellType15 As FarPoint.Win.Spread.CellType.MaskCellType = New FarPoint.Win.Spread.CellType.MaskCellType()
        Dim DateTimeCellType18 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim DateTimeCellType19 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim NumberCellType45 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance46 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim MaskCellType16 As FarPoint.Win.Spread.CellType.MaskCellType = New FarPoint.Win.Spread.CellType.MaskCellType()
        Dim NumberCellType46 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance47 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim MaskCellType17 As FarPoint.Win.Spread.CellType.MaskCellType = New FarPoint.Win.Spread.CellType.MaskCellType()
        Dim NumberCellType47 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance48 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType48 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.spr11b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr11b.ContextMenuStrip = Me.mnuSpread
        Me.spr11b.EditModeReplace = True
        Me.spr11b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr11b.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spr11b.Location = New System.Drawing.Point(231, 384)
        Me.spr11b.Name = "spr11b"
        Me.spr11b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr11b.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr11b_Sheet1})
        Me.spr11b.Size = New System.Drawing.Size(621, 126)
        Me.spr11b.TabIndex = 249
        TipAppearance41.BackColor = System.Drawing.SystemColors.Info
        TipAppearance41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance41.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr11b.TextTipAppearance = TipAppearance41
        '
        'spr11b_Sheet1
        '
        Me.spr11b_Sheet1.Reset()
        Me.spr11b_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr11b_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr11b_Sheet1.ColumnCount = 4
        Me.spr11b_Sheet1.ColumnHeader.RowCount = 2
        Me.spr11b_Sheet1.RowCount = 5
        Me.spr11b_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Type "
        Me.spr11b_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Particulars"
        Me.spr11b_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Amount"
        Me.spr11b_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Year to which it relates"
        Me.spr11b_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        Me.spr11b_Sheet1.ColumnHeader.Rows.Get(1).Height = 26.0!
        ComboBoxCellType25.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType25.ItemData = New String() {"Expenditure", "Income"}
        ComboBoxCellType25.Items = New String() {"Expenditure", "Income"}
        Me.spr11b_Sheet1.Columns.Get(0).CellType = ComboBoxCellType25
        Me.spr11b_Sheet1.Columns.Get(0).Label = "Type "
        Me.spr11b_Sheet1.Columns.Get(0).Width = 121.0!
        TextCellType30.Multiline = True
        Me.spr11b_Sheet1.Columns.Get(1).CellType = TextCellType30
        Me.spr11b_Sheet1.Columns.Get(1).Label = "Particulars"
        Me.spr11b_Sheet1.Columns.Get(1).Width = 148.0!
        NumberCellType41.DecimalPlaces = 0
        NumberCellType41.MaximumValue = 99999999999999.0R
        NumberCellType41.MinimumValue = -10000000.0R
        Me.spr11b_Sheet1.Columns.Get(2).CellType = NumberCellType41
        Me.spr11b_Sheet1.Columns.Get(2).Label = "Amount"
        Me.spr11b_Sheet1.Columns.Get(2).Width = 150.0!
        MaskCellType13.CustomMaskCharacters = New String() {"", "", "", "", "", "", "", "", "", ""}
        MaskCellType13.Mask = "####-##"
        Me.spr11b_Sheet1.Columns.Get(3).CellType = MaskCellType13
        Me.spr11b_Sheet1.Columns.Get(3).Label = "Year to which it relates"
        Me.spr11b_Sheet1.Columns.Get(3).Width = 142.0!
        Me.spr11b_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr11b_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr11b_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(38, 365)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(782, 16)
        Me.Label16.TabIndex = 248
        Me.Label16.Text = "(b)  Particulars of expenditure/income of any earlier year debited/credited to th" & _
            "e profit and loss account of the relevant previous year"
        '
        'spr11a
        '
        Me.spr11a.About = "3.0.2004.2005"
        Me.spr11a.AccessibleDescription = "spr11a, Sheet1, Row 0, Column 0, "
        Me.spr11a.BackColor = System.Drawing.SystemColors.Control
        Me.spr11a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr11a.ContextMenuStrip = Me.mnuSpread
        Me.spr11a.EditModeReplace = True
        Me.spr11a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr11a.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spr11a.Location = New System.Drawing.Point(231, 223)
        Me.spr11a.Name = "spr11a"
        Me.spr11a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr11a.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr11a_Sheet1})
        Me.spr11a.Size = New System.Drawing.Size(727, 139)
        Me.spr11a.TabIndex = 247
        TipAppearance42.BackColor = System.Drawing.SystemColors.Info
        TipAppearance42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance42.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr11a.TextTipAppearance = TipAppearance42
        '
        'spr11a_Sheet1
        '
        Me.spr11a_Sheet1.Reset()
        Me.spr11a_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr11a_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr11a_Sheet1.ColumnCount = 4
        Me.spr11a_Sheet1.ColumnHeader.RowCount = 2
        Me.spr11a_Sheet1.RowCount = 5
        Me.spr11a_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Particulars"
        Me.spr11a_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Wheather credited to the profit and loss account"
        Me.spr11a_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Amount"
        Me.spr11a_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Remarks,if any"
        Me.spr11a_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        Me.spr11a_Sheet1.ColumnHeader.Rows.Get(1).Height = 34.0!
        ComboBoxCellType26.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType26.Items = New String() {"drawbacks", "others", "proforma credits", "refund of duties of custom", "refund of duties of " & _
                "excise", "refund of sales tax"}
        Me.spr11a_Sheet1.Columns.Get(0).CellType = ComboBoxCellType26
        Me.spr11a_Sheet1.Columns.Get(0).Label = "Particulars"
        Me.spr11a_Sheet1.Columns.Get(0).Width = 212.0!
        ComboBoxCellType27.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType27.ItemData = New String() {"Yes", "No"}
        ComboBoxCellType27.Items = New String() {"Yes", "No"}
        Me.spr11a_Sheet1.Columns.Get(1).CellType = ComboBoxCellType27
        Me.spr11a_Sheet1.Columns.Get(1).Label = "Wheather credited to the profit and loss account"
        Me.spr11a_Sheet1.Columns.Get(1).Width = 164.0!
        NumberCellType42.DecimalPlaces = 0
        NumberCellType42.MaximumValue = 99999999999999.0R
        NumberCellType42.MinimumValue = -10000000.0R
        Me.spr11a_Sheet1.Columns.Get(2).CellType = NumberCellType42
        Me.spr11a_Sheet1.Columns.Get(2).Label = "Amount"
        Me.spr11a_Sheet1.Columns.Get(2).Width = 158.0!
        Me.spr11a_Sheet1.Columns.Get(3).Label = "Remarks,if any"
        Me.spr11a_Sheet1.Columns.Get(3).Width = 129.0!
        Me.spr11a_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr11a_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr11a_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(20, 196)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(938, 48)
        Me.Label15.TabIndex = 246
        Me.Label15.Text = "11  (a)  Particulars of profarma credits/drawbacks/refund of duties of customs ex" & _
            "ercise or both/refund of sales tax. Wheather they have been credited to the prof" & _
            "it and loss account?"
        '
        'spr10
        '
        Me.spr10.About = "3.0.2004.2005"
        Me.spr10.AccessibleDescription = "spr10, Sheet1, Row 0, Column 0, "
        Me.spr10.BackColor = System.Drawing.SystemColors.Control
        Me.spr10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr10.ContextMenuStrip = Me.mnuSpread
        Me.spr10.EditModeReplace = True
        Me.spr10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr10.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr10.Location = New System.Drawing.Point(231, 56)
        Me.spr10.Name = "spr10"
        Me.spr10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr10.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr10_Sheet1})
        Me.spr10.Size = New System.Drawing.Size(512, 125)
        Me.spr10.TabIndex = 245
        TipAppearance43.BackColor = System.Drawing.SystemColors.Info
        TipAppearance43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance43.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr10.TextTipAppearance = TipAppearance43
        '
        'spr10_Sheet1
        '
        Me.spr10_Sheet1.Reset()
        Me.spr10_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr10_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr10_Sheet1.ColumnCount = 2
        Me.spr10_Sheet1.ColumnHeader.RowCount = 2
        Me.spr10_Sheet1.RowCount = 5
        Me.spr10_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Particulars of payment"
        Me.spr10_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Payment"
        Me.spr10_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        TextCellType31.WordWrap = True
        Me.spr10_Sheet1.Columns.Get(0).CellType = TextCellType31
        Me.spr10_Sheet1.Columns.Get(0).Label = "Particulars of payment"
        Me.spr10_Sheet1.Columns.Get(0).Width = 212.0!
        NumberCellType43.DecimalPlaces = 0
        NumberCellType43.MaximumValue = 99999999999999.0R
        NumberCellType43.MinimumValue = -10000000.0R
        Me.spr10_Sheet1.Columns.Get(1).CellType = NumberCellType43
        Me.spr10_Sheet1.Columns.Get(1).Label = "Payment"
        Me.spr10_Sheet1.Columns.Get(1).Width = 242.0!
        Me.spr10_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr10_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr10_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cbo10
        '
        Me.cbo10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo10.FormattingEnabled = True
        Me.cbo10.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo10.Location = New System.Drawing.Point(349, 34)
        Me.cbo10.Name = "cbo10"
        Me.cbo10.Size = New System.Drawing.Size(91, 21)
        Me.cbo10.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(464, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "If so, give details"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(925, 35)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.Label12)
        Me.TabPage7.Controls.Add(Me.spr14iv)
        Me.TabPage7.Controls.Add(Me.spr14iii)
        Me.TabPage7.Controls.Add(Me.spr14ii)
        Me.TabPage7.Controls.Add(Me.spr14i)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.Label8)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.cbo14)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.spr13)
        Me.TabPage7.Controls.Add(Me.cbo13)
        Me.TabPage7.Controls.Add(Me.Label4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1356, 679)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Annexure 13-14"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(695, 1183)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 13)
        Me.Label12.TabIndex = 256
        '
        'spr14iv
        '
        Me.spr14iv.About = "3.0.2004.2005"
        Me.spr14iv.AccessibleDescription = "spr14iv, Sheet1, Row 0, Column 0, "
        Me.spr14iv.BackColor = System.Drawing.SystemColors.Control
        Me.spr14iv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr14iv.ContextMenuStrip = Me.mnuSpread
        Me.spr14iv.EditModeReplace = True
        Me.spr14iv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr14iv.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr14iv.Location = New System.Drawing.Point(31, 943)
        Me.spr14iv.Name = "spr14iv"
        Me.spr14iv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr14iv.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr14iv_Sheet1})
        Me.spr14iv.Size = New System.Drawing.Size(950, 123)
        Me.spr14iv.TabIndex = 255
        TipAppearance44.BackColor = System.Drawing.SystemColors.Info
        TipAppearance44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance44.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr14iv.TextTipAppearance = TipAppearance44
        '
        'spr14iv_Sheet1
        '
        Me.spr14iv_Sheet1.Reset()
        Me.spr14iv_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14iv_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr14iv_Sheet1.ColumnCount = 6
        Me.spr14iv_Sheet1.RowCount = 5
        Me.spr14iv_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of party"
        Me.spr14iv_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "PAN"
        Me.spr14iv_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Section under which tax was deducted"
        Me.spr14iv_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Date of deduction"
        Me.spr14iv_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Amount deducted"
        Me.spr14iv_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Reasons for not making payment to credit of Central "
        Me.spr14iv_Sheet1.ColumnHeader.Rows.Get(0).Height = 43.0!
        TextCellType32.WordWrap = True
        Me.spr14iv_Sheet1.Columns.Get(0).CellType = TextCellType32
        Me.spr14iv_Sheet1.Columns.Get(0).Label = "Name of party"
        Me.spr14iv_Sheet1.Columns.Get(0).Width = 249.0!
        MaskCellType14.CustomMaskCharacters = New String() {"", "", "", "", "", "", "", "", "", ""}
        MaskCellType14.Mask = "UUUUU####U"
        Me.spr14iv_Sheet1.Columns.Get(1).CellType = MaskCellType14
        Me.spr14iv_Sheet1.Columns.Get(1).Label = "PAN"
        Me.spr14iv_Sheet1.Columns.Get(1).Width = 109.0!
        TextCellType33.WordWrap = True
        Me.spr14iv_Sheet1.Columns.Get(2).CellType = TextCellType33
        Me.spr14iv_Sheet1.Columns.Get(2).Label = "Section under which tax was deducted"
        Me.spr14iv_Sheet1.Columns.Get(2).Width = 133.0!
        DateTimeCellType17.Calendar = CType(resources.GetObject("DateTimeCellType17.Calendar"), System.Globalization.Calendar)
        DateTimeCellType17.CalendarDayFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeCellType17.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType17.DateDefault = New Date(2013, 9, 12, 15, 57, 11, 0)
        DateTimeCellType17.TimeDefault = New Date(2013, 9, 12, 15, 57, 11, 0)
        Me.spr14iv_Sheet1.Columns.Get(3).CellType = DateTimeCellType17
        Me.spr14iv_Sheet1.Columns.Get(3).Label = "Date of deduction"
        Me.spr14iv_Sheet1.Columns.Get(3).Width = 118.0!
        NumberCellType44.DecimalPlaces = 0
        NumberCellType44.MaximumValue = 99999999999999.0R
        NumberCellType44.MinimumValue = -10000000.0R
        Me.spr14iv_Sheet1.Columns.Get(4).CellType = NumberCellType44
        Me.spr14iv_Sheet1.Columns.Get(4).Label = "Amount deducted"
        Me.spr14iv_Sheet1.Columns.Get(4).Width = 121.0!
        TextCellType34.WordWrap = True
        Me.spr14iv_Sheet1.Columns.Get(5).CellType = TextCellType34
        Me.spr14iv_Sheet1.Columns.Get(5).Label = "Reasons for not making payment to credit of Central "
        Me.spr14iv_Sheet1.Columns.Get(5).Width = 165.0!
        Me.spr14iv_Sheet1.RowHeader.Columns.Default.Resizable = True
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14iv_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'spr14iii
        '
        Me.spr14iii.About = "3.0.2004.2005"
        Me.spr14iii.AccessibleDescription = "spr14iii, Sheet1, Row 0, Column 0, "
        Me.spr14iii.BackColor = System.Drawing.SystemColors.Control
        Me.spr14iii.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr14iii.ContextMenuStrip = Me.mnuSpread
        Me.spr14iii.EditModeReplace = True
        Me.spr14iii.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr14iii.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr14iii.Location = New System.Drawing.Point(31, 744)
        Me.spr14iii.Name = "spr14iii"
        Me.spr14iii.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr14iii.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr14iii_Sheet1})
        Me.spr14iii.Size = New System.Drawing.Size(1058, 131)
        Me.spr14iii.TabIndex = 254
        TipAppearance45.BackColor = System.Drawing.SystemColors.Info
        TipAppearance45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance45.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr14iii.TextTipAppearance = TipAppearance45
        '
        'spr14iii_Sheet1
        '
        Me.spr14iii_Sheet1.Reset()
        Me.spr14iii_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14iii_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr14iii_Sheet1.ColumnCount = 6
        Me.spr14iii_Sheet1.RowCount = 5
        Me.spr14iii_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of party"
        Me.spr14iii_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "PAN"
        Me.spr14iii_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Section under which tax was deducted "
        Me.spr14iii_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Due date of deduction"
        Me.spr14iii_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Actual date of deduction"
        Me.spr14iii_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Amount"
        Me.spr14iii_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        TextCellType35.WordWrap = True
        Me.spr14iii_Sheet1.Columns.Get(0).CellType = TextCellType35
        Me.spr14iii_Sheet1.Columns.Get(0).Label = "Name of party"
        Me.spr14iii_Sheet1.Columns.Get(0).Width = 271.0!
        MaskCellType15.CustomMaskCharacters = New String() {"", "", "", "", "", "", "", "", "", ""}
        MaskCellType15.Mask = "UUUUU####U"
        Me.spr14iii_Sheet1.Columns.Get(1).CellType = MaskCellType15
        Me.spr14iii_Sheet1.Columns.Get(1).Label = "PAN"
        Me.spr14iii_Sheet1.Columns.Get(1).Width = 126.0!
        Me.spr14iii_Sheet1.Columns.Get(2).Label = "Section under which tax was deducted "
        Me.spr14iii_Sheet1.Columns.Get(2).Width = 186.0!
        DateTimeCellType18.Calendar = CType(resources.GetObject("DateTimeCellType18.Calendar"), System.Globalization.Calendar)
        DateTimeCellType18.CalendarDayFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeCellType18.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType18.DateDefault = New Date(2013, 9, 12, 15, 48, 13, 0)
        DateTimeCellType18.TimeDefault = New Date(2013, 9, 12, 15, 48, 13, 0)
        Me.spr14iii_Sheet1.Columns.Get(3).CellType = DateTimeCellType18
        Me.spr14iii_Sheet1.Columns.Get(3).Label = "Due date of deduction"
        Me.spr14iii_Sheet1.Columns.Get(3).Width = 151.0!
        DateTimeCellType19.Calendar = CType(resources.GetObject("DateTimeCellType19.Calendar"), System.Globalization.Calendar)
        DateTimeCellType19.CalendarDayFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeCellType19.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType19.DateDefault = New Date(2013, 9, 12, 15, 48, 38, 0)
        DateTimeCellType19.TimeDefault = New Date(2013, 9, 12, 15, 48, 38, 0)
        Me.spr14iii_Sheet1.Columns.Get(4).CellType = DateTimeCellType19
        Me.spr14iii_Sheet1.Columns.Get(4).Label = "Actual date of deduction"
        Me.spr14iii_Sheet1.Columns.Get(4).Width = 141.0!
        NumberCellType45.DecimalPlaces = 0
        NumberCellType45.MaximumValue = 99999999999999.0R
        NumberCellType45.MinimumValue = -10000000.0R
        Me.spr14iii_Sheet1.Columns.Get(5).CellType = NumberCellType45
        Me.spr14iii_Sheet1.Columns.Get(5).Label = "Amount"
        Me.spr14iii_Sheet1.Columns.Get(5).Width = 129.0!
        Me.spr14iii_Sheet1.RowHeader.Columns.Default.Resizable = True
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14iii_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'spr14ii
        '
        Me.spr14ii.About = "3.0.2004.2005"
        Me.spr14ii.AccessibleDescription = "spr14ii, Sheet1, Row 0, Column 0, "
        Me.spr14ii.BackColor = System.Drawing.SystemColors.Control
        Me.spr14ii.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr14ii.ContextMenuStrip = Me.mnuSpread
        Me.spr14ii.EditModeReplace = True
        Me.spr14ii.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr14ii.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr14ii.Location = New System.Drawing.Point(31, 538)
        Me.spr14ii.Name = "spr14ii"
        Me.spr14ii.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr14ii.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr14ii_Sheet1})
        Me.spr14ii.Size = New System.Drawing.Size(837, 129)
        Me.spr14ii.TabIndex = 253
        TipAppearance46.BackColor = System.Drawing.SystemColors.Info
        TipAppearance46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance46.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr14ii.TextTipAppearance = TipAppearance46
        '
        'spr14ii_Sheet1
        '
        Me.spr14ii_Sheet1.Reset()
        Me.spr14ii_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14ii_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr14ii_Sheet1.ColumnCount = 4
        Me.spr14ii_Sheet1.RowCount = 5
        Me.spr14ii_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of party"
        Me.spr14ii_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "PAN"
        Me.spr14ii_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Section under which tax was deducted"
        Me.spr14ii_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount"
        Me.spr14ii_Sheet1.ColumnHeader.Rows.Get(0).Height = 34.0!
        Me.spr14ii_Sheet1.Columns.Get(0).Label = "Name of party"
        Me.spr14ii_Sheet1.Columns.Get(0).Width = 302.0!
        MaskCellType16.CustomMaskCharacters = New String() {"", "", "", "", "", "", "", "", "", ""}
        MaskCellType16.Mask = "UUUUU####U"
        Me.spr14ii_Sheet1.Columns.Get(1).CellType = MaskCellType16
        Me.spr14ii_Sheet1.Columns.Get(1).Label = "PAN"
        Me.spr14ii_Sheet1.Columns.Get(1).Width = 137.0!
        Me.spr14ii_Sheet1.Columns.Get(2).Label = "Section under which tax was deducted"
        Me.spr14ii_Sheet1.Columns.Get(2).Width = 205.0!
        NumberCellType46.DecimalPlaces = 0
        NumberCellType46.MaximumValue = 99999999999999.0R
        NumberCellType46.MinimumValue = -10000000.0R
        Me.spr14ii_Sheet1.Columns.Get(3).CellType = NumberCellType46
        Me.spr14ii_Sheet1.Columns.Get(3).Label = "Amount"
        Me.spr14ii_Sheet1.Columns.Get(3).Width = 139.0!
        Me.spr14ii_Sheet1.RowHeader.Columns.Default.Resizable = True
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14ii_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'spr14i
        '
        Me.spr14i.About = "3.0.2004.2005"
        Me.spr14i.AccessibleDescription = "spr14i, Sheet1, Row 0, Column 0, "
        Me.spr14i.BackColor = System.Drawing.SystemColors.Control
        Me.spr14i.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr14i.ContextMenuStrip = Me.mnuSpread
        Me.spr14i.EditModeReplace = True
        Me.spr14i.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr14i.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr14i.Location = New System.Drawing.Point(31, 336)
        Me.spr14i.Name = "spr14i"
        Me.spr14i.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr14i.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr14i_Sheet1})
        Me.spr14i.Size = New System.Drawing.Size(741, 127)
        Me.spr14i.TabIndex = 252
        TipAppearance47.BackColor = System.Drawing.SystemColors.Info
        TipAppearance47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance47.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr14i.TextTipAppearance = TipAppearance47
        '
        'spr14i_Sheet1
        '
        Me.spr14i_Sheet1.Reset()
        Me.spr14i_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14i_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr14i_Sheet1.ColumnCount = 4
        Me.spr14i_Sheet1.RowCount = 5
        Me.spr14i_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of party"
        Me.spr14i_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "PAN"
        Me.spr14i_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Section under which tax was deductible"
        Me.spr14i_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount"
        Me.spr14i_Sheet1.ColumnHeader.Rows.Get(0).Height = 35.0!
        Me.spr14i_Sheet1.Columns.Get(0).Label = "Name of party"
        Me.spr14i_Sheet1.Columns.Get(0).Width = 276.0!
        MaskCellType17.CustomMaskCharacters = New String() {"", "", "", "", "", "", "", "", "", ""}
        MaskCellType17.Mask = "UUUUU####U"
        Me.spr14i_Sheet1.Columns.Get(1).CellType = MaskCellType17
        Me.spr14i_Sheet1.Columns.Get(1).Label = "PAN"
        Me.spr14i_Sheet1.Columns.Get(1).Width = 105.0!
        Me.spr14i_Sheet1.Columns.Get(2).Label = "Section under which tax was deductible"
        Me.spr14i_Sheet1.Columns.Get(2).Width = 176.0!
        NumberCellType47.DecimalPlaces = 0
        NumberCellType47.MaximumValue = 99999999999999.0R
        NumberCellType47.MinimumValue = -10000000.0R
        Me.spr14i_Sheet1.Columns.Get(3).CellType = NumberCellType47
        Me.spr14i_Sheet1.Columns.Get(3).Label = "Amount"
        Me.spr14i_Sheet1.Columns.Get(3).Width = 129.0!
        Me.spr14i_Sheet1.RowHeader.Columns.Default.Resizable = True
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr14i_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(28, 922)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(411, 16)
        Me.Label11.TabIndex = 251
        Me.Label11.Text = "(iv) Tax deducted but not paid to the credit of the Central Government"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 724)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 16)
        Me.Label10.TabIndex = 250
        Me.Label10.Text = "(iii) Tax deducted late"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 512)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(431, 16)
        Me.Label9.TabIndex = 249
        Me.Label9.Text = "(ii) Shortfall on account of lesser deduction than required to be deducted"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 305)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(252, 16)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "(i)  Tax deductible and not deducted at all"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(109, 320)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 247
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(239, 32)
        Me.Label6.TabIndex = 246
        Me.Label6.Text = vbCrLf & "If not, give details of defaults committed"
        '
        'cbo14
        '
        Me.cbo14.AutoCompleteCustomSource.AddRange(New String() {"Select", "Yes", "No"})
        Me.cbo14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo14.FormattingEnabled = True
        Me.cbo14.Items.AddRange(New Object() {"Select", "Yes", "No", "Not Applicable"})
        Me.cbo14.Location = New System.Drawing.Point(660, 227)
        Me.cbo14.Name = "cbo14"
        Me.cbo14.Size = New System.Drawing.Size(83, 21)
        Me.cbo14.TabIndex = 245
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(641, 32)
        Me.Label5.TabIndex = 244
        Me.Label5.Text = "14 Wheather the assessee has deducted tax at source and paid the amount so deduc" & _
            "ted to the credit of the " & vbCrLf & "     Central Government in accordance with the provisio" & _
            "ns of Chapter XVIIB? *"
        '
        'spr13
        '
        Me.spr13.About = "3.0.2004.2005"
        Me.spr13.AccessibleDescription = "spr13, Sheet1, Row 0, Column 0, "
        Me.spr13.BackColor = System.Drawing.SystemColors.Control
        Me.spr13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr13.ContextMenuStrip = Me.mnuSpread
        Me.spr13.EditModeReplace = True
        Me.spr13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr13.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr13.Location = New System.Drawing.Point(3, 45)
        Me.spr13.Name = "spr13"
        Me.spr13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr13.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr13_Sheet1})
        Me.spr13.Size = New System.Drawing.Size(929, 146)
        Me.spr13.TabIndex = 243
        TipAppearance48.BackColor = System.Drawing.SystemColors.Info
        TipAppearance48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance48.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr13.TextTipAppearance = TipAppearance48
        '
        'spr13_Sheet1
        '
        Me.spr13_Sheet1.Reset()
        Me.spr13_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr13_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr13_Sheet1.ColumnCount = 4
        Me.spr13_Sheet1.RowCount = 5
        Me.spr13_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of Banks/Financial Institution from whom loan/overdraft taken"
        Me.spr13_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Maximum amount outstanding at any time during the year"
        Me.spr13_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Details of Security including collateral security offered, if any"
        Me.spr13_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Name and address of the guarantor, if any"
        Me.spr13_Sheet1.ColumnHeader.Rows.Get(0).Height = 54.0!
        TextCellType36.MaxLength = 66666666
        TextCellType36.Multiline = True
        TextCellType36.WordWrap = True
        Me.spr13_Sheet1.Columns.Get(0).CellType = TextCellType36
        Me.spr13_Sheet1.Columns.Get(0).Label = "Name of Banks/Financial Institution from whom loan/overdraft taken"
        Me.spr13_Sheet1.Columns.Get(0).Width = 289.0!
        NumberCellType48.DecimalPlaces = 0
        NumberCellType48.MaximumValue = 99999999999999.0R
        NumberCellType48.MinimumValue = -99999999.0R
        Me.spr13_Sheet1.Columns.Get(1).CellType = NumberCellType48
        Me.spr13_Sheet1.Columns.Get(1).Label = "Maximum amount outstanding at any time during the year"
        Me.spr13_Sheet1.Columns.Get(1).Width = 157.0!
        TextCellType37.MaxLength = 9999999
        TextCellType37.Multiline = True
        TextCellType37.WordWrap = True
        Me.spr13_Sheet1.Columns.Get(2).CellType = TextCellType37
        Me.spr13_Sheet1.Columns.Get(2).Label = "Details of Security including collateral security offered, if any"
        Me.spr13_Sheet1.Columns.Get(2).Width = 175.0!
        TextCellType38.MaxLength = 2147483647
        TextCellType38.Multiline = True
        TextCellType38.WordWrap = True
        Me.spr13_Sheet1.Columns.Get(3).CellType = TextCellType38
        Me.spr13_Sheet1.Columns.Get(3).Label = "Name and address of the guarantor, if any"
        Me.spr13_Sheet1.Columns.Get(3).Width = 254.0!
        Me.spr13_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr13_Sheet1.Rows.Get(0).Height = 26.0!
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spr13_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cbo13
        '
        Me.cbo13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo13.FormattingEnabled = True
        Me.cbo13.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo13.Location = New System.Drawing.Point(660, 13)
        Me.cbo13.Name = "cbo13"
        Me.cbo13.Size = New System.Drawing.Size(83, 21)
        Me.cbo13.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(586, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "13  Particulars of each loan/overdraft taken from a bank or financial institution" & _
            " in the following form: *"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.txt15b)
        Me.TabPage8.Controls.Add(Me.spr15)
        Me.TabPage8.Controls.Add(Me.Label3)
        Me.TabPage8.Controls.Add(Me.cbo15b)
        Me.TabPage8.Controls.Add(Me.Label2)
        Me.TabPage8.Controls.Add(Me.Label1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1356, 679)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Annexure 15"
        '
        'txt15b
        '
        Me.txt15b.Enabled = False
        Me.txt15b.Location = New System.Drawing.Point(233, 238)
        Me.txt15b.Multiline = True
        Me.txt15b.Name = "txt15b"
        Me.txt15b.Size = New System.Drawing.Size(435, 59)
        Me.txt15b.TabIndex = 245
        '
        'spr15
        '
        Me.spr15.About = "3.0.2004.2005"
        Me.spr15.AccessibleDescription = "spr15, Sheet1, Row 0, Column 0, "
    End Sub

End Class
