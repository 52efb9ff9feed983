' Copies what the user entered on this form into the report held in cr3CEB. It first suppresses
' all twenty overflow labels. It then passes header values, the pronoun words picked from cbo1,
' and the first five rows of each spread-sheet grid to SetCrText, each paired with a report object
' name. Whenever a grid has more than five non-empty rows, none of its rows are written and its
' overflow label is shown instead. The closing signature fields are filled last, so every value
' comes from the controls' state at the moment putData runs.
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    Sub putData()
        ' Every overflow label (lbl4 through lbl25, twenty in all) is suppressed before any grid
        ' is read. Each label is turned back on only inside its own grid's loop, and only when
        ' that grid has more than five rows. Because this reset runs first, a label left visible
        ' by an earlier call on the same report is hidden again unless its grid is still over the
        ' limit.
        cr3CEB.ReportDefinition.ReportObjects("lbl4").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl10").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl11A").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl11B").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl11C").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl12").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl13").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl14").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl15").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl16").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl17").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl18").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl19").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl20").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl21").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl22").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl23A").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl23B").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl24").ObjectFormat.EnableSuppress = True
        cr3CEB.ReportDefinition.ReportObjects("lbl25").ObjectFormat.EnableSuppress = True
        ' The one counter is reused as the zero-based row index for every grid loop below; each
        ' For statement resets it, so no value carries from one table to the next.
        Dim i As Integer
        ' The raw cbo1 text goes to the report unchanged. The branches below then pick the pronoun
        ' words from it.
        SetCrText(cr3CEB, "cbo1", cbo1.Text)
        ' The comparison is against the exact strings "I" and "We". For any other value, including
        ' an empty selection, neither branch runs, so the My_Our and Me_Us objects receive nothing
        ' from this call.
        If cbo1.Text = "I" Then
            SetCrText(cr3CEB, "My_Our1", "my")
            SetCrText(cr3CEB, "My_Our2", "my")
            SetCrText(cr3CEB, "My_Our3", "my")
            SetCrText(cr3CEB, "My_Our4", "my")
            SetCrText(cr3CEB, "Me_Us1", "me")
        ElseIf cbo1.Text = "We" Then
            ' This branch writes "our" for the first three My_Our objects and "Our" for the
            ' fourth, and "us" for Me_Us1. These pair with "my"/"me" in the "I" branch.
            SetCrText(cr3CEB, "My_Our1", "our")
            SetCrText(cr3CEB, "My_Our2", "our")
            SetCrText(cr3CEB, "My_Our3", "our")
            SetCrText(cr3CEB, "My_Our4", "Our")
            SetCrText(cr3CEB, "Me_Us1", "us")
        End If
        ' These header values are copied straight from the text and combo controls. No trimming,
        ' validation or formatting happens here, so the report shows exactly what the control
        ' holds.
        SetCrText(cr3CEB, "txtName", txtName.Text)
        SetCrText(cr3CEB, "txtAddress", txtAddress.Text)
        SetCrText(cr3CEB, "txtPAN", txtPAN.Text)
        SetCrText(cr3CEB, "cboPY", cboPY.Text)
        SetCrText(cr3CEB, "txtPlace", txtPlace.Text)
        SetCrText(cr3CEB, "txtdate", txtdate.Text)
        SetCrText(cr3CEB, "txtCAaddr", txtCAaddr.Text)
        ' The report object name and the source control name differ here: "txtFirmRegNo" is filled
        ' from txtFRN. Both names have to be kept in step if either one is renamed.
        SetCrText(cr3CEB, "txtFirmRegNo", txtFRN.Text)
        SetCrText(cr3CEB, "CboCAName", CboCAName.Text)
        SetCrText(cr3CEB, "txtmembership", txtmembership.Text)
        SetCrText(cr3CEB, "txtPartAName", txtPartAName.Text)
        SetCrText(cr3CEB, "txtPartAAddress", txtPartAAddress.Text)
        SetCrText(cr3CEB, "txtPartAPAN", txtPartAPAN.Text)
        ' NonEmptyRowCount sets the loop range once. With 0 rows the range is 0 To -1, so the body
        ' never runs and no sector fields are written. With 3 rows, i takes 0, 1 and 2.
        For i = 0 To sprPartABusiness_Sheet1.NonEmptyRowCount - 1
            ' The row limit is five, and it is checked on every pass. With 7 non-empty rows the
            ' loop still runs seven times, but each pass only un-suppresses lbl4, so no sector
            ' rows at all reach the report. With exactly 5 rows, all five are written and lbl4
            ' stays hidden.
            If sprPartABusiness_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl4").ObjectFormat.EnableSuppress = False
            Else
                ' The report objects are numbered from 1 while grid rows start at 0, hence i + 1.
                ' Row i = 2 fills txtSector3, txtSubSec3 and txtCode3 from columns 0, 1 and 2.
                ' When fewer than five rows exist, the higher-numbered objects are not touched by
                ' this method.
                SetCrText(cr3CEB, "txtSector" & CStr(i + 1), sprPartABusiness_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtSubSec" & CStr(i + 1), sprPartABusiness_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtCode" & CStr(i + 1), sprPartABusiness_Sheet1.Cells.Item(i, 2).Text)
            End If
        Next i
        ' After the Part A grid come scalar fields taken from combos and text boxes. They do not
        ' depend on how many grid rows were found above.
        SetCrText(cr3CEB, "cboPartAStatus", cboPartAStatus.Text)
        SetCrText(cr3CEB, "txtPartAPY", txtPartAPY.Text)
        SetCrText(cr3CEB, "txtPartAAY", txtPartAAY.Text)
        SetCrText(cr3CEB, "txtPartAInternationalAgg", txtPartAInternationalAgg.Text)
        SetCrText(cr3CEB, "txtPartADomesticAgg", txtPartADomesticAgg.Text)
        ' Same pattern as the sector grid: up to five rows go into the txtPoint10 objects, and a
        ' sixth row or more turns on lbl10 instead of writing any row.
        For i = 0 To sprPartB10_Sheet1.NonEmptyRowCount - 1
            If sprPartB10_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl10").ObjectFormat.EnableSuppress = False
            Else
                ' Columns 0 to 2 map in order to the Name, Nature and Desc objects. Row i = 0
                ' fills the objects suffixed 1.
                SetCrText(cr3CEB, "txtPoint10Name" & CStr(i + 1), sprPartB10_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint10Nature" & CStr(i + 1), sprPartB10_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint10Desc" & CStr(i + 1), sprPartB10_Sheet1.Cells.Item(i, 2).Text)
            End If
        Next i
        ' Each Part B and Part C table is preceded by its own combo value, sent under the combo's
        ' own name. The combo is written regardless of how many rows its grid holds.
        SetCrText(cr3CEB, "cboPartB11A", cboPartB11A.Text)
        ' This grid uses nine columns, 0 through 8. They are mapped by position, so inserting or
        ' reordering a grid column shifts every later field unless these indexes are changed to
        ' match.
        For i = 0 To sprPartB11A_Sheet1.NonEmptyRowCount - 1
            If sprPartB11A_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl11A").ObjectFormat.EnableSuppress = False
            Else
                ' For row i, columns 0 to 8 go to Name, Add, Type, Desc, Qty, TType, Books,
                ' Computed and Method. Row i = 4 is the last one written, with suffix 5.
                SetCrText(cr3CEB, "txtPoint11AName" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint11AAdd" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint11AType" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint11ADesc" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint11AQty" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint11ATType" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint11ABooks" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 6).Text)
                SetCrText(cr3CEB, "txtPoint11AComputed" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 7).Text)
                SetCrText(cr3CEB, "txtPoint11AMethod" & CStr(i + 1), sprPartB11A_Sheet1.Cells.Item(i, 8).Text)
            End If
        Next i
        ' The 11B grid has the same nine-column layout and five-row limit as 11A. Its overflow
        ' label is lbl11B.
        SetCrText(cr3CEB, "cboPartB11B", cboPartB11B.Text)
        For i = 0 To sprPartB11B_Sheet1.NonEmptyRowCount - 1
            If sprPartB11B_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl11B").ObjectFormat.EnableSuppress = False
            Else
                ' Column order here matches 11A: Name, Add, Type, Desc, Qty, TType, Books, then
                ' columns 7 and 8.
                SetCrText(cr3CEB, "txtPoint11BName" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint11BAdd" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint11BType" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint11BDesc" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint11BQty" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint11BTType" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint11BBooks" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 6).Text)
                SetCrText(cr3CEB, "txtPoint11BCompute" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 7).Text)
                ' The object name strings in this block ("txtPoint11BCompute",
                ' "txtPoint11BMeyhod") differ from the pattern used in the other tables. Each
                ' string is passed to SetCrText as written, so it has to stay identical to the
                ' report object's name.
                SetCrText(cr3CEB, "txtPoint11BMeyhod" & CStr(i + 1), sprPartB11B_Sheet1.Cells.Item(i, 8).Text)
            End If
        Next i
        ' The 11C grid also has nine columns, but in a different order from 11A/11B. Desc is
        ' column 2 and Nature is column 3, followed by Category, TType, Books, Computed and
        ' Method.
        SetCrText(cr3CEB, "cboPartB11C", cboPartB11C.Text)
        ' With NonEmptyRowCount = 6, lbl11C is set visible on each of the six passes. The repeated
        ' assignment has no further effect, and no txtPoint11C objects are written.
        For i = 0 To sprPartB11C_Sheet1.NonEmptyRowCount - 1
            If sprPartB11C_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl11C").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint11CName" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint11CAdd" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint11CDesc" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint11CNature" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint11CCategory" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint11CTType" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint11CBooks" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 6).Text)
                SetCrText(cr3CEB, "txtPoint11CComputed" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 7).Text)
                SetCrText(cr3CEB, "txtPoint11CMethod" & CStr(i + 1), sprPartB11C_Sheet1.Cells.Item(i, 8).Text)
            End If
        Next i
        ' Table 12 has eight columns, 0 to 7. There is no Type column, and column 4 feeds the
        ' AmtType object.
        SetCrText(cr3CEB, "cboPartB12", cboPartB12.Text)
        For i = 0 To sprPartB12_Sheet1.NonEmptyRowCount - 1
            If sprPartB12_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl12").ObjectFormat.EnableSuppress = False
            Else
                ' Row i = 1, for example, fills txtPoint12Name2 through txtPoint12Method2 from
                ' columns 0 to 7 of that row.
                SetCrText(cr3CEB, "txtPoint12Name" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint12Add" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint12Desc" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint12Qty" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint12AmtType" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint12Books" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint12Computed" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 6).Text)
                SetCrText(cr3CEB, "txtPoint12Method" & CStr(i + 1), sprPartB12_Sheet1.Cells.Item(i, 7).Text)
            End If
        Next i
        ' Table 13 has eight columns: Name, Add, Type, Desc, TType, Books, Computed, Method. Over
        ' five rows, it shows lbl13.
        SetCrText(cr3CEB, "cboPartB13", cboPartB13.Text)
        For i = 0 To sprPartB13_Sheet1.NonEmptyRowCount - 1
            If sprPartB13_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl13").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint13Name" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint13Add" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint13Type" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint13Desc" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint13TType" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint13Books" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint13Computed" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 6).Text)
                SetCrText(cr3CEB, "txtPoint13Method" & CStr(i + 1), sprPartB13_Sheet1.Cells.Item(i, 7).Text)
            End If
        Next i
        ' Table 14 is the widest grid read here, with ten columns, 0 through 9. Columns 3 to 5
        ' hold currency, borrowing and interest values.
        SetCrText(cr3CEB, "cboPartB14", cboPartB14.Text)
        For i = 0 To sprPartB14_Sheet1.NonEmptyRowCount - 1
            If sprPartB14_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl14").ObjectFormat.EnableSuppress = False
            Else
                ' Column-to-field mapping: 0 Name, 1 Add, 2 Nature, 3 Currency, 4 Borrow, 5
                ' Intrest, 6 Type, 7 Books, 8 Computed, 9 Method. The object names are used
                ' exactly as they are spelled in the report.
                SetCrText(cr3CEB, "txtPoint14Name" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint14Add" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint14Nature" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint14Currency" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint14Borrow" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint14Intrest" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint14Type" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 6).Text)
                SetCrText(cr3CEB, "txtPoint14Books" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 7).Text)
                SetCrText(cr3CEB, "txtPoint14Computed" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 8).Text)
                SetCrText(cr3CEB, "txtPoint14Method" & CStr(i + 1), sprPartB14_Sheet1.Cells.Item(i, 9).Text)
            End If
        Next i
        ' Tables 15 and 16 each have seven columns with the same layout: Name, Add, Nature,
        ' Currency, Type, an amount column, and Method.
        SetCrText(cr3CEB, "cboPartB15", cboPartB15.Text)
        For i = 0 To sprPartB15_Sheet1.NonEmptyRowCount - 1
            If sprPartB15_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl15").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint15Name" & CStr(i + 1), sprPartB15_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint15Add" & CStr(i + 1), sprPartB15_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint15Nature" & CStr(i + 1), sprPartB15_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint15Currency" & CStr(i + 1), sprPartB15_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint15Type" & CStr(i + 1), sprPartB15_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint15Amount" & CStr(i + 1), sprPartB15_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint15Method" & CStr(i + 1), sprPartB15_Sheet1.Cells.Item(i, 6).Text)
            End If
        Next i
        ' The amount object is named txtPoint16Amt here, where table 15 uses txtPoint15Amount. The
        ' suffix of each name has to match its own report object.
        SetCrText(cr3CEB, "cboPartB16", cboPartB16.Text)
        For i = 0 To sprPartB16_Sheet1.NonEmptyRowCount - 1
            If sprPartB16_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl16").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint16Name" & CStr(i + 1), sprPartB16_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint16Add" & CStr(i + 1), sprPartB16_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint16Nature" & CStr(i + 1), sprPartB16_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint16Currency" & CStr(i + 1), sprPartB16_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint16Type" & CStr(i + 1), sprPartB16_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint16Amt" & CStr(i + 1), sprPartB16_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint16Method" & CStr(i + 1), sprPartB16_Sheet1.Cells.Item(i, 6).Text)
            End If
        Next i
        ' Table 17 has seven columns: Name, Add, Desc, Type, Books, Computed, Method. Tables 19
        ' and 20 share this layout.
        SetCrText(cr3CEB, "cboPartB17", cboPartB17.Text)
        For i = 0 To sprPartB17_Sheet1.NonEmptyRowCount - 1
            If sprPartB17_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl17").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint17Name" & CStr(i + 1), sprPartB17_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint17Add" & CStr(i + 1), sprPartB17_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint17Desc" & CStr(i + 1), sprPartB17_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint17Type" & CStr(i + 1), sprPartB17_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint17Books" & CStr(i + 1), sprPartB17_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint17Computed" & CStr(i + 1), sprPartB17_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint17Method" & CStr(i + 1), sprPartB17_Sheet1.Cells.Item(i, 6).Text)
            End If
        Next i
        ' Table 18 has six columns and no Books/Computed pair. Its columns 3 and 4 feed the
        ' Agreement and Terms objects.
        SetCrText(cr3CEB, "cboPartB18", cboPartB18.Text)
        For i = 0 To sprPartB18_Sheet1.NonEmptyRowCount - 1
            If sprPartB18_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl18").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint18Name" & CStr(i + 1), sprPartB18_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint18Add" & CStr(i + 1), sprPartB18_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint18Nature" & CStr(i + 1), sprPartB18_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint18Agreement" & CStr(i + 1), sprPartB18_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint18Terms" & CStr(i + 1), sprPartB18_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint18Method" & CStr(i + 1), sprPartB18_Sheet1.Cells.Item(i, 5).Text)
            End If
        Next i
        ' Same seven-column mapping as table 17, with lbl19 as the overflow label.
        SetCrText(cr3CEB, "cboPartB19", cboPartB19.Text)
        For i = 0 To sprPartB19_Sheet1.NonEmptyRowCount - 1
            If sprPartB19_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl19").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint19Name" & CStr(i + 1), sprPartB19_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint19Add" & CStr(i + 1), sprPartB19_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint19Desc" & CStr(i + 1), sprPartB19_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint19Type" & CStr(i + 1), sprPartB19_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint19Books" & CStr(i + 1), sprPartB19_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint19Computed" & CStr(i + 1), sprPartB19_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint19Method" & CStr(i + 1), sprPartB19_Sheet1.Cells.Item(i, 6).Text)
            End If
        Next i
        ' The last Part B table, with the same layout and five-row rule as tables 17 and 19.
        SetCrText(cr3CEB, "cboPartB20", cboPartB20.Text)
        For i = 0 To sprPartB20_Sheet1.NonEmptyRowCount - 1
            If sprPartB20_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl20").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint20Name" & CStr(i + 1), sprPartB20_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint20Add" & CStr(i + 1), sprPartB20_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint20Desc" & CStr(i + 1), sprPartB20_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint20Type" & CStr(i + 1), sprPartB20_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint20Books" & CStr(i + 1), sprPartB20_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint20Computed" & CStr(i + 1), sprPartB20_Sheet1.Cells.Item(i, 5).Text)
                SetCrText(cr3CEB, "txtPoint20Method" & CStr(i + 1), sprPartB20_Sheet1.Cells.Item(i, 6).Text)
            End If
        Next i
        ' Unlike the tables around it, table 21 has no combo value written before its rows. Its
        ' five columns (Name, Add, PAN, Nature, Desc) come straight from the grid, and more than
        ' five rows shows lbl21.
        For i = 0 To sprPartC21_Sheet1.NonEmptyRowCount - 1
            If sprPartC21_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl21").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint21Name" & CStr(i + 1), sprPartC21_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint21Add" & CStr(i + 1), sprPartC21_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint21PAN" & CStr(i + 1), sprPartC21_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint21Nature" & CStr(i + 1), sprPartC21_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint21Desc" & CStr(i + 1), sprPartC21_Sheet1.Cells.Item(i, 4).Text)
            End If
        Next i
        ' Table 22 has five columns: Name, Desc, Books, Computed, Method. There are no address or
        ' type columns.
        SetCrText(cr3CEB, "cboPartC22", cboPartC22.Text)
        For i = 0 To sprPartC22_Sheet1.NonEmptyRowCount - 1
            If sprPartC22_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl22").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint22Name" & CStr(i + 1), sprPartC22_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint22Desc" & CStr(i + 1), sprPartC22_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint22Books" & CStr(i + 1), sprPartC22_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint22Computed" & CStr(i + 1), sprPartC22_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint22Method" & CStr(i + 1), sprPartC22_Sheet1.Cells.Item(i, 4).Text)
            End If
        Next i
        ' Tables 23A and 23B each have six columns: Name, Details, Desc, Books, Computed, Method.
        ' Each has its own overflow label.
        SetCrText(cr3CEB, "cboPartC23A", cboPartC23A.Text)
        For i = 0 To sprPartC23A_Sheet1.NonEmptyRowCount - 1
            If sprPartC23A_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl23A").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint23AName" & CStr(i + 1), sprPartC23A_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint23ADetails" & CStr(i + 1), sprPartC23A_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint23ADesc" & CStr(i + 1), sprPartC23A_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint23ABooks" & CStr(i + 1), sprPartC23A_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint23AComputed" & CStr(i + 1), sprPartC23A_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint23AMethod" & CStr(i + 1), sprPartC23A_Sheet1.Cells.Item(i, 5).Text)
            End If
        Next i
        ' A separate grid, combo and overflow label (lbl23B) drive this table, so its row count is
        ' checked on its own. Seven rows in 23A does not affect how 23B is written.
        SetCrText(cr3CEB, "cboPartC23B", cboPartC23B.Text)
        For i = 0 To sprPartC23B_Sheet1.NonEmptyRowCount - 1
            If sprPartC23B_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl23B").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint23BName" & CStr(i + 1), sprPartC23B_Sheet1.Cells.Item(i, 0).Text)
                ' Column 1 maps to the Details field, as in the 23A table.
                SetCrText(cr3CEB, "txtPoint23BDetails" & CStr(i + 1), sprPartC23B_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint23BDesc" & CStr(i + 1), sprPartC23B_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint23BBooks" & CStr(i + 1), sprPartC23B_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint23BComputed" & CStr(i + 1), sprPartC23B_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint23BMethod" & CStr(i + 1), sprPartC23B_Sheet1.Cells.Item(i, 5).Text)
            End If
        Next i
        ' Tables 24 and 25 share a six-column layout: Name, Desc, Type, Books, Computed, Method.
        SetCrText(cr3CEB, "cboPartC24", cboPartC24.Text)
        For i = 0 To sprPartC24_Sheet1.NonEmptyRowCount - 1
            If sprPartC24_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl24").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint24Name" & CStr(i + 1), sprPartC24_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint24Desc" & CStr(i + 1), sprPartC24_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint24Type" & CStr(i + 1), sprPartC24_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint24Books" & CStr(i + 1), sprPartC24_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint24Computed" & CStr(i + 1), sprPartC24_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint24Method" & CStr(i + 1), sprPartC24_Sheet1.Cells.Item(i, 5).Text)
            End If
        Next i
        ' The last grid table. Its overflow label lbl25 is the final one of the twenty reset at
        ' the top of the method.
        SetCrText(cr3CEB, "cboPartC25", cboPartC25.Text)
        For i = 0 To sprPartC25_Sheet1.NonEmptyRowCount - 1
            If sprPartC25_Sheet1.NonEmptyRowCount > 5 Then
                cr3CEB.ReportDefinition.ReportObjects("lbl25").ObjectFormat.EnableSuppress = False
            Else
                SetCrText(cr3CEB, "txtPoint25Name" & CStr(i + 1), sprPartC25_Sheet1.Cells.Item(i, 0).Text)
                SetCrText(cr3CEB, "txtPoint25Desc" & CStr(i + 1), sprPartC25_Sheet1.Cells.Item(i, 1).Text)
                SetCrText(cr3CEB, "txtPoint25Type" & CStr(i + 1), sprPartC25_Sheet1.Cells.Item(i, 2).Text)
                SetCrText(cr3CEB, "txtPoint25Books" & CStr(i + 1), sprPartC25_Sheet1.Cells.Item(i, 3).Text)
                SetCrText(cr3CEB, "txtPoint25Computed" & CStr(i + 1), sprPartC25_Sheet1.Cells.Item(i, 4).Text)
                SetCrText(cr3CEB, "txtPoint25Method" & CStr(i + 1), sprPartC25_Sheet1.Cells.Item(i, 5).Text)
            End If
        Next i
        ' The closing fields are copied from their text boxes last. Each report object name
        ' matches its control name exactly, including "txtPart3Palce".
        SetCrText(cr3CEB, "txtPart3Palce", txtPart3Palce.Text)
        SetCrText(cr3CEB, "txtPart3Date", txtPart3Date.Text)
        SetCrText(cr3CEB, "txtPart3MembershipNo", txtPart3MembershipNo.Text)
        SetCrText(cr3CEB, "txtPart3CAName", txtPart3CAName.Text)
        SetCrText(cr3CEB, "txtPart3CAAddress", txtPart3CAAddress.Text)
    End Sub

End Class
