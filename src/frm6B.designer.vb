Partial Class frm6B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm6B))
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim ComboBoxCellType1 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance2 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim DateTimeCellType15 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim NumberCellType15 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance3 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim DateTimeCellType16 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim NumberCellType16 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance4 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim ComboBoxCellType3 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType4 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim NumberCellType17 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance5 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim ComboBoxCellType5 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType6 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim NumberCellType18 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance6 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim MaskCellType1 As FarPoint.Win.Spread.CellType.MaskCellType = New FarPoint.Win.Spread.CellType.MaskCellType()
        Dim ComboBoxCellType7 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim ComboBoxCellType2 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Dim NumberCellType20 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TipAppearance7 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType19 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(19, 679)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 13)
        Me.Label45.TabIndex = 251
        '
        'spr7
        '
        Me.spr7.About = "3.0.2004.2005"
        Me.spr7.AccessibleDescription = "spr7, Sheet1, Row 0, Column 0, "
        Me.spr7.BackColor = System.Drawing.SystemColors.Control
        Me.spr7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr7.ContextMenuStrip = Me.mnuSpread
        Me.spr7.EditModeReplace = True
        Me.spr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr7.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr7.Location = New System.Drawing.Point(49, 383)
        Me.spr7.Name = "spr7"
        Me.spr7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr7.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr7_Sheet1})
        Me.spr7.Size = New System.Drawing.Size(759, 131)
        Me.spr7.TabIndex = 250
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr7.TextTipAppearance = TipAppearance1
        '
        'spr7_Sheet1
        '
        Me.spr7_Sheet1.Reset()
        Me.spr7_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr7_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr7_Sheet1.ColumnCount = 3
        Me.spr7_Sheet1.ColumnHeader.RowCount = 2
        Me.spr7_Sheet1.RowCount = 5
        Me.spr7_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Payment Type"
        Me.spr7_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Amount"
        Me.spr7_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Remarks,if any"
        Me.spr7_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        ComboBoxCellType1.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType1.Items = New String() {"Bonus", "Commission", "Interest", "Remunartion", "Salary"}
        Me.spr7_Sheet1.Columns.Get(0).CellType = ComboBoxCellType1
        Me.spr7_Sheet1.Columns.Get(0).Label = "Payment Type"
        Me.spr7_Sheet1.Columns.Get(0).Width = 179.0!
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.MaximumValue = 99999999999999.0R
        NumberCellType1.MinimumValue = -10000000.0R
        Me.spr7_Sheet1.Columns.Get(1).CellType = NumberCellType1
        Me.spr7_Sheet1.Columns.Get(1).Label = "Amount"
        Me.spr7_Sheet1.Columns.Get(1).Width = 187.0!
        Me.spr7_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr7_Sheet1.Columns.Get(2).Label = "Remarks,if any"
        Me.spr7_Sheet1.Columns.Get(2).Width = 335.0!
        Me.spr7_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr7_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        Me.spr7_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cbo7
        '
        Me.cbo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo7.FormattingEnabled = True
        Me.cbo7.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo7.Location = New System.Drawing.Point(49, 359)
        Me.cbo7.Name = "cbo7"
        Me.cbo7.Size = New System.Drawing.Size(121, 21)
        Me.cbo7.TabIndex = 20
        '
        'txt6b
        '
        Me.txt6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt6b.Location = New System.Drawing.Point(49, 295)
        Me.txt6b.Multiline = True
        Me.txt6b.Name = "txt6b"
        Me.txt6b.Size = New System.Drawing.Size(643, 39)
        Me.txt6b.TabIndex = 19
        '
        'txt6aiv
        '
        Me.txt6aiv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt6aiv.Location = New System.Drawing.Point(724, 228)
        Me.txt6aiv.Name = "txt6aiv"
        Me.txt6aiv.Size = New System.Drawing.Size(166, 20)
        Me.txt6aiv.TabIndex = 18
        Me.txt6aiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt6aiii
        '
        Me.txt6aiii.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt6aiii.Location = New System.Drawing.Point(723, 186)
        Me.txt6aiii.Name = "txt6aiii"
        Me.txt6aiii.Size = New System.Drawing.Size(166, 20)
        Me.txt6aiii.TabIndex = 17
        Me.txt6aiii.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt6aii
        '
        Me.txt6aii.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt6aii.Location = New System.Drawing.Point(723, 146)
        Me.txt6aii.Name = "txt6aii"
        Me.txt6aii.Size = New System.Drawing.Size(166, 20)
        Me.txt6aii.TabIndex = 16
        Me.txt6aii.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt6ai
        '
        Me.txt6ai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt6ai.Location = New System.Drawing.Point(723, 118)
        Me.txt6ai.Name = "txt6ai"
        Me.txt6ai.Size = New System.Drawing.Size(166, 20)
        Me.txt6ai.TabIndex = 15
        Me.txt6ai.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.Image = CType(resources.GetObject("Label42.Image"), System.Drawing.Image)
        Me.Label42.Location = New System.Drawing.Point(699, 232)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(23, 13)
        Me.Label42.TabIndex = 12
        '
        'txt5ii
        '
        Me.txt5ii.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt5ii.Location = New System.Drawing.Point(246, 43)
        Me.txt5ii.Multiline = True
        Me.txt5ii.Name = "txt5ii"
        Me.txt5ii.Size = New System.Drawing.Size(643, 40)
        Me.txt5ii.TabIndex = 10
        '
        'cbo5i
        '
        Me.cbo5i.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo5i.FormattingEnabled = True
        Me.cbo5i.Items.AddRange(New Object() {"Select", "Yes", "No", "Not applicable"})
        Me.cbo5i.Location = New System.Drawing.Point(771, 15)
        Me.cbo5i.Name = "cbo5i"
        Me.cbo5i.Size = New System.Drawing.Size(121, 21)
        Me.cbo5i.TabIndex = 9
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(19, 340)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(846, 32)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "7.   Where the assessee is a firm, details of payments by way of interest, salary" & _
            ", bonus, commission or remuneration to the partners of the firm"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(34, 261)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(843, 48)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "(b)   Whether the expenditure incurred by the assessee in respect of any of the " & _
            "items referred to in (a) above exceeds the amount admissible under the Income-tax" & _
            " Act/Rules? If so,give details."
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(59, 232)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(792, 32)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "(iv)  Entertainment [including the amount of entertainment allowance paid to any " & _
            "employee or other person]"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(59, 197)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 16)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "(iii)  Travelling"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(59, 157)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(391, 16)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "(ii)  Maintenance of accommodation in the nature of guest house *"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(59, 125)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(111, 16)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "(i)  Advertisement"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(19, 96)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(412, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "6.  (a)  Amount of expenditure incurred by the assessee in respect of :"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(34, 43)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(206, 16)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "(ii) Details of discrepancies, if any"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(19, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(858, 32)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "5.  (i)  Has the assessee conducted physical verification of raw materials, store" & _
            "s and finished products, or the goods dealt in? *"
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.txt9f)
        Me.TabPage5.Controls.Add(Me.txt9e)
        Me.TabPage5.Controls.Add(Me.txt9d)
        Me.TabPage5.Controls.Add(Me.txt9c)
        Me.TabPage5.Controls.Add(Me.spr9b)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.spr9a)
        Me.TabPage5.Controls.Add(Me.Label25)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.spr8ii)
        Me.TabPage5.Controls.Add(Me.cbo8ii)
        Me.TabPage5.Controls.Add(Me.spr8i)
        Me.TabPage5.Controls.Add(Me.cbo8i)
        Me.TabPage5.Controls.Add(Me.cbo8)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1356, 679)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Annexure 8-9"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(482, 933)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 16)
        Me.Label31.TabIndex = 273
        Me.Label31.Text = "Rs."
        '
        'txt9f
        '
        Me.txt9f.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt9f.Location = New System.Drawing.Point(511, 976)
        Me.txt9f.Name = "txt9f"
        Me.txt9f.Size = New System.Drawing.Size(334, 22)
        Me.txt9f.TabIndex = 272
        '
        'txt9e
        '
        Me.txt9e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt9e.Location = New System.Drawing.Point(511, 930)
        Me.txt9e.Name = "txt9e"
        Me.txt9e.Size = New System.Drawing.Size(334, 22)
        Me.txt9e.TabIndex = 271
        Me.txt9e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9d
        '
        Me.txt9d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt9d.Location = New System.Drawing.Point(511, 875)
        Me.txt9d.Name = "txt9d"
        Me.txt9d.Size = New System.Drawing.Size(334, 22)
        Me.txt9d.TabIndex = 270
        '
        'txt9c
        '
        Me.txt9c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt9c.Location = New System.Drawing.Point(511, 822)
        Me.txt9c.Name = "txt9c"
        Me.txt9c.Size = New System.Drawing.Size(334, 22)
        Me.txt9c.TabIndex = 269
        '
        'spr9b
        '
        Me.spr9b.About = "3.0.2004.2005"
        Me.spr9b.AccessibleDescription = "spr9b, Sheet1, Row 0, Column 0, "
        Me.spr9b.BackColor = System.Drawing.SystemColors.Control
        Me.spr9b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr9b.ContextMenuStrip = Me.mnuSpread
        Me.spr9b.EditModeReplace = True
        Me.spr9b.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spr9b.Location = New System.Drawing.Point(75, 678)
        Me.spr9b.Name = "spr9b"
        Me.spr9b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr9b.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr9b_Sheet1})
        Me.spr9b.Size = New System.Drawing.Size(546, 130)
        Me.spr9b.TabIndex = 268
        TipAppearance2.BackColor = System.Drawing.SystemColors.Info
        TipAppearance2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr9b.TextTipAppearance = TipAppearance2
        '
        'spr9b_Sheet1
        '
        Me.spr9b_Sheet1.Reset()
        Me.spr9b_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr9b_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr9b_Sheet1.ColumnCount = 3
        Me.spr9b_Sheet1.ColumnHeader.RowCount = 2
        Me.spr9b_Sheet1.RowCount = 5
        Me.spr9b_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Particulars of payment"
        Me.spr9b_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Date of payment"
        Me.spr9b_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Amount"
        Me.spr9b_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        Me.spr9b_Sheet1.Columns.Get(0).Label = "Particulars of payment"
        Me.spr9b_Sheet1.Columns.Get(0).Width = 165.0!
        DateTimeCellType15.Calendar = CType(resources.GetObject("DateTimeCellType15.Calendar"), System.Globalization.Calendar)
        DateTimeCellType15.CalendarDayFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeCellType15.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType15.DateDefault = New Date(2013, 10, 29, 17, 33, 27, 0)
        DateTimeCellType15.TimeDefault = New Date(2013, 10, 29, 17, 33, 27, 0)
        Me.spr9b_Sheet1.Columns.Get(1).CellType = DateTimeCellType15
        Me.spr9b_Sheet1.Columns.Get(1).Label = "Date of payment"
        Me.spr9b_Sheet1.Columns.Get(1).Width = 181.0!
        NumberCellType15.DecimalPlaces = 0
        NumberCellType15.MaximumValue = 99999999999999.0R
        NumberCellType15.MinimumValue = -10000000.0R
        Me.spr9b_Sheet1.Columns.Get(2).CellType = NumberCellType15
        Me.spr9b_Sheet1.Columns.Get(2).Label = "Amount"
        Me.spr9b_Sheet1.Columns.Get(2).Width = 136.0!
        Me.spr9b_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr9b_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        Me.spr9b_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(58, 1133)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 16)
        Me.Label30.TabIndex = 267
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(46, 976)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(366, 32)
        Me.Label29.TabIndex = 266
        Me.Label29.Text = "(f)   Where the assessee is a company, the amount of interest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       on deposits not allowable unde" & _
            "r section 40A(8)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(46, 930)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(364, 32)
        Me.Label28.TabIndex = 265
        Me.Label28.Text = "(e)   Provisions for payment of gratuity not allowable - section" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       40A(7)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(46, 875)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(348, 48)
        Me.Label27.TabIndex = 264
        Me.Label27.Text = "(d)   Particulars of expenditure incurred by way of fees and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        salary to an ex-employe" & _
            "e in excess of Rs. 60,000 -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        section 40A(6) **"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(46, 822)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(355, 32)
        Me.Label26.TabIndex = 263
        Me.Label26.Text = "(c)   Particulars of expenditure or allowance in excess of the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       limits specified in " & _
            "section 40A(5)(c) **"
        '
        'spr9a
        '
        Me.spr9a.About = "3.0.2004.2005"
        Me.spr9a.AccessibleDescription = "spr9a, Sheet1, Row 0, Column 0, "
        Me.spr9a.BackColor = System.Drawing.SystemColors.Control
        Me.spr9a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr9a.ContextMenuStrip = Me.mnuSpread
        Me.spr9a.EditModeReplace = True
        Me.spr9a.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spr9a.Location = New System.Drawing.Point(75, 518)
        Me.spr9a.Name = "spr9a"
        Me.spr9a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr9a.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr9a_Sheet1})
        Me.spr9a.Size = New System.Drawing.Size(546, 133)
        Me.spr9a.TabIndex = 261
        TipAppearance3.BackColor = System.Drawing.SystemColors.Info
        TipAppearance3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr9a.TextTipAppearance = TipAppearance3
        '
        'spr9a_Sheet1
        '
        Me.spr9a_Sheet1.Reset()
        Me.spr9a_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr9a_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr9a_Sheet1.ColumnCount = 3
        Me.spr9a_Sheet1.ColumnHeader.RowCount = 2
        Me.spr9a_Sheet1.RowCount = 5
        Me.spr9a_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Particulars of payment"
        Me.spr9a_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Date of payment"
        Me.spr9a_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Amount"
        Me.spr9a_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        Me.spr9a_Sheet1.Columns.Get(0).Label = "Particulars of payment"
        Me.spr9a_Sheet1.Columns.Get(0).Width = 165.0!
        DateTimeCellType16.Calendar = CType(resources.GetObject("DateTimeCellType16.Calendar"), System.Globalization.Calendar)
        DateTimeCellType16.CalendarDayFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeCellType16.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType16.DateDefault = New Date(2013, 10, 29, 17, 32, 20, 0)
        DateTimeCellType16.TimeDefault = New Date(2013, 10, 29, 17, 32, 20, 0)
        Me.spr9a_Sheet1.Columns.Get(1).CellType = DateTimeCellType16
        Me.spr9a_Sheet1.Columns.Get(1).Label = "Date of payment"
        Me.spr9a_Sheet1.Columns.Get(1).Width = 181.0!
        NumberCellType16.DecimalPlaces = 0
        NumberCellType16.MaximumValue = 99999999999999.0R
        NumberCellType16.MinimumValue = -10000000.0R
        Me.spr9a_Sheet1.Columns.Get(2).CellType = NumberCellType16
        Me.spr9a_Sheet1.Columns.Get(2).Label = "Amount"
        Me.spr9a_Sheet1.Columns.Get(2).Width = 136.0!
        Me.spr9a_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr9a_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        Me.spr9a_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(46, 659)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(710, 16)
        Me.Label25.TabIndex = 260
        Me.Label25.Text = "(b)   Particulars of payments in excess of Rs. 20,000 * made otherwise than by a " & _
            "crossed cheque or draft - section 40A(3)"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(46, 492)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(734, 23)
        Me.Label24.TabIndex = 259
        Me.Label24.Text = "(a)  Particulars of payments which appear to be excessive or unreasonable in term" & _
            "s of section 40A(2)(a)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(27, 471)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(336, 16)
        Me.Label23.TabIndex = 258
        Me.Label23.Text = "9.  Details of amounts not deductible under section 40A :"
        '
        'spr8ii
        '
        Me.spr8ii.About = "3.0.2004.2005"
        Me.spr8ii.AccessibleDescription = "spr8ii, Sheet1, Row 0, Column 0, "
        Me.spr8ii.BackColor = System.Drawing.SystemColors.Control
        Me.spr8ii.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr8ii.ContextMenuStrip = Me.mnuSpread
        Me.spr8ii.EditModeReplace = True
        Me.spr8ii.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spr8ii.Location = New System.Drawing.Point(30, 307)
        Me.spr8ii.Name = "spr8ii"
        Me.spr8ii.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr8ii.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr8ii_Sheet1})
        Me.spr8ii.Size = New System.Drawing.Size(1040, 158)
        Me.spr8ii.TabIndex = 257
        TipAppearance4.BackColor = System.Drawing.SystemColors.Info
        TipAppearance4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr8ii.TextTipAppearance = TipAppearance4
        '
        'spr8ii_Sheet1
        '
        Me.spr8ii_Sheet1.Reset()
        Me.spr8ii_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr8ii_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr8ii_Sheet1.ColumnCount = 5
        Me.spr8ii_Sheet1.RowCount = 5
        Me.spr8ii_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of person"
        Me.spr8ii_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Relation to Company"
        Me.spr8ii_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Wheather any such person(Col 1/2) is an employee of the assessee or not"
        Me.spr8ii_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Expenditure/allowance in respect of assets of the company"
        Me.spr8ii_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Remarks, if any"
        Me.spr8ii_Sheet1.ColumnHeader.Rows.Get(0).Height = 52.0!
        Me.spr8ii_Sheet1.Columns.Get(0).Label = "Name of person"
        Me.spr8ii_Sheet1.Columns.Get(0).Width = 234.0!
        ComboBoxCellType3.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType3.Items = New String() {"Director", "Person who has a substantial intrest in the company", "Relative of the director or of person who has a substancial intrest in the company"}
        Me.spr8ii_Sheet1.Columns.Get(1).CellType = ComboBoxCellType3
        Me.spr8ii_Sheet1.Columns.Get(1).Label = "Relation to Company"
        Me.spr8ii_Sheet1.Columns.Get(1).Width = 156.0!
        ComboBoxCellType4.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType4.ItemData = New String() {"Yes", "No"}
        ComboBoxCellType4.Items = New String() {"Yes", "No"}
        Me.spr8ii_Sheet1.Columns.Get(2).CellType = ComboBoxCellType4
        Me.spr8ii_Sheet1.Columns.Get(2).Label = "Wheather any such person(Col 1/2) is an employee of the assessee or not"
        Me.spr8ii_Sheet1.Columns.Get(2).Width = 227.0!
        NumberCellType17.DecimalPlaces = 0
        NumberCellType17.MaximumValue = 99999999999999.0R
        NumberCellType17.MinimumValue = -10000000.0R
        Me.spr8ii_Sheet1.Columns.Get(3).CellType = NumberCellType17
        Me.spr8ii_Sheet1.Columns.Get(3).Label = "Expenditure/allowance in respect of assets of the company"
        Me.spr8ii_Sheet1.Columns.Get(3).Width = 174.0!
        Me.spr8ii_Sheet1.Columns.Get(4).Label = "Remarks, if any"
        Me.spr8ii_Sheet1.Columns.Get(4).Width = 190.0!
        Me.spr8ii_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr8ii_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cbo8ii
        '
        Me.cbo8ii.AutoCompleteCustomSource.AddRange(New String() {"Select", "Yes ", "No"})
        Me.cbo8ii.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo8ii.Enabled = False
        Me.cbo8ii.FormattingEnabled = True
        Me.cbo8ii.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo8ii.Location = New System.Drawing.Point(503, 277)
        Me.cbo8ii.Name = "cbo8ii"
        Me.cbo8ii.Size = New System.Drawing.Size(121, 24)
        Me.cbo8ii.TabIndex = 256
        '
        'spr8i
        '
        Me.spr8i.About = "3.0.2004.2005"
        Me.spr8i.AccessibleDescription = "spr8i, Sheet1, Row 0, Column 0, "
        Me.spr8i.BackColor = System.Drawing.SystemColors.Control
        Me.spr8i.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr8i.ContextMenuStrip = Me.mnuSpread
        Me.spr8i.EditModeReplace = True
        Me.spr8i.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spr8i.Location = New System.Drawing.Point(30, 114)
        Me.spr8i.Name = "spr8i"
        Me.spr8i.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr8i.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr8i_Sheet1})
        Me.spr8i.Size = New System.Drawing.Size(978, 138)
        Me.spr8i.TabIndex = 255
        TipAppearance5.BackColor = System.Drawing.SystemColors.Info
        TipAppearance5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr8i.TextTipAppearance = TipAppearance5
        '
        'spr8i_Sheet1
        '
        Me.spr8i_Sheet1.Reset()
        Me.spr8i_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr8i_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr8i_Sheet1.ColumnCount = 5
        Me.spr8i_Sheet1.RowCount = 5
        Me.spr8i_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of person"
        Me.spr8i_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Relation to Company"
        Me.spr8i_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Type of Expenditure"
        Me.spr8i_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount of Expenditure"
        Me.spr8i_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Remarks, if any"
        Me.spr8i_Sheet1.ColumnHeader.Rows.Get(0).Height = 29.0!
        Me.spr8i_Sheet1.Columns.Get(0).Label = "Name of person"
        Me.spr8i_Sheet1.Columns.Get(0).Width = 262.0!
        ComboBoxCellType5.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType5.Items = New String() {"Director", "Person who has a substantial intrest in the company", "Relative of the director or of person who has a substancial intrest in the company"}
        Me.spr8i_Sheet1.Columns.Get(1).CellType = ComboBoxCellType5
        Me.spr8i_Sheet1.Columns.Get(1).Label = "Relation to Company"
        Me.spr8i_Sheet1.Columns.Get(1).Width = 156.0!
        ComboBoxCellType6.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType6.Items = New String() {"Amenity", "Benefit", "Remunaration"}
        Me.spr8i_Sheet1.Columns.Get(2).CellType = ComboBoxCellType6
        Me.spr8i_Sheet1.Columns.Get(2).Label = "Type of Expenditure"
        Me.spr8i_Sheet1.Columns.Get(2).Width = 149.0!
        NumberCellType18.DecimalPlaces = 0
        NumberCellType18.MaximumValue = 99999999999999.0R
        NumberCellType18.MinimumValue = -10000000.0R
        Me.spr8i_Sheet1.Columns.Get(3).CellType = NumberCellType18
        Me.spr8i_Sheet1.Columns.Get(3).Label = "Amount of Expenditure"
        Me.spr8i_Sheet1.Columns.Get(3).Width = 135.0!
        Me.spr8i_Sheet1.Columns.Get(4).Label = "Remarks, if any"
        Me.spr8i_Sheet1.Columns.Get(4).Width = 217.0!
        Me.spr8i_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr8i_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cbo8i
        '
        Me.cbo8i.AutoCompleteCustomSource.AddRange(New String() {"Select", "Yes ", "No"})
        Me.cbo8i.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo8i.Enabled = False
        Me.cbo8i.FormattingEnabled = True
        Me.cbo8i.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo8i.Location = New System.Drawing.Point(582, 65)
        Me.cbo8i.Name = "cbo8i"
        Me.cbo8i.Size = New System.Drawing.Size(121, 24)
        Me.cbo8i.TabIndex = 4
        '
        'cbo8
        '
        Me.cbo8.AutoCompleteCustomSource.AddRange(New String() {"Select", "Yes ", "No"})
        Me.cbo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo8.FormattingEnabled = True
        Me.cbo8.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo8.Location = New System.Drawing.Point(582, 28)
        Me.cbo8.Name = "cbo8"
        Me.cbo8.Size = New System.Drawing.Size(121, 24)
        Me.cbo8.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(46, 255)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(962, 36)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(46, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(456, 64)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = resources.GetString("Label21.Text")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(27, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(320, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "8.  Where the assessee is a company, give details of"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.spr12)
        Me.TabPage6.Controls.Add(Me.cbo12)
        Me.TabPage6.Controls.Add(Me.Label18)
        Me.TabPage6.Controls.Add(Me.spr11c)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.spr11b)
        Me.TabPage6.Controls.Add(Me.Label16)
        Me.TabPage6.Controls.Add(Me.spr11a)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.spr10)
        Me.TabPage6.Controls.Add(Me.cbo10)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1356, 679)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Annexure 10-12"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(66, 989)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 13)
        Me.Label19.TabIndex = 255
        '
        'spr12
        '
        Me.spr12.About = "3.0.2004.2005"
        Me.spr12.AccessibleDescription = "spr12, Sheet1, Row 0, Column 0, "
        Me.spr12.BackColor = System.Drawing.SystemColors.Control
        Me.spr12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr12.ContextMenuStrip = Me.mnuSpread
        Me.spr12.EditModeReplace = True
        Me.spr12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr12.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spr12.Location = New System.Drawing.Point(55, 742)
        Me.spr12.Name = "spr12"
        Me.spr12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr12.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr12_Sheet1})
        Me.spr12.Size = New System.Drawing.Size(1146, 161)
        Me.spr12.TabIndex = 254
        TipAppearance6.BackColor = System.Drawing.SystemColors.Info
        TipAppearance6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr12.TextTipAppearance = TipAppearance6
        '
        'spr12_Sheet1
        '
        Me.spr12_Sheet1.Reset()
        Me.spr12_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr12_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr12_Sheet1.ColumnCount = 9
        Me.spr12_Sheet1.RowCount = 5
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of lender"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Address of lender"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "PAN of lender"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Wheather Amount borrowed on Hundi?"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Wheather loan account squared up during the year"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Maximum amount outstanding at any time during the year"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Rate of interest paid"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "Details of security including collateral security offered if any"
        Me.spr12_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "Name and address of the guarantor, if any"
        Me.spr12_Sheet1.ColumnHeader.Rows.Get(0).Height = 69.0!
        Me.spr12_Sheet1.Columns.Get(0).Label = "Name of lender"
        Me.spr12_Sheet1.Columns.Get(0).Width = 150.0!
        Me.spr12_Sheet1.Columns.Get(1).Label = "Address of lender"
        Me.spr12_Sheet1.Columns.Get(1).Width = 120.0!
        MaskCellType1.CustomMaskCharacters = New String() {"", "", "", "", "", "", "", "", "", ""}
        MaskCellType1.Mask = "UUUUU####U"
        Me.spr12_Sheet1.Columns.Get(2).CellType = MaskCellType1
        Me.spr12_Sheet1.Columns.Get(2).Label = "PAN of lender"
        Me.spr12_Sheet1.Columns.Get(2).Width = 106.0!
        ComboBoxCellType7.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType7.ItemData = New String() {"Yes", "No"}
        ComboBoxCellType7.Items = New String() {"Yes", "No"}
        Me.spr12_Sheet1.Columns.Get(3).CellType = ComboBoxCellType7
        Me.spr12_Sheet1.Columns.Get(3).Label = "Wheather Amount borrowed on Hundi?"
        Me.spr12_Sheet1.Columns.Get(3).Width = 99.0!
        ComboBoxCellType2.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType2.ItemData = New String() {"Yes", "No"}
        ComboBoxCellType2.Items = New String() {"Yes", "No"}
        Me.spr12_Sheet1.Columns.Get(4).CellType = ComboBoxCellType2
        Me.spr12_Sheet1.Columns.Get(4).Label = "Wheather loan account squared up during the year"
        Me.spr12_Sheet1.Columns.Get(4).Width = 114.0!
        NumberCellType20.DecimalPlaces = 0
        NumberCellType20.MaximumValue = 99999999999999.0R
        NumberCellType20.MinimumValue = -10000000.0R
        Me.spr12_Sheet1.Columns.Get(5).CellType = NumberCellType20
        Me.spr12_Sheet1.Columns.Get(5).Label = "Maximum amount outstanding at any time during the year"
        Me.spr12_Sheet1.Columns.Get(5).Width = 129.0!
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.MaximumValue = 100.0R
        NumberCellType2.MinimumValue = -10000000.0R
        Me.spr12_Sheet1.Columns.Get(6).CellType = NumberCellType2
        Me.spr12_Sheet1.Columns.Get(6).Label = "Rate of interest paid"
        Me.spr12_Sheet1.Columns.Get(6).Width = 79.0!
        Me.spr12_Sheet1.Columns.Get(7).Label = "Details of security including collateral security offered if any"
        Me.spr12_Sheet1.Columns.Get(7).Width = 133.0!
        Me.spr12_Sheet1.Columns.Get(8).Label = "Name and address of the guarantor, if any"
        Me.spr12_Sheet1.Columns.Get(8).Width = 158.0!
        Me.spr12_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr12_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cbo12
        '
        Me.cbo12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo12.FormattingEnabled = True
        Me.cbo12.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo12.Location = New System.Drawing.Point(262, 715)
        Me.cbo12.Name = "cbo12"
        Me.cbo12.Size = New System.Drawing.Size(92, 21)
        Me.cbo12.TabIndex = 253
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 695)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(618, 32)
        Me.Label18.TabIndex = 252
        Me.Label18.Text = "12        Particulars of each loan taken by the assessee (other than any loan tak" & _
            "en from a bank or financial" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            institution) in the following form: *"
        '
        'spr11c
        '
        Me.spr11c.About = "3.0.2004.2005"
        Me.spr11c.AccessibleDescription = "spr11c, Sheet1, Row 0, Column 0, "
        Me.spr11c.BackColor = System.Drawing.SystemColors.Control
        Me.spr11c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr11c.ContextMenuStrip = Me.mnuSpread
        Me.spr11c.EditModeReplace = True
        Me.spr11c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr11c.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr11c.Location = New System.Drawing.Point(231, 550)
        Me.spr11c.Name = "spr11c"
        Me.spr11c.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr11c.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr11c_Sheet1})
        Me.spr11c.Size = New System.Drawing.Size(512, 129)
        Me.spr11c.TabIndex = 251
        TipAppearance7.BackColor = System.Drawing.SystemColors.Info
        TipAppearance7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr11c.TextTipAppearance = TipAppearance7
        '
        'spr11c_Sheet1
        '
        Me.spr11c_Sheet1.Reset()
        Me.spr11c_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr11c_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr11c_Sheet1.ColumnCount = 2
        Me.spr11c_Sheet1.ColumnHeader.RowCount = 2
        Me.spr11c_Sheet1.RowCount = 5
        Me.spr11c_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Particulars"
        Me.spr11c_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Amount"
        Me.spr11c_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        TextCellType1.WordWrap = True
        Me.spr11c_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.spr11c_Sheet1.Columns.Get(0).Label = "Particulars"
        Me.spr11c_Sheet1.Columns.Get(0).Width = 212.0!
        NumberCellType19.DecimalPlaces = 0
        NumberCellType19.MaximumValue = 99999999999999.0R
        NumberCellType19.MinimumValue = -10000000.0R
        Me.spr11c_Sheet1.Columns.Get(1).CellType = NumberCellType19
        Me.spr11c_Sheet1.Columns.Get(1).Label = "Amount"
        Me.spr11c_Sheet1.Columns.Get(1).Width = 242.0!
        Me.spr11c_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr11c_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        Me.spr11c_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(38, 531)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(524, 16)
        Me.Label17.TabIndex = 250
        Me.Label17.Text = "(c)  Particulars of any liability of a contingent nature debited to the profit an" & _
            "d loss account"
        '
        'spr11b
        '
        Me.spr11b.About = "3.0.2004.2005"
        Me.spr11b.AccessibleDescription = "spr11b, Sheet1, Row 0, Column 0, "
        Me.spr11b.BackColor = System.Drawing.SystemColors.Control

    End Sub
End Class
