Partial Class frm3CEB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3CEB))
        Dim TipAppearance65 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder65 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType285 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType286 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType287 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType44 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType89 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType90 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType45 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance61 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder61 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType301 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType302 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType303 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType304 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType305 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType46 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance63 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder63 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType309 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType310 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType311 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType47 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType91 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType92 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType48 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance64 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder64 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType312 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType313 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType314 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType315 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType49 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType93 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType50 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance62 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder62 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType316 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType317 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType318 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType319 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType42 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType87 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType43 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Me.sprPartB19.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB19_Sheet1})
        Me.sprPartB19.Size = New System.Drawing.Size(967, 194)
        Me.sprPartB19.TabIndex = 326
        TipAppearance65.BackColor = System.Drawing.SystemColors.Info
        TipAppearance65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance65.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB19.TextTipAppearance = TipAppearance65
        '
        'sprPartB19_Sheet1
        '
        Me.sprPartB19_Sheet1.Reset()
        Me.sprPartB19_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartB19_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB19_Sheet1.ColumnCount = 7
        Me.sprPartB19_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB19_Sheet1.RowCount = 20
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transa" & _
            "ction has been entered into"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of the transaction"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 3
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Amount paid/received or payable/receivable in the transaction --"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Consideration charged/ paid in respect of the transaction"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 2
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Type"
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "As per books of account."
        Me.sprPartB19_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB19_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB19_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder65
        Me.sprPartB19_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB19_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB19_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB19_Sheet1.ColumnHeader.Rows.Get(0).Height = 44.0!
        Me.sprPartB19_Sheet1.ColumnHeader.Rows.Get(1).Height = 64.0!
        TextCellType285.MaxLength = 125
        TextCellType285.Multiline = True
        TextCellType285.WordWrap = True
        Me.sprPartB19_Sheet1.Columns.Get(0).CellType = TextCellType285
        Me.sprPartB19_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB19_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB19_Sheet1.Columns.Get(0).Width = 151.0!
        TextCellType286.MaxLength = 150
        TextCellType286.Multiline = True
        TextCellType286.WordWrap = True
        Me.sprPartB19_Sheet1.Columns.Get(1).CellType = TextCellType286
        Me.sprPartB19_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB19_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB19_Sheet1.Columns.Get(1).Width = 135.0!
        Me.sprPartB19_Sheet1.Columns.Get(2).CellType = TextCellType287
        Me.sprPartB19_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB19_Sheet1.Columns.Get(2).Width = 121.0!
        ComboBoxCellType44.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType44.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartB19_Sheet1.Columns.Get(3).CellType = ComboBoxCellType44
        Me.sprPartB19_Sheet1.Columns.Get(3).Label = "Type"
        Me.sprPartB19_Sheet1.Columns.Get(3).Width = 142.0!
        NumberCellType89.DecimalPlaces = 0
        NumberCellType89.MaximumValue = 99999999999999.0R
        NumberCellType89.MinimumValue = 0.0R
        Me.sprPartB19_Sheet1.Columns.Get(4).CellType = NumberCellType89
        Me.sprPartB19_Sheet1.Columns.Get(4).Label = "As per books of account."
        Me.sprPartB19_Sheet1.Columns.Get(4).Width = 120.0!
        NumberCellType90.DecimalPlaces = 0
        NumberCellType90.MaximumValue = 99999999999999.0R
        NumberCellType90.MinimumValue = 0.0R
        Me.sprPartB19_Sheet1.Columns.Get(5).CellType = NumberCellType90
        Me.sprPartB19_Sheet1.Columns.Get(5).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB19_Sheet1.Columns.Get(5).Width = 119.0!
        ComboBoxCellType45.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType45.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType45.ListWidth = 320
        Me.sprPartB19_Sheet1.Columns.Get(6).CellType = ComboBoxCellType45
        Me.sprPartB19_Sheet1.Columns.Get(6).Width = 130.0!
        Me.sprPartB19_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB19_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB19_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        Me.sprPartB19_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB19_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB19_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB19_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB19_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB19_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB19_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPartB19
        '
        Me.cboPartB19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB19.FormattingEnabled = True
        Me.cboPartB19.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB19.Location = New System.Drawing.Point(910, 1491)
        Me.cboPartB19.Name = "cboPartB19"
        Me.cboPartB19.Size = New System.Drawing.Size(68, 23)
        Me.cboPartB19.TabIndex = 325
        '
        'sprPartB18
        '
        Me.sprPartB18.About = "3.0.2004.2005"
        Me.sprPartB18.AccessibleDescription = "sprPartB18, Sheet1, Row 0, Column 0, "
        Me.sprPartB18.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB18.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB18.EditModeReplace = True
        Me.sprPartB18.Enabled = False
        Me.sprPartB18.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB18.Location = New System.Drawing.Point(11, 1263)
        Me.sprPartB18.Name = "sprPartB18"
        Me.sprPartB18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB18.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB18_Sheet1})
        Me.sprPartB18.Size = New System.Drawing.Size(967, 202)
        Me.sprPartB18.TabIndex = 324
        TipAppearance61.BackColor = System.Drawing.SystemColors.Info
        TipAppearance61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance61.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB18.TextTipAppearance = TipAppearance61
        '
        'sprPartB18_Sheet1
        '
        Me.sprPartB18_Sheet1.Reset()
        Me.sprPartB18_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartB18_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB18_Sheet1.ColumnCount = 6
        Me.sprPartB18_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB18_Sheet1.RowCount = 20
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transa" & _
            "ction has been entered into"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Nature of transaction"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Agreement in relation to such business restructuring/ reorganization"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 4).RowSpan = 2
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Terms of business restructuring/ reorganization."
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 5).RowSpan = 2
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "As per books of account "
        Me.sprPartB18_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB18_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB18_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder61
        Me.sprPartB18_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB18_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB18_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB18_Sheet1.ColumnHeader.Rows.Get(0).Height = 52.0!
        Me.sprPartB18_Sheet1.ColumnHeader.Rows.Get(1).Height = 43.0!
        TextCellType301.MaxLength = 125
        TextCellType301.Multiline = True
        TextCellType301.WordWrap = True
        Me.sprPartB18_Sheet1.Columns.Get(0).CellType = TextCellType301
        Me.sprPartB18_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB18_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB18_Sheet1.Columns.Get(0).Width = 228.0!
        TextCellType302.MaxLength = 150
        TextCellType302.Multiline = True
        TextCellType302.WordWrap = True
        Me.sprPartB18_Sheet1.Columns.Get(1).CellType = TextCellType302
        Me.sprPartB18_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB18_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB18_Sheet1.Columns.Get(1).Width = 185.0!
        Me.sprPartB18_Sheet1.Columns.Get(2).CellType = TextCellType303
        Me.sprPartB18_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB18_Sheet1.Columns.Get(2).Width = 127.0!
        TextCellType304.Multiline = True
        TextCellType304.WordWrap = True
        Me.sprPartB18_Sheet1.Columns.Get(3).CellType = TextCellType304
        Me.sprPartB18_Sheet1.Columns.Get(3).Label = "As per books of account "
        Me.sprPartB18_Sheet1.Columns.Get(3).Width = 127.0!
        TextCellType305.Multiline = True
        TextCellType305.WordWrap = True
        Me.sprPartB18_Sheet1.Columns.Get(4).CellType = TextCellType305
        Me.sprPartB18_Sheet1.Columns.Get(4).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB18_Sheet1.Columns.Get(4).Width = 119.0!
        ComboBoxCellType46.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType46.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType46.ListWidth = 320
        Me.sprPartB18_Sheet1.Columns.Get(5).CellType = ComboBoxCellType46
        Me.sprPartB18_Sheet1.Columns.Get(5).Width = 130.0!
        Me.sprPartB18_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB18_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB18_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        Me.sprPartB18_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB18_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB18_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB18_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB18_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB18_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB18_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPartB18
        '
        Me.cboPartB18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB18.FormattingEnabled = True
        Me.cboPartB18.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB18.Location = New System.Drawing.Point(910, 1217)
        Me.cboPartB18.Name = "cboPartB18"
        Me.cboPartB18.Size = New System.Drawing.Size(68, 23)
        Me.cboPartB18.TabIndex = 323
        '
        'txtPart2Total172
        '
        Me.txtPart2Total172.BackColor = System.Drawing.Color.White
        Me.txtPart2Total172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total172.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total172.Location = New System.Drawing.Point(712, 1172)
        Me.txtPart2Total172.MaxLength = 14
        Me.txtPart2Total172.Name = "txtPart2Total172"
        Me.txtPart2Total172.ReadOnly = True
        Me.txtPart2Total172.Size = New System.Drawing.Size(114, 20)
        Me.txtPart2Total172.TabIndex = 322
        Me.txtPart2Total172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total171
        '
        Me.txtPart2Total171.BackColor = System.Drawing.Color.White
        Me.txtPart2Total171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total171.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total171.Location = New System.Drawing.Point(589, 1172)
        Me.txtPart2Total171.MaxLength = 14
        Me.txtPart2Total171.Name = "txtPart2Total171"
        Me.txtPart2Total171.ReadOnly = True
        Me.txtPart2Total171.Size = New System.Drawing.Size(119, 20)
        Me.txtPart2Total171.TabIndex = 321
        Me.txtPart2Total171.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(550, 1176)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(33, 15)
        Me.Label59.TabIndex = 320
        Me.Label59.Text = "Total"
        '
        'sprPartB17
        '
        Me.sprPartB17.About = "3.0.2004.2005"
        Me.sprPartB17.AccessibleDescription = "sprPartB17, Sheet1, Row 0, Column 0, "
        Me.sprPartB17.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB17.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB17.EditModeReplace = True
        Me.sprPartB17.Enabled = False
        Me.sprPartB17.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB17.Location = New System.Drawing.Point(11, 966)
        Me.sprPartB17.Name = "sprPartB17"
        Me.sprPartB17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB17.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB17_Sheet1})
        Me.sprPartB17.Size = New System.Drawing.Size(967, 202)
        Me.sprPartB17.TabIndex = 319
        TipAppearance63.BackColor = System.Drawing.SystemColors.Info
        TipAppearance63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance63.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB17.TextTipAppearance = TipAppearance63
        '
        'sprPartB17_Sheet1
        '
        Me.sprPartB17_Sheet1.Reset()
        Me.sprPartB17_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartB17_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB17_Sheet1.ColumnCount = 7
        Me.sprPartB17_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB17_Sheet1.RowCount = 20
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transa" & _
            "ction has been entered into"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of such mutual agreement/arrangement."
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 3
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Consideration charged/ paid in respect of the transaction"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Consideration charged/ paid in respect of the transaction"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 2
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Type"
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "As per books of account "
        Me.sprPartB17_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB17_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB17_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder63
        Me.sprPartB17_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB17_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB17_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB17_Sheet1.ColumnHeader.Rows.Get(0).Height = 52.0!
        Me.sprPartB17_Sheet1.ColumnHeader.Rows.Get(1).Height = 64.0!
        TextCellType309.MaxLength = 125
        TextCellType309.Multiline = True
        TextCellType309.WordWrap = True
        Me.sprPartB17_Sheet1.Columns.Get(0).CellType = TextCellType309
        Me.sprPartB17_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB17_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB17_Sheet1.Columns.Get(0).Width = 151.0!
        TextCellType310.MaxLength = 150
        TextCellType310.Multiline = True
        TextCellType310.WordWrap = True
        Me.sprPartB17_Sheet1.Columns.Get(1).CellType = TextCellType310
        Me.sprPartB17_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB17_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB17_Sheet1.Columns.Get(1).Width = 135.0!
        Me.sprPartB17_Sheet1.Columns.Get(2).CellType = TextCellType311
        Me.sprPartB17_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB17_Sheet1.Columns.Get(2).Width = 121.0!
        ComboBoxCellType47.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType47.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartB17_Sheet1.Columns.Get(3).CellType = ComboBoxCellType47
        Me.sprPartB17_Sheet1.Columns.Get(3).Label = "Type"
        Me.sprPartB17_Sheet1.Columns.Get(3).Width = 142.0!
        NumberCellType91.DecimalPlaces = 0
        NumberCellType91.MaximumValue = 99999999999999.0R
        NumberCellType91.MinimumValue = 0.0R
        Me.sprPartB17_Sheet1.Columns.Get(4).CellType = NumberCellType91
        Me.sprPartB17_Sheet1.Columns.Get(4).Label = "As per books of account "
        Me.sprPartB17_Sheet1.Columns.Get(4).Width = 120.0!
        NumberCellType92.DecimalPlaces = 0
        NumberCellType92.MaximumValue = 99999999999999.0R
        NumberCellType92.MinimumValue = 0.0R
        Me.sprPartB17_Sheet1.Columns.Get(5).CellType = NumberCellType92
        Me.sprPartB17_Sheet1.Columns.Get(5).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB17_Sheet1.Columns.Get(5).Width = 119.0!
        ComboBoxCellType48.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType48.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType48.ListWidth = 320
        Me.sprPartB17_Sheet1.Columns.Get(6).CellType = ComboBoxCellType48
        Me.sprPartB17_Sheet1.Columns.Get(6).Width = 130.0!
        Me.sprPartB17_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB17_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB17_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        Me.sprPartB17_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB17_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB17_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB17_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB17_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB17_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB17_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'txtPart2Total16
        '
        Me.txtPart2Total16.BackColor = System.Drawing.Color.White
        Me.txtPart2Total16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total16.Location = New System.Drawing.Point(712, 868)
        Me.txtPart2Total16.MaxLength = 14
        Me.txtPart2Total16.Name = "txtPart2Total16"
        Me.txtPart2Total16.ReadOnly = True
        Me.txtPart2Total16.Size = New System.Drawing.Size(108, 20)
        Me.txtPart2Total16.TabIndex = 318
        Me.txtPart2Total16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(673, 870)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(33, 15)
        Me.Label54.TabIndex = 317
        Me.Label54.Text = "Total"
        '
        'sprPartB16
        '
        Me.sprPartB16.About = "3.0.2004.2005"
        Me.sprPartB16.AccessibleDescription = "sprPartB16, Sheet1, Row 0, Column 0, "
        Me.sprPartB16.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB16.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB16.EditModeReplace = True
        Me.sprPartB16.Enabled = False
        Me.sprPartB16.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB16.Location = New System.Drawing.Point(11, 699)
        Me.sprPartB16.Name = "sprPartB16"
        Me.sprPartB16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB16.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB16_Sheet1})
        Me.sprPartB16.Size = New System.Drawing.Size(967, 165)
        Me.sprPartB16.TabIndex = 316
        TipAppearance64.BackColor = System.Drawing.SystemColors.Info
        TipAppearance64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance64.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB16.TextTipAppearance = TipAppearance64
        '
        'sprPartB16_Sheet1
        '
        Me.sprPartB16_Sheet1.Reset()
        Me.sprPartB16_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartB16_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB16_Sheet1.ColumnCount = 7
        Me.sprPartB16_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB16_Sheet1.RowCount = 20
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transa" & _
            "ction has been entered into"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Nature of transaction"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Currency in which the  transaction was undertaken"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 4).ColumnSpan = 2
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Consideration charged/ paid in respect of the transaction"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 2
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Nature of transaction"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "Type"
        Me.sprPartB16_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "Amount"
        Me.sprPartB16_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB16_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder64
        Me.sprPartB16_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB16_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB16_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB16_Sheet1.ColumnHeader.Rows.Get(0).Height = 52.0!
        Me.sprPartB16_Sheet1.ColumnHeader.Rows.Get(1).Height = 27.0!
        TextCellType312.MaxLength = 125
        TextCellType312.Multiline = True
        TextCellType312.WordWrap = True
        Me.sprPartB16_Sheet1.Columns.Get(0).CellType = TextCellType312
        Me.sprPartB16_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB16_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB16_Sheet1.Columns.Get(0).Width = 151.0!
        TextCellType313.MaxLength = 150
        TextCellType313.Multiline = True
        TextCellType313.WordWrap = True
        Me.sprPartB16_Sheet1.Columns.Get(1).CellType = TextCellType313
        Me.sprPartB16_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB16_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB16_Sheet1.Columns.Get(1).Width = 135.0!
        Me.sprPartB16_Sheet1.Columns.Get(2).CellType = TextCellType314
        Me.sprPartB16_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB16_Sheet1.Columns.Get(2).Width = 128.0!
        TextCellType315.MaxLength = 75
        TextCellType315.Multiline = True
        TextCellType315.WordWrap = True
        Me.sprPartB16_Sheet1.Columns.Get(3).CellType = TextCellType315
        Me.sprPartB16_Sheet1.Columns.Get(3).Label = "Nature of transaction"
        Me.sprPartB16_Sheet1.Columns.Get(3).Width = 111.0!
        ComboBoxCellType49.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType49.Items = New String() {"Charged", "Paid"}
        Me.sprPartB16_Sheet1.Columns.Get(4).CellType = ComboBoxCellType49
        Me.sprPartB16_Sheet1.Columns.Get(4).Label = "Type"
        Me.sprPartB16_Sheet1.Columns.Get(4).Width = 146.0!
        NumberCellType93.DecimalPlaces = 0
        NumberCellType93.MaximumValue = 99999999999999.0R
        NumberCellType93.MinimumValue = 0.0R
        Me.sprPartB16_Sheet1.Columns.Get(5).CellType = NumberCellType93
        Me.sprPartB16_Sheet1.Columns.Get(5).Label = "Amount"
        Me.sprPartB16_Sheet1.Columns.Get(5).Width = 109.0!
        ComboBoxCellType50.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType50.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType50.ListWidth = 320
        Me.sprPartB16_Sheet1.Columns.Get(6).CellType = ComboBoxCellType50
        Me.sprPartB16_Sheet1.Columns.Get(6).Width = 137.0!
        Me.sprPartB16_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB16_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB16_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        Me.sprPartB16_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB16_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB16_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB16_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB16_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB16_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB16_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cboPartB16
        '
        Me.cboPartB16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB16.FormattingEnabled = True
        Me.cboPartB16.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB16.Location = New System.Drawing.Point(910, 648)
        Me.cboPartB16.Name = "cboPartB16"
        Me.cboPartB16.Size = New System.Drawing.Size(68, 23)
        Me.cboPartB16.TabIndex = 315
        '
        'txtPart2Total15
        '
        Me.txtPart2Total15.BackColor = System.Drawing.Color.White
        Me.txtPart2Total15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total15.Location = New System.Drawing.Point(712, 595)
        Me.txtPart2Total15.MaxLength = 14
        Me.txtPart2Total15.Name = "txtPart2Total15"
        Me.txtPart2Total15.ReadOnly = True
        Me.txtPart2Total15.Size = New System.Drawing.Size(108, 20)
        Me.txtPart2Total15.TabIndex = 314
        Me.txtPart2Total15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(673, 597)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 15)
        Me.Label50.TabIndex = 312
        Me.Label50.Text = "Total"
        '
        'sprPartB15
        '
        Me.sprPartB15.About = "3.0.2004.2005"
        Me.sprPartB15.AccessibleDescription = "sprPartB15, Sheet1, Row 0, Column 0, "
        Me.sprPartB15.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB15.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB15.EditModeReplace = True
        Me.sprPartB15.Enabled = False
        Me.sprPartB15.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprPartB15.Location = New System.Drawing.Point(11, 418)
        Me.sprPartB15.Name = "sprPartB15"
        Me.sprPartB15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB15.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB15_Sheet1})
        Me.sprPartB15.Size = New System.Drawing.Size(967, 173)
        Me.sprPartB15.TabIndex = 311
        TipAppearance62.BackColor = System.Drawing.SystemColors.Info
        TipAppearance62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance62.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB15.TextTipAppearance = TipAppearance62
        '
        'sprPartB15_Sheet1
        '
        Me.sprPartB15_Sheet1.Reset()
        Me.sprPartB15_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPartB15_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB15_Sheet1.ColumnCount = 7
        Me.sprPartB15_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB15_Sheet1.RowCount = 20
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transa" & _
            "ction has been entered into"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Nature of guarantee agreement"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "Currency in which the guarantee transaction was undertaken"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 4).ColumnSpan = 2
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Compensation/ fees charged/ paid in respect of the transaction"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 2
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Nature of transaction"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "Type"
        Me.sprPartB15_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "Amount"
        Me.sprPartB15_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB15_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder62
        Me.sprPartB15_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB15_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB15_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB15_Sheet1.ColumnHeader.Rows.Get(0).Height = 52.0!
        Me.sprPartB15_Sheet1.ColumnHeader.Rows.Get(1).Height = 34.0!
        TextCellType316.MaxLength = 125
        TextCellType316.Multiline = True
        TextCellType316.WordWrap = True
        Me.sprPartB15_Sheet1.Columns.Get(0).CellType = TextCellType316
        Me.sprPartB15_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB15_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB15_Sheet1.Columns.Get(0).Width = 151.0!
        TextCellType317.MaxLength = 150
        TextCellType317.Multiline = True
        TextCellType317.WordWrap = True
        Me.sprPartB15_Sheet1.Columns.Get(1).CellType = TextCellType317
        Me.sprPartB15_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB15_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB15_Sheet1.Columns.Get(1).Width = 135.0!
        Me.sprPartB15_Sheet1.Columns.Get(2).CellType = TextCellType318
        Me.sprPartB15_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB15_Sheet1.Columns.Get(2).Width = 128.0!
        TextCellType319.MaxLength = 75
        TextCellType319.Multiline = True
        TextCellType319.WordWrap = True
        Me.sprPartB15_Sheet1.Columns.Get(3).CellType = TextCellType319
        Me.sprPartB15_Sheet1.Columns.Get(3).Label = "Nature of transaction"
        Me.sprPartB15_Sheet1.Columns.Get(3).Width = 111.0!
        ComboBoxCellType42.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType42.Items = New String() {"Charged", "Paid"}
        Me.sprPartB15_Sheet1.Columns.Get(4).CellType = ComboBoxCellType42
        Me.sprPartB15_Sheet1.Columns.Get(4).Label = "Type"
        Me.sprPartB15_Sheet1.Columns.Get(4).Width = 146.0!
        NumberCellType87.DecimalPlaces = 0
        NumberCellType87.MaximumValue = 99999999999999.0R
        NumberCellType87.MinimumValue = 0.0R
        Me.sprPartB15_Sheet1.Columns.Get(5).CellType = NumberCellType87
        Me.sprPartB15_Sheet1.Columns.Get(5).Label = "Amount"
        Me.sprPartB15_Sheet1.Columns.Get(5).Width = 108.0!
        ComboBoxCellType43.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType43.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType43.ListWidth = 320
        Me.sprPartB15_Sheet1.Columns.Get(6).CellType = ComboBoxCellType43
        Me.sprPartB15_Sheet1.Columns.Get(6).Width = 137.0!
        Me.sprPartB15_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB15_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB15_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        Me.sprPartB15_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB15_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB15_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB15_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB15_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB15_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB15_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'txtPart2Total142
        '
        Me.txtPart2Total142.BackColor = System.Drawing.Color.White
        Me.txtPart2Total142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total142.Location = New System.Drawing.Point(750, 349)
        Me.txtPart2Total142.MaxLength = 14
        Me.txtPart2Total142.Name = "txtPart2Total142"
        Me.txtPart2Total142.ReadOnly = True
        Me.txtPart2Total142.Size = New System.Drawing.Size(108, 20)
        Me.txtPart2Total142.TabIndex = 310
        Me.txtPart2Total142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total141
        '
        Me.txtPart2Total141.BackColor = System.Drawing.Color.White
        Me.txtPart2Total141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total141.Location = New System.Drawing.Point(645, 349)
        Me.txtPart2Total141.MaxLength = 14
        Me.txtPart2Total141.Name = "txtPart2Total141"
        Me.txtPart2Total141.ReadOnly = True
        Me.txtPart2Total141.Size = New System.Drawing.Size(103, 20)
        Me.txtPart2Total141.TabIndex = 309
        Me.txtPart2Total141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(584, 351)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 15)
        Me.Label49.TabIndex = 308
        Me.Label49.Text = "Total"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Navy
        Me.Label48.Location = New System.Drawing.Point(8, 10)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(653, 16)
        Me.Label48.TabIndex = 307
        Me.Label48.Text = "PART B (International Transactions) (14-20)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(8, 1764)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(928, 71)
        Me.Label45.TabIndex = 306
        Me.Label45.Text = resources.GetString("Label45.Text")
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 1471)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(928, 69)
        Me.Label44.TabIndex = 305
        Me.Label44.Text = resources.GetString("Label44.Text")
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 1195)
        Me.Label43.Name = "Label43"
    End Sub

End Class
