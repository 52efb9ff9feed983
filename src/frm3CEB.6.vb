' Event handlers on this form keep a series of FarPoint Spread grids in step with their selector
' combo boxes and their total text boxes. Each selector enables its grid only when index 1 is
' chosen. Any other real choice wipes the grid's data, disables the grid and blanks its totals, so
' a closed section never shows stale figures. Change handlers rebuild a section's totals from
' scratch whenever one of its summed columns is edited, and Advance handlers add one row when the
' grid advances forward. The button handler requires a non-empty PAN before calling
' GenerateXMLFile, and Option Strict Off is what lets the Double sums from Val be written straight
' into Text properties.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes both totals of grid B11C, but only when the edited cell is in column 6 or 7
    ''' (zero-based); edits elsewhere leave the totals as they are.
    ''' </summary>
    Private Sub sprPartB11C_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB11C.Change
        If e.Column = 6 Or e.Column = 7 Then
            ' Totals are reset to "" first. Val("") is 0, so the loop starts from zero, and if the
            ' grid has no non-empty rows the boxes stay blank instead of showing 0.
            txtPart2Total11C1.Text = ""
            txtPart2Total11C2.Text = ""
            ' NonEmptyRowCount reaches the last row holding data, so blank rows in between are
            ' visited too and simply add 0.
            For iRow As Integer = 0 To sprPartB11C_Sheet1.NonEmptyRowCount - 1
                ' The running total is kept as text and parsed again on each pass. Val reads only
                ' the leading number: cells "100", "abc" and "25.5" give 100 + 0 + 25.5, so the
                ' box shows 125.5, and a cell holding "1,000" stops at the comma and adds 1.
                txtPart2Total11C1.Text = Val(txtPart2Total11C1.Text) + Val(sprPartB11C_Sheet1.Cells(iRow, 6).Text)
                txtPart2Total11C2.Text = Val(txtPart2Total11C2.Text) + Val(sprPartB11C_Sheet1.Cells(iRow, 7).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Rows.Add(Rows.Count, 1) inserts one row at index Count, after the current last row, so each
    ''' forward advance grows the sheet by exactly one row.
    ''' </summary>
    Private Sub sprPartB11A_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB11A.Advance
        If e.AdvanceNext = True Then sprPartB11A_Sheet1.Rows.Add(sprPartB11A_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' Same append-one-row rule as grid B11A, applied to grid B11B.
    ''' </summary>
    Private Sub sprPartB11B_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB11B.Advance
        If e.AdvanceNext = True Then sprPartB11B_Sheet1.Rows.Add(sprPartB11B_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' Same append-one-row rule, applied to grid B11C.
    ''' </summary>
    Private Sub sprPartB11C_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB11C.Advance
        If e.AdvanceNext = True Then sprPartB11C_Sheet1.Rows.Add(sprPartB11C_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' Selector for section B12: index 1 opens the grid for entry, and any other selected index
    ''' closes and empties it.
    ''' </summary>
    Private Sub cboPartB12_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB12.SelectedIndexChanged
        ' Index -1 means nothing is selected. It is ignored, so the grid keeps both its data and
        ' its enabled state.
        If cboPartB12.SelectedIndex = -1 Then Return
        If cboPartB12.SelectedIndex = 1 Then

            sprPartB12.Enabled = True

        Else
            ' With the final True, ClearRange clears data only and keeps cell formatting. It spans
            ' row 0 to the last non-empty row across every column, and rows past that hold no data
            ' anyway.
            sprPartB12_Sheet1.ClearRange(0, 0, sprPartB12_Sheet1.NonEmptyRowCount, sprPartB12_Sheet1.ColumnCount, True)
            sprPartB12.Enabled = False
            ' Totals are blanked here directly, because they are otherwise recomputed only when a
            ' summed column is edited.
            txtPart2Total121.Text = ""
            txtPart2Total122.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same totalling scheme as grid B11C, on columns 5 and 6. For example, rows (10, 4) and (2.5,
    ''' empty) give totals 12.5 and 4.
    ''' </summary>
    Private Sub sprPartB12_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB12.Change


        If e.Column = 5 Or e.Column = 6 Then
            txtPart2Total121.Text = ""
            txtPart2Total122.Text = ""
            For iRow As Integer = 0 To sprPartB12_Sheet1.NonEmptyRowCount - 1
                txtPart2Total121.Text = Val(txtPart2Total121.Text) + Val(sprPartB12_Sheet1.Cells(iRow, 5).Text)
                txtPart2Total122.Text = Val(txtPart2Total122.Text) + Val(sprPartB12_Sheet1.Cells(iRow, 6).Text)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Appends one row at the end of B12 on forward advance.
    ''' </summary>
    Private Sub sprPartB12_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB12.Advance
        If e.AdvanceNext = True Then sprPartB12_Sheet1.Rows.Add(sprPartB12_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' Selector for B13 with the same rule: index 1 enables the grid, and any other choice clears
    ''' it, disables it and blanks both totals.
    ''' </summary>
    Private Sub cboPartB13_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB13.SelectedIndexChanged
        If cboPartB13.SelectedIndex = -1 Then Return
        If cboPartB13.SelectedIndex = 1 Then
            sprPartB13.Enabled = True
        Else
            sprPartB13_Sheet1.ClearRange(0, 0, sprPartB13_Sheet1.NonEmptyRowCount, sprPartB13_Sheet1.ColumnCount, True)
            sprPartB13.Enabled = False
            txtPart2Total131.Text = ""
            txtPart2Total132.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Handles two separate concerns for B13: column 2 drives the label in column 4, and columns 5
    ''' or 6 drive the totals.
    ''' </summary>
    Private Sub sprPartB13_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB13.Change
        If e.Column = 2 Then
            ' Column 4 is derived from the exact text of column 2. "Provided to AE" yields
            ' "Received/Receivable", and "Availed from AE" yields "Paid/Payable".
            If sprPartB13_Sheet1.Cells(e.Row, e.Column).Text = "Provided to AE" Then
                sprPartB13_Sheet1.Cells(e.Row, 4).Text = "Received/Receivable"
            ElseIf sprPartB13_Sheet1.Cells(e.Row, e.Column).Text = "Availed from AE" Then
                sprPartB13_Sheet1.Cells(e.Row, 4).Text = "Paid/Payable"
            Else
                ' Any other text, including an emptied cell, blanks column 4 so that no label
                ' outlives the choice that produced it.
                sprPartB13_Sheet1.Cells(e.Row, 4).Text = ""
            End If
        End If
        ' This is a separate If, not an ElseIf. A column 2 edit does not match it, so changing the
        ' label never recomputes the totals.
        If e.Column = 5 Or e.Column = 6 Then
            txtPart2Total131.Text = ""
            txtPart2Total132.Text = ""
            For iRow As Integer = 0 To sprPartB13_Sheet1.NonEmptyRowCount - 1
                txtPart2Total131.Text = Val(txtPart2Total131.Text) + Val(sprPartB13_Sheet1.Cells(iRow, 5).Text)
                txtPart2Total132.Text = Val(txtPart2Total132.Text) + Val(sprPartB13_Sheet1.Cells(iRow, 6).Text)
            Next
        End If
    End Sub

    Private Sub sprPartB13_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB13.Advance
        If e.AdvanceNext = True Then sprPartB13_Sheet1.Rows.Add(sprPartB13_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' B14 selector with the same rule: index 1 enables the grid, and other choices clear its data,
    ''' disable it and blank both totals.
    ''' </summary>
    Private Sub cboPartB14_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB14.SelectedIndexChanged
        If cboPartB14.SelectedIndex = -1 Then Return
        If cboPartB14.SelectedIndex = 1 Then

            sprPartB14.Enabled = True
        Else
            sprPartB14_Sheet1.ClearRange(0, 0, sprPartB14_Sheet1.NonEmptyRowCount, sprPartB14_Sheet1.ColumnCount, True)
            sprPartB14.Enabled = False
            txtPart2Total141.Text = ""
            txtPart2Total142.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' B14 sums columns 7 and 8 into its two total boxes, rebuilding from row 0 whenever either
    ''' column changes.
    ''' </summary>
    Private Sub sprPartB14_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB14.Change
        If e.Column = 7 Or e.Column = 8 Then
            txtPart2Total141.Text = ""
            txtPart2Total142.Text = ""
            For iRow As Integer = 0 To sprPartB14_Sheet1.NonEmptyRowCount - 1
                txtPart2Total141.Text = Val(txtPart2Total141.Text) + Val(sprPartB14_Sheet1.Cells(iRow, 7).Text)
                txtPart2Total142.Text = Val(txtPart2Total142.Text) + Val(sprPartB14_Sheet1.Cells(iRow, 8).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one row at the end of B14 on forward advance.
    ''' </summary>
    Private Sub sprPartB14_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB14.Advance
        If e.AdvanceNext = True Then sprPartB14_Sheet1.Rows.Add(sprPartB14_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' B15 has a single total box, so only txtPart2Total15 is blanked when the grid is closed.
    ''' </summary>
    Private Sub cboPartB15_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB15.SelectedIndexChanged
        If cboPartB15.SelectedIndex = -1 Then Return
        If cboPartB15.SelectedIndex = 1 Then

            sprPartB15.Enabled = True
        Else
            sprPartB15_Sheet1.ClearRange(0, 0, sprPartB15_Sheet1.NonEmptyRowCount, sprPartB15_Sheet1.ColumnCount, True)
            sprPartB15.Enabled = False
            txtPart2Total15.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Single-column variant: only column 5 is summed. For example, "300" and "50" give 350, and
    ''' edits to any other column leave the total untouched.
    ''' </summary>
    Private Sub sprPartB15_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB15.Change
        If e.Column = 5 Then

            txtPart2Total15.Text = ""
            For iRow As Integer = 0 To sprPartB15_Sheet1.NonEmptyRowCount - 1
                txtPart2Total15.Text = Val(txtPart2Total15.Text) + Val(sprPartB15_Sheet1.Cells(iRow, 5).Text)

            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one row at the end of B15 on forward advance.
    ''' </summary>
    Private Sub sprPartB15_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB15.Advance
        If e.AdvanceNext = True Then sprPartB15_Sheet1.Rows.Add(sprPartB15_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' B16 follows B15: index 1 enables the grid, and otherwise the grid is cleared, disabled and
    ''' its single total blanked.
    ''' </summary>
    Private Sub cboPartB16_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB16.SelectedIndexChanged
        If cboPartB16.SelectedIndex = -1 Then Return
        If cboPartB16.SelectedIndex = 1 Then

            sprPartB16.Enabled = True
        Else
            sprPartB16_Sheet1.ClearRange(0, 0, sprPartB16_Sheet1.NonEmptyRowCount, sprPartB16_Sheet1.ColumnCount, True)
            sprPartB16.Enabled = False
            txtPart2Total16.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums column 5 of B16 into one box, restarting from blank each time.
    ''' </summary>
    Private Sub sprPartB16_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB16.Change
        If e.Column = 5 Then

            txtPart2Total16.Text = ""
            For iRow As Integer = 0 To sprPartB16_Sheet1.NonEmptyRowCount - 1
                txtPart2Total16.Text = Val(txtPart2Total16.Text) + Val(sprPartB16_Sheet1.Cells(iRow, 5).Text)

            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one row at the end of B16 on forward advance.
    ''' </summary>
    Private Sub sprPartB16_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB16.Advance
        If e.AdvanceNext = True Then sprPartB16_Sheet1.Rows.Add(sprPartB16_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' B17 selector: index 1 enables the grid, and any other choice clears its data, disables it
    ''' and blanks both of its totals.
    ''' </summary>
    Private Sub cboPartB17_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB17.SelectedIndexChanged
        If cboPartB17.SelectedIndex = -1 Then Return
        If cboPartB17.SelectedIndex = 1 Then

            sprPartB17.Enabled = True
        Else
            sprPartB17_Sheet1.ClearRange(0, 0, sprPartB17_Sheet1.NonEmptyRowCount, sprPartB17_Sheet1.ColumnCount, True)
            sprPartB17.Enabled = False
            txtPart2Total171.Text = ""
            txtPart2Total172.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' B17 sums columns 4 and 5. The column pair differs per section, so these indexes must match
    ''' this grid's layout.
    ''' </summary>
    Private Sub sprPartB17_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB17.Change
        If e.Column = 4 Or e.Column = 5 Then

            txtPart2Total171.Text = ""
            txtPart2Total172.Text = ""
            For iRow As Integer = 0 To sprPartB17_Sheet1.NonEmptyRowCount - 1
                txtPart2Total171.Text = Val(txtPart2Total171.Text) + Val(sprPartB17_Sheet1.Cells(iRow, 4).Text)
                txtPart2Total172.Text = Val(txtPart2Total172.Text) + Val(sprPartB17_Sheet1.Cells(iRow, 5).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one row at the end of B17 on forward advance.
    ''' </summary>
    Private Sub sprPartB17_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB17.Advance
        If e.AdvanceNext = True Then sprPartB17_Sheet1.Rows.Add(sprPartB17_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' For B18 only the grid is cleared and disabled; these handlers tie no total boxes to this
    ''' section.
    ''' </summary>
    Private Sub cboPartB18_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB18.SelectedIndexChanged
        If cboPartB18.SelectedIndex = -1 Then Return
        If cboPartB18.SelectedIndex = 1 Then
            sprPartB18.Enabled = True
        Else
            sprPartB18_Sheet1.ClearRange(0, 0, sprPartB18_Sheet1.NonEmptyRowCount, sprPartB18_Sheet1.ColumnCount, True)
            sprPartB18.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Appends one row at the end of B18 on forward advance.
    ''' </summary>
    Private Sub sprPartB18_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB18.Advance
        If e.AdvanceNext = True Then sprPartB18_Sheet1.Rows.Add(sprPartB18_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' B19 selector with the same enable-or-clear rule and two totals.
    ''' </summary>
    Private Sub cboPartB19_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB19.SelectedIndexChanged
        If cboPartB19.SelectedIndex = -1 Then Return
        If cboPartB19.SelectedIndex = 1 Then

            sprPartB19.Enabled = True
        Else
            sprPartB19_Sheet1.ClearRange(0, 0, sprPartB19_Sheet1.NonEmptyRowCount, sprPartB19_Sheet1.ColumnCount, True)
            sprPartB19.Enabled = False
            txtPart2Total191.Text = ""
            txtPart2Total192.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' B19 sums columns 4 and 5 with the same reset-then-accumulate loop.
    ''' </summary>
    Private Sub sprPartB19_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB19.Change
        If e.Column = 4 Or e.Column = 5 Then

            txtPart2Total191.Text = ""
            txtPart2Total192.Text = ""
            For iRow As Integer = 0 To sprPartB19_Sheet1.NonEmptyRowCount - 1
                txtPart2Total191.Text = Val(txtPart2Total191.Text) + Val(sprPartB19_Sheet1.Cells(iRow, 4).Text)
                txtPart2Total192.Text = Val(txtPart2Total192.Text) + Val(sprPartB19_Sheet1.Cells(iRow, 5).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one row at the end of B19 on forward advance.
    ''' </summary>
    Private Sub sprPartB19_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB19.Advance
        If e.AdvanceNext = True Then sprPartB19_Sheet1.Rows.Add(sprPartB19_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' B20 selector with the same enable-or-clear rule and two totals.
    ''' </summary>
    Private Sub cboPartB20_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPartB20.SelectedIndexChanged
        If cboPartB20.SelectedIndex = -1 Then Return
        If cboPartB20.SelectedIndex = 1 Then

            sprPartB20.Enabled = True
        Else
            sprPartB20_Sheet1.ClearRange(0, 0, sprPartB20_Sheet1.NonEmptyRowCount, sprPartB20_Sheet1.ColumnCount, True)
            sprPartB20.Enabled = False
            txtPart2Total201.Text = ""
            txtPart2Total202.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' B20 sums columns 4 and 5. For example, rows (4: "7", 5: "3") and (4: "8", 5: "x") give
    ''' totals 15 and 3.
    ''' </summary>
    Private Sub sprPartB20_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPartB20.Change
        If e.Column = 4 Or e.Column = 5 Then

            txtPart2Total201.Text = ""
            txtPart2Total202.Text = ""
            For iRow As Integer = 0 To sprPartB20_Sheet1.NonEmptyRowCount - 1
                txtPart2Total201.Text = Val(txtPart2Total201.Text) + Val(sprPartB20_Sheet1.Cells(iRow, 4).Text)
                txtPart2Total202.Text = Val(txtPart2Total202.Text) + Val(sprPartB20_Sheet1.Cells(iRow, 5).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends one row at the end of B20 on forward advance.
    ''' </summary>
    Private Sub sprPartB20_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB20.Advance
        If e.AdvanceNext = True Then sprPartB20_Sheet1.Rows.Add(sprPartB20_Sheet1.Rows.Count, 1)
    End Sub

    ''' <summary>
    ''' The only gate before export is the PAN check.
    ''' </summary>
    Private Sub btnGenerateXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateXML.Click
        ' Only an exactly empty string is rejected, so a PAN made only of spaces passes this
        ' check.
        If txtPAN.Text = "" Then
            MessageBox.Show("PAN is mandatory")
            Return
        End If

        ' Reached only once the PAN box holds some text.
        GenerateXMLFile()
    End Sub


End Class
