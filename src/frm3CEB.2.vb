' Drives an input form whose controls depend on one another. A combo box switches two declaration
' labels between singular and plural wording. Five combo boxes each enable a spread grid, or
' disable it and wipe both its rows and its two total boxes. Each grid's Change handler rebuilds
' those totals from two columns, and the Advance handlers add a row when entry moves forward past
' the grid's end. The total text boxes are shared state: the combo handlers blank them, and the
' Change handlers recompute them from scratch.
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    Private Sub cbo1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo1.SelectedIndexChanged

        ' SelectedIndex is -1 while the selection is cleared, so there is no wording to choose.
        If cbo1.SelectedIndex = -1 Then
            Exit Sub
        End If

        ' Index 1 gives first-person singular wording and index 2 gives plural. Index 0 or any
        ' other index leaves both labels showing whatever they held before.
        If cbo1.SelectedIndex = 1 Then
            lbl1.Text = "2.    In my opinion proper information and documents as are prescribed have kept by the assessee in respect of the international transaction(s) and the specified domestic transaction(s) entered into so far as appears from my examination of the records of the assessee."
            lbl2.Text = "3.    The particulars required to be furnushed under section 92E are given in the Annexure to this Form. In my opinion and to the best of my information and according to the explanations  given to me, the partculars given in the Annexure are true and correct. "
        ElseIf cbo1.SelectedIndex = 2 Then
            lbl1.Text = "2.    In our opinion proper information and documents as are prescribed have kept by the assessee in respect of the international transaction(s) and the specified domestic transaction(s) entered into so far as appears from our examination of the records of the assessee."
            lbl2.Text = "3.    The particulars required to be furnushed under section 92E are given in the Annexure to this Form. In our opinion and to the best of our information and according to the explanations  given to us, the partculars given in the Annexure are true and correct. "
        End If


    End Sub


    Private Sub cboPartC22_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPartC22.SelectedIndexChanged
        ' Ignore the cleared-selection state so that resetting the combo box does not wipe the
        ' grid.
        If cboPartC22.SelectedIndex = -1 Then
            Exit Sub
        End If

        ' Only index 1 lets the user edit the grid. Every other index, including 0, clears the
        ' data and the totals, so nothing is kept for a section that was switched off.
        If cboPartC22.SelectedIndex = 1 Then
            sprPartC22.Enabled = True
        Else
            ' Clears from the top-left cell down through the last non-empty row and across every
            ' column, so all entered rows are covered.
            sprPartC22_Sheet1.ClearRange(0, 0, sprPartC22_Sheet1.NonEmptyRowCount, sprPartC22_Sheet1.ColumnCount, True)
            sprPartC22.Enabled = False
            txtPartC221.Text = ""
            txtPartC222.Text = ""
        End If

    End Sub

    Private Sub cboPartC23A_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPartC23A.SelectedIndexChanged

        If cboPartC23A.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Same switch as the Part C22 handler: index 1 enables the grid, and any other index
        ' clears it and its totals.
        If cboPartC23A.SelectedIndex = 1 Then
            sprPartC23A.Enabled = True
        Else
            sprPartC23A_Sheet1.ClearRange(0, 0, sprPartC23A_Sheet1.NonEmptyRowCount, sprPartC23A_Sheet1.ColumnCount, True)
            sprPartC23A.Enabled = False
            txtPartC23A1.Text = ""
            txtPartC23A2.Text = ""
        End If

    End Sub

    Private Sub cboPartC23B_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPartC23B.SelectedIndexChanged

        If cboPartC23B.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Same switch as the Part C22 handler, applied to the Part C23B grid and its total boxes.
        If cboPartC23B.SelectedIndex = 1 Then
            sprPartC23B.Enabled = True
        Else
            sprPartC23B_Sheet1.ClearRange(0, 0, sprPartC23B_Sheet1.NonEmptyRowCount, sprPartC23B_Sheet1.ColumnCount, True)
            sprPartC23B.Enabled = False
            txtPartC23B1.Text = ""
            txtPartC23B2.Text = ""
        End If

    End Sub

    Private Sub cboPartC24_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPartC24.SelectedIndexChanged

        If cboPartC24.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Same switch as the Part C22 handler, applied to the Part C24 grid and its total boxes.
        If cboPartC24.SelectedIndex = 1 Then
            sprPartC24.Enabled = True
        Else
            sprPartC24_Sheet1.ClearRange(0, 0, sprPartC24_Sheet1.NonEmptyRowCount, sprPartC24_Sheet1.ColumnCount, True)
            sprPartC24.Enabled = False
            txtPartC241.Text = ""
            txtPartC242.Text = ""
        End If
    End Sub

    Private Sub cboPartC25_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPartC25.SelectedIndexChanged

        If cboPartC25.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Same switch as the Part C22 handler, applied to the Part C25 grid and its total boxes.
        If cboPartC25.SelectedIndex = 1 Then
            sprPartC25.Enabled = True
        Else
            sprPartC25_Sheet1.ClearRange(0, 0, sprPartC25_Sheet1.NonEmptyRowCount, sprPartC25_Sheet1.ColumnCount, True)
            sprPartC25.Enabled = False
            txtPartC251.Text = ""
            txtPartC252.Text = ""
        End If
    End Sub

    Private Sub sprPartC22_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartC22.Change
        ' This grid totals columns 2 and 3, whereas the other grids total columns 3 and 4. Edits
        ' to other columns leave the totals untouched.
        If e.Column = 2 Or e.Column = 3 Then
            ' The totals are cleared first so that Val reads them as 0 at the start of the loop.
            txtPartC221.Text = ""
            txtPartC222.Text = ""

            ' Only rows up to the last non-empty one are summed. Blank rows in between add 0.
            For row As Integer = 0 To sprPartC22_Sheet1.NonEmptyRowCount - 1
                ' The running sum is kept in the text box itself and implicitly converted to a
                ' string on each pass. For example, cells "100" and "25.5" give 0+100 = "100",
                ' then 100+25.5 = "125.5". Val reads leading digits only, so "12abc" adds 12 and
                ' "abc" adds 0.
                txtPartC221.Text = Val(txtPartC221.Text) + Val(sprPartC22_Sheet1.Cells(row, 2).Text)
                txtPartC222.Text = Val(txtPartC222.Text) + Val(sprPartC22_Sheet1.Cells(row, 3).Text)
            Next
        End If
    End Sub

    Private Sub sprPartC21_Advance(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartC21.Advance
        ' Only forward movement grows the grid. Moving backward adds nothing.
        If e.AdvanceNext Then
            ' Inserting at index Rows.Count appends exactly one empty row after the current last
            ' row.
            sprPartC21_Sheet1.Rows.Add(sprPartC21_Sheet1.Rows.Count, 1)
        End If
    End Sub
    Private Sub sprPartC22_Advance(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartC22.Advance
        If e.AdvanceNext Then
            sprPartC22_Sheet1.Rows.Add(sprPartC22_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPartC23A_Advance(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartC23A.Advance
        If e.AdvanceNext Then
            sprPartC23A_Sheet1.Rows.Add(sprPartC23A_Sheet1.Rows.Count, 1)
        End If
    End Sub
    Private Sub sprPartC23B_Advance(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartC23B.Advance
        If e.AdvanceNext Then
            sprPartC23B_Sheet1.Rows.Add(sprPartC23B_Sheet1.Rows.Count, 1)
        End If
    End Sub
    Private Sub sprPartC24_Advance(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartC24.Advance
        If e.AdvanceNext Then
            sprPartC24_Sheet1.Rows.Add(sprPartC24_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPartC25_Advance(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartC25.Advance
        If e.AdvanceNext Then
            sprPartC25_Sheet1.Rows.Add(sprPartC25_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPartC23A_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartC23A.Change
        ' Totals for this grid come from columns 3 and 4 and are rebuilt in full on each edit of
        ' those columns.
        If e.Column = 3 Or e.Column = 4 Then
            txtPartC23A1.Text = ""
            txtPartC23A2.Text = ""

            For row As Integer = 0 To sprPartC23A_Sheet1.NonEmptyRowCount - 1
                ' Same running-sum pattern as Part C22. Non-numeric cells count as 0 rather than
                ' raising an error.
                txtPartC23A1.Text = Val(txtPartC23A1.Text) + Val(sprPartC23A_Sheet1.Cells(row, 3).Text)
                txtPartC23A2.Text = Val(txtPartC23A2.Text) + Val(sprPartC23A_Sheet1.Cells(row, 4).Text)
            Next
        End If
    End Sub

    Private Sub sprPartC23B_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartC23B.Change
        ' Rebuilds the Part C23B totals from columns 3 and 4.
        If e.Column = 3 Or e.Column = 4 Then
            txtPartC23B1.Text = ""
            txtPartC23B2.Text = ""

            For row As Integer = 0 To sprPartC23B_Sheet1.NonEmptyRowCount - 1
                txtPartC23B1.Text = Val(txtPartC23B1.Text) + Val(sprPartC23B_Sheet1.Cells(row, 3).Text)
                txtPartC23B2.Text = Val(txtPartC23B2.Text) + Val(sprPartC23B_Sheet1.Cells(row, 4).Text)
            Next
        End If
    End Sub

    Private Sub sprPartC24_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartC24.Change
        ' Rebuilds the Part C24 totals from columns 3 and 4.
        If e.Column = 3 Or e.Column = 4 Then
            txtPartC241.Text = ""
            txtPartC242.Text = ""

            For row As Integer = 0 To sprPartC24_Sheet1.NonEmptyRowCount - 1
                txtPartC241.Text = Val(txtPartC241.Text) + Val(sprPartC24_Sheet1.Cells(row, 3).Text)
                txtPartC242.Text = Val(txtPartC242.Text) + Val(sprPartC24_Sheet1.Cells(row, 4).Text)
            Next
        End If
    End Sub

    Private Sub sprPartC25_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartC25.Change
        ' Rebuilds the Part C25 totals from columns 3 and 4.
        If e.Column = 3 Or e.Column = 4 Then
            txtPartC251.Text = ""
            txtPartC252.Text = ""

            For row As Integer = 0 To sprPartC25_Sheet1.NonEmptyRowCount - 1
                txtPartC251.Text = Val(txtPartC251.Text) + Val(sprPartC25_Sheet1.Cells(row, 3).Text)
                txtPartC252.Text = Val(txtPartC252.Text) + Val(sprPartC25_Sheet1.Cells(row, 4).Text)
            Next
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Application.Exit ends the whole application, not just this form.
        Application.Exit()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Index 5 is the sixth tab, counting from zero. ValidateFile runs each time that tab is
        ' selected, not just the first time.
        If TabControl1.SelectedIndex = 5 Then
            ValidateFile()
        End If
    End Sub


End Class
