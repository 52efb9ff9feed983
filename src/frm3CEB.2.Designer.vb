Partial Class frm3CEB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3CEB))
        Dim TipAppearance21 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim TextCellType42 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder26 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType43 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType44 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType10 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TextCellType45 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType46 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType19 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType20 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType11 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance22 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder27 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType47 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType48 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType49 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType50 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType12 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType21 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType22 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType13 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance23 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder28 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType51 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType52 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType53 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType54 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType55 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim ComboBoxCellType14 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim NumberCellType23 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType24 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim ComboBoxCellType15 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim TipAppearance24 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Me.txtPartAAY.Size = New System.Drawing.Size(304, 21)
        Me.txtPartAAY.TabIndex = 200
        '
        'txtPartAPY
        '
        Me.txtPartAPY.BackColor = System.Drawing.Color.White
        Me.txtPartAPY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartAPY.Location = New System.Drawing.Point(504, 357)
        Me.txtPartAPY.MaxLength = 125
        Me.txtPartAPY.Name = "txtPartAPY"
        Me.txtPartAPY.ReadOnly = True
        Me.txtPartAPY.Size = New System.Drawing.Size(304, 21)
        Me.txtPartAPY.TabIndex = 199
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(51, 388)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(124, 15)
        Me.Label163.TabIndex = 202
        Me.Label163.Text = "7. Assessment Year *"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(51, 363)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(143, 15)
        Me.Label162.TabIndex = 201
        Me.Label162.Text = "6. Previous year ended. *"
        '
        'lbl8a
        '
        Me.lbl8a.AutoSize = True
        Me.lbl8a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8a.Location = New System.Drawing.Point(49, 167)
        Me.lbl8a.Name = "lbl8a"
        Me.lbl8a.Size = New System.Drawing.Size(288, 15)
        Me.lbl8a.TabIndex = 198
        Me.lbl8a.Text = "4. Nature of Business or Activities of the Assessee *"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(51, 67)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(133, 15)
        Me.Label165.TabIndex = 169
        Me.Label165.Text = "1. Name of Assessee *"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(51, 98)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(73, 15)
        Me.Label159.TabIndex = 170
        Me.Label159.Text = "2. Address *"
        '
        'txtPartAName
        '
        Me.txtPartAName.BackColor = System.Drawing.Color.White
        Me.txtPartAName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartAName.Location = New System.Drawing.Point(317, 65)
        Me.txtPartAName.MaxLength = 125
        Me.txtPartAName.Name = "txtPartAName"
        Me.txtPartAName.Size = New System.Drawing.Size(491, 21)
        Me.txtPartAName.TabIndex = 165
        '
        'txtPartAAddress
        '
        Me.txtPartAAddress.BackColor = System.Drawing.Color.White
        Me.txtPartAAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartAAddress.Location = New System.Drawing.Point(317, 90)
        Me.txtPartAAddress.MaxLength = 125
        Me.txtPartAAddress.Multiline = True
        Me.txtPartAAddress.Name = "txtPartAAddress"
        Me.txtPartAAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPartAAddress.Size = New System.Drawing.Size(491, 42)
        Me.txtPartAAddress.TabIndex = 166
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(51, 141)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(182, 15)
        Me.Label160.TabIndex = 171
        Me.Label160.Text = "3. Permanent Account Number *"
        '
        'txtPartAPAN
        '
        Me.txtPartAPAN.BackColor = System.Drawing.Color.White
        Me.txtPartAPAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartAPAN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartAPAN.Location = New System.Drawing.Point(317, 135)
        Me.txtPartAPAN.MaxLength = 10
        Me.txtPartAPAN.Name = "txtPartAPAN"
        Me.txtPartAPAN.Size = New System.Drawing.Size(130, 21)
        Me.txtPartAPAN.TabIndex = 167
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(51, 338)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(63, 15)
        Me.Label161.TabIndex = 172
        Me.Label161.Text = "5. Status *"
        '
        'cboPartAStatus
        '
        Me.cboPartAStatus.BackColor = System.Drawing.Color.White
        Me.cboPartAStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartAStatus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboPartAStatus.FormattingEnabled = True
        Me.cboPartAStatus.Items.AddRange(New Object() {"Individual", "HUF", "Partnership Firm", "LLP", "Company", "Trust", "AOP/BOI", "Local Authoriy", "Artificial Juridical Person", "Co-Operative Society", "Co-Operative Bank"})
        Me.cboPartAStatus.Location = New System.Drawing.Point(504, 330)
        Me.cboPartAStatus.Name = "cboPartAStatus"
        Me.cboPartAStatus.Size = New System.Drawing.Size(304, 23)
        Me.cboPartAStatus.TabIndex = 168
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(12, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 15)
        Me.Label2.TabIndex = 164
        Me.Label2.Text = "Part A"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Navy
        Me.Label26.Location = New System.Drawing.Point(12, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(910, 16)
        Me.Label26.TabIndex = 163
        Me.Label26.Text = "Particulars relating to international transactions and specified domestic transa" & _
            "ctions required to be furnished under Section 92E of the Income Tax Act, 1961."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.sprPartB13)
        Me.TabPage3.Controls.Add(Me.txtPart2Total132)
        Me.TabPage3.Controls.Add(Me.txtPart2Total131)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.txtPart2Total122)
        Me.TabPage3.Controls.Add(Me.txtPart2Total121)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.sprPartB12)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.txtPart2Total11C2)
        Me.TabPage3.Controls.Add(Me.txtPart2Total11C1)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.cboPartB11C)
        Me.TabPage3.Controls.Add(Me.sprPartB11C)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.txtPart2Total11B2)
        Me.TabPage3.Controls.Add(Me.txtPart2Total11B1)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.sprPartB11B)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.txtPart2Total112)
        Me.TabPage3.Controls.Add(Me.cboPartB11A)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.txtPart2Total111)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.cboPartB13)
        Me.TabPage3.Controls.Add(Me.cboPartB12)
        Me.TabPage3.Controls.Add(Me.cboPartB11B)
        Me.TabPage3.Controls.Add(Me.sprPartB11A)
        Me.TabPage3.Controls.Add(Me.sprPartB10)
        Me.TabPage3.Controls.Add(Me.lblPart25)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.lblPart24)
        Me.TabPage3.Controls.Add(Me.lblPart23)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.lblPart22)
        Me.TabPage3.Controls.Add(Me.lblPart21)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1000, 647)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Annexure Part B (10 - 13)"
        '
        'sprPartB13
        '
        Me.sprPartB13.About = "3.0.2004.2005"
        Me.sprPartB13.AccessibleDescription = "sprPartB13, Sheet1, Row 0, Column 0, "
        Me.sprPartB13.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB13.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB13.EditModeReplace = True
        Me.sprPartB13.Enabled = False
        Me.sprPartB13.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartB13.Location = New System.Drawing.Point(11, 1508)
        Me.sprPartB13.Name = "sprPartB13"
        Me.sprPartB13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB13.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB13_Sheet1})
        Me.sprPartB13.Size = New System.Drawing.Size(969, 231)
        Me.sprPartB13.TabIndex = 300
        TipAppearance21.BackColor = System.Drawing.SystemColors.Info
        TipAppearance21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB13.TextTipAppearance = TipAppearance21
        '
        'sprPartB13_Sheet1
        '
        Me.sprPartB13_Sheet1.Reset()
        Me.sprPartB13_Sheet1.SheetName = "Sheet1"
        Me.sprPartB13_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB13_Sheet1.ColumnCount = 8
        Me.sprPartB13_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB13_Sheet1.RowCount = 20
        TextCellType42.WordWrap = True
        Me.sprPartB13_Sheet1.Cells.Get(0, 4).CellType = TextCellType42
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transact" & _
            "ion has been entered into"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 2
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of Services Provided/availed to/from the associated enterprises"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 4).ColumnSpan = 3
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Total amount paid/received or payable/receivable for the services provided / tak" & _
            "en --"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 7).RowSpan = 2
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Type"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Description"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "Type"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "As per books of account *"
        Me.sprPartB13_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB13_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB13_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder26
        Me.sprPartB13_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB13_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB13_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB13_Sheet1.ColumnHeader.Rows.Get(0).Height = 62.0!
        Me.sprPartB13_Sheet1.ColumnHeader.Rows.Get(1).Height = 83.0!
        TextCellType43.MaxLength = 125
        TextCellType43.Multiline = True
        TextCellType43.WordWrap = True
        Me.sprPartB13_Sheet1.Columns.Get(0).CellType = TextCellType43
        Me.sprPartB13_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB13_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB13_Sheet1.Columns.Get(0).Width = 131.0!
        TextCellType44.MaxLength = 150
        TextCellType44.Multiline = True
        TextCellType44.WordWrap = True
        Me.sprPartB13_Sheet1.Columns.Get(1).CellType = TextCellType44
        Me.sprPartB13_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB13_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB13_Sheet1.Columns.Get(1).Width = 125.0!
        ComboBoxCellType10.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType10.Items = New String() {"Availed from AE", "Provided to AE"}
        Me.sprPartB13_Sheet1.Columns.Get(2).CellType = ComboBoxCellType10
        Me.sprPartB13_Sheet1.Columns.Get(2).Label = "Type"
        Me.sprPartB13_Sheet1.Columns.Get(2).Width = 112.0!
        TextCellType45.MaxLength = 75
        TextCellType45.Multiline = True
        TextCellType45.WordWrap = True
        Me.sprPartB13_Sheet1.Columns.Get(3).CellType = TextCellType45
        Me.sprPartB13_Sheet1.Columns.Get(3).Label = "Description"
        Me.sprPartB13_Sheet1.Columns.Get(3).Width = 108.0!
        TextCellType46.WordWrap = True
        Me.sprPartB13_Sheet1.Columns.Get(4).CellType = TextCellType46
        Me.sprPartB13_Sheet1.Columns.Get(4).Label = "Type"
        Me.sprPartB13_Sheet1.Columns.Get(4).Width = 139.0!
        NumberCellType19.DecimalPlaces = 0
        NumberCellType19.MaximumValue = 99999999999999.0R
        NumberCellType19.MinimumValue = 0R
        Me.sprPartB13_Sheet1.Columns.Get(5).CellType = NumberCellType19
        Me.sprPartB13_Sheet1.Columns.Get(5).Label = "As per books of account *"
        Me.sprPartB13_Sheet1.Columns.Get(5).Width = 97.0!
        NumberCellType20.DecimalPlaces = 0
        NumberCellType20.MaximumValue = 99999999999999.0R
        NumberCellType20.MinimumValue = 0R
        Me.sprPartB13_Sheet1.Columns.Get(6).CellType = NumberCellType20
        Me.sprPartB13_Sheet1.Columns.Get(6).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB13_Sheet1.Columns.Get(6).Width = 99.0!
        ComboBoxCellType11.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType11.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType11.ListWidth = 320
        Me.sprPartB13_Sheet1.Columns.Get(7).CellType = ComboBoxCellType11
        Me.sprPartB13_Sheet1.Columns.Get(7).Width = 113.0!
        Me.sprPartB13_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB13_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB13_Sheet1.RowHeader.Columns.Get(0).Width = 24.0!
        Me.sprPartB13_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB13_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB13_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB13_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB13_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB13_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB13_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'txtPart2Total132
        '
        Me.txtPart2Total132.BackColor = System.Drawing.Color.White
        Me.txtPart2Total132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total132.Location = New System.Drawing.Point(748, 1743)
        Me.txtPart2Total132.MaxLength = 14
        Me.txtPart2Total132.Name = "txtPart2Total132"
        Me.txtPart2Total132.ReadOnly = True
        Me.txtPart2Total132.Size = New System.Drawing.Size(101, 20)
        Me.txtPart2Total132.TabIndex = 299
        Me.txtPart2Total132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total131
        '
        Me.txtPart2Total131.BackColor = System.Drawing.Color.White
        Me.txtPart2Total131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total131.Location = New System.Drawing.Point(642, 1743)
        Me.txtPart2Total131.MaxLength = 14
        Me.txtPart2Total131.Name = "txtPart2Total131"
        Me.txtPart2Total131.ReadOnly = True
        Me.txtPart2Total131.Size = New System.Drawing.Size(104, 20)
        Me.txtPart2Total131.TabIndex = 298
        Me.txtPart2Total131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(566, 1745)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(33, 15)
        Me.Label47.TabIndex = 297
        Me.Label47.Text = "Total"
        '
        'txtPart2Total122
        '
        Me.txtPart2Total122.BackColor = System.Drawing.Color.White
        Me.txtPart2Total122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total122.Location = New System.Drawing.Point(748, 1422)
        Me.txtPart2Total122.MaxLength = 14
        Me.txtPart2Total122.Name = "txtPart2Total122"
        Me.txtPart2Total122.ReadOnly = True
        Me.txtPart2Total122.Size = New System.Drawing.Size(101, 20)
        Me.txtPart2Total122.TabIndex = 296
        Me.txtPart2Total122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total121
        '
        Me.txtPart2Total121.BackColor = System.Drawing.Color.White
        Me.txtPart2Total121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total121.Location = New System.Drawing.Point(642, 1422)
        Me.txtPart2Total121.MaxLength = 14
        Me.txtPart2Total121.Name = "txtPart2Total121"
        Me.txtPart2Total121.ReadOnly = True
        Me.txtPart2Total121.Size = New System.Drawing.Size(104, 20)
        Me.txtPart2Total121.TabIndex = 295
        Me.txtPart2Total121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(566, 1425)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 15)
        Me.Label46.TabIndex = 294
        Me.Label46.Text = "Total"
        '
        'sprPartB12
        '
        Me.sprPartB12.About = "3.0.2004.2005"
        Me.sprPartB12.AccessibleDescription = "sprPartB12, Sheet1, Row 0, Column 0, "
        Me.sprPartB12.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB12.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB12.EditModeReplace = True
        Me.sprPartB12.Enabled = False
        Me.sprPartB12.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartB12.Location = New System.Drawing.Point(11, 1187)
        Me.sprPartB12.Name = "sprPartB12"
        Me.sprPartB12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB12.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB12_Sheet1})
        Me.sprPartB12.Size = New System.Drawing.Size(969, 231)
        Me.sprPartB12.TabIndex = 292
        TipAppearance22.BackColor = System.Drawing.SystemColors.Info
        TipAppearance22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB12.TextTipAppearance = TipAppearance22
        '
        'sprPartB12_Sheet1
        '
        Me.sprPartB12_Sheet1.Reset()
        Me.sprPartB12_Sheet1.SheetName = "Sheet1"
        Me.sprPartB12_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB12_Sheet1.ColumnCount = 8
        Me.sprPartB12_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB12_Sheet1.RowCount = 20
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transact" & _
            "ion has been entered into"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 2
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of property and nature of transaction"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 4).ColumnSpan = 3
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Amount paid/received or payable/receivable in eac transaction of purchase/sale/tr" & _
            "ansfer/use, or lease rent paid/received or payable/receivable in respect of each" & _
            " lease provided/entered into --"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 7).RowSpan = 2
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Nature of transaction"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "Type"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "As per books of account *"
        Me.sprPartB12_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB12_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB12_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder27
        Me.sprPartB12_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB12_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB12_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB12_Sheet1.ColumnHeader.Rows.Get(0).Height = 62.0!
        Me.sprPartB12_Sheet1.ColumnHeader.Rows.Get(1).Height = 83.0!
        TextCellType47.MaxLength = 125
        TextCellType47.Multiline = True
        TextCellType47.WordWrap = True
        Me.sprPartB12_Sheet1.Columns.Get(0).CellType = TextCellType47
        Me.sprPartB12_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB12_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB12_Sheet1.Columns.Get(0).Width = 134.0!
        TextCellType48.MaxLength = 150
        TextCellType48.Multiline = True
        TextCellType48.WordWrap = True
        Me.sprPartB12_Sheet1.Columns.Get(1).CellType = TextCellType48
        Me.sprPartB12_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB12_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB12_Sheet1.Columns.Get(1).Width = 119.0!
        Me.sprPartB12_Sheet1.Columns.Get(2).CellType = TextCellType49
        Me.sprPartB12_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB12_Sheet1.Columns.Get(2).Width = 110.0!
        TextCellType50.MaxLength = 75
        TextCellType50.Multiline = True
        TextCellType50.WordWrap = True
        Me.sprPartB12_Sheet1.Columns.Get(3).CellType = TextCellType50
        Me.sprPartB12_Sheet1.Columns.Get(3).Label = "Nature of transaction"
        Me.sprPartB12_Sheet1.Columns.Get(3).Width = 106.0!
        ComboBoxCellType12.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType12.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartB12_Sheet1.Columns.Get(4).CellType = ComboBoxCellType12
        Me.sprPartB12_Sheet1.Columns.Get(4).Label = "Type"
        Me.sprPartB12_Sheet1.Columns.Get(4).Width = 139.0!
        NumberCellType21.DecimalPlaces = 0
        NumberCellType21.MaximumValue = 99999999999999.0R
        NumberCellType21.MinimumValue = 0R
        Me.sprPartB12_Sheet1.Columns.Get(5).CellType = NumberCellType21
        Me.sprPartB12_Sheet1.Columns.Get(5).Label = "As per books of account *"
        Me.sprPartB12_Sheet1.Columns.Get(5).Width = 97.0!
        NumberCellType22.DecimalPlaces = 0
        NumberCellType22.MaximumValue = 99999999999999.0R
        NumberCellType22.MinimumValue = 0R
        Me.sprPartB12_Sheet1.Columns.Get(6).CellType = NumberCellType22
        Me.sprPartB12_Sheet1.Columns.Get(6).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB12_Sheet1.Columns.Get(6).Width = 99.0!
        ComboBoxCellType13.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType13.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType13.ListWidth = 320
        Me.sprPartB12_Sheet1.Columns.Get(7).CellType = ComboBoxCellType13
        Me.sprPartB12_Sheet1.Columns.Get(7).Width = 120.0!
        Me.sprPartB12_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB12_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB12_Sheet1.RowHeader.Columns.Get(0).Width = 24.0!
        Me.sprPartB12_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB12_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB12_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB12_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB12_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB12_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB12_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(25, 1163)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(878, 18)
        Me.Label41.TabIndex = 291
        Me.Label41.Text = "if 'Yes' provide the following details in respect of each associated enterprise a" & _
            "nd each transaction or class of transaction :"
        '
        'txtPart2Total11C2
        '
        Me.txtPart2Total11C2.BackColor = System.Drawing.Color.White
        Me.txtPart2Total11C2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total11C2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total11C2.Location = New System.Drawing.Point(748, 1090)
        Me.txtPart2Total11C2.MaxLength = 14
        Me.txtPart2Total11C2.Name = "txtPart2Total11C2"
        Me.txtPart2Total11C2.ReadOnly = True
        Me.txtPart2Total11C2.Size = New System.Drawing.Size(101, 20)
        Me.txtPart2Total11C2.TabIndex = 290
        Me.txtPart2Total11C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total11C1
        '
        Me.txtPart2Total11C1.BackColor = System.Drawing.Color.White
        Me.txtPart2Total11C1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total11C1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total11C1.Location = New System.Drawing.Point(642, 1090)
        Me.txtPart2Total11C1.MaxLength = 14
        Me.txtPart2Total11C1.Name = "txtPart2Total11C1"
        Me.txtPart2Total11C1.ReadOnly = True
        Me.txtPart2Total11C1.Size = New System.Drawing.Size(104, 20)
        Me.txtPart2Total11C1.TabIndex = 289
        Me.txtPart2Total11C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(566, 1091)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 15)
        Me.Label52.TabIndex = 288
        Me.Label52.Text = "Total"
        '
        'cboPartB11C
        '
        Me.cboPartB11C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartB11C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartB11C.FormattingEnabled = True
        Me.cboPartB11C.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cboPartB11C.Location = New System.Drawing.Point(897, 800)
        Me.cboPartB11C.Name = "cboPartB11C"
        Me.cboPartB11C.Size = New System.Drawing.Size(72, 23)
        Me.cboPartB11C.TabIndex = 287
        '
        'sprPartB11C
        '
        Me.sprPartB11C.About = "3.0.2004.2005"
        Me.sprPartB11C.AccessibleDescription = "sprPartB11C, Sheet1, Row 0, Column 0, "
        Me.sprPartB11C.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB11C.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB11C.EditModeReplace = True
        Me.sprPartB11C.Enabled = False
        Me.sprPartB11C.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartB11C.Location = New System.Drawing.Point(11, 856)
        Me.sprPartB11C.Name = "sprPartB11C"
        Me.sprPartB11C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB11C.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB11C_Sheet1})
        Me.sprPartB11C.Size = New System.Drawing.Size(969, 231)
        Me.sprPartB11C.TabIndex = 286
        TipAppearance23.BackColor = System.Drawing.SystemColors.Info
        TipAppearance23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB11C.TextTipAppearance = TipAppearance23
        '
        'sprPartB11C_Sheet1
        '
        Me.sprPartB11C_Sheet1.Reset()
        Me.sprPartB11C_Sheet1.SheetName = "Sheet1"
        Me.sprPartB11C_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB11C_Sheet1.ColumnCount = 9
        Me.sprPartB11C_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB11C_Sheet1.RowCount = 20
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Name and Address of the associated enterprise with whom the international transact" & _
            "ion has been entered into"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Amount *"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 2
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Description of property and nature of transaction"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 4).RowSpan = 2
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Number of units of each category of tangible property involved in the transaction"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 5).ColumnSpan = 3
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Amount paid/received or payable/receivable in eac transaction of purchase/sale/tr" & _
            "ansfer/use, or lease rent paid/received or payable/receivable in respect of each" & _
            " lease provided/entered into --"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 8).RowSpan = 2
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "Method used for determining the arm's length price. (Section 92C(1))"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Name *"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Address *"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Description of Propertty"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "Nature of transaction"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "Quantity *"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "Type"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "As per books of account *"
        Me.sprPartB11C_Sheet1.ColumnHeader.Cells.Get(1, 7).Value = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB11C_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11C_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder28
        Me.sprPartB11C_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprPartB11C_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprPartB11C_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprPartB11C_Sheet1.ColumnHeader.Rows.Get(0).Height = 62.0!
        Me.sprPartB11C_Sheet1.ColumnHeader.Rows.Get(1).Height = 83.0!
        TextCellType51.MaxLength = 125
        TextCellType51.Multiline = True
        TextCellType51.WordWrap = True
        Me.sprPartB11C_Sheet1.Columns.Get(0).CellType = TextCellType51
        Me.sprPartB11C_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB11C_Sheet1.Columns.Get(0).Label = "Name *"
        Me.sprPartB11C_Sheet1.Columns.Get(0).Width = 109.0!
        TextCellType52.MaxLength = 150
        TextCellType52.Multiline = True
        TextCellType52.WordWrap = True
        Me.sprPartB11C_Sheet1.Columns.Get(1).CellType = TextCellType52
        Me.sprPartB11C_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPartB11C_Sheet1.Columns.Get(1).Label = "Address *"
        Me.sprPartB11C_Sheet1.Columns.Get(1).Width = 106.0!
        Me.sprPartB11C_Sheet1.Columns.Get(2).CellType = TextCellType53
        Me.sprPartB11C_Sheet1.Columns.Get(2).Label = "Description of Propertty"
        Me.sprPartB11C_Sheet1.Columns.Get(2).Width = 98.0!
        TextCellType54.MaxLength = 75
        TextCellType54.Multiline = True
        TextCellType54.WordWrap = True
        Me.sprPartB11C_Sheet1.Columns.Get(3).CellType = TextCellType54
        Me.sprPartB11C_Sheet1.Columns.Get(3).Label = "Nature of transaction"
        Me.sprPartB11C_Sheet1.Columns.Get(3).Width = 92.0!
        TextCellType55.MaxLength = 50
        TextCellType55.Multiline = True
        TextCellType55.WordWrap = True
        Me.sprPartB11C_Sheet1.Columns.Get(4).CellType = TextCellType55
        Me.sprPartB11C_Sheet1.Columns.Get(4).Label = "Quantity *"
        Me.sprPartB11C_Sheet1.Columns.Get(4).Width = 71.0!
        ComboBoxCellType14.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType14.Items = New String() {"Paid/Payable", "Received/Receivable"}
        Me.sprPartB11C_Sheet1.Columns.Get(5).CellType = ComboBoxCellType14
        Me.sprPartB11C_Sheet1.Columns.Get(5).Label = "Type"
        Me.sprPartB11C_Sheet1.Columns.Get(5).Width = 139.0!
        NumberCellType23.DecimalPlaces = 0
        NumberCellType23.MaximumValue = 99999999999999.0R
        NumberCellType23.MinimumValue = 0R
        Me.sprPartB11C_Sheet1.Columns.Get(6).CellType = NumberCellType23
        Me.sprPartB11C_Sheet1.Columns.Get(6).Label = "As per books of account *"
        Me.sprPartB11C_Sheet1.Columns.Get(6).Width = 97.0!
        NumberCellType24.DecimalPlaces = 0
        NumberCellType24.MaximumValue = 99999999999999.0R
        NumberCellType24.MinimumValue = 0R
        Me.sprPartB11C_Sheet1.Columns.Get(7).CellType = NumberCellType24
        Me.sprPartB11C_Sheet1.Columns.Get(7).Label = "as computed by the assessee having regard to the arm's length price."
        Me.sprPartB11C_Sheet1.Columns.Get(7).Width = 99.0!
        ComboBoxCellType15.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType15.Items = New String() {"(a) comparable uncontrolled price method;", "(b) resale price method;", "(c) cost plus method;", "(d) profit split method;", "(e) transactional net margin method;", "(f) such other method as may be prescribed by the Board."}
        ComboBoxCellType15.ListWidth = 320
        Me.sprPartB11C_Sheet1.Columns.Get(8).CellType = ComboBoxCellType15
        Me.sprPartB11C_Sheet1.Columns.Get(8).Width = 113.0!
        Me.sprPartB11C_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprPartB11C_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprPartB11C_Sheet1.RowHeader.Columns.Get(0).Width = 24.0!
        Me.sprPartB11C_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11C_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
        Me.sprPartB11C_Sheet1.Rows.Get(0).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(1).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(2).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(3).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(4).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(5).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(6).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(7).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(8).Height = 21.0!
        Me.sprPartB11C_Sheet1.Rows.Get(9).Height = 21.0!
        Me.sprPartB11C_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11C_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartB11C_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(25, 798)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(837, 34)
        Me.Label38.TabIndex = 285
        Me.Label38.Text = resources.GetString("Label38.Text")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(72, 835)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(666, 15)
        Me.Label39.TabIndex = 284
        Me.Label39.Text = "if 'Yes' provide the following details in respect of each associated enterprise a" & _
            "nd each transaction or class of transaction :"
        '
        'txtPart2Total11B2
        '
        Me.txtPart2Total11B2.BackColor = System.Drawing.Color.White
        Me.txtPart2Total11B2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total11B2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total11B2.Location = New System.Drawing.Point(732, 775)
        Me.txtPart2Total11B2.MaxLength = 14
        Me.txtPart2Total11B2.Name = "txtPart2Total11B2"
        Me.txtPart2Total11B2.ReadOnly = True
        Me.txtPart2Total11B2.Size = New System.Drawing.Size(108, 20)
        Me.txtPart2Total11B2.TabIndex = 283
        Me.txtPart2Total11B2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPart2Total11B1
        '
        Me.txtPart2Total11B1.BackColor = System.Drawing.Color.White
        Me.txtPart2Total11B1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPart2Total11B1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPart2Total11B1.Location = New System.Drawing.Point(622, 775)
        Me.txtPart2Total11B1.MaxLength = 14
        Me.txtPart2Total11B1.Name = "txtPart2Total11B1"
        Me.txtPart2Total11B1.ReadOnly = True
        Me.txtPart2Total11B1.Size = New System.Drawing.Size(108, 20)
        Me.txtPart2Total11B1.TabIndex = 282
        Me.txtPart2Total11B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(566, 777)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 15)
        Me.Label37.TabIndex = 281
        Me.Label37.Text = "Total"
        '
        'sprPartB11B
        '
        Me.sprPartB11B.About = "3.0.2004.2005"
        Me.sprPartB11B.AccessibleDescription = "sprPartB11B, Sheet1, Row 0, Column 0, "
        Me.sprPartB11B.BackColor = System.Drawing.Color.Transparent
        Me.sprPartB11B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprPartB11B.ContextMenuStrip = Me.mnuSpread
        Me.sprPartB11B.EditModeReplace = True
        Me.sprPartB11B.Enabled = False
        Me.sprPartB11B.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprPartB11B.Location = New System.Drawing.Point(11, 554)
        Me.sprPartB11B.Name = "sprPartB11B"
        Me.sprPartB11B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprPartB11B.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPartB11B_Sheet1})
        Me.sprPartB11B.Size = New System.Drawing.Size(969, 217)
        Me.sprPartB11B.TabIndex = 280
        TipAppearance24.BackColor = System.Drawing.SystemColors.Info
        TipAppearance24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprPartB11B.TextTipAppearance = TipAppearance24
        '
        'sprPartB11B_Sheet1
        '
        Me.sprPartB11B_Sheet1.Reset()
        Me.sprPartB11B_Sheet1.SheetName = "Sheet1"
        Me.sprPartB11B_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPartB11B_Sheet1.ColumnCount = 9
        Me.sprPartB11B_Sheet1.ColumnHeader.RowCount = 2
        Me.sprPartB11B_Sheet1.RowCount = 20
        Me.sprPartB11B_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2

    End Sub

End Class
