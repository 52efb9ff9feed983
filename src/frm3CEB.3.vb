' Checks the 3CEB report form before it is used and lists every problem it finds in the error
' grid, one message per row. The fixed header fields for point 1, the status, the previous year,
' the signing details, the nature-of-business grid and the two aggregate values are checked first.
' Then the point 10 grid is checked cell by cell. After that come points 11A to 20 and 22 to 25,
' each a pair of a Yes/No style combo and a grid. The error grid is cleared first and a shared row
' counter decides where each message lands, so messages appear in the order the checks run. The
' Boolean result reports whether any message was written.
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

#Region "Validation"

    ''' <summary>
    ''' Every check runs even after an earlier one fails, so the user sees all problems at once. The
    ''' function result is only ever set to True, on a failed check, and nothing sets it back. When
    ''' every check passes it keeps the Boolean default of False, so True means there are messages
    ''' waiting in the error grid.
    ''' </summary>
    Private Function ValidateFile() As Boolean
        ' =============================================================================================================================================================
        ' Function Name         :   ValidateFile()
        ' Create Date           :   27-march-2015
        ' Description           :   This Function is used to check validation of inforamtion file
        ' Argument(s) passed    :   None
        ' Return Value          :   Boolean
        ' =============================================================================================================================================================
        Dim i As Integer
        Dim j As Integer
        ' Each gated grid block below drives its own pair of row and column counters, so no block
        ' reads loop state left over by another.
        Dim m As Integer, n As Integer, p As Integer, q As Integer, r As Integer, s As Integer, t As Integer, u As Integer
        Dim v As Integer, w As Integer, x As Integer, y As Integer, z As Integer, aa As Integer, ab As Integer, ac As Integer
        Dim ad As Integer, ae As Integer, af As Integer
        ' Next free row in the error grid. Each failed check writes its message at this row and
        ' then adds one. Messages therefore fill rows 0, 1, 2 and so on with no gaps, and the
        ' count of messages equals the final value.
        Dim Private_intRowCntr As Short

        ' Clear Error Sheet
        sprError_Sheet1.ClearRange(0, 0, sprError_Sheet1.Rows.Count, sprError_Sheet1.ColumnCount, True)

        ' Initialize Row Counter
        Private_intRowCntr = CShort(0)

        ' A SelectedIndex of -1 means nothing is chosen. The separate test for index 0 below gives
        ' the same message. A combo has only one index at a time, so at most one of the two fires.
        If cbo1.SelectedIndex = -1 Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please select I/We an from the drop down option in Point 1."
            ' The first place the result is set. Every other failure sets it the same way, and no
            ' passing check resets it.
            ValidateFile = True
            ' The counter is held as a Short, so each increment is converted back with CShort.
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '--------------------------------------------------------------------------------------------------

        If cbo1.SelectedIndex = 0 Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please select I/We an from the drop down option in Point 1."
            ' Index 0 gets the same message as no selection, so the first entry in this list
            ' counts as no real choice.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '--------------------------------------------------------------------------------------------------

        If txtName.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please Enter Name in Point 1."
            ' The test is only for an empty string, so a box holding only spaces passes. The same
            ' holds for every text check in this function.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '----------------------------------------------------------------------------------------

        If txtAddress.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please Enter Address in Point 1."
            ' As with the name, any non-empty text is accepted as the address.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '----------------------------------------------------------------------------------------

        If txtPAN.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter PAN in Point 1."
            ' Only presence is tested here. The PAN's length and characters are not examined.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '----------------------------------------------------------------------------------------

        If cbo3CDPartAStatus.SelectedIndex = -1 Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please select Status of the Assessee."
            ' Unlike point 1 and the previous year, only -1 is rejected here, so the first entry
            ' in the status list is an accepted answer.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If


        '----------------------------------------------------------------------------------------

        If (cboPY.SelectedIndex = -1) Or (cboPY.SelectedIndex = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter Previous Year in Point 1."
            ' Previous year rejects both no selection (-1) and the first list entry (0) in one
            ' test, giving a single message for either case.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '----------------------------------------------------------------------------------------------------------------

        If txtPlace.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter the place of signing of the report."
            ' Place of signing is free text, so any non-empty value passes.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '-------------------------------------------------------------------------------------------------------------------

        If Not Date.TryParseExact(txtdate.Text, "dd/MM/yyyy", Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, Nothing) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter a valid date of signing of the report."
            ' The box must read as a date the way the export reads it, so a blank or partly typed
            ' date is caught.
            ValidateFile = True
            ' The text must match "dd/MM/yyyy" exactly under the current culture, where "/" stands
            ' for that culture's date separator. In a culture that uses "/", "31/03/2015" passes,
            ' while "31/02/2015" fails because the day does not exist. The parsed value is passed
            ' to Nothing and not kept, so only the pass or fail result matters.
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '--------------------------------------------------------------------------------------

        If CboCAName.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter the name of the CA/signing partner of the firm."
            ' The combo's Text is tested rather than SelectedIndex. Any non-empty text in the box
            ' passes, whether or not it matches an entry in the list.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '--------------------------------------------------------------------------------------------

        If txtCAaddr.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter the address of the Firm."
            ' The firm address is a plain presence check, like the other text fields.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '--------------------------------------------------------------------------------------------------------

        If txtmembership.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter Membership No. of CA signing the report."
            ' Membership number is only checked for being non-empty, not for its format.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '--------------------------------------------------------------------------------------------------

        If sprPartABusiness_Sheet1.NonEmptyRowCount = 0 Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please select Nature of Business or Activities in Point 4"
            ' Point 4 passes once the business grid has at least one non-empty row. The cells
            ' inside those rows are not inspected here.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '-----------------------------------------------------------------------------------------------------

        If txtPartAInternationalAgg.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter Aggregate value of international transactions as per books of accounts."
            ' Only emptiness is tested, so text that is not a number still passes this check.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '----------------------------------------------------------------------------------------------------

        If txtPartADomesticAgg.Text = "" Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter Aggregate value of specified domestic transactions as per books of accounts."
            ' Same presence-only rule as the international aggregate above.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        End If

        '------------------------------------------------------------------------------------------------------

        If sprPartB10_Sheet1.NonEmptyRowCount > 0 Then
            ' Point 10 has no controlling combo. Whenever its grid has any non-empty rows, rows 0
            ' to NonEmptyRowCount - 1 are scanned across every column, with no exempt column.
            For i = 0 To sprPartB10_Sheet1.NonEmptyRowCount - 1
                For j = 0 To sprPartB10_Sheet1.ColumnCount - 1
                    If sprPartB10_Sheet1.Cells(i, j).Text = "" Then
                        ' The message uses the column header label and the zero-based loop index.
                        ' An empty cell in the first row, under a header labelled "Amount", gives
                        ' "Please enter Amount Row : 0 in point 10.".
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB10_Sheet1.ColumnHeader.Columns(j).Label & " Row : " & i.ToString & " in point 10."
                        ' One message is written per empty cell. A row with three blanks therefore
                        ' adds three rows to the error grid and moves the counter by three.
                        ValidateFile = True
                        ' The counter moves inside the inner loop, so each blank cell gets its own
                        ' error row.
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If

        '----------------------------------------------------------------------------------------------------

        If (cboPartB11A.SelectedIndex = 1 And sprPartB11A_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 11 A is compulsory. If there is no Information to be provided Select No from the Options."
            ' This is the pattern for every gated point from here on. With the combo at index 1
            ' and an empty grid, a single summary message is written. Any other index, including
            ' -1, skips the whole block, so the grid is not checked at all.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB11A.SelectedIndex = 1 And sprPartB11A_Sheet1.NonEmptyRowCount > 0) Then
            ' With index 1 and a grid that has rows, every cell in rows 0 to NonEmptyRowCount - 1
            ' is required except those in column 5.
            For m = 0 To sprPartB11A_Sheet1.NonEmptyRowCount - 1
                For n = 0 To sprPartB11A_Sheet1.ColumnCount - 1
                    ' Column 5 is exempt in every gated grid. A blank there produces no message,
                    ' while a blank in any other column produces one per cell. And does not
                    ' short-circuit, but both sides are cheap reads.
                    If (sprPartB11A_Sheet1.Cells(m, n).Text = "") And n <> 5 Then
                        ' The message has the same shape as in point 10: header label, zero-based
                        ' row index and the point name.
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB11A_Sheet1.ColumnHeader.Columns(n).Label & " Row : " & m.ToString & " in point 11A."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '------------------------------------------------------------------------------------

        If (cboPartB11B.SelectedIndex = 1 And sprPartB11B_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 11 B is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 11B follows the same gate as 11A. Index 1 with no rows gives one summary
            ' message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB11B.SelectedIndex = 1 And sprPartB11B_Sheet1.NonEmptyRowCount > 0) Then
            ' Rows of the 11B grid are scanned in the same way, skipping column 5.
            For p = 0 To sprPartB11B_Sheet1.NonEmptyRowCount - 1
                For q = 0 To sprPartB11A_Sheet1.ColumnCount - 1
                    If (sprPartB11B_Sheet1.Cells(p, q).Text = "") And q <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB11B_Sheet1.ColumnHeader.Columns(q).Label & " Row : " & p.ToString & " in point 11B."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If


        '----------------------------------------------------------------------------------------------

        If (cboPartB11C.SelectedIndex = 1 And sprPartB11C_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 11 C is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 11C uses the same gate, summary message and row scan as 11A and 11B.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB11C.SelectedIndex = 1 And sprPartB11C_Sheet1.NonEmptyRowCount > 0) Then
            For r = 0 To sprPartB11C_Sheet1.NonEmptyRowCount - 1
                For s = 0 To sprPartB11A_Sheet1.ColumnCount - 1
                    ' Column 5 is skipped here too, so only the other columns of each scanned row
                    ' are reported.
                    If (sprPartB11C_Sheet1.Cells(r, s).Text = "") And s <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB11C_Sheet1.ColumnHeader.Columns(s).Label & " Row : " & r.ToString & " in point 11C."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '----------------------------------------------------------------------------------------------------------------------

        If (cboPartB12.SelectedIndex = 1 And sprPartB12_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 12 is compulsory. If there is no Information to be provided Select No from the Options."
            ' From point 12 onward, each block scans its own grid with its own column count and
            ' skips column 5.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB12.SelectedIndex = 1 And sprPartB12_Sheet1.NonEmptyRowCount > 0) Then
            ' Scanning stops at NonEmptyRowCount - 1, so only rows within that count are checked.
            For t = 0 To sprPartB12_Sheet1.NonEmptyRowCount - 1
                For u = 0 To sprPartB12_Sheet1.ColumnCount - 1
                    If (sprPartB12_Sheet1.Cells(t, u).Text = "") And u <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB12_Sheet1.ColumnHeader.Columns(u).Label & " Row : " & t.ToString & " in point 12."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '-----------------------------------------------------------------------------------------------------------------------------

        If (cboPartB13.SelectedIndex = 1 And sprPartB13_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 13 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 13 uses the same gate. It is only checked when its combo is at index 1.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB13.SelectedIndex = 1 And sprPartB13_Sheet1.NonEmptyRowCount > 0) Then
            For v = 0 To sprPartB13_Sheet1.NonEmptyRowCount - 1
                For w = 0 To sprPartB13_Sheet1.ColumnCount - 1
                    ' A blank outside column 5 adds one message naming the header and zero-based
                    ' row.
                    If (sprPartB13_Sheet1.Cells(v, w).Text = "") And w <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB13_Sheet1.ColumnHeader.Columns(w).Label & " Row : " & v.ToString & " in point 13."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '--------------------------------------------------------------------------------------------------------------

        If (cboPartB14.SelectedIndex = 1 And sprPartB14_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 14 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 14 uses the same summary message when its grid is empty under index 1.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB14.SelectedIndex = 1 And sprPartB14_Sheet1.NonEmptyRowCount > 0) Then
            For x = 0 To sprPartB14_Sheet1.NonEmptyRowCount - 1
                For y = 0 To sprPartB14_Sheet1.ColumnCount - 1
                    ' Column 5 is exempt here as in the other gated grids.
                    If (sprPartB14_Sheet1.Cells(x, y).Text = "") And y <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB14_Sheet1.ColumnHeader.Columns(y).Label & " Row : " & x.ToString & " in point 14."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '-----------------------------------------------------------------------------------------------------------

        If (cboPartB15.SelectedIndex = 1 And sprPartB15_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 15 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 15 uses the same gate and scan.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB15.SelectedIndex = 1 And sprPartB15_Sheet1.NonEmptyRowCount > 0) Then
            For z = 0 To sprPartB15_Sheet1.NonEmptyRowCount - 1
                For aa = 0 To sprPartB15_Sheet1.ColumnCount - 1
                    ' Each blank cell outside column 5 adds its own message and moves the counter.
                    If (sprPartB15_Sheet1.Cells(z, aa).Text = "") And aa <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB15_Sheet1.ColumnHeader.Columns(aa).Label & " Row : " & z.ToString & " in point 15."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '------------------------------------------------------------------------------------------

        If (cboPartB16.SelectedIndex = 1 And sprPartB16_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 16 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 16 uses the same gate, and skips the block entirely unless its combo is at
            ' index 1.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB16.SelectedIndex = 1 And sprPartB16_Sheet1.NonEmptyRowCount > 0) Then
            For ab = 0 To sprPartB16_Sheet1.NonEmptyRowCount - 1
                For ac = 0 To sprPartB16_Sheet1.ColumnCount - 1
                    ' The same cell rule applies to point 16: blank and not column 5 means a
                    ' message.
                    If (sprPartB16_Sheet1.Cells(ab, ac).Text = "") And ac <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB16_Sheet1.ColumnHeader.Columns(ac).Label & " Row : " & ab.ToString & " in point 16."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '----------------------------------------------------------------------------------------------------------------

        If (cboPartB17.SelectedIndex = 1 And sprPartB17_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 17 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 17 uses the same gate and summary message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB17.SelectedIndex = 1 And sprPartB17_Sheet1.NonEmptyRowCount > 0) Then
            For ad = 0 To sprPartB17_Sheet1.NonEmptyRowCount - 1
                For ae = 0 To sprPartB17_Sheet1.ColumnCount - 1
                    ' The same column 5 exemption applies to point 17.
                    If (sprPartB17_Sheet1.Cells(ad, ae).Text = "") And ae <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB17_Sheet1.ColumnHeader.Columns(ae).Label & " Row : " & ad.ToString & " in point 17."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '------------------------------------------------------------------------------------------------

        If (cboPartB18.SelectedIndex = 1 And sprPartB18_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 18 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 18 uses the same gate and summary message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB18.SelectedIndex = 1 And sprPartB18_Sheet1.NonEmptyRowCount > 0) Then
            For af = 0 To sprPartB18_Sheet1.NonEmptyRowCount - 1
                For ag = 0 To sprPartB18_Sheet1.ColumnCount - 1
                    If (sprPartB18_Sheet1.Cells(af, ag).Text = "") And ag <> 5 Then
                        ' The row index is formatted from the zero-based counter, exactly as in
                        ' the earlier blocks.
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB18_Sheet1.ColumnHeader.Columns(ag).Label & " Row : " & (af).ToString & " in point 18."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '-----------------------------------------------------------------------------------------------------

        If (cboPartB19.SelectedIndex = 1 And sprPartB19_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 19 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 19 uses the same gate and summary message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB19.SelectedIndex = 1 And sprPartB19_Sheet1.NonEmptyRowCount > 0) Then
            For ah = 0 To sprPartB19_Sheet1.NonEmptyRowCount - 1
                For ai = 0 To sprPartB19_Sheet1.ColumnCount - 1
                    ' Cell rule for point 19: every column but 5 must be filled in each scanned
                    ' row.
                    If (sprPartB19_Sheet1.Cells(ah, ai).Text = "") And ai <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB19_Sheet1.ColumnHeader.Columns(ai).Label & " Row : " & (ah).ToString & " in point 19."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '------------------------------------------------------------------------------------------------------------

        If (cboPartB20.SelectedIndex = 1 And sprPartB20_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 20 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 20 uses the same gate and summary message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartB20.SelectedIndex = 1 And sprPartB20_Sheet1.NonEmptyRowCount > 0) Then
            For ak = 0 To sprPartB20_Sheet1.NonEmptyRowCount - 1
                For al = 0 To sprPartB20_Sheet1.ColumnCount - 1
                    ' Cell rule for point 20, the same as the blocks above.
                    If (sprPartB20_Sheet1.Cells(ak, al).Text = "") And al <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartB20_Sheet1.ColumnHeader.Columns(al).Label & " Row : " & (ak).ToString & " in point 20."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '----------------------------------------------------------------------------------------------------------------

        If (cboPartC22.SelectedIndex = 1 And sprPartC22_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 22 is compulsory. If there is no Information to be provided Select No from the Options."
            ' The Part C points start here. They keep the same gate, summary message and cell scan
            ' as Part B.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartC22.SelectedIndex = 1 And sprPartC22_Sheet1.NonEmptyRowCount > 0) Then
            For am = 0 To sprPartC22_Sheet1.NonEmptyRowCount - 1
                For an = 0 To sprPartC22_Sheet1.ColumnCount - 1
                    ' Column 5 is again the only column allowed to stay blank in the point 22
                    ' grid.
                    If (sprPartC22_Sheet1.Cells(am, an).Text = "") And an <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartC22_Sheet1.ColumnHeader.Columns(an).Label & " Row : " & (am).ToString & " in point 22."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '-------------------------------------------------------------------------------------------------------

        If (cboPartC23A.SelectedIndex = 1 And sprPartC23A_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 23A is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 23A uses the same gate and summary message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartC23A.SelectedIndex = 1 And sprPartC23A_Sheet1.NonEmptyRowCount > 0) Then
            For ao = 0 To sprPartC23A_Sheet1.NonEmptyRowCount - 1
                For ap = 0 To sprPartC23A_Sheet1.ColumnCount - 1
                    ' Cell rule for point 23A: blanks outside column 5 are reported one by one.
                    If (sprPartC23A_Sheet1.Cells(ao, ap).Text = "") And ap <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartC23A_Sheet1.ColumnHeader.Columns(ap).Label & " Row : " & (ao).ToString & " in point 23A."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '-------------------------------------------------------------------------------------------------------------------

        If (cboPartC23B.SelectedIndex = 1 And sprPartC23B_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 23B is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 23B uses the same gate and summary message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartC23B.SelectedIndex = 1 And sprPartC23B_Sheet1.NonEmptyRowCount > 0) Then
            For aq = 0 To sprPartC23B_Sheet1.NonEmptyRowCount - 1
                For ar = 0 To sprPartC23B_Sheet1.ColumnCount - 1
                    ' Cell rule for point 23B, the same as 23A.
                    If (sprPartC23B_Sheet1.Cells(aq, ar).Text = "") And ar <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartC23B_Sheet1.ColumnHeader.Columns(ar).Label & " Row : " & (aq).ToString & " in point 23B."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '--------------------------------------------------------------------------------------------------------

        If (cboPartC24.SelectedIndex = 1 And sprPartC24_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 24 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 24 uses the same gate and summary message.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartC24.SelectedIndex = 1 And sprPartC24_Sheet1.NonEmptyRowCount > 0) Then
            For as1 = 0 To sprPartC24_Sheet1.NonEmptyRowCount - 1
                For at = 0 To sprPartC24_Sheet1.ColumnCount - 1
                    ' Cell rule for point 24: each blank outside column 5 gets its own error row.
                    If (sprPartC24_Sheet1.Cells(as1, at).Text = "") And at <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartC24_Sheet1.ColumnHeader.Columns(at).Label & " Row : " & (as1).ToString & " in point 24."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '-------------------------------------------------------------------------------------------------------------------------

        If (cboPartC25.SelectedIndex = 1 And sprPartC25_Sheet1.NonEmptyRowCount = 0) Then
            ' We Have Found Error
            sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Point 25 is compulsory. If there is no Information to be provided Select No from the Options."
            ' Point 25 is the last check. After it the result is True if any message was written
            ' anywhere above, and still False otherwise.
            ValidateFile = True
            Private_intRowCntr = CShort(Private_intRowCntr + 1)
        ElseIf (cboPartC25.SelectedIndex = 1 And sprPartC25_Sheet1.NonEmptyRowCount > 0) Then
            For au = 0 To sprPartC25_Sheet1.NonEmptyRowCount - 1
                For av = 0 To sprPartC25_Sheet1.ColumnCount - 1
                    ' Cell rule for point 25. These are the last messages added to the error grid
                    ' before the function returns.
                    If (sprPartC25_Sheet1.Cells(au, av).Text = "") And av <> 5 Then
                        sprError_Sheet1.Cells(Private_intRowCntr, 0).Text = "Please enter " & sprPartC25_Sheet1.ColumnHeader.Columns(av).Label & " Row : " & (au).ToString & " in point 25."
                        ValidateFile = True
                        Private_intRowCntr = CShort(Private_intRowCntr + 1)
                    End If
                Next
            Next
        End If
        '------------------------------------------------------------------------------------------------------

    End Function

#End Region


End Class
