' Fills the form's spreadsheets and text boxes from an XML document, manages the section dropdowns
' that enable or clear their grids, checks PAN entries, and handles the save, validate and report
' preview buttons. The loaders walk a node's children and use each element name to pick a cell or
' text box. LoadQuantitativeDetails sends each RawMaterial, FinishedProduct and ByProduct child to
' its own row loader with its own running row index. Each Yes/No style dropdown enables its grid
' on the enabling index and, on any other index, disables the grid and erases its rows.
Imports ADODB
Imports System.Xml
Imports FarPoint.Win.Spread.CellType
Imports Microsoft.Office.Interop


Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one payment row, row a of spr7, from the children of one payment node. Element names
    ''' are matched case-sensitively and unknown elements are ignored. strElements is not a local,
    ''' so every loader in this file overwrites it, but it is only read within the same loop pass.
    ''' </summary>
    Sub LoadPaymentDetails(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        Dim intCtr, intCnt As Integer
        For intCtr = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(intCtr).Name

            Select Case strElements
                ' Only the five listed codes are turned into labels; any other code leaves column
                ' 0 as it was, while amount and remarks are still written.
                Case "PaymentType"
                    If root.ChildNodes(intCtr).InnerText = "INTRST" Then spr7_Sheet1.Cells(a, 0).Text = "Interest"
                    If root.ChildNodes(intCtr).InnerText = "SALARY" Then spr7_Sheet1.Cells(a, 0).Text = "Salary"
                    If root.ChildNodes(intCtr).InnerText = "BONUS" Then spr7_Sheet1.Cells(a, 0).Text = "Bonus"
                    If root.ChildNodes(intCtr).InnerText = "COMMSSN" Then spr7_Sheet1.Cells(a, 0).Text = "Commission"
                    If root.ChildNodes(intCtr).InnerText = "RENUMRTN" Then spr7_Sheet1.Cells(a, 0).Text = "Remunartion"
                Case "PaymentAmount" : spr7_Sheet1.Cells(a, 1).Text = root.ChildNodes(intCtr).InnerText
                Case "Remarks" : spr7_Sheet1.Cells(a, 2).Text = root.ChildNodes(intCtr).InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Copies the expenditure children into five fixed text boxes, so a repeated element overwrites
    ''' the earlier value and a missing one leaves its box unchanged.
    ''' </summary>
    Sub LoadExpenditure(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim intCtr, intCnt As Integer
        For intCtr = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(intCtr).Name

            Select Case strElements
                Case "Advertisement" : txt6ai.Text = root.ChildNodes(intCtr).InnerText
                Case "GuestHouse" : txt6aii.Text = root.ChildNodes(intCtr).InnerText
                Case "Travelling" : txt6aiii.Text = root.ChildNodes(intCtr).InnerText
                Case "Entertainment" : txt6aiv.Text = root.ChildNodes(intCtr).InnerText
                Case "ExpenditureDetails" : txt6b.Text = root.ChildNodes(intCtr).InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Uses three separate counters so each item kind fills its own sheet from row 0 in document
    ''' order, however the kinds are interleaved. For example, children Raw, Finished, Raw go to raw
    ''' rows 0 and 1 and finished row 0.
    ''' </summary>
    Public Sub LoadQuantitativeDetails(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim intCtr, intCnt, intRaw, strFinish, byProduct As Integer
        intRaw = 0 : strFinish = 0 : byProduct = 0
        For intCtr = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(intCtr).Name

            Select Case strElements
                Case "RawMaterial" : LoadRawMaterial(document, root.ChildNodes(intCtr), intRaw)
                    ' Incremented after the call, so the loader receives the row for the current
                    ' item and the next item of this kind gets the following row.
                    intRaw += 1
                Case "FinishedProduct" : LoadFinishedProduct(document, root.ChildNodes(intCtr), strFinish)
                    strFinish += 1
                Case "ByProduct" : LoadByProduct(document, root.ChildNodes(intCtr), byProduct)
                    byProduct += 1
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Maps one raw material node into row a of spr4raw, columns 0 to 9; the caller owns the row
    ''' index.
    ''' </summary>
    Sub LoadRawMaterial(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        Dim intCtr, intCnt As Integer
        For intCtr = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(intCtr).Name

            Select Case strElements
                Case "ItemName" : spr4raw_Sheet1.Cells(a, 0).Text = root.ChildNodes(intCtr).InnerText
                ' The unit text is passed through PopulateUnit before display rather than shown as
                ' stored.
                Case "Unit" : spr4raw_Sheet1.Cells(a, 1).Text = PopulateUnit(root.ChildNodes(intCtr).InnerText)
                Case "OpeningStock" : spr4raw_Sheet1.Cells(a, 2).Text = root.ChildNodes(intCtr).InnerText
                Case "PurchasesDuringYear" : spr4raw_Sheet1.Cells(a, 3).Text = root.ChildNodes(intCtr).InnerText
                Case "ConsumptionDuringYear" : spr4raw_Sheet1.Cells(a, 4).Text = root.ChildNodes(intCtr).InnerText
                Case "SalesDuringYear" : spr4raw_Sheet1.Cells(a, 5).Text = root.ChildNodes(intCtr).InnerText
                Case "ClosingStock" : spr4raw_Sheet1.Cells(a, 6).Text = root.ChildNodes(intCtr).InnerText
                Case "YieldOfFinishedProducts" : spr4raw_Sheet1.Cells(a, 7).Text = root.ChildNodes(intCtr).InnerText
                Case "PctOfYield" : spr4raw_Sheet1.Cells(a, 8).Text = root.ChildNodes(intCtr).InnerText
                Case "Shortage" : spr4raw_Sheet1.Cells(a, 9).Text = root.ChildNodes(intCtr).InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Same pattern as LoadRawMaterial for finished products in spr4finished, using columns 0 to 8
    ''' with QuantityManufactured in column 4 where raw materials have consumption.
    ''' </summary>
    Sub LoadFinishedProduct(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        Dim intCtr, intCnt As Integer
        For intCtr = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(intCtr).Name

            Select Case strElements
                Case "ItemName" : spr4finished_Sheet1.Cells(a, 0).Text = root.ChildNodes(intCtr).InnerText
                Case "Unit" : spr4finished_Sheet1.Cells(a, 1).Text = PopulateUnit(root.ChildNodes(intCtr).InnerText)
                Case "OpeningStock" : spr4finished_Sheet1.Cells(a, 2).Text = root.ChildNodes(intCtr).InnerText
                Case "PurchasesDuringYear" : spr4finished_Sheet1.Cells(a, 3).Text = root.ChildNodes(intCtr).InnerText
                Case "QuantityManufactured" : spr4finished_Sheet1.Cells(a, 4).Text = root.ChildNodes(intCtr).InnerText
                Case "SalesDuringYear" : spr4finished_Sheet1.Cells(a, 5).Text = root.ChildNodes(intCtr).InnerText
                Case "ClosingStock" : spr4finished_Sheet1.Cells(a, 6).Text = root.ChildNodes(intCtr).InnerText
                Case "Shortage" : spr4finished_Sheet1.Cells(a, 7).Text = root.ChildNodes(intCtr).InnerText
                Case "Percentage" : spr4finished_Sheet1.Cells(a, 8).Text = root.ChildNodes(intCtr).InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Identical column layout to LoadFinishedProduct, but writes to spr4by.
    ''' </summary>
    Sub LoadByProduct(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        Dim intCtr, intCnt As Integer
        For intCtr = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(intCtr).Name

            Select Case strElements
                Case "ItemName" : spr4by_Sheet1.Cells(a, 0).Text = root.ChildNodes(intCtr).InnerText
                Case "Unit" : spr4by_Sheet1.Cells(a, 1).Text = PopulateUnit(root.ChildNodes(intCtr).InnerText)
                Case "OpeningStock" : spr4by_Sheet1.Cells(a, 2).Text = root.ChildNodes(intCtr).InnerText
                Case "PurchasesDuringYear" : spr4by_Sheet1.Cells(a, 3).Text = root.ChildNodes(intCtr).InnerText
                Case "QuantityManufactured" : spr4by_Sheet1.Cells(a, 4).Text = root.ChildNodes(intCtr).InnerText
                Case "SalesDuringYear" : spr4by_Sheet1.Cells(a, 5).Text = root.ChildNodes(intCtr).InnerText
                Case "ClosingStock" : spr4by_Sheet1.Cells(a, 6).Text = root.ChildNodes(intCtr).InnerText
                Case "Shortage" : spr4by_Sheet1.Cells(a, 7).Text = root.ChildNodes(intCtr).InnerText
                Case "Percentage" : spr4by_Sheet1.Cells(a, 8).Text = root.ChildNodes(intCtr).InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Index 1 enables both follow-up dropdowns; 0 or 2 disables them. Any other index, such as -1
    ''' when nothing is selected, leaves their state as it was. Disabling them does not reset their
    ''' own selections.
    ''' </summary>
    Private Sub cbo8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo8.SelectedIndexChanged
        If cbo8.SelectedIndex = 0 Or cbo8.SelectedIndex = 2 Then
            cbo8i.Enabled = False
            cbo8ii.Enabled = False
        End If
        If cbo8.SelectedIndex = 1 Then
            cbo8i.Enabled = True
            cbo8ii.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Picks the schema folder from strYear: only the exact text "2014" selects the 2014-15 schema,
    ''' and every other year falls back to the 2013-14 one.
    ''' </summary>
    Private Sub btnValidate_Click(sender As System.Object, e As System.EventArgs) Handles btnValidate.Click
        Dim c As String
        If strYear = "2014" Then
            c = "AuditReport2014-15\" & "Form6B.xsd"
        Else
            c = "AuditReport2013-14\" & "Form6B.xsd"
        End If
        ' Starts the validator executable from the startup folder with the schema path as its
        ' argument. The executable path is wrapped in quotes so spaces in the folder survive. Wait
        ' is False, so this handler returns at once without waiting for the validator.
        Shell("""" & Application.StartupPath & "\" & "GalreRen XML Validator.exe"" " & c, AppWinStyle.MaximizedFocus, False, -1)
    End Sub

    ''' <summary>
    ''' Disables all ten dropdown-controlled grids without clearing their contents.
    ''' </summary>
    Sub lockSpread()
        spr7.Enabled = False
        spr8i.Enabled = False
        spr8ii.Enabled = False
        spr10.Enabled = False
        spr12.Enabled = False
        spr13.Enabled = False
        spr14i.Enabled = False
        spr14ii.Enabled = False
        spr14iii.Enabled = False
        spr14iv.Enabled = False
    End Sub

    ''' <summary>
    ''' This and the next handlers share one rule: only index 1 enables the grid. Any other choice
    ''' disables it and clears every non-empty row across all columns, so data typed into the
    ''' section is lost when the answer is changed away from 1.
    ''' </summary>
    Private Sub cbo7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo7.SelectedIndexChanged
        If cbo7.SelectedIndex = 1 Then
            spr7.Enabled = True
        Else
            spr7.Enabled = False
            ' NonEmptyRowCount bounds the clear, so empty trailing rows are not touched.
            spr7_Sheet1.ClearRange(0, 0, spr7_Sheet1.NonEmptyRowCount, spr7_Sheet1.ColumnCount, True)
        End If
    End Sub

    Private Sub cbo8i_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo8i.SelectedIndexChanged
        If cbo8i.SelectedIndex = 1 Then
            spr8i.Enabled = True
        Else
            spr8i.Enabled = False
            spr8i_Sheet1.ClearRange(0, 0, spr8i_Sheet1.NonEmptyRowCount, spr8i_Sheet1.ColumnCount, True)
        End If
    End Sub

    Private Sub cbo8ii_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo8ii.SelectedIndexChanged
        If cbo8ii.SelectedIndex = 1 Then
            spr8ii.Enabled = True
        Else
            spr8ii.Enabled = False
            spr8ii_Sheet1.ClearRange(0, 0, spr8ii_Sheet1.NonEmptyRowCount, spr8ii_Sheet1.ColumnCount, True)
        End If
    End Sub

    Private Sub cbo10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo10.SelectedIndexChanged
        If cbo10.SelectedIndex = 1 Then
            spr10.Enabled = True
        Else
            spr10.Enabled = False
            spr10_Sheet1.ClearRange(0, 0, spr10_Sheet1.NonEmptyRowCount, spr10_Sheet1.ColumnCount, True)
        End If
    End Sub

    Private Sub cbo12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo12.SelectedIndexChanged
        If cbo12.SelectedIndex = 1 Then
            spr12.Enabled = True
        Else
            spr12.Enabled = False
            spr12_Sheet1.ClearRange(0, 0, spr12_Sheet1.NonEmptyRowCount, spr12_Sheet1.ColumnCount, True)
        End If
    End Sub

    Private Sub cbo13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo13.SelectedIndexChanged
        If cbo13.SelectedIndex = 1 Then
            spr13.Enabled = True
        Else
            spr13.Enabled = False
            spr13_Sheet1.ClearRange(0, 0, spr13_Sheet1.NonEmptyRowCount, spr13_Sheet1.ColumnCount, True)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the others, this dropdown enables its four grids on index 2, and any other index
    ''' clears all four.
    ''' </summary>
    Private Sub cbo14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo14.SelectedIndexChanged
        If cbo14.SelectedIndex = 2 Then
            spr14i.Enabled = True
            spr14ii.Enabled = True
            spr14iii.Enabled = True
            spr14iv.Enabled = True
        Else
            spr14i.Enabled = False
            spr14ii.Enabled = False
            spr14iii.Enabled = False
            spr14iv.Enabled = False
            spr14i_Sheet1.ClearRange(0, 0, spr14i_Sheet1.NonEmptyRowCount, spr14i_Sheet1.ColumnCount, True)
            spr14ii_Sheet1.ClearRange(0, 0, spr14ii_Sheet1.NonEmptyRowCount, spr14ii_Sheet1.ColumnCount, True)
            spr14iii_Sheet1.ClearRange(0, 0, spr14iii_Sheet1.NonEmptyRowCount, spr14iii_Sheet1.ColumnCount, True)
            spr14iv_Sheet1.ClearRange(0, 0, spr14iv_Sheet1.NonEmptyRowCount, spr14iv_Sheet1.ColumnCount, True)
        End If
    End Sub

    ''' <summary>
    ''' Returns True for an empty string, so blank PAN fields pass. A non-empty value needs 10
    ''' characters. None of the first five may be numeric, characters 6 to 9 must read as a number,
    ''' and the last must not. For example, "ABCDE1234F" passes, while "ABCDE1234" fails on length.
    ''' Any failure also shows a message box, so callers get both a result and a prompt.
    ''' </summary>
    Function ValidatePAN(ByVal strPan As String) As Boolean
        Dim flg As Boolean
        Dim blnLetters As Boolean
        flg = False
        blnLetters = True
        If strPan = "" Then
            flg = True
        ElseIf Len(strPan) <> 10 Then
            flg = False
        Else
            ' Stops at the first numeric character among the first five; blnLetters then skips the
            ' remaining checks and flg stays False.
            For intCtr As Integer = 1 To Strings.Left(strPan, 5).Length
                If IsNumeric(Mid(Strings.Left(strPan, 5), intCtr, 1)) Then
                    flg = False
                    blnLetters = False
                    Exit For
                End If
            Next
            If blnLetters Then
                ' IsNumeric tests the four characters as a whole, not digit by digit.
                If IsNumeric(Mid(strPan, 6, 4)) And Not IsNumeric(Strings.Right(strPan, 1)) Then
                    flg = True
                End If
            End If
        End If
        If flg = False Then
            MsgBox("Invalid Pan")
        End If
        ValidatePAN = flg
    End Function

    ''' <summary>
    ''' The result is not used, so an invalid PAN only produces a warning and focus still moves on.
    ''' </summary>
    Private Sub txtPAN_Leave(sender As Object, e As EventArgs) Handles txtPAN.Leave
        ValidatePAN(txtPAN.Text)
    End Sub

    ''' <summary>
    ''' Only column 1 holds a PAN in the spr14 grids. Leaving the cell only warns and does not
    ''' cancel the move.
    ''' </summary>
    Private Sub spr14i_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles spr14i.LeaveCell
        If e.Column = 1 Then
            ValidatePAN(spr14i_Sheet1.Cells(e.Row, e.Column).Text)
        End If
    End Sub

    Private Sub spr14ii_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles spr14ii.LeaveCell
        If e.Column = 1 Then
            ValidatePAN(spr14ii_Sheet1.Cells(e.Row, e.Column).Text)
        End If
    End Sub

    Private Sub spr14iii_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles spr14iii.LeaveCell
        If e.Column = 1 Then
            ValidatePAN(spr14iii_Sheet1.Cells(e.Row, e.Column).Text)
        End If
    End Sub

    Private Sub spr14iv_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles spr14iv.LeaveCell
        If e.Column = 1 Then
            ValidatePAN(spr14iv_Sheet1.Cells(e.Row, e.Column).Text)
        End If
    End Sub

    ''' <summary>
    ''' In spr12 the PAN is in column 2, not column 1.
    ''' </summary>
    Private Sub spr12_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles spr12.LeaveCell
        If e.Column = 2 Then
            ValidatePAN(spr12_Sheet1.Cells(e.Row, e.Column).Text)
        End If
    End Sub

    ''' <summary>
    ''' An empty PAN blocks saving outright, even though ValidatePAN itself accepts an empty string.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtPAN.Text = "" Then
            MessageBox.Show("PAN is mandatory")
            Exit Sub
        End If
        ' Set before the call, so the flag is already True while GenerateXMLFile runs.
        blnSave = True
        GenerateXMLFile()
    End Sub

    ''' <summary>
    ''' Row insert, delete and preview act on whichever control has focus, so the user must select a
    ''' grid first.
    ''' </summary>
    Private Sub sprDeleteRow_Click(sender As Object, e As EventArgs) Handles sprDeleteRow.Click
        DeleteRows(Me.ActiveControl)
    End Sub

    Private Sub sprAddRow_Click(sender As Object, e As EventArgs) Handles sprAddRow.Click
        InsertRows(Me.ActiveControl)
    End Sub

    Private Sub sprPreviewsheet_Click(sender As Object, e As EventArgs) Handles sprPreviewsheet.Click
        PrintSpreadSheet(Me.ActiveControl, "", "GalreRen Audit Report")
    End Sub

    ''' <summary>
    ''' Expands a four-character year in column 3 into a year range, for example "2014" becomes
    ''' "2014-15". The suffix is the last two digits of the value plus one.
    ''' </summary>
    Private Sub spr11b_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles spr11b.LeaveCell
        ' If the text is not a four-digit number, Val can yield a number too short for
        ' Substring(2, 2). The error is skipped and the cell keeps what was typed.
        On Error Resume Next
        Dim intyear As Integer

        If e.Column = 3 Then
            If spr11b_Sheet1.Cells(e.Row, 3).Text.Length < 5 And spr11b_Sheet1.Cells(e.Row, 3).Text.Length > 3 Then
                spr11b_Sheet1.Cells(e.Row, 3).Text = spr11b_Sheet1.Cells(e.Row, 3).Text & "-" & (Val(spr11b_Sheet1.Cells(e.Row, 3).Text) + 1).ToString.Substring(2, 2)
            End If
        End If
    End Sub

    Private Sub TabControl1_TabIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.TabIndexChanged

    End Sub

    ''' <summary>
    ''' Runs validate each time the tab at index 8 is selected.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 8 Then
            Call validate()
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Discards any previous report object before building a new one, so each preview reflects the
    ''' current form data through Populate6B.
    ''' </summary>
    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        CloseReport(cr6B)
        cr6B = Nothing
        cr6B = New Form6B

        Populate6B()
        frmRepPreview.crsReportViewer.ReportSource = cr6B

        Dim PageMargins As CrystalDecisions.Shared.PageMargins
        PageMargins = cr6B.PrintOptions.PageMargins
        ' Margins are stored in the registry in millimetres and multiplied by 56.7 to get twips
        ' (1440 twips per inch divided by 25.4). A stored 10 gives 567. Text that Val cannot read
        ' gives 0, which means no margin.
        PageMargins.topMargin = CInt(Val(RegistryAccess.GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 6B Top Margin")) * 56.7)
        PageMargins.leftMargin = CInt(Val(RegistryAccess.GetKeyValue("Software\JalviDex\GalreRen IT", "Form No 6B Left Margin")) * 56.7)
        cr6B.PrintOptions.ApplyPageMargins(PageMargins)

        frmRepPreview.Show()
    End Sub
End Class
