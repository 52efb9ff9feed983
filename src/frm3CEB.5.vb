' Sets up the sub-sector choices and a numeric code for rows of sprPartABusiness_Sheet1, and runs
' the entry logic of the Part B sheets. PopulateSubSector works in two steps that share the
' form-level StrItemCode: the column 0 step picks a sub-sector list and a two-digit sector code,
' and the column 1 step adds a two-digit sub-sector code and writes the result into column 2. In
' Part B, each combo box enables its sheet at index 1 and clears and disables it at any other
' index. The Change handlers fill column 5 from the purchase or sale choice and rebuild two totals
' from columns 6 and 7.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the row and column of a changed cell; only columns 0 and 1 do anything, and any other
    ''' column falls through with no effect. Column 2 ends up holding a four-digit code, sector then
    ''' sub-sector, for example "Trading" then "Retailers" gives "02" then "0202".
    ''' </summary>
    Private Sub PopulateSubSector(ByVal RowIndex As Integer, ByVal ColIndex As Integer)
        Select Case ColIndex
            Case 0
                With sprPartABusiness_Sheet1
                    ' A new combo type is built on each call and given to one cell only, so every
                    ' row keeps its own sub-sector list and changing one row's sector leaves other
                    ' rows' lists alone.
                    Dim MainSector As New FarPoint.Win.Spread.CellType.ComboBoxCellType
                    ' The sector text must match a case exactly, including case and spacing; the
                    ' codes "01" to "09" follow the order of the cases here, and the column 1 step
                    ' relies on these exact two-digit strings.
                    Select Case .Cells(RowIndex, ColIndex).Text
                        Case "Manufacturing Industry"
                            MainSector.Items = New String() {"Agro-based industries", "Automible and Auto parts", "Cement", "Diamond cutting", "Drugs and pharmaceuticals", "Electronics including Computer Hardware", "Engineering goods", "Fertilizers, Chemicals, Paints", "Flour & Rice Mills", "Food Processing Units", "Marble & Granite", "Paper", "Petroleum and Petrochemicals", "Power and energy", "Printing & Publishing", "Rubber", "Steel", "Sugar", "Tea, Coffee", "Textiles, Handloom, Powerlooms", "Tobacco", "Tyre", "Vanaspati & Edible Oils", "Others"}
                            StrItemCode = "01"
                        Case "Trading"
                            MainSector.Items = New String() {"Chain Stores", "Retailers", "Wholesalers", "Others"}
                            StrItemCode = "02"
                        Case "Commission Agents"
                            MainSector.Items = New String() {"General Commission Agents"}
                            StrItemCode = "03"
                        Case "Builders"
                            MainSector.Items = New String() {"Builders", "Estate agents", "Property Developers", "Others"}
                            StrItemCode = "04"
                        Case "Contractors"
                            MainSector.Items = New String() {"Civil Contractors", "Excise Contractors", "Forest Contractors", "Mining Contractors", "Others"}
                            StrItemCode = "05"
                        Case "Professionals"
                            MainSector.Items = New String() {"Chartered Accounts, Auditors, etc.", "Fashion designers", "Legal professionals", "Medical Professionals", "Nursing Homes", "Specialty hospitals", "Others"}
                            StrItemCode = "06"
                        Case "Service Sector"
                            MainSector.Items = New String() {"Advertisement agencies", "Beauty Parlours", "Consultancy services", "Courier Agencies", "Computer training/educational and coaching institutes", "Forex dealers", "Hospitality Services", "Hotels", "I.T.enabled services,BPO service providers", "Security agencies", "Software development agencies", "Transporters", "Travel agents, tour operators", "Others"}
                            StrItemCode = "07"
                        Case "Financial Service Sector"
                            MainSector.Items = New String() {"Banking Companies", "Chit Funds", "Financial Institutions", "Financial service providers", "Leasing Companies", "Money Lenders", "Non-Banking Financial Companies", "Share brokers, Sub-brokers, etc.", "Others"}
                            StrItemCode = "08"
                        Case "Entertainment Industry"
                            MainSector.Items = New String() {"Cable T.V.productions", "Film distribution", "Film laboratories", "Motion Picture Producers", "Television Channels", "Others"}
                            StrItemCode = "09"
                        ' An unknown or empty sector leaves a single blank sub-sector choice and
                        ' an empty StrItemCode.
                        Case Else
                            MainSector.Items = New String() {""}
                            StrItemCode = ""
                    End Select
                    ' Only column 1 of this row gets the new list; column 2 is not touched here,
                    ' so a code written earlier stays until the column 1 step runs again.
                    .Cells(RowIndex, 1).CellType = MainSector
                End With

            Case 1
                ' The column 0 step is run again for this row, so the prefix is this row's
                ' sector even after another row's sector or a second sub-sector was picked.
                PopulateSubSector(RowIndex, 0)
                ' Each sub-sector code is the item's one-based place in the list set by the column
                ' 0 step, padded to two digits, for example "Others" is the 24th Manufacturing
                ' item and gives "24". Adding, removing or reordering a list item therefore means
                ' changing the matching case below as well.
                With sprPartABusiness_Sheet1
                    ' When the sector was unknown, StrItemCode is empty, no case matches, and
                    ' column 2 is set to an empty string.
                    Select Case StrItemCode
                        Case "01"
                            ' A sub-sector text that matches no case, such as a blank cell, adds
                            ' nothing, so column 2 gets just the two-digit sector code, for
                            ' example "05" for "Contractors".
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Agro-based industries"
                                    StrItemCode = StrItemCode & "01"
                                Case "Automible and Auto parts"
                                    StrItemCode = StrItemCode & "02"
                                Case "Cement"
                                    StrItemCode = StrItemCode & "03"
                                Case "Diamond cutting"
                                    StrItemCode = StrItemCode & "04"
                                Case "Drugs and pharmaceuticals"
                                    StrItemCode = StrItemCode & "05"
                                Case "Electronics including Computer Hardware"
                                    StrItemCode = StrItemCode & "06"
                                Case "Engineering goods"
                                    StrItemCode = StrItemCode & "07"
                                Case "Fertilizers, Chemicals, Paints"
                                    StrItemCode = StrItemCode & "08"
                                Case "Flour & Rice Mills"
                                    StrItemCode = StrItemCode & "09"
                                Case "Food Processing Units"
                                    StrItemCode = StrItemCode & "10"
                                Case "Marble & Granite"
                                    StrItemCode = StrItemCode & "11"
                                Case "Paper"
                                    StrItemCode = StrItemCode & "12"
                                Case "Petroleum and Petrochemicals"
                                    StrItemCode = StrItemCode & "13"
                                Case "Power and energy"
                                    StrItemCode = StrItemCode & "14"
                                Case "Printing & Publishing"
                                    StrItemCode = StrItemCode & "15"
                                Case "Rubber"
                                    StrItemCode = StrItemCode & "16"
                                Case "Steel"
                                    StrItemCode = StrItemCode & "17"
                                Case "Sugar"
                                    StrItemCode = StrItemCode & "18"
                                Case "Tea, Coffee"
                                    StrItemCode = StrItemCode & "19"
                                Case "Textiles, Handloom, Powerlooms"
                                    StrItemCode = StrItemCode & "20"
                                Case "Tobacco"
                                    StrItemCode = StrItemCode & "21"
                                Case "Tyre"
                                    StrItemCode = StrItemCode & "22"
                                Case "Vanaspati & Edible Oils"
                                    StrItemCode = StrItemCode & "23"
                                Case "Others"
                                    StrItemCode = StrItemCode & "24"
                            End Select

                        Case "02"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Chain Stores"
                                    StrItemCode = StrItemCode & "01"
                                Case "Retailers"
                                    StrItemCode = StrItemCode & "02"
                                Case "Wholesalers"
                                    StrItemCode = StrItemCode & "03"
                                Case "Others"
                                    StrItemCode = StrItemCode & "04"
                            End Select

                        Case "03"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "General Commission Agents"
                                    StrItemCode = StrItemCode & "01"
                            End Select

                        Case "04"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Builders"
                                    StrItemCode = StrItemCode & "01"
                                Case "Estate agents"
                                    StrItemCode = StrItemCode & "02"
                                Case "Property Developers"
                                    StrItemCode = StrItemCode & "03"
                                Case "Others"
                                    StrItemCode = StrItemCode & "04"
                            End Select

                        Case "05"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Civil Contractors"
                                    StrItemCode = StrItemCode & "01"
                                Case "Excise Contractors"
                                    StrItemCode = StrItemCode & "02"
                                Case "Forest Contractors"
                                    StrItemCode = StrItemCode & "03"
                                Case "Mining Contractors"
                                    StrItemCode = StrItemCode & "04"
                                Case "Others"
                                    StrItemCode = StrItemCode & "05"
                            End Select

                        Case "06"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Chartered Accounts, Auditors, etc."
                                    StrItemCode = StrItemCode & "01"
                                Case "Fashion designers"
                                    StrItemCode = StrItemCode & "02"
                                Case "Legal professionals"
                                    StrItemCode = StrItemCode & "03"
                                Case "Medical Professionals"
                                    StrItemCode = StrItemCode & "04"
                                Case "Nursing Homes"
                                    StrItemCode = StrItemCode & "05"
                                Case "Specialty hospitals"
                                    StrItemCode = StrItemCode & "06"
                                Case "Others"
                                    StrItemCode = StrItemCode & "07"
                            End Select

                        Case "07"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Advertisement agencies"
                                    StrItemCode = StrItemCode & "01"
                                Case "Beauty Parlours"
                                    StrItemCode = StrItemCode & "02"
                                Case "Consultancy services"
                                    StrItemCode = StrItemCode & "03"
                                Case "Courier Agencies"
                                    StrItemCode = StrItemCode & "04"
                                Case "Computer training/educational and coaching institutes"
                                    StrItemCode = StrItemCode & "05"
                                Case "Forex dealers"
                                    StrItemCode = StrItemCode & "06"
                                Case "Hospitality Services"
                                    StrItemCode = StrItemCode & "07"
                                Case "Hotels"
                                    StrItemCode = StrItemCode & "08"
                                Case "I.T.enabled services,BPO service providers"
                                    StrItemCode = StrItemCode & "09"
                                Case "Security agencies"
                                    StrItemCode = StrItemCode & "10"
                                Case "Software development agencies"
                                    StrItemCode = StrItemCode & "11"
                                Case "Transporters"
                                    StrItemCode = StrItemCode & "12"
                                Case "Travel agents, tour operators"
                                    StrItemCode = StrItemCode & "13"
                                Case "Others"
                                    StrItemCode = StrItemCode & "14"
                            End Select

                        Case "08"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Banking Companies"
                                    StrItemCode = StrItemCode & "01"
                                Case "Chit Funds"
                                    StrItemCode = StrItemCode & "02"
                                Case "Financial Institutions"
                                    StrItemCode = StrItemCode & "03"
                                Case "Financial service providers"
                                    StrItemCode = StrItemCode & "04"
                                Case "Leasing Companies"
                                    StrItemCode = StrItemCode & "05"
                                Case "Money Lenders"
                                    StrItemCode = StrItemCode & "06"
                                Case "Non-Banking Financial Companies"
                                    StrItemCode = StrItemCode & "07"
                                Case "Share brokers, Sub-brokers, etc."
                                    StrItemCode = StrItemCode & "08"
                                Case "Others"
                                    StrItemCode = StrItemCode & "09"
                            End Select

                        Case "09"
                            Select Case .Cells(RowIndex, ColIndex).Text
                                Case "Cable T.V.productions"
                                    StrItemCode = StrItemCode & "01"
                                Case "Film distribution"
                                    StrItemCode = StrItemCode & "02"
                                Case "Film laboratories"
                                    StrItemCode = StrItemCode & "03"
                                Case "Motion Picture Producers"
                                    StrItemCode = StrItemCode & "04"
                                Case "Television Channels"
                                    StrItemCode = StrItemCode & "05"
                                Case "Others"
                                    StrItemCode = StrItemCode & "06"
                            End Select

                    End Select
                    ' The code is written as text into column 2 of the same row, overwriting any
                    ' earlier value there.
                    .Cells(RowIndex, 2).Text = StrItemCode
                End With
        End Select
    End Sub

    'Part B
    Private Sub sprPartB10_Advance(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPartB10.Advance
        ' AdvanceNext is True when the user moves forward off the end of the sheet rather than
        ' back off its start, so only forward moves grow the sheet.
        If e.AdvanceNext = True Then
            ' Adds one row at index Rows.Count, which is after the last row, so the user can keep
            ' entering lines without a fixed row limit.
            sprPartB10_Sheet1.Rows.Add(sprPartB10_Sheet1.Rows.Count, 1)
        End If
    End Sub

    ''' <summary>
    ''' Index 1 is the only choice that opens the sheet for entry; any other chosen index wipes it.
    ''' </summary>
    Private Sub cboPartB11A_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPartB11A.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, and in that case the sheet and totals are
        ' left as they are.
        If Not cboPartB11A.SelectedIndex = -1 Then
            If cboPartB11A.SelectedIndex = 1 Then
                sprPartB11A.Enabled = True
            Else
                ' Clears from the first row through NonEmptyRowCount rows across every column, so
                ' all entered lines go before the sheet is disabled.
                sprPartB11A_Sheet1.ClearRange(0, 0, sprPartB11A_Sheet1.NonEmptyRowCount, sprPartB11A_Sheet1.ColumnCount, True)
                sprPartB11A.Enabled = False

                ' The totals are blanked by hand because clearing the cells does not reach the
                ' code that rebuilds them in sprPartB11A_Change.
                txtPart2Total111.Text = ""
                txtPart2Total112.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles two separate jobs on each edit: filling column 5 from column 2, and rebuilding the
    ''' column 6 and 7 totals.
    ''' </summary>
    Private Sub sprPartB11A_Change(sender As Object, e As ChangeEventArgs) Handles sprPartB11A.Change
        ' Only an edit to column 2 changes column 5, so a hand edit to column 5 lasts until column
        ' 2 is changed again.
        If e.Column = 2 Then
            ' "Purchased" gives "Paid/Payable", "Sold" gives "Received/Receivable", and any other
            ' text, including empty, blanks column 5.
            If sprPartB11A_Sheet1.Cells(e.Row, e.Column).Text = "Purchased" Then
                sprPartB11A_Sheet1.Cells(e.Row, 5).Text = "Paid/Payable"
            ElseIf sprPartB11A_Sheet1.Cells(e.Row, e.Column).Text = "Sold" Then
                sprPartB11A_Sheet1.Cells(e.Row, 5).Text = "Received/Receivable"
            Else
                sprPartB11A_Sheet1.Cells(e.Row, 5).Text = ""
            End If
        End If

        ' An edit to either column rebuilds both totals, so the two boxes always come from the
        ' same pass over the rows.
        If e.Column = 6 Or e.Column = 7 Then
            ' Starting from an empty box works because Val of an empty string is 0; if
            ' NonEmptyRowCount is 0 the loop does not run and both boxes stay empty.
            txtPart2Total111.Text = ""
            txtPart2Total112.Text = ""

            ' Rows from 0 to NonEmptyRowCount - 1 are summed, and empty cells in that range add 0.
            For i As Integer = 0 To (sprPartB11A_Sheet1.NonEmptyRowCount - 1)
                ' Val reads the leading number of each text and gives 0 for text that does not
                ' start with one, and the Double sum goes back into the box as text. For example
                ' column 6 values "100", "abc" and "25.5" give 0 + 100 = 100, then 100 + 0 = 100,
                ' then 100 + 25.5 = 125.5.
                txtPart2Total111.Text = Val(txtPart2Total111.Text) + Val(sprPartB11A_Sheet1.Cells(i, 6).Text)
                txtPart2Total112.Text = Val(txtPart2Total112.Text) + Val(sprPartB11A_Sheet1.Cells(i, 7).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the handler for cboPartB11A, but acts on sprPartB11B and the
    ''' txtPart2Total11B1 and txtPart2Total11B2 boxes.
    ''' </summary>
    Private Sub cboPartB11B_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPartB11B.SelectedIndexChanged
        If Not cboPartB11B.SelectedIndex = -1 Then
            If cboPartB11B.SelectedIndex = 1 Then
                sprPartB11B.Enabled = True
            Else
                ' Rows from 0 through NonEmptyRowCount are cleared in every column before the
                ' sheet is disabled, and the totals below are then blanked, so turning the sheet
                ' back on at index 1 starts it empty.
                sprPartB11B_Sheet1.ClearRange(0, 0, sprPartB11B_Sheet1.NonEmptyRowCount, sprPartB11B_Sheet1.ColumnCount, True)
                sprPartB11B.Enabled = False

                txtPart2Total11B1.Text = ""
                txtPart2Total11B2.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as sprPartB11A_Change, applied to sprPartB11B: column 2 sets the wording in
    ''' column 5, and columns 6 and 7 feed txtPart2Total11B1 and txtPart2Total11B2.
    ''' </summary>
    Private Sub sprPartB11B_Change(sender As Object, e As ChangeEventArgs) Handles sprPartB11B.Change
        If e.Column = 2 Then
            ' Only the exact texts "Purchased" and "Sold" set a wording in column 5; any other
            ' value blanks it.
            If sprPartB11B_Sheet1.Cells(e.Row, e.Column).Text = "Purchased" Then
                sprPartB11B_Sheet1.Cells(e.Row, 5).Text = "Paid/Payable"
            ElseIf sprPartB11B_Sheet1.Cells(e.Row, e.Column).Text = "Sold" Then
                sprPartB11B_Sheet1.Cells(e.Row, 5).Text = "Received/Receivable"
            Else
                sprPartB11B_Sheet1.Cells(e.Row, 5).Text = ""
            End If
        End If

        ' Both totals are rebuilt from zero on every change to column 6 or 7, rather than adjusted
        ' by the old and new cell values, so a cleared or retyped cell is always counted
        ' correctly.
        If e.Column = 6 Or e.Column = 7 Then
            txtPart2Total11B1.Text = ""
            txtPart2Total11B2.Text = ""

            ' Val turns text that does not start with a number, and empty cells, into 0, so such
            ' rows add nothing. For example column 7 values "40" and "" give 40 + 0 = 40.
            For i As Integer = 0 To (sprPartB11B_Sheet1.NonEmptyRowCount - 1)
                txtPart2Total11B1.Text = Val(txtPart2Total11B1.Text) + Val(sprPartB11B_Sheet1.Cells(i, 6).Text)
                txtPart2Total11B2.Text = Val(txtPart2Total11B2.Text) + Val(sprPartB11B_Sheet1.Cells(i, 7).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Uses the same index rule as the other two combo boxes: -1 leaves everything alone, 1 enables
    ''' sprPartB11C, and any other index clears and disables it.
    ''' </summary>
    Private Sub cboPartB11C_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPartB11C.SelectedIndexChanged
        If Not cboPartB11C.SelectedIndex = -1 Then
            If cboPartB11C.SelectedIndex = 1 Then
                sprPartB11C.Enabled = True
            Else
                ' Clearing runs before Enabled is set to False, so the sheet is already empty when
                ' it is turned off, and its total boxes are blanked after.
                sprPartB11C_Sheet1.ClearRange(0, 0, sprPartB11C_Sheet1.NonEmptyRowCount, sprPartB11C_Sheet1.ColumnCount, True)
                sprPartB11C.Enabled = False

                txtPart2Total11C1.Text = ""
                txtPart2Total11C2.Text = ""
            End If
        End If
    End Sub

End Class
