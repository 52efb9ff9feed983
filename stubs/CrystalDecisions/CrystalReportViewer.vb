' Stand-in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms.CrystalReportViewer).
' It shows the text of its report's unsuppressed objects in layout order, under a tool bar whose Print
' button prints one copy on the stand-in printer (ReportDocument.PrintToPrinter) and whose Export
' button writes the same text to a file the user picks. The other properties are the designer's and
' change nothing here.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly mToolBar As New ToolStrip
        Private WithEvents mPrintButton As New ToolStripButton("Print")
        Private WithEvents mExportButton As New ToolStripButton("Export")
        Private ReadOnly mPage As New TextBox
        Private mReportSource As Object
        Private mShowPrint As Boolean = True
        Private mShowExport As Boolean = True

        Public Sub New()
            mPage.Multiline = True
            mPage.ReadOnly = True
            mPage.ScrollBars = ScrollBars.Both
            mPage.WordWrap = False
            mPage.BackColor = Color.White
            mPage.Font = New Font(FontFamily.GenericMonospace, 9.0!)
            mPage.Dock = DockStyle.Fill
            mToolBar.GripStyle = ToolStripGripStyle.Hidden
            mToolBar.Items.Add(mPrintButton)
            mToolBar.Items.Add(mExportButton)
            mToolBar.Dock = DockStyle.Top
            Controls.Add(mPage)
            Controls.Add(mToolBar)
        End Sub

        ''' <summary>The report shown (a ReportDocument); setting it shows its text as it is now.</summary>
        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                If report Is Nothing Then
                    mPage.Text = ""
                Else
                    mPage.Text = report.ReportText()
                End If
                mPage.Select(0, 0)
            End Set
        End Property

        Public Property ShowPrintButton() As Boolean
            Get
                Return mShowPrint
            End Get
            Set(ByVal value As Boolean)
                mShowPrint = value
                mPrintButton.Visible = value
            End Set
        End Property

        Public Property ShowExportButton() As Boolean
            Get
                Return mShowExport
            End Get
            Set(ByVal value As Boolean)
                mShowExport = value
                mExportButton.Visible = value
            End Set
        End Property

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property ShowGroupTreeButton() As Boolean
        Public Property SelectionFormula() As String = ""
        Public Property ViewTimeSelectionFormula() As String = ""

        Private Sub mPrintButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mPrintButton.Click
            Dim report As ReportDocument = TryCast(mReportSource, ReportDocument)
            If report Is Nothing Then Exit Sub
            report.PrintToPrinter(1, False, 0, 0)
        End Sub

        Private Sub mExportButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mExportButton.Click
            Dim report As ReportDocument = TryCast(mReportSource, ReportDocument)
            If report Is Nothing Then Exit Sub
            Using dlg As New SaveFileDialog
                dlg.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
                dlg.FileName = report.GetType().Name & ".txt"
                If dlg.ShowDialog(Me) = DialogResult.OK Then
                    File.WriteAllText(dlg.FileName, report.ReportText())
                End If
            End Using
        End Sub
    End Class

End Namespace
