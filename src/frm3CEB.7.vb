' Writes rows of FarPoint spreadsheet grids as XML Transactions records through the form's shared
' textWriter, and handles the form's year selection, save and import buttons. Each
' PointWiseDataWritingXMLtype method walks rows 0 to NonEmptyRowCount-1 and emits one Transactions
' element per row. Inside each record, TransactionType and AmountType are nested in UniqueId,
' followed by the remaining fields. The three variants differ only in which columns feed which
' elements. They write into whatever element textWriter currently has open, so a caller must have
' the writer started and positioned before calling them.
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread
Imports System.Xml
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

#Region "Varaibles"
#End Region
#Region "Xml Writer Data Functions"
    ''' <summary>
    ''' Columns are read out of order so that the XML follows its element sequence: column 6
    ''' supplies AmountType, column 4 supplies PurchaseSold, and columns 2 and 3 supply the
    ''' financing nature and currency. Under On Error Resume Next a failing write is skipped and the
    ''' loop goes on, so a row can end up without an element instead of the export stopping.
    ''' </summary>
    Private Sub PointWiseDataWritingXMLtype3(ByRef myspread As SheetView, ByVal number As String)
        On Error Resume Next
        Dim i As Integer
        With myspread
            If .NonEmptyRowCount > 0 Then
                For i = 0 To .NonEmptyRowCount - 1
                    textWriter.WriteStartElement("Transactions")
                    textWriter.WriteStartElement("UniqueId")
                    textWriter.WriteElementString("TransactionType", number.ToString())
                    textWriter.WriteElementString("AmountType", .Cells(i, 6).Text)
                    textWriter.WriteEndElement()
                    textWriter.WriteElementString("NameAssociatedEntrps", .Cells(i, 0).Text)
                    textWriter.WriteElementString("AddressAssociatedEntrps", .Cells(i, 1).Text)
                    textWriter.WriteElementString("PurchaseSold", .Cells(i, 4).Text)
                    textWriter.WriteElementString("NatureofFinanceAgree", .Cells(i, 2).Text)
                    textWriter.WriteElementString("TypeOfCurencyDesc", .Cells(i, 3).Text)
                    textWriter.WriteElementString("InterestRateChrgdDesc", .Cells(i, 5).Text)
                    textWriter.WriteElementString("AmountBookOfAccounts", .Cells(i, 7).Text)
                    textWriter.WriteElementString("AmountComputedByAssesse", .Cells(i, 8).Text)
                    ' Substring(1, 1) keeps only the second character, so text "x1y" gives "1".
                    ' Text shorter than two characters raises an error that is skipped, and that
                    ' row then has no MethodUsedForDALP.
                    textWriter.WriteElementString("MethodUsedForDALP", .Cells(i, 9).Text.Substring(1, 1))
                    ' Closes Transactions, since UniqueId was already closed after AmountType.
                    textWriter.WriteEndElement()
                Next
            End If
        End With
    End Sub
    Public Sub PointWiseDataWritingXMLtype2(ByRef myspread As SheetView, ByVal number As String)
        On Error Resume Next
        Dim i As Integer
        With myspread
            If .NonEmptyRowCount > 0 Then
                For i = 0 To .NonEmptyRowCount - 1
                    textWriter.WriteStartElement("Transactions")
                    textWriter.WriteStartElement("UniqueId")
                    textWriter.WriteElementString("TransactionType", number.ToString())
                    ' Type "03" has an extra CategoryUnits column at 4, which pushes AmountType to
                    ' column 5 and moves every later column one place right. Any other type reads
                    ' AmountType from column 4.
                    If number = "03" Then
                        textWriter.WriteElementString("AmountType", .Cells(i, 5).Text)
                    Else
                        textWriter.WriteElementString("AmountType", .Cells(i, 4).Text)
                    End If
                    textWriter.WriteEndElement()
                    textWriter.WriteElementString("NameAssociatedEntrps", .Cells(i, 0).Text)
                    textWriter.WriteElementString("AddressAssociatedEntrps", .Cells(i, 1).Text)
                    textWriter.WriteElementString("PurchaseSoldDesc", .Cells(i, 2).Text)
                    textWriter.WriteElementString("PurchaseSoldQuantity", .Cells(i, 3).Text)
                    ' For "03" the amounts and the method come from columns 6, 7 and 8; otherwise
                    ' they come from 5, 6 and 7.
                    If number = "03" Then
                        textWriter.WriteElementString("CategoryUnits", .Cells(i, 4).Text)
                        textWriter.WriteElementString("AmountBookOfAccounts", .Cells(i, 6).Text)
                        textWriter.WriteElementString("AmountComputedByAssesse", .Cells(i, 7).Text)
                        textWriter.WriteElementString("MethodUsedForDALP", .Cells(i, 8).Text.Substring(1, 1))
                    Else
                        textWriter.WriteElementString("AmountBookOfAccounts", .Cells(i, 5).Text)
                        textWriter.WriteElementString("AmountComputedByAssesse", .Cells(i, 6).Text)
                        textWriter.WriteElementString("MethodUsedForDALP", .Cells(i, 7).Text.Substring(1, 1))
                    End If
                    textWriter.WriteEndElement()
                Next
            End If
        End With
    End Sub
    ''' <summary>
    ''' Uses the same layout as type 2 without the "03" branch, plus a PurchaseSold element from
    ''' column 2. Because of that extra column, description, quantity and AmountType sit one column
    ''' further right.
    ''' </summary>
    Public Sub PointWiseDataWritingXMLtype1(ByRef myspread As SheetView, ByVal number As String)
        On Error Resume Next
        Dim i As Integer
        With myspread
            If .NonEmptyRowCount > 0 Then
                For i = 0 To .NonEmptyRowCount - 1
                    textWriter.WriteStartElement("Transactions")
                    textWriter.WriteStartElement("UniqueId")
                    textWriter.WriteElementString("TransactionType", number.ToString())
                    textWriter.WriteElementString("AmountType", .Cells(i, 5).Text)
                    textWriter.WriteEndElement()
                    textWriter.WriteElementString("NameAssociatedEntrps", .Cells(i, 0).Text)
                    textWriter.WriteElementString("AddressAssociatedEntrps", .Cells(i, 1).Text)
                    textWriter.WriteElementString("PurchaseSold", .Cells(i, 2).Text)
                    textWriter.WriteElementString("PurchaseSoldDesc", .Cells(i, 3).Text)
                    textWriter.WriteElementString("PurchaseSoldQuantity", .Cells(i, 4).Text)
                    textWriter.WriteElementString("AmountBookOfAccounts", .Cells(i, 6).Text)
                    textWriter.WriteElementString("AmountComputedByAssesse", .Cells(i, 7).Text)
                    textWriter.WriteElementString("MethodUsedForDALP", .Cells(i, 8).Text.Substring(1, 1))
                    textWriter.WriteEndElement()
                Next
            End If
        End With
    End Sub
#End Region

#Region "Controls Events"

    Private Sub cboPY_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPY.SelectedIndexChanged
        ' Index -1 means nothing is chosen and index 0 is left out, so neither changes the year
        ' fields.
        If cboPY.SelectedIndex = -1 Then
            Exit Sub
        ElseIf cboPY.SelectedIndex = 0 Then
            Exit Sub
        End If
        txtPartAPY.Text = cboPY.Text
        ' The last two characters are taken as a number and incremented, so "1234" gives
        ' "1234-35", and a text ending in "99" gives "-100".
        txtPartAAY.Text = cboPY.Text & "-" & CInt(Microsoft.VisualBasic.Right(cboPY.Text, 2) + 1)
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Without a PAN, generation is not attempted and blnSave is left as it was.
        If txtPAN.Text = "" Then
            MessageBox.Show("PAN is mandatory")
            Exit Sub
        End If
        ' GenerateXMLFile clears the flag once the file is written. A file that could not be made
        ' leaves it set, and then no message is shown.
        blnSave = True
        GenerateXMLFile()
        If blnSave Then blnSave = False Else MsgBox("Data Saved", MsgBoxStyle.Information)

        Exit Sub
    End Sub
    Private Sub btnImportXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportXML.Click
        On Error Resume Next
        Dim openFile As New OpenFileDialog()
        openFile.DefaultExt = ".xml" 'Default file extension
        openFile.Filter = "XML File (*.xml)|*.xml" 'Filter files by extension
        If openFile.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        ' The file is checked before ClearDetails, so an unreadable choice leaves the current data
        ' on screen.
        If Not IsReadableXml(openFile.FileName) Then Exit Sub
        ClearDetails()

        ImportXML(openFile.FileName)
        ' Totals are recomputed once ImportXML has filled the grids.
        TotalSpreadCloumns()
        MsgBox("Data Imported Successfully")
        Exit Sub
    End Sub
#End Region
End Class
