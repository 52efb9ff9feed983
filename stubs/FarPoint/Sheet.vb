' Stand-in for FarPoint Spread for Windows Forms (FarPoint.Win.Spread): the sheet (SheetView) with its cells, rows,
' columns and headers. The sheet keeps the cells' values; FpSpread shows the active sheet.

Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread

    ''' <summary>One cell of the data area or of a header.</summary>
    Public Class Cell
        Private ReadOnly _sheet As SheetView
        Private ReadOnly _column As Column   ' Nothing for a header cell
        Private _value As Object
        Private _cellType As BaseCellType

        Friend Sub New(ByVal sheet As SheetView, ByVal column As Column)
            _sheet = sheet
            _column = column
        End Sub

        ''' <summary>The cell's own kind, or Nothing when the column's kind applies.</summary>
        Public Property CellType As BaseCellType
            Get
                Return _cellType
            End Get
            Set(ByVal value As BaseCellType)
                _cellType = value
                _sheet.OnChanged()
            End Set
        End Property

        Friend ReadOnly Property EffectiveCellType As BaseCellType
            Get
                If _cellType IsNot Nothing Then Return _cellType
                If _column IsNot Nothing AndAlso _column.CellType IsNot Nothing Then Return _column.CellType
                Return SheetView.GeneralType
            End Get
        End Property

        Friend ReadOnly Property HasValue As Boolean
            Get
                Return _value IsNot Nothing
            End Get
        End Property

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = EffectiveCellType.ToValue(value)
                _sheet.OnChanged()
            End Set
        End Property

        Public Property Text As String
            Get
                Return EffectiveCellType.ToText(_value)
            End Get
            Set(ByVal value As String)
                Me.Value = value
            End Set
        End Property

        Friend Sub Clear()
            _value = Nothing
        End Sub

        Public Property ColumnSpan As Integer = 1
        Public Property RowSpan As Integer = 1
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property NoteStyle As NoteStyle
    End Class

    ''' <summary>A row of the data area or of the column header; it owns its cells.</summary>
    Public Class Row
        Private ReadOnly _sheet As SheetView
        Private _height As Single = 21.0!
        Friend ReadOnly Cells As New Dictionary(Of Integer, Cell)

        Friend Sub New(ByVal sheet As SheetView)
            _sheet = sheet
        End Sub

        Public Property Height As Single
            Get
                Return _height
            End Get
            Set(ByVal value As Single)
                _height = value
                _sheet.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>A column of the sheet (or of the row header).</summary>
    Public Class Column
        Private ReadOnly _sheet As SheetView
        Private _width As Single = 60.0!
        Private _cellType As BaseCellType
        Private _locked As Boolean
        Private _visible As Boolean = True

        Friend Sub New(ByVal sheet As SheetView)
            _sheet = sheet
        End Sub

        Friend ReadOnly Property Index As Integer
            Get
                Return _sheet.ColumnList.IndexOf(Me)
            End Get
        End Property

        Public Property Width As Single
            Get
                Return _width
            End Get
            Set(ByVal value As Single)
                _width = value
                _sheet.OnChanged()
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return _cellType
            End Get
            Set(ByVal value As BaseCellType)
                _cellType = value
                _sheet.OnChanged()
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return _locked
            End Get
            Set(ByVal value As Boolean)
                _locked = value
                _sheet.OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                _sheet.OnChanged()
            End Set
        End Property

        ''' <summary>The column's label: the text of the column header that stands over it lowest.</summary>
        Public Property Label As String
            Get
                Return _sheet.ColumnHeader.LabelOf(Index)
            End Get
            Set(ByVal value As String)
                _sheet.ColumnHeader.Cells.Get(_sheet.ColumnHeader.RowCount - 1, Index).Value = value
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property Font As Font
        Public Property VisualStyles As FarPoint.Win.VisualStyles
        Public Property Resizable As Boolean
    End Class

    ''' <summary>The cells of a row list (the data area, or the column header).</summary>
    Public Class Cells
        Private ReadOnly _sheet As SheetView
        Private ReadOnly _rows As List(Of Row)
        Private ReadOnly _isHeader As Boolean

        Friend Sub New(ByVal sheet As SheetView, ByVal rows As List(Of Row), ByVal isHeader As Boolean)
            _sheet = sheet
            _rows = rows
            _isHeader = isHeader
        End Sub

        Public Function [Get](ByVal row As Integer, ByVal column As Integer) As Cell
            ' A cell outside the sheet is kept nowhere: what is written to it is not shown or counted,
            ' as the forms expect when they write more messages than their error grid has rows.
            If row < 0 OrElse row >= _rows.Count OrElse column < 0 OrElse column >= _sheet.ColumnCount Then
                Return New Cell(_sheet, Nothing)
            End If
            Dim cells = _rows(row).Cells
            Dim c As Cell = Nothing
            If Not cells.TryGetValue(column, c) Then
                c = New Cell(_sheet, If(_isHeader, Nothing, _sheet.ColumnList(column)))
                cells(column) = c
            End If
            Return c
        End Function

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As Cell
            Get
                Return [Get](row, column)
            End Get
        End Property
    End Class

    ''' <summary>The rows of the data area or of the column header.</summary>
    Public Class Rows
        Private ReadOnly _sheet As SheetView
        Private ReadOnly _rows As List(Of Row)

        Friend Sub New(ByVal sheet As SheetView, ByVal rows As List(Of Row))
            _sheet = sheet
            _rows = rows
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Public Function [Get](ByVal index As Integer) As Row
            Return _rows(index)
        End Function

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return _rows(index)
            End Get
        End Property

        ''' <summary>Inserts count empty rows before row index (index = Count adds them at the end).</summary>
        Public Sub Add(ByVal index As Integer, ByVal count As Integer)
            _sheet.AddRows(index, count)
        End Sub
    End Class

    ''' <summary>The columns of the sheet, or of the row header.</summary>
    Public Class Columns
        Private ReadOnly _list As List(Of Column)

        Friend Sub New(ByVal list As List(Of Column), ByVal defaultColumn As Column)
            _list = list
            Me.Default = defaultColumn
        End Sub

        Public ReadOnly Property [Default] As Column

        Public Function [Get](ByVal index As Integer) As Column
            Return _list(index)
        End Function

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return _list(index)
            End Get
        End Property
    End Class

    ''' <summary>The header rows above the columns, with their cells and spans.</summary>
    Public Class ColumnHeader
        Private ReadOnly _sheet As SheetView
        Friend ReadOnly RowList As New List(Of Row)

        Friend Sub New(ByVal sheet As SheetView)
            _sheet = sheet
            Me.Cells = New Cells(sheet, RowList, True)
            Me.Rows = New Rows(sheet, RowList)
            RowCount = 1
        End Sub

        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property Rows As Rows
        Public ReadOnly Property DefaultStyle As New StyleInfo

        ''' <summary>The sheet's columns, reached through the header.</summary>
        Public ReadOnly Property Columns As Columns
            Get
                Return _sheet.Columns
            End Get
        End Property

        Public Property RowCount As Integer
            Get
                Return RowList.Count
            End Get
            Set(ByVal value As Integer)
                While RowList.Count < value
                    RowList.Add(New Row(_sheet))
                End While
                If RowList.Count > value Then RowList.RemoveRange(value, RowList.Count - value)
                _sheet.OnChanged()
            End Set
        End Property

        ''' <summary>The header cell that covers (row, column), itself or through its spans; Nothing when none does.</summary>
        Friend Function OwnerOf(ByVal row As Integer, ByVal column As Integer, ByRef ownerRow As Integer, ByRef ownerColumn As Integer) As Cell
            For r As Integer = row To 0 Step -1
                For Each kv In RowList(r).Cells
                    Dim c = kv.Value
                    If kv.Key <= column AndAlso column < kv.Key + Math.Max(1, c.ColumnSpan) AndAlso row < r + Math.Max(1, c.RowSpan) Then
                        ownerRow = r
                        ownerColumn = kv.Key
                        Return c
                    End If
                Next
            Next
            Return Nothing
        End Function

        ''' <summary>The lowest header text that stands over the column.</summary>
        Friend Function LabelOf(ByVal column As Integer) As String
            For r As Integer = RowList.Count - 1 To 0 Step -1
                Dim ownerRow, ownerColumn As Integer
                Dim c = OwnerOf(r, column, ownerRow, ownerColumn)
                If c IsNot Nothing AndAlso c.Text <> "" Then Return c.Text
            Next
            Return ""
        End Function
    End Class

    ''' <summary>The header column left of the rows (designer looks only).</summary>
    Public Class RowHeader
        Friend Sub New(ByVal sheet As SheetView)
            Me.Columns = New Columns(New List(Of Column) From {New Column(sheet) With {.Width = 36.0!}}, New Column(sheet))
        End Sub

        Public ReadOnly Property Columns As Columns
        Public ReadOnly Property DefaultStyle As New StyleInfo
    End Class

    ''' <summary>A sheet: rows and columns of cells with a column header.</summary>
    Public Class SheetView
        Implements System.ComponentModel.ISupportInitialize
        Friend Shared ReadOnly GeneralType As BaseCellType = New TextCellType

        Friend ReadOnly RowList As New List(Of Row)
        Friend ReadOnly ColumnList As New List(Of Column)

        ''' <summary>Raised when anything in the sheet changes.</summary>
        Friend Event Changed()

        Public Sub New()
            Reset()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed()
        End Sub

        Public Property SheetName As String
        Public Property ReferenceStyle As ReferenceStyle
        Public Property GrayAreaBackColor As Color
        Public ReadOnly Property SheetCornerStyle As New StyleInfo
        Public ReadOnly Property DefaultStyle As New StyleInfo
        Public Property PrintInfo As PrintInfo
        Public Property ColumnHeader As ColumnHeader
        Public Property RowHeader As RowHeader
        Public Property Cells As Cells
        Public Property Rows As Rows
        Public Property Columns As Columns
        Public Property ActiveRowIndex As Integer
        Public Property ActiveColumnIndex As Integer

        ''' <summary>The cell at (row, column) when one was made, else Nothing (an empty cell of its column's kind).</summary>
        Friend Function CellAt(ByVal row As Integer, ByVal column As Integer) As Cell
            Dim c As Cell = Nothing
            RowList(row).Cells.TryGetValue(column, c)
            Return c
        End Function

        ''' <summary>The kind of the cell at (row, column).</summary>
        Friend Function CellTypeAt(ByVal row As Integer, ByVal column As Integer) As BaseCellType
            Dim c = CellAt(row, column)
            If c IsNot Nothing Then Return c.EffectiveCellType
            Return If(ColumnList(column).CellType, GeneralType)
        End Function

        ''' <summary>The designer brackets its settings with BeginInit and EndInit (nothing to do here).</summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>Back to an empty sheet with its default parts.</summary>
        Public Sub Reset()
            RowList.Clear()
            ColumnList.Clear()
            SheetName = "Sheet1"
            PrintInfo = New PrintInfo
            ColumnHeader = New ColumnHeader(Me)
            RowHeader = New RowHeader(Me)
            Cells = New Cells(Me, RowList, False)
            Rows = New Rows(Me, RowList)
            Columns = New Columns(ColumnList, New Column(Me))
            ActiveRowIndex = 0
            ActiveColumnIndex = 0
            Selection = Nothing
            OnChanged()
        End Sub

        Public Property RowCount As Integer
            Get
                Return RowList.Count
            End Get
            Set(ByVal value As Integer)
                If value > RowList.Count Then
                    AddRows(RowList.Count, value - RowList.Count)
                ElseIf value < RowList.Count Then
                    RemoveRows(value, RowList.Count - value)
                End If
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return ColumnList.Count
            End Get
            Set(ByVal value As Integer)
                While ColumnList.Count < value
                    ColumnList.Add(New Column(Me))
                End While
                If ColumnList.Count > value Then
                    ColumnList.RemoveRange(value, ColumnList.Count - value)
                    For Each r In RowList.Concat(ColumnHeader.RowList)
                        For Each k In r.Cells.Keys.Where(Function(c) c >= value).ToList()
                            r.Cells.Remove(k)
                        Next
                    Next
                End If
                OnChanged()
            End Set
        End Property

        ''' <summary>The last row that holds a value, plus one (0 when the sheet is empty).</summary>
        Public ReadOnly Property NonEmptyRowCount As Integer
            Get
                For r As Integer = RowList.Count - 1 To 0 Step -1
                    If RowList(r).Cells.Values.Any(Function(c) c.HasValue) Then Return r + 1
                Next
                Return 0
            End Get
        End Property

        ''' <summary>Clears rowCount rows from row and columnCount columns from column (the parts outside the sheet are
        ''' ignored); with dataOnly False the cells' own kinds and looks go as well.</summary>
        Public Sub ClearRange(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer, ByVal dataOnly As Boolean)
            For r As Integer = Math.Max(0, row) To Math.Min(RowList.Count, row + rowCount) - 1
                Dim cells = RowList(r).Cells
                For c As Integer = Math.Max(0, column) To Math.Min(ColumnList.Count, column + columnCount) - 1
                    If dataOnly Then
                        If cells.ContainsKey(c) Then cells(c).Clear()
                    Else
                        cells.Remove(c)
                    End If
                Next
            Next
            OnChanged()
        End Sub

        ''' <summary>Inserts count empty rows before row (row = RowCount adds them at the end).</summary>
        Public Sub AddRows(ByVal row As Integer, ByVal count As Integer)
            If count <= 0 Then Return
            row = Math.Max(0, Math.Min(row, RowList.Count))
            RowList.InsertRange(row, Enumerable.Range(0, count).Select(Function(i) New Row(Me)))
            OnChanged()
        End Sub

        ''' <summary>Removes count rows from row; the rows below move up.</summary>
        Public Sub RemoveRows(ByVal row As Integer, ByVal count As Integer)
            If row < 0 OrElse row >= RowList.Count OrElse count <= 0 Then Return
            RowList.RemoveRange(row, Math.Min(count, RowList.Count - row))
            If ActiveRowIndex >= RowList.Count Then ActiveRowIndex = Math.Max(0, RowList.Count - 1)
            Selection = Nothing
            OnChanged()
        End Sub

        ''' <summary>The height that shows the row's longest text in its columns' widths.</summary>
        Public Function GetPreferredRowHeight(ByVal row As Integer) As Single
            Dim height As Single = 21.0!
            Using font As New Font("Microsoft Sans Serif", 8.25!)
                For Each kv In RowList(row).Cells
                    Dim size = TextRenderer.MeasureText(kv.Value.Text, font, New Size(CInt(ColumnList(kv.Key).Width), 0), TextFormatFlags.WordBreak)
                    height = Math.Max(height, size.Height + 6)
                Next
            End Using
            Return height
        End Function

        Public ReadOnly Property IsBlockSelected As Boolean
            Get
                Return Selection IsNot Nothing
            End Get
        End Property

        ''' <summary>The selected block (only one block is kept).</summary>
        Public Function GetSelection(ByVal index As Integer) As CellRange
            If index <> 0 Then Return Nothing
            Return Selection
        End Function

        Public Sub ClearSelection()
            Selection = Nothing
            OnChanged()
        End Sub

        ''' <summary>The block that the grid shows selected (Nothing when only the active cell is).</summary>
        Friend Property Selection As CellRange
    End Class

    ''' <summary>The sheets of a grid.</summary>
    Public Class SheetViewCollection
        Private ReadOnly _spread As FpSpread
        Friend ReadOnly List As New List(Of SheetView)

        Friend Sub New(ByVal spread As FpSpread)
            _spread = spread
        End Sub

        Public Sub AddRange(ByVal sheets As SheetView())
            List.AddRange(sheets)
            _spread.OnSheetsChanged()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As SheetView
            Get
                Return List(index)
            End Get
        End Property
    End Class

End Namespace
