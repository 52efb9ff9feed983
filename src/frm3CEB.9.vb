' Sums number columns from each Part B and Part C grid sheet into its matching total text boxes,
' and routes toolbar clicks to the row and print helpers. TotalSpreadCloumns clears each pair of
' boxes and then walks that sheet's rows, using the boxes themselves as running accumulators. The
' add, delete and preview handlers each pass the form's current ActiveControl, so whichever
' control holds focus at click time is the one acted on.
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each block repeats the same pattern for one sheet, and the column indexes differ by sheet,
    ''' so an edit to one block's layout must not be copied blindly to the others. The sheet and its
    ''' box pair are the only link between blocks.
    ''' </summary>
    Private Sub TotalSpreadCloumns()
        Dim II As Integer
        'Part B(1.1.1 and 1.1.2) Most significant service provided
        txtPart2Total111.Text = ""
        txtPart2Total112.Text = ""

        ' Rows 0 through NonEmptyRowCount - 1 are visited.
        For II = 0 To Me.sprPartB11A_Sheet1.NonEmptyRowCount - 1
            ' The running total lives in the box text: Val reads it back as a Double (0 for
            ' blank), adds the cell's Val, and the sum is written back as text. Example: blank +
            ' "250.5" gives "250.5", then + "100" gives "350.5". Val reads only leading numeric
            ' characters, so a cell like "1,200" contributes 1.
            txtPart2Total111.Text = Val(txtPart2Total111.Text) + Val(sprPartB11A_Sheet1.Cells(II, 6).Text)
            txtPart2Total112.Text = Val(txtPart2Total112.Text) + Val(sprPartB11A_Sheet1.Cells(II, 7).Text)
        Next
        txtPart2Total11B1.Text = ""
        txtPart2Total11B2.Text = ""

        For II = 0 To Me.sprPartB11B_Sheet1.NonEmptyRowCount - 1
            txtPart2Total11B1.Text = Val(txtPart2Total11B1.Text) + Val(sprPartB11B_Sheet1.Cells(II, 6).Text)
            txtPart2Total11B2.Text = Val(txtPart2Total11B2.Text) + Val(sprPartB11B_Sheet1.Cells(II, 7).Text)
        Next
        txtPart2Total11C1.Text = ""
        txtPart2Total11C2.Text = ""

        For II = 0 To Me.sprPartB11C_Sheet1.NonEmptyRowCount - 1
            txtPart2Total11C1.Text = Val(txtPart2Total11C1.Text) + Val(sprPartB11C_Sheet1.Cells(II, 6).Text)
            txtPart2Total11C2.Text = Val(txtPart2Total11C2.Text) + Val(sprPartB11C_Sheet1.Cells(II, 7).Text)
        Next
        'Part B 1.2 Broad classification
        txtPart2Total121.Text = ""
        txtPart2Total122.Text = ""

        For II = 0 To Me.sprPartB12_Sheet1.NonEmptyRowCount - 1
            ' Parts 1.2 and 1.3 total columns 5 and 6, one to the left of the 1.1 sheets.
            txtPart2Total121.Text = Val(txtPart2Total121.Text) + Val(sprPartB12_Sheet1.Cells(II, 5).Text)
            txtPart2Total122.Text = Val(txtPart2Total122.Text) + Val(sprPartB12_Sheet1.Cells(II, 6).Text)
        Next
        'Part B 1.3 List of HSN/SAC
        txtPart2Total131.Text = ""
        txtPart2Total132.Text = ""

        For II = 0 To Me.sprPartB13_Sheet1.NonEmptyRowCount - 1
            txtPart2Total131.Text = Val(txtPart2Total131.Text) + Val(sprPartB13_Sheet1.Cells(II, 5).Text)
            txtPart2Total132.Text = Val(txtPart2Total132.Text) + Val(sprPartB13_Sheet1.Cells(II, 6).Text)
        Next
        'Part B 1.4 Documents Issued
        txtPart2Total141.Text = ""
        txtPart2Total142.Text = ""

        For II = 0 To Me.sprPartB14_Sheet1.NonEmptyRowCount - 1
            ' Documents Issued totals columns 7 and 8.
            txtPart2Total141.Text = Val(txtPart2Total141.Text) + Val(sprPartB14_Sheet1.Cells(II, 7).Text)
            txtPart2Total142.Text = Val(txtPart2Total142.Text) + Val(sprPartB14_Sheet1.Cells(II, 8).Text)
        Next
        'Part B 1.5 Amendments gstr-11
        txtPart2Total15.Text = ""
        ' Parts 1.5 and 1.6 have a single total box each, fed from column 5.
        For II = 0 To Me.sprPartB15_Sheet1.NonEmptyRowCount - 1
            txtPart2Total15.Text = Val(txtPart2Total15.Text) + Val(sprPartB15_Sheet1.Cells(II, 5).Text)
        Next
        'Part B 1.6 Amendments GST ITC -02A
        txtPart2Total16.Text = ""
        For II = 0 To Me.sprPartB16_Sheet1.NonEmptyRowCount - 1
            txtPart2Total16.Text = Val(txtPart2Total16.Text) + Val(sprPartB16_Sheet1.Cells(II, 5).Text)
        Next
        'Part B 1.7 B2C supplies to unregistered persons
        txtPart2Total171.Text = ""
        txtPart2Total172.Text = ""

        For II = 0 To Me.sprPartB17_Sheet1.NonEmptyRowCount - 1
            txtPart2Total171.Text = Val(txtPart2Total171.Text) + Val(sprPartB17_Sheet1.Cells(II, 4).Text)
            txtPart2Total172.Text = Val(txtPart2Total172.Text) + Val(sprPartB17_Sheet1.Cells(II, 5).Text)
        Next
        'Part B 1.8 B2B supplies to unregistered persons
        txtPart2Total191.Text = ""
        txtPart2Total192.Text = ""

        ' This block reads sprPartB19 and fills the 191/192 boxes, though its heading says 1.8;
        ' the block below likewise pairs sprPartB20 with heading 1.9.
        For II = 0 To Me.sprPartB19_Sheet1.NonEmptyRowCount - 1
            txtPart2Total191.Text = Val(txtPart2Total191.Text) + Val(sprPartB19_Sheet1.Cells(II, 4).Text)
            txtPart2Total192.Text = Val(txtPart2Total192.Text) + Val(sprPartB19_Sheet1.Cells(II, 5).Text)
        Next
        'Part B 1.9 Input tax mismatch between rcptr and supplr
        txtPart2Total201.Text = ""
        txtPart2Total202.Text = ""

        For II = 0 To Me.sprPartB20_Sheet1.NonEmptyRowCount - 1
            txtPart2Total201.Text = Val(txtPart2Total201.Text) + Val(sprPartB20_Sheet1.Cells(II, 4).Text)
            txtPart2Total202.Text = Val(txtPart2Total202.Text) + Val(sprPartB20_Sheet1.Cells(II, 5).Text)
        Next
        'PART C(2)
        'GSTR 3B
        txtPartC221.Text = ""
        txtPartC222.Text = ""

        ' Part C sheets start their amounts further left: GSTR 3B uses columns 2 and 3, the
        ' remaining Part C sheets columns 3 and 4.
        For II = 0 To Me.sprPartC22_Sheet1.NonEmptyRowCount - 1
            txtPartC221.Text = Val(txtPartC221.Text) + Val(sprPartC22_Sheet1.Cells(II, 2).Text)
            txtPartC222.Text = Val(txtPartC222.Text) + Val(sprPartC22_Sheet1.Cells(II, 3).Text)
        Next
        'C-FORM
        txtPartC23A1.Text = ""
        txtPartC23A2.Text = ""

        For II = 0 To Me.sprPartC23A_Sheet1.NonEmptyRowCount - 1
            txtPartC23A1.Text = Val(txtPartC23A1.Text) + Val(sprPartC23A_Sheet1.Cells(II, 3).Text)
            txtPartC23A2.Text = Val(txtPartC23A2.Text) + Val(sprPartC23A_Sheet1.Cells(II, 4).Text)
        Next

        txtPartC23B1.Text = ""
        txtPartC23B2.Text = ""

        For II = 0 To Me.sprPartC23B_Sheet1.NonEmptyRowCount - 1
            txtPartC23B1.Text = Val(txtPartC23B1.Text) + Val(sprPartC23B_Sheet1.Cells(II, 3).Text)
            txtPartC23B2.Text = Val(txtPartC23B2.Text) + Val(sprPartC23B_Sheet1.Cells(II, 4).Text)
        Next
        'E-WAY
        txtPartC241.Text = ""
        txtPartC242.Text = ""

        For II = 0 To Me.sprPartC24_Sheet1.NonEmptyRowCount - 1
            txtPartC241.Text = Val(txtPartC241.Text) + Val(sprPartC24_Sheet1.Cells(II, 3).Text)
            txtPartC242.Text = Val(txtPartC242.Text) + Val(sprPartC24_Sheet1.Cells(II, 4).Text)
        Next
        'TAX PAY AS PER REVERSE CHARGE
        txtPartC251.Text = ""
        txtPartC252.Text = ""

        For II = 0 To Me.sprPartC25_Sheet1.NonEmptyRowCount - 1
            txtPartC251.Text = Val(txtPartC251.Text) + Val(sprPartC25_Sheet1.Cells(II, 3).Text)
            txtPartC252.Text = Val(txtPartC252.Text) + Val(sprPartC25_Sheet1.Cells(II, 4).Text)
        Next
    End Sub

    Private Sub sprDeleteRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprDeleteRow.Click
        ' The row is removed from whatever ActiveControl is at click time; the totals above are
        ' not recalculated here.
        DeleteRows(ActiveControl)
    End Sub

    Private Sub sprAddRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprAddRow.Click
        ' Insertion targets the focused control the same way deletion does.
        InsertRows(ActiveControl)
    End Sub

    Private Sub sprPreviewsheet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sprPreviewsheet.Click
        ' An empty string and a fixed report title go to the print helper along with the focused
        ' control.
        PrintSpreadSheet(ActiveControl, "", "GalreRen Audit Report")
    End Sub

End Class
