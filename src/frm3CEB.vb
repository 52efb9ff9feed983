' Declares part of a Windows form: FarPoint Spread grids with their sheets, combo boxes and paired
' total text boxes for the numbered B sections, a text box, labels, a preview button and a grid
' context menu, plus four form-level fields.
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each grid is declared with its own SheetView field, and WithEvents lets Handles clauses bind
    ''' to either one's events.
    ''' </summary>
    Friend WithEvents sprPartB17 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprPartB17_Sheet1 As FarPoint.Win.Spread.SheetView
    ''' <summary>
    ''' Totals come in pairs after the section number, as 171/172 for B17, 191/192 and 201/202; no
    ''' pair is declared for B18.
    ''' </summary>
    Friend WithEvents txtPart2Total172 As System.Windows.Forms.TextBox
    Friend WithEvents txtPart2Total171 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents sprPartB18 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprPartB18_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cboPartB18 As System.Windows.Forms.ComboBox
    Friend WithEvents cboPartB19 As System.Windows.Forms.ComboBox
    Friend WithEvents sprPartB19 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprPartB19_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cboPartB20 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPart2Total192 As System.Windows.Forms.TextBox
    Friend WithEvents txtPart2Total191 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtPart2Total202 As System.Windows.Forms.TextBox
    Friend WithEvents txtPart2Total201 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents sprPartB20 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprPartB20_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtFRN As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Context menu whose three items follow; as WithEvents fields, their Click events can be bound
    ''' by Handles clauses.
    ''' </summary>
    Friend WithEvents mnuSpread As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents sprDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sprAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sprPreviewsheet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnPreview As System.Windows.Forms.Button

#Region "Declaration"
    ''' <summary>
    ''' Dim at class level makes these fields Private to the whole partial class; blnSave starts
    ''' False.
    ''' </summary>
    Dim blnSave As Boolean
    Dim strPAN As String
    Dim StrItemCode As String
    ''' <summary>
    ''' Starts as Nothing, so a writer must be created before any member uses it.
    ''' </summary>
    Dim textWriter As XmlTextWriter

#End Region

End Class
