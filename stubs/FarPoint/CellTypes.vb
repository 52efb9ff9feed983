' Stand-in for FarPoint Spread for Windows Forms (FarPoint.Win.Spread.CellType): the kinds of cell the program's grids
' use. Each kind decides what a cell keeps as its Value and shows as its Text.

Namespace FarPoint.Win.Spread.CellType

    ''' <summary>What all cell kinds share: by default a cell keeps the text it is given (an empty text is no value).</summary>
    Public MustInherit Class BaseCellType

        ''' <summary>The value a cell keeps when it is given this text or value.</summary>
        Friend Overridable Function ToValue(ByVal value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If TypeOf value Is String AndAlso CStr(value) = "" Then Return Nothing
            Return value
        End Function

        ''' <summary>The text a cell shows for its value.</summary>
        Friend Overridable Function ToText(ByVal value As Object) As String
            If value Is Nothing Then Return ""
            Return value.ToString()
        End Function
    End Class

    Public Class TextCellType
        Inherits BaseCellType
        Public Property MaxLength As Integer = 255
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean
    End Class

    ''' <summary>A number cell: its Value is a Double rounded to DecimalPlaces; text that is not a number gives no value.</summary>
    Public Class NumberCellType
        Inherits BaseCellType
        Public Property DecimalPlaces As Integer = 2
        Public Property FixedPoint As Boolean = True
        Public Property MinimumValue As Double = -99999999999999.0R
        Public Property MaximumValue As Double = 99999999999999.0R

        Friend Overrides Function ToValue(ByVal value As Object) As Object
            value = MyBase.ToValue(value)
            If value Is Nothing OrElse Not IsNumeric(value) Then Return Nothing
            Return Math.Round(CDbl(value), DecimalPlaces, MidpointRounding.AwayFromZero)
        End Function

        Friend Overrides Function ToText(ByVal value As Object) As String
            If value Is Nothing Then Return ""
            If FixedPoint Then Return CDbl(value).ToString("F" & DecimalPlaces)
            Return CDbl(value).ToString()
        End Function
    End Class

    ''' <summary>A list cell: it keeps the chosen item's text.</summary>
    Public Class ComboBoxCellType
        Inherits BaseCellType
        Public Property Items As String() = New String() {}
        Public Property ItemData As String()
        Public Property ButtonAlign As FarPoint.Win.ButtonAlign
        Public Property ListWidth As Integer
        Public Property MaxDrop As Integer
        Public Property MaxLength As Integer
    End Class

    ''' <summary>A masked text cell (# a digit, U an upper-case letter).</summary>
    Public Class MaskCellType
        Inherits BaseCellType
        Public Property Mask As String = ""
        Public Property CustomMaskCharacters As String()
    End Class

    ''' <summary>A date cell: text that reads as a date keeps a Date value and shows as a short date.</summary>
    Public Class DateTimeCellType
        Inherits BaseCellType
        Public Property Calendar As System.Globalization.Calendar
        Public Property CalendarDayFont As Font
        Public Property CalendarSurroundingDaysColor As Color
        Public Property DateDefault As Date
        Public Property TimeDefault As Date
        Public Property MaximumTime As TimeSpan

        Friend Overrides Function ToValue(ByVal value As Object) As Object
            value = MyBase.ToValue(value)
            If value IsNot Nothing AndAlso IsDate(value) Then Return CDate(value)
            Return value
        End Function

        Friend Overrides Function ToText(ByVal value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToShortDateString()
            Return MyBase.ToText(value)
        End Function
    End Class

End Namespace
