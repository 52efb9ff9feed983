Partial Class frm3CEB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim TipAppearance5 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim LineBorder6 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame, 1, False, False, True, True)
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.sprPartC21_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprPartC21_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Navy
        Me.Label64.Location = New System.Drawing.Point(8, 14)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(653, 16)
        Me.Label64.TabIndex = 165
        Me.Label64.Text = "PART C (Specified domestic transaction)"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Label66)
        Me.TabPage5.Controls.Add(Me.sprError)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1000, 647)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Validation Error"
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Navy
        Me.Label66.Location = New System.Drawing.Point(15, 10)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(653, 16)
        Me.Label66.TabIndex = 246
        Me.Label66.Text = "Validation Errors :"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sprError.About = "3.0.2004.2005"
        Me.sprError.AccessibleDescription = "sprError, Sheet1, Row 0, Column 0, "
        Me.sprError.BackColor = System.Drawing.Color.Transparent
        Me.sprError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprError.EditModeReplace = True
        Me.sprError.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprError.Location = New System.Drawing.Point(18, 35)
        Me.sprError.Name = "sprError"
        Me.sprError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprError.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprError_Sheet1})
        Me.sprError.Size = New System.Drawing.Size(965, 547)
        Me.sprError.TabIndex = 245
        TipAppearance5.BackColor = System.Drawing.SystemColors.Info
        TipAppearance5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprError.TextTipAppearance = TipAppearance5
        '
        'sprError_Sheet1
        '
        Me.sprError_Sheet1.Reset()
        Me.sprError_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprError_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprError_Sheet1.ColumnCount = 2
        Me.sprError_Sheet1.RowCount = 50
        Me.sprError_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprError_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Error Description"
        Me.sprError_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "TabIndex"
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.Border = LineBorder6
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Navy
        Me.sprError_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        TextCellType8.MaxLength = 60000
        TextCellType8.WordWrap = True
        Me.sprError_Sheet1.Columns.Get(0).CellType = TextCellType8
        Me.sprError_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprError_Sheet1.Columns.Get(0).Label = "Error Description"
        Me.sprError_Sheet1.Columns.Get(0).Locked = True
        Me.sprError_Sheet1.Columns.Get(0).Width = 910.0!
        Me.sprError_Sheet1.Columns.Get(1).Label = "TabIndex"
        Me.sprError_Sheet1.Columns.Get(1).Visible = False
        Me.sprError_Sheet1.GrayAreaBackColor = System.Drawing.Color.Transparent
        Me.sprError_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.sprError_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprError_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefault"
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
        Me.sprError_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Transparent
        Me.sprError_Sheet1.SheetCornerStyle.Parent = "CornerDefault"
        Me.sprError_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(93, 357)
        Me.TextBox2.MaxLength = 35
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(134, 20)
        Me.TextBox2.TabIndex = 8
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(564, 376)
        Me.TextBox1.MaxLength = 300
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(406, 47)
        Me.TextBox1.TabIndex = 11
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 721)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm3CEB"
        Me.Text = "Form3CEB"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.sprPartABusiness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuSpread.ResumeLayout(False)
        CType(Me.sprPartABusiness_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.sprPartB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB13_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB12_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB11C_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB11B_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB11A_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB10_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.sprPartB20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB20_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB19_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB18_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB17_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB16_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB15_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartB14_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.sprPartC25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC25_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC24_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC23B_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC23A_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC22_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprPartC21_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.sprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprError_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
