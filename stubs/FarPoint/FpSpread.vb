' Stand-in for FarPoint Spread for Windows Forms (FarPoint.Win.Spread.FpSpread): the grid control. It shows its
' active sheet and raises the events that the program's forms handle. Printing goes to the stand-in printer: a text
' file in the system temp folder.

Namespace FarPoint.Win.Spread

    Public Class FpSpread
        Inherits UserControl

        Private _activeSheetIndex As Integer

        Public Event Change(ByVal sender As Object, ByVal e As ChangeEventArgs)
        Public Event Advance(ByVal sender As Object, ByVal e As AdvanceEventArgs)
        Public Event CellClick(ByVal sender As Object, ByVal e As CellClickEventArgs)
        Public Event LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs)
        Public Event EditChange(ByVal sender As Object, ByVal e As EditorNotifyEventArgs)
        Public Event ComboCloseUp(ByVal sender As Object, ByVal e As EditorNotifyEventArgs)

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
        End Sub

        Public ReadOnly Property Sheets As SheetViewCollection
        Public Property About As String
        Public Property EditModeReplace As Boolean
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
        Public Property ScrollBarTrackPolicy As ScrollBarTrackPolicy
        Public Property TextTipAppearance As TipAppearance
        Public ReadOnly Property TabStrip As New TabStrip

        Public Property ActiveSheetIndex As Integer
            Get
                Return _activeSheetIndex
            End Get
            Set(ByVal value As Integer)
                _activeSheetIndex = value
                OnSheetsChanged()
            End Set
        End Property

        Public Property ActiveSheet As SheetView
            Get
                If _activeSheetIndex < 0 OrElse _activeSheetIndex >= Sheets.Count Then Return Nothing
                Return Sheets(_activeSheetIndex)
            End Get
            Set(ByVal value As SheetView)
                ActiveSheetIndex = Sheets.List.IndexOf(value)
            End Set
        End Property

        Public Function GetRootWorkbook() As SpreadView
            Return New SpreadView(Me)
        End Function

        Friend Sub OnSheetsChanged()
        End Sub

        ''' <summary>Prints the sheet: writes its header, cells and footer as text to a file in the temp folder.</summary>
        Public Sub PrintSheet(ByVal sheet As Integer)
            Dim sh = Sheets(sheet)
            Dim info = sh.PrintInfo
            Dim text As New System.Text.StringBuilder
            If info.Header <> "" Then text.AppendLine(info.Header).AppendLine()
            Dim visible = Enumerable.Range(0, sh.ColumnCount).Where(Function(c) sh.Columns(c).Visible).ToList()
            text.AppendLine(String.Join(vbTab, visible.Select(Function(c) sh.Columns(c).Label)))
            For r As Integer = 0 To sh.NonEmptyRowCount - 1
                Dim row = r
                text.AppendLine(String.Join(vbTab, visible.Select(Function(c) sh.Cells(row, c).Text)))
            Next
            If info.Footer <> "" Then text.AppendLine().AppendLine(info.Footer)
            Dim name = If(info.JobName <> "", info.JobName, Me.Name)
            Dim path = IO.Path.Combine(IO.Path.GetTempPath(), name & " - " & Me.Name & " " & Date.Now.ToString("yyyyMMdd-HHmmss-fff") & ".txt")
            IO.File.WriteAllText(path, text.ToString())
            Console.WriteLine("Printed " & Me.Name & " to " & path)
        End Sub
    End Class

End Namespace
