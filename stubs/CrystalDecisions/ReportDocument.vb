' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine), a report renderer
' that is not rebuilt here. A report is a list of named text objects, in layout order, each with its
' text and its suppress flag; the typed reports of the program (Form10B ...) name their objects. An
' unknown object name fails, as the real engine does. The printer is a stand-in too: PrintToPrinter
' writes the report's text to a file in the system temp folder and says where.
Imports System.IO
Imports System.Text

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument

        Private ReadOnly mDefinition As New ReportDefinition
        Private ReadOnly mPrintOptions As New PrintOptions

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return mDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return mPrintOptions
            End Get
        End Property

        ''' <summary>Used by the typed reports to lay out their objects, in order.</summary>
        Protected Sub AddTextObject(ByVal name As String, Optional ByVal text As String = "", Optional ByVal suppressed As Boolean = False)
            Dim obj As New TextObject(name)
            obj.Text = text
            obj.ObjectFormat.EnableSuppress = suppressed
            mDefinition.ReportObjects.Add(obj)
        End Sub

        ''' <summary>
        ''' Prints nCopies of the report on the stand-in printer: the report's text, once per copy, in
        ''' the file "(report)-printout.txt" of the temp folder. The text report has one page, so
        ''' collated and the page range change nothing.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim fileName As String = Path.Combine(Path.GetTempPath(), Me.GetType().Name & "-printout.txt")
            Dim sb As New StringBuilder
            For i As Integer = 1 To nCopies
                If i > 1 Then sb.Append(vbFormFeed)
                sb.Append(ReportText())
            Next
            File.WriteAllText(fileName, sb.ToString())
            Console.WriteLine("Printed to " & fileName)
        End Sub

        ''' <summary>Closes the report; the stand-in holds no engine job or temp file to release.</summary>
        Public Sub Close()
        End Sub

        Public Sub Dispose()
        End Sub

        ''' <summary>The text of the unsuppressed objects in layout order, one line each; empty ones take no line.</summary>
        Friend Function ReportText() As String
            Dim sb As New StringBuilder
            For Each obj As ReportObject In mDefinition.ReportObjects.InOrder
                If obj.ObjectFormat.EnableSuppress Then Continue For
                Dim txt As TextObject = TryCast(obj, TextObject)
                If txt Is Nothing OrElse String.IsNullOrEmpty(txt.Text) Then Continue For
                sb.AppendLine(txt.Text)
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class ReportDefinition
        Private ReadOnly mObjects As New ReportObjects

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return mObjects
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Private ReadOnly mList As New List(Of ReportObject)
        Private ReadOnly mByName As New Dictionary(Of String, ReportObject)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The object of that name; a name the layout lacks fails.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                Dim obj As ReportObject = Nothing
                If name Is Nothing OrElse Not mByName.TryGetValue(name, obj) Then
                    Throw New ArgumentException("The report has no object named """ & name & """.", "name")
                End If
                Return obj
            End Get
        End Property

        Friend Sub Add(ByVal obj As ReportObject)
            mByName.Add(obj.Name, obj)
            mList.Add(obj)
        End Sub

        Friend ReadOnly Property InOrder() As List(Of ReportObject)
            Get
                Return mList
            End Get
        End Property
    End Class

    Public Class ReportObject
        Private ReadOnly mName As String
        Private ReadOnly mFormat As New ObjectFormat

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Friend ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        Public ReadOnly Property ObjectFormat() As ObjectFormat
            Get
                Return mFormat
            End Get
        End Property
    End Class

    Public Class TextObject
        Inherits ReportObject

        Public Property Text() As String = ""

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub
    End Class

    Public Class ObjectFormat
        Public Property EnableSuppress() As Boolean
    End Class

    Public Class PrintOptions
        Private mMargins As CrystalDecisions.Shared.PageMargins

        ''' <summary>A copy of the margins: change it, then hand it to ApplyPageMargins.</summary>
        Public ReadOnly Property PageMargins() As CrystalDecisions.Shared.PageMargins
            Get
                Return mMargins
            End Get
        End Property

        Public Sub ApplyPageMargins(ByVal margins As CrystalDecisions.Shared.PageMargins)
            mMargins = margins
        End Sub
    End Class

End Namespace
