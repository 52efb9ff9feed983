' Builds a Crystal Reports document of class Form10B from what the user entered on this form, then
' previews or prints it. Both button handlers drop the report held in the shared field cr10B,
' create a new one and call Populate10B, which writes into that field. Populate10B copies control
' text into named report text objects through SetCrText, then copies rows from each Spread sheet
' into numbered report fields. The preview path also applies margins read from the registry and
' shows frmRepPreview. The print path sets strFormToPrint to "10B" and then shows a new frmPrint.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports FarPoint.Win.Spread

Partial Public Class frm10B
    Inherits Form

    ''' <summary>
    ''' Writes every value into cr10B, so it must run after cr10B holds a new Form10B and before
    ''' that report is shown or printed.
    ''' </summary>
    Private Sub Populate10B()

        ' Any error raised in this method, such as from one SetCrText call or a cell read, is
        ' skipped and the next statement runs. A failing field is left as the report had it, the
        ' other fields are still filled, and the caller never sees an exception.
        On Error Resume Next

        ' One counter is reused by every sheet loop below, and each For resets it.
        Dim i As Integer

        SetCrText(cr10B, "txtcboI", cboI.Text)
        SetCrText(cr10B, "txtName", txtName.Text)
        SetCrText(cr10B, "txtPAN", txtPAN.Text)
        SetCrText(cr10B, "txtName", txtName.Text)
        SetCrText(cr10B, "txtPAN", txtPAN.Text)
        SetCrText(cr10B, "txt1", txt1.Text)
        SetCrText(cr10B, "txtcbo2", cbo2.Text)
        SetCrText(cr10B, "txtComments", txtComments.Text)
        SetCrText(cr10B, "txt2", txt2.Text)
        SetCrText(cr10B, "txt3", txt3.Text)
        SetCrText(cr10B, "txtPlace", txtPlace.Text)
        SetCrText(cr10B, "txtDate", txtdate.Text)
        SetCrText(cr10B, "CboCAName", CboCAName.Text)
        SetCrText(cr10B, "txtCAaddr", txtCAaddr.Text)
        SetCrText(cr10B, "txtmembership", txtmembership.Text)
        SetCrText(cr10B, "txtFirmRegNo", txtFirmRegNo.Text)

        ' From here to Part III, each report object name is the same string as the name of the
        ' control it is filled from.
        SetCrText(cr10B, "txtAnn1", txtAnn1.Text)
        SetCrText(cr10B, "cboAnn2", cboAnn2.Text)
        SetCrText(cr10B, "txtAnn2b", txtAnn2b.Text)
        SetCrText(cr10B, "cboAnn3", cboAnn3.Text)
        SetCrText(cr10B, "txtAnn3", txtAnn3.Text)
        SetCrText(cr10B, "cboAnn3a", cboAnn3a.Text)
        SetCrText(cr10B, "cboAnn3c", cboAnn3c.Text)
        SetCrText(cr10B, "cboAnn4", cboAnn4.Text)
        SetCrText(cr10B, "txtPart1Total4", txtPart1Total4.Text)
        SetCrText(cr10B, "txtAnn5", txtAnn5.Text)
        SetCrText(cr10B, "cboAnn6", cboAnn6.Text)
        SetCrText(cr10B, "txtAnn6", txtAnn6.Text)
        SetCrText(cr10B, "cboAnn7", cboAnn7.Text)
        SetCrText(cr10B, "txtAnn7", txtAnn7.Text)
        SetCrText(cr10B, "cboAnn8a", cboAnn8a.Text)
        SetCrText(cr10B, "txtAnn8a", txtAnn8a.Text)
        SetCrText(cr10B, "cboAnn8b", cboAnn8b.Text)
        SetCrText(cr10B, "txtAnn8b", txtAnn8b.Text)
        SetCrText(cr10B, "cboAnn8c", cboAnn8c.Text)
        SetCrText(cr10B, "txtAnn8c", txtAnn8c.Text)
        SetCrText(cr10B, "cboAnn8b", cboAnn8b.Text)
        SetCrText(cr10B, "cboAnn8b", cboAnn8b.Text)
        ' Each cboPart2n combo box is followed by its txtPart2Totaln text box, for n from 1 to 8.
        SetCrText(cr10B, "cboPart21", cboPart21.Text)
        SetCrText(cr10B, "txtPart2Total1", txtPart2Total1.Text)
        SetCrText(cr10B, "cboPart22", cboPart22.Text)
        SetCrText(cr10B, "txtPart2Total2", txtPart2Total2.Text)
        SetCrText(cr10B, "cboPart23", cboPart23.Text)
        SetCrText(cr10B, "txtPart2Total3", txtPart2Total3.Text)
        SetCrText(cr10B, "cboPart24", cboPart24.Text)
        SetCrText(cr10B, "txtPart2Total4", txtPart2Total4.Text)
        SetCrText(cr10B, "cboPart25", cboPart25.Text)
        SetCrText(cr10B, "txtPart2Total5", txtPart2Total5.Text)
        SetCrText(cr10B, "cboPart26", cboPart26.Text)
        SetCrText(cr10B, "txtPart2Total6", txtPart2Total6.Text)
        SetCrText(cr10B, "cboPart27", cboPart27.Text)
        SetCrText(cr10B, "txtPart2Total7", txtPart2Total7.Text)
        SetCrText(cr10B, "cboPart28", cboPart28.Text)
        SetCrText(cr10B, "txtPart2Total8", txtPart2Total8.Text)

        '' Part III
        SetCrText(cr10B, "txtPart31", txtPart31.Text)
        SetCrText(cr10B, "txtPart32", txtPart32.Text)
        SetCrText(cr10B, "txtPart3Palce", txtPart3Palce.Text)
        SetCrText(cr10B, "txtPart3Date", txtPart3Date.Text)
        SetCrText(cr10B, "txtPart3CAName", txtPart3CAName.Text)
        SetCrText(cr10B, "txtPart3CAAddress", txtPart3CAAddress.Text)
        SetCrText(cr10B, "txtPart3MembershipNo", txtPart3MembershipNo.Text)


        ' A sheet is copied row by row only when NonEmptyRowCount is 5 or less. In that case
        ' txtDetailsAs1 is set to empty text, and row i goes to the fields numbered i + 1. For
        ' example, 3 rows fill txtexmDetail1 to 3 and txtexmAmt1 to 3, while fields 4 and 5 keep
        ' the report's own text. With 6 or more rows, nothing from this sheet is written and
        ' txtDetailsAs1 is not touched. With 0 rows, the loop does not run, but txtDetailsAs1 is
        ' still cleared.
        If sprPoint4_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs1", "")
            For i = 0 To sprPoint4_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtexmDetail" & (i + 1).ToString, sprPoint4_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtexmAmt" & (i + 1).ToString, sprPoint4_Sheet1.Cells(i, 1).Text)
            Next
        End If

        ' Same five-row rule as above, but columns 0 to 3 go to txttrsDetail, txttrsAmt,
        ' txttrsRate and txttrsSec, all with the same row suffix.
        If sprPart21_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs2", "")
            For i = 0 To sprPart21_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txttrsDetail" & (i + 1).ToString, sprPart21_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txttrsAmt" & (i + 1).ToString, sprPart21_Sheet1.Cells(i, 1).Text)
                SetCrText(cr10B, "txttrsRate" & (i + 1).ToString, sprPart21_Sheet1.Cells(i, 2).Text)
                SetCrText(cr10B, "txttrsSec" & (i + 1).ToString, sprPart21_Sheet1.Cells(i, 3).Text)
            Next
        End If

        ' The blocks from here through sprPart28 repeat the two-column pattern. Each block has its
        ' own txtDetailsAsN, with N running from 3 to 9, and its own field prefix.
        If sprPart22_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs3", "")
            For i = 0 To sprPart22_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtprDetail" & (i + 1).ToString, sprPart22_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtprAmt" & (i + 1).ToString, sprPart22_Sheet1.Cells(i, 1).Text)
            Next
        End If

        If sprPart23_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs4", "")
            For i = 0 To sprPart23_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtsalDetail" & (i + 1).ToString, sprPart23_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtSalAmt" & (i + 1).ToString, sprPart23_Sheet1.Cells(i, 1).Text)
            Next
        End If

        If sprPart24_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs5", "")
            For i = 0 To sprPart24_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtRenDetail" & (i + 1).ToString, sprPart24_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtRenAmt" & (i + 1).ToString, sprPart24_Sheet1.Cells(i, 1).Text)
            Next
        End If

        If sprPart25_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs6", "")
            For i = 0 To sprPart25_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtShrDetail" & (i + 1).ToString, sprPart25_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtShrAmt" & (i + 1).ToString, sprPart25_Sheet1.Cells(i, 1).Text)
            Next
        End If

        If sprPart26_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs7", "")
            For i = 0 To sprPart26_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtOtrDetail" & (i + 1).ToString, sprPart26_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtOtrAmt" & (i + 1).ToString, sprPart26_Sheet1.Cells(i, 1).Text)
            Next
        End If

        If sprPart27_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs8", "")
            For i = 0 To sprPart27_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtDvrDetail" & (i + 1).ToString, sprPart27_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtDvrAmt" & (i + 1).ToString, sprPart27_Sheet1.Cells(i, 1).Text)
            Next
        End If

        If sprPart28_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs9", "")
            For i = 0 To sprPart28_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtBenDetail" & (i + 1).ToString, sprPart28_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtBenAmt" & (i + 1).ToString, sprPart28_Sheet1.Cells(i, 1).Text)
            Next
        End If

        ' The last sheet copies five columns, 0 to 4, per row into txtNAddr, txtYNo, txtInv,
        ' txtInc and txtYesNo, under the same five-row limit.
        If sprPart3_Sheet1.NonEmptyRowCount <= 5 Then
            SetCrText(cr10B, "txtDetailsAs10", "")
            For i = 0 To sprPart3_Sheet1.NonEmptyRowCount - 1
                SetCrText(cr10B, "txtNAddr" & (i + 1).ToString, sprPart3_Sheet1.Cells(i, 0).Text)
                SetCrText(cr10B, "txtYNo" & (i + 1).ToString, sprPart3_Sheet1.Cells(i, 1).Text)
                SetCrText(cr10B, "txtInv" & (i + 1).ToString, sprPart3_Sheet1.Cells(i, 2).Text)
                SetCrText(cr10B, "txtInc" & (i + 1).ToString, sprPart3_Sheet1.Cells(i, 3).Text)
                SetCrText(cr10B, "txtYesNo" & (i + 1).ToString, sprPart3_Sheet1.Cells(i, 4).Text)
            Next
        End If

    End Sub

    ''' <summary>
    ''' The existing report is closed and replaced by a new Form10B before Populate10B runs. Without
    ''' this, the report's text objects would still hold values from an earlier preview or print.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPreview.Click

        CloseReport(cr10B)
        cr10B = Nothing
        cr10B = New Form10B

        Populate10B()

        ' The viewer is given the report only after it has been filled, so the first render
        ' already shows the form's data.
        frmRepPreview.crsReportViewer.ReportSource = cr10B
        ' Only the top and left margins are changed below, so the bottom and right margins keep
        ' the values the report already has.
        Dim margins As PageMargins = cr10B.PrintOptions.PageMargins
        ' Val reads the leading number of the stored registry text. Text with no leading number
        ' gives 0, which gives a margin of 0. The factor 56.7 turns millimetres into twips, the
        ' unit Crystal Reports uses for margins. For example, a stored 10 gives 567, and 12.5
        ' gives 708.75, which CInt rounds to 709.
        margins.topMargin = CInt(Val(RegistryAccess.GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 10B Top Margin")) * 56.7)
        margins.leftMargin = CInt(Val(RegistryAccess.GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 10B Left Margin")) * 56.7)
        ' The margins set above reach the report only through this call.
        cr10B.PrintOptions.ApplyPageMargins(margins)
        frmRepPreview.Show()

    End Sub

    ''' <summary>
    ''' Unlike preview, this path does not call CloseReport on the old report before replacing it,
    ''' and it applies no registry margins.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' The wait cursor stays on while the report is built and filled, and it is reset after
        ' frmP is shown.
        Cursor.Current = Cursors.WaitCursor
        Dim frmP As New frmPrint

        cr10B = Nothing
        cr10B = New Form10B
        Populate10B()
        ' strFormToPrint is set to "10B" before frmP is shown, and cr10B already holds the filled
        ' report at that point.
        strFormToPrint = "10B"
        frmP.Show()
        Cursor.Current = Cursors.Default

    End Sub

End Class
