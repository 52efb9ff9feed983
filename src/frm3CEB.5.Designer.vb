Partial Class frm3CEB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3CEB))
        Dim TipAppearance4 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType1 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType2 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType3 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance7 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder2 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType4 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType5 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance8 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder3 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType6 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType7 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance9 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder4 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.Label43.Size = New System.Drawing.Size(928, 71)
        Me.Label43.TabIndex = 304
        Me.Label43.Text = resources.GetString("Label43.Text")
        '
        'cboPartB15
        '
        Me.cboPartB15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB15.FormattingEnabled = True
        Me.cboPartB15.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB15.Location = New System.Drawing.Point(910, 379)
        Me.cboPartB15.Name = "cboPartB15"
        Me.cboPartB15.Size = New System.Drawing.Size(68, 23)
        Me.cboPartB15.TabIndex = 302
        '
        'cboPartB17
        '
        Me.cboPartB17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB17.FormattingEnabled = True
        Me.cboPartB17.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB17.Location = New System.Drawing.Point(910, 903)
        Me.cboPartB17.Name = "cboPartB17"
        Me.cboPartB17.Size = New System.Drawing.Size(68, 23)
        Me.cboPartB17.TabIndex = 301
        '
        'lblPart27
        '
        Me.lblPart27.AutoSize = True
        Me.lblPart27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart27.Location = New System.Drawing.Point(8, 368)
        Me.lblPart27.Name = "lblPart27"
        Me.lblPart27.Size = New System.Drawing.Size(556, 45)
        Me.lblPart27.TabIndex = 300
        Me.lblPart27.Text = resources.GetString("lblPart27.Text")
        '
        'lblPart28
        '
        Me.lblPart28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart28.Location = New System.Drawing.Point(8, 618)
        Me.lblPart28.Name = "lblPart28"
        Me.lblPart28.Size = New System.Drawing.Size(970, 77)
        Me.lblPart28.TabIndex = 299
        Me.lblPart28.Text = resources.GetString("lblPart28.Text")
        '
        'sprPartB14
        '
        Me.sprPartB14.About = "3.0.2004.2005"
        Me.sprPartB14.AccessibleDescription = "sprPartB14, Sheet1, Row 0, Column 0, "
        Me.sprPartB14.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB14.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB14.EditModeReplace = True
        Me.sprPartB14.Enabled = False
        Me.sprPartB14.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB14.Location = New System.Drawing.Point(11, 113)
        Me.sprPartB14.Name = "sprPartB14"
        Me.sprPartB14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB14.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB14_Sheet1})
        Me.sprPartB14.Size = New System.Drawing.Size(967, 232)
        Me.sprPartB14.TabIndex = 297
        TipAppearance4.BackColor = System.Drawing.SystemColors.Info
        TipAppearance4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB14.TextTipAppearance = TipAppearance4
        '
        'sprPartB14_Sheet1
        '
        Me.sprPartB14_Sheet1.Reset()
        Me.sprPartB14_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartB14_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB14_Sheet1.ColumnCount = 10
        Me.sprPartB14_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB14_Sheet1.RowCount = 20
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transaction has been entered into"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Nature of financing agreement"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Currency in which transaction has taken place"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 4).ColumnSpan = 2
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Interest rate changed/paid in respect of each lending/ borrowing"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Number of units of each category of tangible property involved in the transaction"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 6).ColumnSpan = 3
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Amount paid/received or payable/receivable in eac transaction of purchase/sale/t" & _
            "ransfer/use, or lease rent paid/received or payable/receivable in respect of ea" & _
            "ch lease provided/entered into --"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 9).RowSpan = 2
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Nature of transaction"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "lending/borrowing."
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "Interest Rate"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "Type"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 7).Value = "As per books of account *"
        Me.sprPartB14_Sheet1.ColumnHeader.Cells.Get(1, 8).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB14_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB14_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder1
        Me.sprPartB14_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB14_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB14_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB14_Sheet1.ColumnHeader.Rows.Get(0).Height = 62.0!
        Me.sprPartB14_Sheet1.ColumnHeader.Rows.Get(1).Height = 83.0!
        TextCellType1.MaxLength = 125
        TextCellType1.Multiline = True
        TextCellType1.WordWrap = True
        Me.sprPartB14_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprPartB14_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB14_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB14_Sheet1.Columns.Get(0).Width = 105.0!
        TextCellType2.MaxLength = 150
        TextCellType2.Multiline = True
        TextCellType2.WordWrap = True
        Me.sprPartB14_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.sprPartB14_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB14_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB14_Sheet1.Columns.Get(1).Width = 91.0!
        Me.sprPartB14_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprPartB14_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB14_Sheet1.Columns.Get(2).Width = 71.0!
        TextCellType4.MaxLength = 75
        TextCellType4.Multiline = True
        TextCellType4.WordWrap = True
        Me.sprPartB14_Sheet1.Columns.Get(3).CellType = TextCellType4
        Me.sprPartB14_Sheet1.Columns.Get(3).Label = "Nature of transaction"
        Me.sprPartB14_Sheet1.Columns.Get(3).Width = 72.0!
        ComboBoxCellType1.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType1.Items = New String() {"Lending", "Borrowing"}
        Me.sprPartB14_Sheet1.Columns.Get(4).CellType = ComboBoxCellType1
        Me.sprPartB14_Sheet1.Columns.Get(4).Label = "lending/borrowing."
        Me.sprPartB14_Sheet1.Columns.Get(4).Width = 78.0!
        TextCellType5.MaxLength = 50
        TextCellType5.Multiline = True
        TextCellType5.WordWrap = True
        Me.sprPartB14_Sheet1.Columns.Get(5).CellType = TextCellType5
        Me.sprPartB14_Sheet1.Columns.Get(5).Label = "Interest Rate"
        Me.sprPartB14_Sheet1.Columns.Get(5).Width = 69.0!
        ComboBoxCellType2.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType2.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartB14_Sheet1.Columns.Get(6).CellType = ComboBoxCellType2
        Me.sprPartB14_Sheet1.Columns.Get(6).Label = "Type"
        Me.sprPartB14_Sheet1.Columns.Get(6).Width = 139.0!
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.MaximumValue = 99999999999999.0R
        NumberCellType1.MinimumValue = 0
        Me.sprPartB14_Sheet1.Columns.Get(7).CellType = NumberCellType1
        Me.sprPartB14_Sheet1.Columns.Get(7).Label = "As per books of account *"
        Me.sprPartB14_Sheet1.Columns.Get(7).Width = 93.0!
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.MaximumValue = 99999999999999.0R
        NumberCellType2.MinimumValue = 0
        Me.sprPartB14_Sheet1.Columns.Get(8).CellType = NumberCellType2
        Me.sprPartB14_Sheet1.Columns.Get(8).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB14_Sheet1.Columns.Get(8).Width = 102.0!
        ComboBoxCellType3.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType3.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType3.ListWidth = 320
        Me.sprPartB14_Sheet1.Columns.Get(9).CellType = ComboBoxCellType3
        Me.sprPartB14_Sheet1.Columns.Get(9).Width = 103.0!
        Me.sprPartB14_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB14_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB14_Sheet1.RowHeader.Columns.Get(0).Width = 24.0!
        Me.sprPartB14_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB14_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB14_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB14_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB14_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB14_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB14_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPartB14
        '
        Me.cboPartB14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB14.FormattingEnabled = True
        Me.cboPartB14.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB14.Location = New System.Drawing.Point(910, 57)
        Me.cboPartB14.Name = "cboPartB14"
        Me.cboPartB14.Size = New System.Drawing.Size(68, 23)
        Me.cboPartB14.TabIndex = 296
        '
        'lblPart26
        '
        Me.lblPart26.AutoSize = True
        Me.lblPart26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart26.Location = New System.Drawing.Point(8, 32)
        Me.lblPart26.Name = "lblPart26"
        Me.lblPart26.Size = New System.Drawing.Size(888, 75)
        Me.lblPart26.TabIndex = 295
        Me.lblPart26.Text = resources.GetString("lblPart26.Text")
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 884)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(911, 78)
        Me.Label42.TabIndex = 303
        Me.Label42.Text = resources.GetString("Label42.Text")
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.cboPartC25)
        Me.TabPage4.Controls.Add(Me.txtPartC252)
        Me.TabPage4.Controls.Add(Me.txtPartC251)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.txtPartC242)
        Me.TabPage4.Controls.Add(Me.txtPartC241)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.cboPartC24)
        Me.TabPage4.Controls.Add(Me.txtPartC23B2)
        Me.TabPage4.Controls.Add(Me.txtPartC23B1)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.txtPartC23A2)
        Me.TabPage4.Controls.Add(Me.txtPartC23A1)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.cboPartC23B)
        Me.TabPage4.Controls.Add(Me.cboPartC23A)
        Me.TabPage4.Controls.Add(Me.cboPartC22)
        Me.TabPage4.Controls.Add(Me.sprPartC25)
        Me.TabPage4.Controls.Add(Me.sprPartC24)
        Me.TabPage4.Controls.Add(Me.sprPartC23B)
        Me.TabPage4.Controls.Add(Me.sprPartC23A)
        Me.TabPage4.Controls.Add(Me.sprPartC22)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.txtPart3CAName)
        Me.TabPage4.Controls.Add(Me.txtPart3Date)
        Me.TabPage4.Controls.Add(Me.txtPart3CAAddress)
        Me.TabPage4.Controls.Add(Me.txtPart3Palce)
        Me.TabPage4.Controls.Add(Me.txtPart3MembershipNo)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Controls.Add(Me.Label60)
        Me.TabPage4.Controls.Add(Me.Label61)
        Me.TabPage4.Controls.Add(Me.txtPartC222)
        Me.TabPage4.Controls.Add(Me.txtPartC221)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.sprPartC21)
        Me.TabPage4.Controls.Add(Me.Label64)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1000, 647)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Annexure Part C"
        '
        'cboPartC25
        '
        Me.cboPartC25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartC25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartC25.FormattingEnabled = True
        Me.cboPartC25.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartC25.Location = New System.Drawing.Point(886, 1382)
        Me.cboPartC25.Name = "cboPartC25"
        Me.cboPartC25.Size = New System.Drawing.Size(87, 23)
        Me.cboPartC25.TabIndex = 299
        '
        'txtPartC252
        '
        Me.txtPartC252.BackColor = System.Drawing.Color.White
        Me.txtPartC252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC252.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC252.Location = New System.Drawing.Point(646, 1607)
        Me.txtPartC252.Name = "txtPartC252"
        Me.txtPartC252.ReadOnly = True
        Me.txtPartC252.Size = New System.Drawing.Size(151, 20)
        Me.txtPartC252.TabIndex = 298
        Me.txtPartC252.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPartC251
        '
        Me.txtPartC251.BackColor = System.Drawing.Color.White
        Me.txtPartC251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC251.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC251.Location = New System.Drawing.Point(497, 1607)
        Me.txtPartC251.Name = "txtPartC251"
        Me.txtPartC251.ReadOnly = True
        Me.txtPartC251.Size = New System.Drawing.Size(145, 20)
        Me.txtPartC251.TabIndex = 297
        Me.txtPartC251.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(451, 1608)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 17)
        Me.Label35.TabIndex = 296
        Me.Label35.Text = "Total"
        '
        'txtPartC242
        '
        Me.txtPartC242.BackColor = System.Drawing.Color.White
        Me.txtPartC242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC242.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC242.Location = New System.Drawing.Point(645, 1350)
        Me.txtPartC242.Name = "txtPartC242"
        Me.txtPartC242.ReadOnly = True
        Me.txtPartC242.Size = New System.Drawing.Size(151, 20)
        Me.txtPartC242.TabIndex = 295
        Me.txtPartC242.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPartC241
        '
        Me.txtPartC241.BackColor = System.Drawing.Color.White
        Me.txtPartC241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC241.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC241.Location = New System.Drawing.Point(496, 1350)
        Me.txtPartC241.Name = "txtPartC241"
        Me.txtPartC241.ReadOnly = True
        Me.txtPartC241.Size = New System.Drawing.Size(145, 20)
        Me.txtPartC241.TabIndex = 294
        Me.txtPartC241.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(451, 1352)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 17)
        Me.Label34.TabIndex = 293
        Me.Label34.Text = "Total"
        '
        'cboPartC24
        '
        Me.cboPartC24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartC24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartC24.FormattingEnabled = True
        Me.cboPartC24.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartC24.Location = New System.Drawing.Point(886, 1114)
        Me.cboPartC24.Name = "cboPartC24"
        Me.cboPartC24.Size = New System.Drawing.Size(87, 23)
        Me.cboPartC24.TabIndex = 292
        '
        'txtPartC23B2
        '
        Me.txtPartC23B2.BackColor = System.Drawing.Color.White
        Me.txtPartC23B2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC23B2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC23B2.Location = New System.Drawing.Point(648, 1068)
        Me.txtPartC23B2.Name = "txtPartC23B2"
        Me.txtPartC23B2.ReadOnly = True
        Me.txtPartC23B2.Size = New System.Drawing.Size(151, 20)
        Me.txtPartC23B2.TabIndex = 291
        Me.txtPartC23B2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPartC23B1
        '
        Me.txtPartC23B1.BackColor = System.Drawing.Color.White
        Me.txtPartC23B1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC23B1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC23B1.Location = New System.Drawing.Point(506, 1068)
        Me.txtPartC23B1.Name = "txtPartC23B1"
        Me.txtPartC23B1.ReadOnly = True
        Me.txtPartC23B1.Size = New System.Drawing.Size(138, 20)
        Me.txtPartC23B1.TabIndex = 290
        Me.txtPartC23B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(455, 1070)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 17)
        Me.Label33.TabIndex = 289
        Me.Label33.Text = "Total"
        '
        'txtPartC23A2
        '
        Me.txtPartC23A2.BackColor = System.Drawing.Color.White
        Me.txtPartC23A2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC23A2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC23A2.Location = New System.Drawing.Point(650, 789)
        Me.txtPartC23A2.Name = "txtPartC23A2"
        Me.txtPartC23A2.ReadOnly = True
        Me.txtPartC23A2.Size = New System.Drawing.Size(151, 20)
        Me.txtPartC23A2.TabIndex = 288
        Me.txtPartC23A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPartC23A1
        '
        Me.txtPartC23A1.BackColor = System.Drawing.Color.White
        Me.txtPartC23A1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartC23A1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartC23A1.Location = New System.Drawing.Point(508, 789)
        Me.txtPartC23A1.Name = "txtPartC23A1"
        Me.txtPartC23A1.ReadOnly = True
        Me.txtPartC23A1.Size = New System.Drawing.Size(138, 20)
        Me.txtPartC23A1.TabIndex = 287
        Me.txtPartC23A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(457, 792)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 17)
        Me.Label32.TabIndex = 286
        Me.Label32.Text = "Total"
        '
        'cboPartC23B
        '
        Me.cboPartC23B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartC23B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartC23B.FormattingEnabled = True
        Me.cboPartC23B.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartC23B.Location = New System.Drawing.Point(886, 817)
        Me.cboPartC23B.Name = "cboPartC23B"
        Me.cboPartC23B.Size = New System.Drawing.Size(87, 23)
        Me.cboPartC23B.TabIndex = 285
        '
        'cboPartC23A
        '
        Me.cboPartC23A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartC23A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartC23A.FormattingEnabled = True
        Me.cboPartC23A.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartC23A.Location = New System.Drawing.Point(886, 544)
        Me.cboPartC23A.Name = "cboPartC23A"
        Me.cboPartC23A.Size = New System.Drawing.Size(87, 23)
        Me.cboPartC23A.TabIndex = 284
        '
        'cboPartC22
        '
        Me.cboPartC22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartC22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartC22.FormattingEnabled = True
        Me.cboPartC22.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartC22.Location = New System.Drawing.Point(886, 256)
        Me.cboPartC22.Name = "cboPartC22"
        Me.cboPartC22.Size = New System.Drawing.Size(87, 23)
        Me.cboPartC22.TabIndex = 283
        '
        'sprPartC25
        '
        Me.sprPartC25.About = "3.0.2004.2005"
        Me.sprPartC25.AccessibleDescription = "sprPartC25, Sheet1, Row 0, Column 0, "
        Me.sprPartC25.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartC25.ContextMenuStrip = Me.mnuSpread
        Me.sprPartC25.EditModeReplace = True
        Me.sprPartC25.Enabled = False
        Me.sprPartC25.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartC25.Location = New System.Drawing.Point(11, 1426)
        Me.sprPartC25.Name = "sprPartC25"
        Me.sprPartC25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartC25.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartC25_Sheet1})
        Me.sprPartC25.Size = New System.Drawing.Size(962, 177)
        Me.sprPartC25.TabIndex = 282
        TipAppearance7.BackColor = System.Drawing.SystemColors.Info
        TipAppearance7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartC25.TextTipAppearance = TipAppearance7
        Me.sprPartC25.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPartC25_Sheet1
        '
        Me.sprPartC25_Sheet1.Reset()
        Me.sprPartC25_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartC25_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartC25_Sheet1.ColumnCount = 6
        Me.sprPartC25_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartC25_Sheet1.RowCount = 20
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of the person with whom the specified domestic transaction has been entered i" & _
            "nto"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Description of the transaction including quantitative details, if  any"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 3
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Total amount received/receivable or paid/payable in the transaction"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount paid/payable for acquiring of such goods or services -"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Nature of the relationship with the associated enterprise"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 5).RowSpan = 2
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Method used for determining the arm's length price.(section 92C(1)))"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Details"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Type"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "As per books of account"
        Me.sprPartC25_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC25_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC25_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder2
        Me.sprPartC25_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartC25_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartC25_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartC25_Sheet1.ColumnHeader.Rows.Get(0).Height = 21.0!
        Me.sprPartC25_Sheet1.ColumnHeader.Rows.Get(1).Height = 49.0!
        TextCellType6.MaxLength = 125
        TextCellType6.Multiline = True
        TextCellType6.WordWrap = True
        Me.sprPartC25_Sheet1.Columns.Get(0).CellType = TextCellType6
        Me.sprPartC25_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC25_Sheet1.Columns.Get(0).Label = "Name"
        Me.sprPartC25_Sheet1.Columns.Get(0).Width = 176.0!
        TextCellType7.MaxLength = 500
        TextCellType7.Multiline = True
        TextCellType7.WordWrap = True
        Me.sprPartC25_Sheet1.Columns.Get(1).CellType = TextCellType7
        Me.sprPartC25_Sheet1.Columns.Get(1).Label = "Details"
        Me.sprPartC25_Sheet1.Columns.Get(1).Width = 148.0!
        ComboBoxCellType4.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType4.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartC25_Sheet1.Columns.Get(2).CellType = ComboBoxCellType4
        Me.sprPartC25_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPartC25_Sheet1.Columns.Get(2).Label = "Type"
        Me.sprPartC25_Sheet1.Columns.Get(2).Width = 133.0!
        NumberCellType3.DecimalPlaces = 0
        NumberCellType3.MaximumValue = 99999999999999.0R
        NumberCellType3.MinimumValue = 0
        Me.sprPartC25_Sheet1.Columns.Get(3).CellType = NumberCellType3
        Me.sprPartC25_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPartC25_Sheet1.Columns.Get(3).Label = "As per books of account"
        Me.sprPartC25_Sheet1.Columns.Get(3).Width = 147.0!
        NumberCellType4.DecimalPlaces = 0
        NumberCellType4.MaximumValue = 99999999999999.0R
        NumberCellType4.MinimumValue = 0
        Me.sprPartC25_Sheet1.Columns.Get(4).CellType = NumberCellType4
        Me.sprPartC25_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPartC25_Sheet1.Columns.Get(4).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC25_Sheet1.Columns.Get(4).Locked = False
        Me.sprPartC25_Sheet1.Columns.Get(4).Width = 148.0!
        ComboBoxCellType5.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType5.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        Me.sprPartC25_Sheet1.Columns.Get(5).CellType = ComboBoxCellType5
        Me.sprPartC25_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC25_Sheet1.Columns.Get(5).Width = 161.0!
        Me.sprPartC25_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartC25_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartC25_Sheet1.RowHeader.Columns.Get(0).Width = 29.0!
        Me.sprPartC25_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC25_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartC25_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartC25_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartC25_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC25_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartC25_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprPartC24
        '
        Me.sprPartC24.About = "3.0.2004.2005"
        Me.sprPartC24.AccessibleDescription = "sprPartC24, Sheet1, Row 0, Column 0, "
        Me.sprPartC24.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartC24.ContextMenuStrip = Me.mnuSpread
        Me.sprPartC24.EditModeReplace = True
        Me.sprPartC24.Enabled = False
        Me.sprPartC24.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartC24.Location = New System.Drawing.Point(11, 1166)
        Me.sprPartC24.Name = "sprPartC24"
        Me.sprPartC24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartC24.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartC24_Sheet1})
        Me.sprPartC24.Size = New System.Drawing.Size(962, 180)
        Me.sprPartC24.TabIndex = 281
        TipAppearance8.BackColor = System.Drawing.SystemColors.Info
        TipAppearance8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartC24.TextTipAppearance = TipAppearance8
        Me.sprPartC24.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPartC24_Sheet1
        '
        Me.sprPartC24_Sheet1.Reset()
        Me.sprPartC24_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartC24_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartC24_Sheet1.ColumnCount = 6
        Me.sprPartC24_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartC24_Sheet1.RowCount = 20
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name of the person with whom the specified domestic transaction has been entered i" & _
            "nto"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Description of the transaction including quantitative details, if  any"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 3
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Total amount received/receivable or paid/payable in the transaction"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount paid/payable for acquiring of such goods or services -"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Nature of the relationship with the associated enterprise"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 5).RowSpan = 2
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Method used for determining the arm's length price.(section 92C(1)))"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Details"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Type"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "As per books of account"
        Me.sprPartC24_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC24_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC24_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder3
        Me.sprPartC24_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartC24_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartC24_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartC24_Sheet1.ColumnHeader.Rows.Get(0).Height = 24.0!
        Me.sprPartC24_Sheet1.ColumnHeader.Rows.Get(1).Height = 48.0!
        TextCellType8.MaxLength = 125
        TextCellType8.Multiline = True
        TextCellType8.WordWrap = True
        Me.sprPartC24_Sheet1.Columns.Get(0).CellType = TextCellType8
        Me.sprPartC24_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC24_Sheet1.Columns.Get(0).Label = "Name"
        Me.sprPartC24_Sheet1.Columns.Get(0).Width = 172.0!
        TextCellType9.MaxLength = 500
        TextCellType9.Multiline = True
        TextCellType9.WordWrap = True
        Me.sprPartC24_Sheet1.Columns.Get(1).CellType = TextCellType9
        Me.sprPartC24_Sheet1.Columns.Get(1).Label = "Details"
        Me.sprPartC24_Sheet1.Columns.Get(1).Width = 151.0!
        ComboBoxCellType6.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType6.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartC24_Sheet1.Columns.Get(2).CellType = ComboBoxCellType6
        Me.sprPartC24_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPartC24_Sheet1.Columns.Get(2).Label = "Type"
        Me.sprPartC24_Sheet1.Columns.Get(2).Width = 135.0!
        NumberCellType5.DecimalPlaces = 0
        NumberCellType5.MaximumValue = 99999999999999.0R
        NumberCellType5.MinimumValue = 0
        Me.sprPartC24_Sheet1.Columns.Get(3).CellType = NumberCellType5
        Me.sprPartC24_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPartC24_Sheet1.Columns.Get(3).Label = "As per books of account"
        Me.sprPartC24_Sheet1.Columns.Get(3).Width = 146.0!
        NumberCellType6.DecimalPlaces = 0
        NumberCellType6.MaximumValue = 99999999999999.0R
        NumberCellType6.MinimumValue = 0
        Me.sprPartC24_Sheet1.Columns.Get(4).CellType = NumberCellType6
        Me.sprPartC24_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPartC24_Sheet1.Columns.Get(4).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC24_Sheet1.Columns.Get(4).Locked = False
        Me.sprPartC24_Sheet1.Columns.Get(4).Width = 148.0!
        ComboBoxCellType7.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType7.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        Me.sprPartC24_Sheet1.Columns.Get(5).CellType = ComboBoxCellType7
        Me.sprPartC24_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC24_Sheet1.Columns.Get(5).Width = 160.0!
        Me.sprPartC24_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartC24_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartC24_Sheet1.RowHeader.Columns.Get(0).Width = 29.0!
        Me.sprPartC24_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC24_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartC24_Sheet1.Rows.Get(0).Height = 22.0!
        Me.sprPartC24_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartC24_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartC24_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC24_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartC24_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprPartC23B
        '
        Me.sprPartC23B.About = "3.0.2004.2005"
        Me.sprPartC23B.AccessibleDescription = "sprPartC23B, Sheet1, Row 0, Column 0, "
        Me.sprPartC23B.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartC23B.ContextMenuStrip = Me.mnuSpread
        Me.sprPartC23B.EditModeReplace = True
        Me.sprPartC23B.Enabled = False
        Me.sprPartC23B.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartC23B.Location = New System.Drawing.Point(11, 876)
        Me.sprPartC23B.Name = "sprPartC23B"
        Me.sprPartC23B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartC23B.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartC23B_Sheet1})
        Me.sprPartC23B.Size = New System.Drawing.Size(962, 188)
        Me.sprPartC23B.TabIndex = 280
        TipAppearance9.BackColor = System.Drawing.SystemColors.Info
        TipAppearance9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartC23B.TextTipAppearance = TipAppearance9
        Me.sprPartC23B.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprPartC23B_Sheet1
        '
        Me.sprPartC23B_Sheet1.Reset()
        Me.sprPartC23B_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartC23B_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartC23B_Sheet1.ColumnCount = 6
        Me.sprPartC23B_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartC23B_Sheet1.RowCount = 20
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and details of business to which goods or services have been acquired"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Descriptions of goods or services acquired"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 2
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount paid/payable for acquiring of such goods or services -"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Nature of the relationship with the associated enterprise"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 5).RowSpan = 2
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Method used for determining the arm's length price.(section 92C(1)))"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Details"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Address"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "as per books of account"
        Me.sprPartC23B_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartC23B_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartC23B_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder4
        Me.sprPartC23B_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartC23B_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartC23B_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartC23B_Sheet1.ColumnHeader.Rows.Get(0).Height = 32.0!
        Me.sprPartC23B_Sheet1.ColumnHeader.Rows.Get(1).Height = 49.0!
        TextCellType10.MaxLength = 125
        TextCellType10.Multiline = True
        TextCellType10.WordWrap = True
        Me.sprPartC23B_Sheet1.Columns.Get(0).CellType = TextCellType10
        Me.sprPartC23B_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartC23B_Sheet1.Columns.Get(0).Label = "Name"
        Me.sprPartC23B_Sheet1.Columns.Get(0).Width = 169.0!
    End Sub

End Class
