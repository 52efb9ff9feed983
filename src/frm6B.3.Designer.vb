Partial Class frm6B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm6B))
        Dim TipAppearance6 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim DateTimeCellType20 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim DateTimeCellType21 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Me.spr15.BackColor = System.Drawing.SystemColors.Control
        Me.spr15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr15.ContextMenuStrip = Me.mnuSpread
        Me.spr15.EditModeReplace = True
        Me.spr15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spr15.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.spr15.Location = New System.Drawing.Point(91, 33)
        Me.spr15.Name = "spr15"
        Me.spr15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spr15.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr15_Sheet1})
        Me.spr15.Size = New System.Drawing.Size(577, 127)
        Me.spr15.TabIndex = 244
        TipAppearance6.BackColor = System.Drawing.SystemColors.Info
        TipAppearance6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.spr15.TextTipAppearance = TipAppearance6
        '
        'spr15_Sheet1
        '
        Me.spr15_Sheet1.Reset()
        Me.spr15_Sheet1.SheetName = "Sheet1"
        Me.spr15_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr15_Sheet1.ColumnCount = 3
        Me.spr15_Sheet1.ColumnHeader.RowCount = 2
        Me.spr15_Sheet1.RowCount = 5
        TextCellType11.WordWrap = True
        Me.spr15_Sheet1.Cells.Get(0, 0).CellType = TextCellType11
        DateTimeCellType20.Calendar = CType(resources.GetObject("DateTimeCellType20.Calendar"), System.Globalization.Calendar)
        DateTimeCellType20.CalendarDayFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeCellType20.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType20.DateDefault = New Date(2013, 9, 12, 15, 4, 6, 0)
        DateTimeCellType20.MaximumTime = System.TimeSpan.Parse("23:59:00")
        DateTimeCellType20.TimeDefault = New Date(2013, 9, 12, 15, 4, 6, 0)
        Me.spr15_Sheet1.Cells.Get(0, 1).CellType = DateTimeCellType20
        Me.spr15_Sheet1.ColumnHeader.Cells.Get(1, 0).Value = "Description of taxes"
        Me.spr15_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "Payment date"
        Me.spr15_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "Amount paid"
        Me.spr15_Sheet1.ColumnHeader.Rows.Get(0).Height = 2.0!
        Me.spr15_Sheet1.Columns.Get(0).Label = "Description of taxes"
        Me.spr15_Sheet1.Columns.Get(0).Width = 187.0!
        DateTimeCellType21.Calendar = CType(resources.GetObject("DateTimeCellType21.Calendar"), System.Globalization.Calendar)
        DateTimeCellType21.CalendarDayFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeCellType21.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType21.DateDefault = New Date(2013, 9, 12, 14, 43, 41, 0)
        DateTimeCellType21.MaximumTime = System.TimeSpan.Parse("00:00:00")
        DateTimeCellType21.TimeDefault = New Date(2013, 9, 12, 14, 43, 41, 0)
        Me.spr15_Sheet1.Columns.Get(1).CellType = DateTimeCellType21
        Me.spr15_Sheet1.Columns.Get(1).Label = "Payment date"
        Me.spr15_Sheet1.Columns.Get(1).Width = 161.0!
        NumberCellType8.DecimalPlaces = 0
        NumberCellType8.MaximumValue = 99999999999999.0R
        NumberCellType8.MinimumValue = -10000000.0R
        Me.spr15_Sheet1.Columns.Get(2).CellType = NumberCellType8
        Me.spr15_Sheet1.Columns.Get(2).Label = "Amount paid"
        Me.spr15_Sheet1.Columns.Get(2).Width = 174.0!
        Me.spr15_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spr15_Sheet1.RowHeader.Columns.Get(0).Width = 36.0!
        Me.spr15_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(154, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "  If so, give particulars thereof"
        '
        'cbo15b
        '
        Me.cbo15b.AutoCompleteCustomSource.AddRange(New String() {"Select", "Yes", "No"})
        Me.cbo15b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo15b.FormattingEnabled = True
        Me.cbo15b.Items.AddRange(New Object() {"Select", "Yes", "No"})
        Me.cbo15b.Location = New System.Drawing.Point(368, 200)
        Me.cbo15b.Name = "cbo15b"
        Me.cbo15b.Size = New System.Drawing.Size(121, 21)
        Me.cbo15b.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(58, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(741, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(b)  wheather any discrepancy has been noticed in the respective dates of payment" & _
    "s and the entries in the books of account?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(479, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "15 (a)  Details of taxes,duties,etc, paid by the assessee during the previous yea" & _
    "r"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.lstview)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1356, 679)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Validation  Error"
        '
        'lstview
        '
        Me.lstview.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstview.Location = New System.Drawing.Point(8, 6)
        Me.lstview.Name = "lstview"
        Me.lstview.Size = New System.Drawing.Size(806, 665)
        Me.lstview.TabIndex = 0
        Me.lstview.UseCompatibleStateImageBehavior = False
        Me.lstview.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Error"
        Me.ColumnHeader1.Width = 721
        '
        'btnPreview
        '
        Me.btnPreview.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Navy
        Me.btnPreview.Location = New System.Drawing.Point(337, 32)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(116, 24)
        Me.btnPreview.TabIndex = 201
        Me.btnPreview.Text = "Pre&view"
        Me.btnPreview.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Location = New System.Drawing.Point(455, 32)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(116, 24)
        Me.btnPrint.TabIndex = 202
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'frm6B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1364, 745)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm6B"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.spr4by, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuSpread.ResumeLayout(False)
        CType(Me.spr4by_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr4finished, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr4finished_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr4raw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr4raw_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.spr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr7_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.spr9b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr9b_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr9a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr9a_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr8ii, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr8ii_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr8i, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr8i_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.spr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr12_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr11c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr11c_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr11b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr11b_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr11a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr11a_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr10_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.spr14iv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr14iv_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr14iii, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr14iii_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr14ii, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr14ii_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr14i, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr14i_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr13_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.spr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr15_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
