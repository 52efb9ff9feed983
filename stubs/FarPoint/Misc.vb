' Stand-in for FarPoint Spread for Windows Forms (FarPoint.Win, FarPoint.Win.Spread, FarPoint.Win.Spread.Model):
' the small types that the program's grids use: enums, borders, tip looks, event arguments, cell ranges.

Namespace FarPoint.Win

    Public Enum ButtonAlign
        Left
        Right
    End Enum

    Public Enum VisualStyles
        [Auto]
    End Enum

    ''' <summary>A cell border (designer look only).</summary>
    Public Class LineBorder
        Public Sub New(ByVal color As Color, ByVal thickness As Integer, ByVal left As Boolean, ByVal top As Boolean, ByVal right As Boolean, ByVal bottom As Boolean)
        End Sub
    End Class

End Namespace

Namespace FarPoint.Win.Spread.Model

    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum

    ''' <summary>A block of cells: first row and column, and how many rows and columns.</summary>
    Public Class CellRange
        Public ReadOnly Row As Integer
        Public ReadOnly Column As Integer
        Public ReadOnly RowCount As Integer
        Public ReadOnly ColumnCount As Integer

        Public Sub New(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer)
            Me.Row = row
            Me.Column = column
            Me.RowCount = rowCount
            Me.ColumnCount = columnCount
        End Sub
    End Class

End Namespace

Namespace FarPoint.Win.Spread

    Public Enum CellHorizontalAlignment
        General
        Left
        Center
        Right
    End Enum

    Public Enum ScrollBarPolicy
        AsNeeded
        Never
        Always
    End Enum

    Public Enum ScrollBarTrackPolicy
        Vertical
    End Enum

    Public Enum NoteStyle
        PopupNote
    End Enum

    Public Enum PrintOrientation
        Landscape
    End Enum

    ''' <summary>The look of the grid's text tips (designer look only).</summary>
    Public Class TipAppearance
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
    End Class

    ''' <summary>The sheet tab strip (designer look only).</summary>
    Public Class TabStrip
        Public Property BackColor As Color
    End Class

    ''' <summary>A cell's or header's look (designer look only).</summary>
    Public Class StyleInfo
        Public Property Parent As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Border As FarPoint.Win.LineBorder
        Public Property Font As Font
    End Class

    Public Class PrintMargin
        Public Property Left As Integer
        Public Property Top As Integer
    End Class

    ''' <summary>How a sheet is printed.</summary>
    Public Class PrintInfo
        Public ReadOnly Property Margin As New PrintMargin
        Public Property Header As String = ""
        Public Property Footer As String = ""
        Public Property Preview As Boolean
        Public Property ShowPrintDialog As Boolean
        Public Property ShowShadows As Boolean
        Public Property ShowGrid As Boolean
        Public Property ShowColor As Boolean
        Public Property JobName As String = ""
        Public Property BestFitCols As Boolean
        Public Property BestFitRows As Boolean
        Public Property Orientation As PrintOrientation
    End Class

    ''' <summary>The view of a grid's workbook: gives the active sheet.</summary>
    Public Class SpreadView
        Private ReadOnly _spread As FpSpread

        Friend Sub New(ByVal spread As FpSpread)
            _spread = spread
        End Sub

        Public Function GetActiveWorkbook() As SpreadView
            Return Me
        End Function

        Public Function GetSheetView() As SheetView
            Return _spread.ActiveSheet
        End Function
    End Class

    ''' <summary>The cell an event is about; the events' arguments below add nothing else.</summary>
    Public MustInherit Class CellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Protected Sub New(ByVal row As Integer, ByVal column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    Public Class ChangeEventArgs
        Inherits CellEventArgs
        Public Sub New(ByVal row As Integer, ByVal column As Integer)
            MyBase.New(row, column)
        End Sub
    End Class

    Public Class CellClickEventArgs
        Inherits CellEventArgs
        Public Sub New(ByVal row As Integer, ByVal column As Integer)
            MyBase.New(row, column)
        End Sub
    End Class

    Public Class LeaveCellEventArgs
        Inherits CellEventArgs
        Public Sub New(ByVal row As Integer, ByVal column As Integer)
            MyBase.New(row, column)
        End Sub
    End Class

    Public Class EditorNotifyEventArgs
        Inherits CellEventArgs
        ''' <summary>The cell's editor, whose text is not yet the cell's while the edit goes on.</summary>
        Public ReadOnly Property EditingControl As Control

        Public Sub New(ByVal row As Integer, ByVal column As Integer, Optional ByVal editingControl As Control = Nothing)
            MyBase.New(row, column)
            Me.EditingControl = editingControl
        End Sub
    End Class

    Public Class AdvanceEventArgs
        Inherits EventArgs
        Public ReadOnly Property AdvanceNext As Boolean

        Public Sub New(ByVal advanceNext As Boolean)
            Me.AdvanceNext = advanceNext
        End Sub
    End Class

End Namespace
