' Builds a Crystal report from the entries on this form, then shows it in the preview window or
' hands it to the print form, and can launch an external XML validator against a year-specific
' schema. Both preview and print replace the shared cr29B report with a new instance and then call
' Populate29B, which copies each control's text into the report field of the same name. The
' strYear value decides which schema folder the validator receives.
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frm29B
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboEngBusiness1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboEngBusiness2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents txtI As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount115JB As System.Windows.Forms.TextBox
    Friend WithEvents txtI4 As System.Windows.Forms.TextBox
    Friend WithEvents txtI3 As System.Windows.Forms.TextBox
    Friend WithEvents txtI2 As System.Windows.Forms.TextBox
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents txtEngBusinessCode As System.Windows.Forms.TextBox
    Friend WithEvents txtPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtPointNo1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPointNo5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPointNo4 As System.Windows.Forms.TextBox
    Friend WithEvents cboPointNo4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboPointNo3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPointNo2 As System.Windows.Forms.TextBox
    Friend WithEvents txtdate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtPointNo10 As System.Windows.Forms.TextBox
    Friend WithEvents txtPointNo9 As System.Windows.Forms.TextBox
    Friend WithEvents txtPointNo8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Starts the validator executable from the application folder, quoting its path because it
    ''' contains spaces, and passes it a schema path relative to the working directory.
    ''' </summary>
    Private Sub btnCheckWithValidator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckWithValidator.Click
        If strYear = "2014" Then
            Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" AuditReport2014-15\Form29B.xsd", AppWinStyle.MaximizedFocus)
        ElseIf strYear = "2012" Then
            Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" AuditReport2012-13\Form29B.xsd", AppWinStyle.MaximizedFocus)
        Else
            ' Any year other than 2014 or 2012, including an empty one, falls through to the
            ' 2013-14 schema.
            Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" AuditReport2013-14\Form29B.xsd", AppWinStyle.MaximizedFocus)
        End If

    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        ' Closes the previous report before creating a new one, so a fresh report object is filled
        ' on every preview.
        CloseReport(cr29B)
        cr29B = Nothing
        cr29B = New Form29B
        Call Populate29B()
        ' The viewer is given the report before margins are applied; it holds the same object, so
        ' the margin change still reaches the preview.
        frmRepPreview.crsReportViewer.ReportSource = cr29B
        ' -- Set Report Margins
        Dim margins As CrystalDecisions.Shared.PageMargins
        margins = cr29B.PrintOptions.PageMargins
        ' Stored margins are multiplied by 56.7, the twips-per-millimetre factor, so a stored 10
        ' gives 567 twips; a missing or non-numeric value makes Val return 0 and gives a zero
        ' margin.
        margins.topMargin = CInt(Val(GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 29B Top Margin")) * 56.7)
        margins.leftMargin = CInt(Val(GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 29B Left Margin")) * 56.7)
        cr29B.PrintOptions.ApplyPageMargins(margins)
        frmRepPreview.Show()
    End Sub

    ''' <summary>
    ''' Writes every control's text into the report field with the matching name, then fills the
    ''' point 6 and point 7 tables from the two grids.
    ''' </summary>
    Private Sub Populate29B()

        ' Any failing SetCrText call or grid read is skipped silently and filling continues with
        ' the next line.
        On Error Resume Next
        Dim intColCount As Short
        Dim intTrackNo As Short
        Dim countcolumn As Short

        SetCrText(cr29B, "cboI", cboI.Text)
        SetCrText(cr29B, "txtName", txtName.Text)
        SetCrText(cr29B, "txtAddress", txtAddress.Text)
        SetCrText(cr29B, "txtPAN", txtPAN.Text)
        SetCrText(cr29B, "cboEngBusiness1", cboEngBusiness1.Text)
        SetCrText(cr29B, "cboEngBusiness2", cboEngBusiness2.Text)
        SetCrText(cr29B, "txtEngBusinessCode", txtEngBusinessCode.Text)
        SetCrText(cr29B, "cboYear", cboYear.Text)
        SetCrText(cr29B, "txtI", txtI.Text)
        SetCrText(cr29B, "txtAY", txtAY.Text)

        SetCrText(cr29B, "txtAmount115JB", txtAmount115JB.Text)
        SetCrText(cr29B, "txtI2", txtI2.Text)
        SetCrText(cr29B, "txtI3", txtI3.Text)
        SetCrText(cr29B, "txtI4", txtI4.Text)
        SetCrText(cr29B, "txtComments", txtComments.Text)
        SetCrText(cr29B, "txtPlace", txtPlace.Text)
        SetCrText(cr29B, "txtdate", txtdate.Text)
        SetCrText(cr29B, "CboCAName", CboCAName.Text)
        SetCrText(cr29B, "txtmembership", txtmembership.Text)
        SetCrText(cr29B, "txtCAaddr", txtCAaddr.Text)

        SetCrText(cr29B, "txtName1", txtName1.Text)
        SetCrText(cr29B, "txtAddress1", txtAddress1.Text)
        SetCrText(cr29B, "txtPAN1", txtPAN1.Text)
        SetCrText(cr29B, "txtAY1", txtAY1.Text)

        SetCrText(cr29B, "txtPointNo1", txtPointNo1.Text)
        SetCrText(cr29B, "txtPointNo2", txtPointNo2.Text)
        SetCrText(cr29B, "cboPointNo3", cboPointNo3.Text)
        SetCrText(cr29B, "cboPointNo4", cboPointNo4.Text)
        SetCrText(cr29B, "txtPointNo4", txtPointNo4.Text)
        SetCrText(cr29B, "txtPointNo5", txtPointNo5.Text)
        SetCrText(cr29B, "txtPointNo6", txtPointNo6.Text)
        SetCrText(cr29B, "txtPointNo7", txtPointNo7.Text)
        SetCrText(cr29B, "txtPointNo8", txtPointNo8.Text)
        SetCrText(cr29B, "txtPointNo9", txtPointNo9.Text)
        SetCrText(cr29B, "txtPointNo10", txtPointNo10.Text)

        SetCrText(cr29B, "txtFRN", txtFirmRegNo.Text)

        ' Counts the point 6 grid rows whose first cell is non-empty, including the grid's
        ' trailing new row if it has text.
        intTrackNo = 0
        For intColCount = 0 To dgvPoint6.Rows.Count - 1
            If dgvPoint6(0, intColCount).Value <> "" Then intTrackNo = intTrackNo + 1
        Next

        ' Grid rows are copied only when there are five or fewer, matching the five clause and
        ' amount field pairs. With 3 filled rows, rows 0 to 2 go to txtPoint6Clause1 to 3 and
        ' txtPoint6Amount1 to 3. With 6, no grid rows are written and txtDetailsAs1 keeps its
        ' report value.
        If intTrackNo <= 5 Then
            SetCrText(cr29B, "txtDetailsAs1", "")
            ' Takes rows from the top of the grid, so a filled row below an empty one is read by
            ' position rather than by the count.
            For countcolumn = 0 To intTrackNo - 1
                SetCrText(cr29B, "txtPoint6Clause" & (countcolumn + 1).ToString, dgvPoint6(0, countcolumn).Value)
                SetCrText(cr29B, "txtPoint6Amount" & (countcolumn + 1).ToString, dgvPoint6(1, countcolumn).Value)
            Next
        End If

        ' Point 7 repeats the same count and at-most-five rule with its own fields and
        ' txtDetailsAs2.
        intTrackNo = 0
        For intColCount = 0 To dgvPoint7.Rows.Count - 1
            If dgvPoint7(0, intColCount).Value <> "" Then intTrackNo = intTrackNo + 1
        Next

        If intTrackNo <= 5 Then
            SetCrText(cr29B, "txtDetailsAs2", "")
            For countcolumn = 0 To intTrackNo - 1
                SetCrText(cr29B, "txtPoint7Clause" & (countcolumn + 1).ToString, dgvPoint7(0, countcolumn).Value)
                SetCrText(cr29B, "txtPoint7Amount" & (countcolumn + 1).ToString, dgvPoint7(1, countcolumn).Value)
            Next
        End If


    End Sub

    ''' <summary>
    ''' Prepares the report for printing without previewing it and shows the print form with the
    ''' wait cursor set.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor.Current = Cursors.WaitCursor

        Dim frm As New frmPrint


        cr29B = Nothing
        cr29B = New Form29B
        Call Populate29B()

        ' Sets strFormToPrint to "29B" before showing frmPrint, with cr29B already filled.
        strFormToPrint = "29B"
        frm.Show()


        Cursor.Current = Cursors.Default
    End Sub

End Class
