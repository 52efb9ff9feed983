' Copies the form's entries into the report object cr6B so they can be printed. Populate6B first
' passes the Text of each single-value control to SetCrText under a fixed field name. It then
' walks a series of grid sheets and writes each cell of up to five rows to a field named by a base
' name plus a number. Several grids share a base name, and each takes its own band of five
' numbers, so the order and offsets of the blocks decide where every row lands. A grid with more
' than five non-empty rows is left out entirely, and On Error Resume Next lets the method carry on
' past any call that fails.
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every value goes out through SetCrText(cr6B, fieldName, text), so the report's field names
    ''' and the form's controls are tied together only by the string literals below; renaming a
    ''' report field means editing the matching literal here.
    ''' </summary>
    Private Sub Populate6B()
        ' With Resume Next, an error raised by any SetCrText call or cell read moves on to the
        ' next statement. One bad field name or grid therefore drops only that value, not the rest
        ' of the report, and no error reaches the caller.
        On Error Resume Next
        ' One counter serves every grid loop below; each For resets it, so no value carries from
        ' one grid to the next.
        Dim i As Integer
        SetCrText(cr6B, "cboi_we1", cboi_we1.Text)
        SetCrText(cr6B, "txtname", txtname.Text)
        SetCrText(cr6B, "txtaddress", txtaddress.Text)
        SetCrText(cr6B, "txtPAN", txtPAN.Text)
        SetCrText(cr6B, "txtoffice", txtoffice.Text)
        SetCrText(cr6B, "txtBranch", txtBranch.Text)
        ' The same combo text is written to two fields, "cboi_we1" above and "txtI_we1" here.
        SetCrText(cr6B, "txtI_we1", cboi_we1.Text)
        SetCrText(cr6B, "txtmy_our1", txtmy_our1.Text)
        SetCrText(cr6B, "txtMy_our2", txtMy_our2.Text)
        SetCrText(cr6B, "txtMe_us1", txtMe_us1.Text)
        SetCrText(cr6B, "txtMy_our3", txtMy_our3.Text)
        SetCrText(cr6B, "txtMe_us2", txtMe_us2.Text)
        SetCrText(cr6B, "txtcomments", txtcomments.Text)
        SetCrText(cr6B, "txtMy_our4", txtMy_our4.Text)
        SetCrText(cr6B, "txtMy_our5", txtMy_our5.Text)
        SetCrText(cr6B, "txtMe_us3", txtMe_us3.Text)
        SetCrText(cr6B, "txtdate2", txtdate2.Text)
        SetCrText(cr6B, "txtdate3", txtdate3.Text)
        SetCrText(cr6B, "txtofficer", txtofficer.Text)
        SetCrText(cr6B, "txtorderno", txtorderNo.Text)
        SetCrText(cr6B, "txtdate4", txtdate4.Text)
        SetCrText(cr6B, "txtMy_our6", txtMy_our6.Text)
        SetCrText(cr6B, "txtMy_our7", txtMy_our7.Text)
        SetCrText(cr6B, "txtMe_us4", txtMe_us4.Text)
        SetCrText(cr6B, "txtplace", txtPlace.Text)
        SetCrText(cr6B, "txtdate5", txtdate5.Text)
        SetCrText(cr6B, "txtCAName", txtCAName.Text)
        SetCrText(cr6B, "txtmembership", txtMembership.Text)
        SetCrText(cr6B, "txtOAddress", txtOAddress.Text)
        SetCrText(cr6B, "txtFRN", txtFRN.Text)
        ' From here the literal field names match the control names, so a new control needs a
        ' matching report field with the same name.
        SetCrText(cr6B, "txt1", txt1.Text)
        SetCrText(cr6B, "cbo2i", cbo2i.Text)
        SetCrText(cr6B, "cbo2ii", cbo2ii.Text)
        SetCrText(cr6B, "txt2ii", txt2ii.Text)
        SetCrText(cr6B, "txt3ia", txt3ia.Text)
        SetCrText(cr6B, "txt3ib", txt3ib.Text)
        SetCrText(cr6B, "txt3ic", txt3ic.Text)
        SetCrText(cr6B, "txt3id", txt3id.Text)
        SetCrText(cr6B, "cbo3ii", cbo3ii.Text)
        SetCrText(cr6B, "txt3iii", txt3iii.Text)
        SetCrText(cr6B, "cbo3ii", cbo3ii.Text)
        SetCrText(cr6B, "cbo3ii", cbo3ii.Text)
        SetCrText(cr6B, "cbo3ii", cbo3ii.Text)
        SetCrText(cr6B, "cbo5i", cbo5i.Text)
        SetCrText(cr6B, "txt5ii", txt5ii.Text)
        SetCrText(cr6B, "cbo3ii", cbo3ii.Text)
        SetCrText(cr6B, "txt6ai", txt6ai.Text)
        SetCrText(cr6B, "txt6aii", txt6aii.Text)
        SetCrText(cr6B, "txt6aiii", txt6aiii.Text)
        SetCrText(cr6B, "txt6aiv", txt6aiv.Text)
        SetCrText(cr6B, "txt6b", txt6b.Text)
        SetCrText(cr6B, "cbo7", cbo7.Text)
        SetCrText(cr6B, "cbo8", cbo8.Text)
        SetCrText(cr6B, "cbo8i", cbo8i.Text)
        SetCrText(cr6B, "cbo8ii", cbo8ii.Text)
        SetCrText(cr6B, "txt9c", txt9c.Text)
        SetCrText(cr6B, "txt9d", txt9d.Text)
        SetCrText(cr6B, "txt9e", txt9e.Text)
        SetCrText(cr6B, "txt9f", txt9f.Text)
        SetCrText(cr6B, "cbo10", cbo10.Text)
        SetCrText(cr6B, "cbo12", cbo12.Text)
        SetCrText(cr6B, "cbo13", cbo13.Text)
        SetCrText(cr6B, "cbo14", cbo14.Text)
        SetCrText(cr6B, "cbo15b", cbo15b.Text)
        SetCrText(cr6B, "txt15b", txt15b.Text)

        ' Only a grid with at most five non-empty rows is written. A larger grid is skipped whole,
        ' including the clearing of txtDetailsAs1. The cap keeps each grid inside its band of five
        ' numbers, because the next grid that shares a base name starts at the sixth.
        If (spr4raw_Sheet1.NonEmptyRowCount <= 5) Then
            ' Every grid block clears this same field when its grid is within the limit. An empty
            ' grid still clears it, because the loop below runs from 0 to -1 and does nothing
            ' while this line has already run.
            SetCrText(cr6B, "txtDetailsAs1", "")
            ' Field names are the base name plus the 1-based row number: grid row 0 fills
            ' "txtitemnme1" and row 4 fills "txtitemnme5". A later grid with a field of the same
            ' name fills the five numbers after the grid before it. Column positions are fixed, so
            ' reordering the grid's columns changes which field each value lands in.
            For i = 0 To spr4raw_Sheet1.NonEmptyRowCount - 1
                ' Cells are read by row index 0 to NonEmptyRowCount - 1, so the rows taken are the
                ' first ones in the sheet.
                SetCrText(cr6B, "txtitemnme" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtunit" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtopeningstock" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtpurchseduringyear" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 3).Text)
                SetCrText(cr6B, "txtconsumptionduringyear" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 4).Text)
                SetCrText(cr6B, "txtsalesduringyear" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 5).Text)
                SetCrText(cr6B, "txtclosingstock" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 6).Text)
                SetCrText(cr6B, "txtyeildoffinishedprdct" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 7).Text)
                SetCrText(cr6B, "txtpercntgeofyield" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 8).Text)
                SetCrText(cr6B, "txtshortage" & (i + 1).ToString, spr4raw_Sheet1.Cells(i, 9).Text)
            Next
        End If

        ' This grid shares six names with spr4raw (txtitemnme, txtunit, txtopeningstock,
        ' txtpurchseduringyear, txtsalesduringyear, txtclosingstock), and fills numbers 6 to 10
        ' of those, so both grids print.
        If (spr4finished_Sheet1.NonEmptyRowCount <= 5) Then
            ' Cleared again here, so the field ends empty as long as any one grid has five rows or
            ' fewer.
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr4finished_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtitemnme" & (i + 6).ToString, spr4finished_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtunit" & (i + 6).ToString, spr4finished_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtopeningstock" & (i + 6).ToString, spr4finished_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtpurchseduringyear" & (i + 6).ToString, spr4finished_Sheet1.Cells(i, 3).Text)
                ' This base name is not used by spr4raw, so it starts at 1 here, while the shared
                ' names on the other lines start at 6. For example, row i = 2 writes txtitemnme8
                ' but txtquntymanufcturedduringyear3.
                SetCrText(cr6B, "txtquntymanufcturedduringyear" & (i + 1).ToString, spr4finished_Sheet1.Cells(i, 4).Text)
                SetCrText(cr6B, "txtsalesduringyear" & (i + 6).ToString, spr4finished_Sheet1.Cells(i, 5).Text)
                SetCrText(cr6B, "txtclosingstock" & (i + 6).ToString, spr4finished_Sheet1.Cells(i, 6).Text)
                ' txtshortaget and txtpercntgethereof are separate names from spr4raw's
                ' txtshortage and txtpercntgeofyield, so both start at 1 and spr4by continues them
                ' at 6.
                SetCrText(cr6B, "txtshortaget" & (i + 1).ToString, spr4finished_Sheet1.Cells(i, 7).Text)
                SetCrText(cr6B, "txtpercntgethereof" & (i + 1).ToString, spr4finished_Sheet1.Cells(i, 8).Text)
            Next
        End If

        ' This block uses the same field names and column layout as spr4finished. It fills the
        ' numbers after that grid's: 11 to 15 of the names spr4raw also has, 6 to 10 of the rest.
        If (spr4by_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr4by_Sheet1.NonEmptyRowCount - 1
                ' Worked example: spr4by row i = 2 writes txtitemnme13 here and
                ' txtquntymanufcturedduringyear8 and txtshortaget8 below.
                SetCrText(cr6B, "txtitemnme" & (i + 11).ToString, spr4by_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtunit" & (i + 11).ToString, spr4by_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtopeningstock" & (i + 11).ToString, spr4by_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtpurchseduringyear" & (i + 11).ToString, spr4by_Sheet1.Cells(i, 3).Text)
                SetCrText(cr6B, "txtquntymanufcturedduringyear" & (i + 6).ToString, spr4by_Sheet1.Cells(i, 4).Text)
                SetCrText(cr6B, "txtsalesduringyear" & (i + 11).ToString, spr4by_Sheet1.Cells(i, 5).Text)
                SetCrText(cr6B, "txtclosingstock" & (i + 11).ToString, spr4by_Sheet1.Cells(i, 6).Text)
                SetCrText(cr6B, "txtshortaget" & (i + 6).ToString, spr4by_Sheet1.Cells(i, 7).Text)
                SetCrText(cr6B, "txtpercntgethereof" & (i + 6).ToString, spr4by_Sheet1.Cells(i, 8).Text)
            Next
        End If


        ' txtamount is also written by spr9a and spr9b, and txtrmksany by spr8i, spr8ii and spr11a
        ' further down, each at the five numbers after the grid before it.
        If (spr7_Sheet1.NonEmptyRowCount <= 5) Then
            ' spr7 is the first of the grids that write txtamount and txtrmksany, so all three of
            ' its names take numbers 1 to 5.
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr7_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtpermanenttype" & (i + 1).ToString, spr7_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtamount" & (i + 1).ToString, spr7_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtrmksany" & (i + 1).ToString, spr7_Sheet1.Cells(i, 2).Text)
            Next
        End If

        ' spr8i and spr8ii share txtnmeofcmpny, txtreltiontocmpny and txtrmksany. spr8ii runs
        ' second, so it fills the five numbers after spr8i's.
        If (spr8i_Sheet1.NonEmptyRowCount <= 5) Then
            ' The shared remark field sits in column 4 here, after four columns that are only in
            ' this grid.
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr8i_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeofcmpny" & (i + 1).ToString, spr8i_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtreltiontocmpny" & (i + 1).ToString, spr8i_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txttypeofexpenditure" & (i + 1).ToString, spr8i_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtamtofexpenditure" & (i + 1).ToString, spr8i_Sheet1.Cells(i, 3).Text)
                ' Offset 6 puts spr8i's remarks after spr7's. Row i = 0 writes txtrmksany6.
                SetCrText(cr6B, "txtrmksany" & (i + 6).ToString, spr8i_Sheet1.Cells(i, 4).Text)
            Next
        End If

        ' spr8ii's columns 2 and 3 go to names of its own, which start at 1, while its company
        ' columns continue spr8i's names at 6.
        If (spr8ii_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr8ii_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeofcmpny" & (i + 6).ToString, spr8ii_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtreltiontocmpny" & (i + 6).ToString, spr8ii_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtempofasseseeornot" & (i + 1).ToString, spr8ii_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtexpndturerespctofassetsofcmpny" & (i + 1).ToString, spr8ii_Sheet1.Cells(i, 3).Text)
                ' Row i = 4 writes txtrmksany15, the last number before spr11a's remarks begin at
                ' 16.
                SetCrText(cr6B, "txtrmksany" & (i + 11).ToString, spr8ii_Sheet1.Cells(i, 4).Text)
            Next
        End If

        ' txtparticularpymnt is shared by spr9a, spr9b, spr10 and spr11c, and txtamount by spr9a
        ' and spr9b. Each grid fills the five numbers after the grid before it.
        If (spr9a_Sheet1.NonEmptyRowCount <= 5) Then
            ' txtparticularpymnt and txtdteofpymnt start their numbering in this grid, but
            ' txtamount continues after spr7.
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr9a_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtparticularpymnt" & (i + 1).ToString, spr9a_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtdteofpymnt" & (i + 1).ToString, spr9a_Sheet1.Cells(i, 1).Text)
                ' Row i = 0 writes txtamount6, straight after spr7's txtamount1 to txtamount5.
                SetCrText(cr6B, "txtamount" & (i + 6).ToString, spr9a_Sheet1.Cells(i, 2).Text)
            Next
        End If

        ' spr9b continues all three of spr9a's names at the next band: 6 to 10 for the payment and
        ' date, and 11 to 15 for the amount.
        If (spr9b_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr9b_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtparticularpymnt" & (i + 6).ToString, spr9b_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtdteofpymnt" & (i + 6).ToString, spr9b_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtamount" & (i + 11).ToString, spr9b_Sheet1.Cells(i, 2).Text)
            Next
        End If
        ' spr10 takes the third band of txtparticularpymnt, 11 to 15.
        If (spr10_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr10_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtparticularpymnt" & (i + 11).ToString, spr10_Sheet1.Cells(i, 0).Text)
                ' txtamnt is a different field from txtamount above; spr10 starts it at 1, and
                ' three later grids continue it.
                SetCrText(cr6B, "txtamnt" & (i + 1).ToString, spr10_Sheet1.Cells(i, 1).Text)
            Next
        End If

        ' txtamnt is filled by spr10, spr11a, spr11b and spr11c, and txtprticlar by spr11a and
        ' spr11b, in that order, each grid at the five numbers after the one before it.
        If (spr11a_Sheet1.NonEmptyRowCount <= 5) Then
            ' spr11a carries on three numbering runs at once: txtprticlar from 1, txtamnt from 6
            ' and txtrmksany from 16.
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr11a_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtprticlar" & (i + 1).ToString, spr11a_Sheet1.Cells(i, 0).Text)
                ' The & is inside the quoted literal, so it is part of the field name and not a
                ' string join. The report field must carry the same character.
                SetCrText(cr6B, "txtwhtercredtedtoprft&lossaccnt" & (i + 1).ToString, spr11a_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtamnt" & (i + 6).ToString, spr11a_Sheet1.Cells(i, 2).Text)
                ' Row i = 0 writes txtrmksany16, the fourth band after spr7, spr8i and spr8ii.
                SetCrText(cr6B, "txtrmksany" & (i + 16).ToString, spr11a_Sheet1.Cells(i, 3).Text)
            Next
        End If
        If (spr11b_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr11b_Sheet1.NonEmptyRowCount - 1
                ' txttype and txttowhchyearsreltes are only in this grid, so they start at 1.
                SetCrText(cr6B, "txttype" & (i + 1).ToString, spr11b_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtprticlar" & (i + 6).ToString, spr11b_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtamnt" & (i + 11).ToString, spr11b_Sheet1.Cells(i, 2).Text)
                ' With spr11b, txtamnt reaches numbers 11 to 15; row i = 4 writes txtamnt15.
                SetCrText(cr6B, "txttowhchyearsreltes" & (i + 1).ToString, spr11b_Sheet1.Cells(i, 3).Text)
            Next
        End If
        ' spr11c fills the last band, 16 to 20, of both its names. Row i = 4 writes
        ' txtparticularpymnt20 and txtamnt20.
        If (spr11c_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr11c_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtparticularpymnt" & (i + 16).ToString, spr11c_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtamnt" & (i + 16).ToString, spr11c_Sheet1.Cells(i, 1).Text)
            Next
        End If
        ' spr13 later writes txtmaxamtstndngdurngyear, txtdtalsofsecurty and txtnme&addofgurantee
        ' from its columns 1, 2 and 3, where this grid uses columns 5, 7 and 8. spr13 fills numbers
        ' 6 to 10 of those fields.
        If (spr12_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            ' spr12 has nine columns, 0 to 8, each with its own base name numbered from 1.
            For i = 0 To spr12_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeoflender" & (i + 1).ToString, spr12_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtaddoflender" & (i + 1).ToString, spr12_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtPANoflender" & (i + 1).ToString, spr12_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtamtborrwedonhundi" & (i + 1).ToString, spr12_Sheet1.Cells(i, 3).Text)
                SetCrText(cr6B, "txtwhterloanaccuntedsqredupdurngyear" & (i + 1).ToString, spr12_Sheet1.Cells(i, 4).Text)
                SetCrText(cr6B, "txtmaxamtstndngdurngyear" & (i + 1).ToString, spr12_Sheet1.Cells(i, 5).Text)
                SetCrText(cr6B, "txtrteofintrstpaid" & (i + 1).ToString, spr12_Sheet1.Cells(i, 6).Text)
                SetCrText(cr6B, "txtdtalsofsecurty" & (i + 1).ToString, spr12_Sheet1.Cells(i, 7).Text)
                ' As with the other names that contain &, the character is part of the literal
                ' field name.
                SetCrText(cr6B, "txtnme&addofgurantee" & (i + 1).ToString, spr12_Sheet1.Cells(i, 8).Text)
            Next
        End If

        ' spr13 has four columns. Its first goes to a name of its own from 1, and the other three
        ' continue spr12's names at 6.
        If (spr13_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr13_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeofbnk" & (i + 1).ToString, spr13_Sheet1.Cells(i, 0).Text)
                ' Row i = 0 writes txtmaxamtstndngdurngyear6 from column 1, the same field spr12
                ' fills from its column 5.
                SetCrText(cr6B, "txtmaxamtstndngdurngyear" & (i + 6).ToString, spr13_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtdtalsofsecurty" & (i + 6).ToString, spr13_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtnme&addofgurantee" & (i + 6).ToString, spr13_Sheet1.Cells(i, 3).Text)
            Next
        End If

        ' The four spr14 grids share txtnmeofprty, txtPAN and txtdsectonundrwhchamtdedctble, and
        ' fill numbers 1 to 5, 6 to 10, 11 to 15 and 16 to 20 of them in turn. spr14iii fills
        ' txtamt6 to txtamt10, after spr14i. The numbered fields txtPAN1 to txtPAN20 are separate
        ' from the txtPAN field filled at the top from txtPAN.Text.
        If (spr14i_Sheet1.NonEmptyRowCount <= 5) Then
            ' Each spr14 grid shares its first three columns with the others. The later columns go
            ' to names that are mostly the grid's own.
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr14i_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeofprty" & (i + 1).ToString, spr14i_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtPAN" & (i + 1).ToString, spr14i_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtdsectonundrwhchamtdedctble" & (i + 1).ToString, spr14i_Sheet1.Cells(i, 2).Text)
                ' txtamt is a different name from txtamount and txtamnt. spr14ii writes no txtamt,
                ' so the next band, 6 to 10, is filled by spr14iii.
                SetCrText(cr6B, "txtamt" & (i + 1).ToString, spr14i_Sheet1.Cells(i, 3).Text)
            Next
        End If

        If (spr14ii_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr14ii_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeofprty" & (i + 6).ToString, spr14ii_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtPAN" & (i + 6).ToString, spr14ii_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtdsectonundrwhchamtdedctble" & (i + 6).ToString, spr14ii_Sheet1.Cells(i, 2).Text)
                ' spr14ii's fourth column goes to a name only this grid uses, starting at 1.
                SetCrText(cr6B, "txtamtofshrtdeductn" & (i + 1).ToString, spr14ii_Sheet1.Cells(i, 3).Text)
            Next
        End If

        ' spr14iii has six columns: three shared, two date fields of its own from 1, and txtamt at
        ' 6 to 10.
        If (spr14iii_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr14iii_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeofprty" & (i + 11).ToString, spr14iii_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtPAN" & (i + 11).ToString, spr14iii_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtdsectonundrwhchamtdedctble" & (i + 11).ToString, spr14iii_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtduedteofdeductn" & (i + 1).ToString, spr14iii_Sheet1.Cells(i, 3).Text)
                SetCrText(cr6B, "txtactuldteofdeductn" & (i + 1).ToString, spr14iii_Sheet1.Cells(i, 4).Text)
                ' Row i = 0 writes txtamt6, directly after spr14i's txtamt1 to txtamt5.
                SetCrText(cr6B, "txtamt" & (i + 6).ToString, spr14iii_Sheet1.Cells(i, 5).Text)
            Next
        End If

        ' spr14iv takes numbers 16 to 20 of the shared party fields. Its three other columns go to
        ' names of its own from 1.
        If (spr14iv_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr14iv_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtnmeofprty" & (i + 16).ToString, spr14iv_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtPAN" & (i + 16).ToString, spr14iv_Sheet1.Cells(i, 1).Text)
                SetCrText(cr6B, "txtdsectonundrwhchamtdedctble" & (i + 16).ToString, spr14iv_Sheet1.Cells(i, 2).Text)
                SetCrText(cr6B, "txtdteofdeductn" & (i + 1).ToString, spr14iv_Sheet1.Cells(i, 3).Text)
                SetCrText(cr6B, "txtamtdeducted" & (i + 1).ToString, spr14iv_Sheet1.Cells(i, 4).Text)
                SetCrText(cr6B, "txtreasonfrnopaymnt" & (i + 1).ToString, spr14iv_Sheet1.Cells(i, 5).Text)
            Next
        End If

        ' spr15 shares no base name with any earlier grid, so all three of its names start at 1.
        ' Changing any offset here cannot collide with the grids above.
        If (spr15_Sheet1.NonEmptyRowCount <= 5) Then
            SetCrText(cr6B, "txtDetailsAs1", "")
            For i = 0 To spr15_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr6B, "txtdscrptnoftaxes" & (i + 1).ToString, spr15_Sheet1.Cells(i, 0).Text)
                SetCrText(cr6B, "txtpymntdate" & (i + 1).ToString, spr15_Sheet1.Cells(i, 1).Text)
                ' At most five rows are read, so this writes txtamntpaid1 to txtamntpaid5 at most.
                ' A sixth row would make the whole grid skip instead.
                SetCrText(cr6B, "txtamntpaid" & (i + 1).ToString, spr15_Sheet1.Cells(i, 2).Text)
            Next
        End If

    End Sub

End Class
