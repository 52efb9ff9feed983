' Holds the state and helpers that forms share through this module: current form, year, assessee,
' user and license values, four database connections, report documents and the spreadsheet last
' acted on. CreateConnection must run before the connection fields are used, because it reads the
' database folder from the registry and builds all four connections. Each spread command treats
' the control it is given as a FarPoint spread, works on one of its sheets and leaves that sheet
' in sprSpreadSheet. Smaller helpers shift characters, set report text objects, close reports,
' check XML files, label unit codes and collect errors for later display.
Imports System.Windows.Forms.Control
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing
Imports System.Reflection
Imports ADODB
Imports System.Runtime.InteropServices
Module PrivaTor
#Region "Declaration of Global Variables"

    Public Form, Year, strPreviousYear As String
    Public AssesseeNo As Integer
    Public strUserID As String
    Public strFinDesk As String
    Public strUserPassword As String
    Public strUserDOI As String
    Public LicenseType As License_Type
    Public strLicense As String
    Public strStoredSiteKey As String
    Public Surrendered As Boolean

#End Region
#Region "Declaration of Variables for PRINT & INSERT Spreadsheet"

    ''' <summary>
    ''' Overwritten by PrintSpreadSheet, InsertRows and DeleteRows, so it always refers to the sheet
    ''' of the most recent spread command.
    ''' </summary>
    Public sprSpreadSheet As SheetView

#End Region
#Region "Declaration of Variables for Connection"

    ''' <summary>
    ''' Each connection is only constructed by CreateConnection, not opened, so callers open and
    ''' close it themselves.
    ''' </summary>
    Public cnAssessee, cnTPAdmin, cnTPIT, cnFinancial As OleDb.OleDbConnection
    Public DBPath As String

#End Region
#Region "Declaration of Variables for CrystalReports"

    ''' <summary>
    ''' Report documents kept here can be handed to CloseReport when a new report takes their place.
    ''' </summary>
    Public cr3CB As Form3CB
    Public cr3CA As Form3CA
    Public cr3CD As Form3CDReport
    Public cr10B As Form10B
    Public cr10BB As Form10BB
    Public cr29B As Form29B
    Public cr3CEB As Form3CEB
    Public cr6B As Form6B
    Public strFormToPrint As String
    Declare Sub GetKeyboardState Lib "user32" (ByVal lpKeyState As String)
    Declare Sub SetKeyboardState Lib "user32" (ByVal lpKeyState As String)

#End Region
#Region "Encrypt Decrypt"

    ''' <summary>
    ''' Adds 127 to each character's code, so "A" (code 65) becomes code 192. DecryptString
    ''' subtracts the same 127, which reverses it. An empty input gives an empty output.
    ''' </summary>
    Public Function EncryptString(ByVal strIn As String) As String
        Dim i As Integer
        Dim strOut As String = ""
        For i = 1 To Len(strIn)
            strOut = strOut & Chr(Asc(Mid(strIn, i, 1)) + 127)
        Next
        Return strOut
    End Function
    Public Function DecryptString(ByVal strIn As String) As String
        Dim i As Integer
        Dim strOut As String = ""
        For i = 1 To Len(strIn)
            strOut = strOut & Chr(Asc(Mid(strIn, i, 1)) - 127)
        Next
        Return strOut
    End Function

#End Region
#Region "Creation of Database Connections"

    ''' <summary>
    ''' When the registry marks this installation as "Client", the folder comes from the server path
    ''' value; otherwise the local path is used. In both cases a backslash is appended before the
    ''' file names.
    ''' </summary>
    Public Sub CreateConnection()
        Dim blnIsServerClient As Boolean = False
        Dim TPAdminDB As String
        Dim TPITDB As String
        Dim AssesseeDB As String
        If (RegistryAccess.GetKeyValue("Software\Chartered Information System\GalreRen IT", "IT Installation") = "Client") = True Then
            blnIsServerClient = True
        End If
        If blnIsServerClient = True Then
            DBPath = RegistryAccess.GetKeyValue("Software\Chartered Information System\Shared", "TPDBPathServer") & "\"
        Else
            DBPath = RegistryAccess.GetKeyValue("Software\Chartered Information System\Shared", "TPDBPath") & "\"
        End If
        AssesseeDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath & "Assessee.mdb" & ";Jet OLEDB:Database Password=<AssesseeDbPassword>"
        TPAdminDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath & "TPAdmin.mdb" & ";Jet OLEDB:Database Password=<DbPassword>"
        TPITDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath & "TPIT.mdb" & ";Jet OLEDB:Database Password=<DbPassword>"
        ' The financial connection string is also kept in the public strFinDesk field, unlike the
        ' other three, so other code can build its own connections from it.
        strFinDesk = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath & "Financial Desktop.mdb" _
               & ";Jet OLEDB:Database Password=<DbPassword>"
        cnAssessee = New OleDb.OleDbConnection(AssesseeDB)
        cnTPAdmin = New OleDb.OleDbConnection(TPAdminDB)
        cnTPIT = New OleDb.OleDbConnection(TPITDB)
        cnFinancial = New OleDb.OleDbConnection(strFinDesk)
    End Sub

#End Region
#Region "Enum License_Type"

    Public Enum License_Type As Integer
        DEMO_ACTIVE = 1
        DEMO_EXPIRED = 2
        LIC_VER = 3
    End Enum

#End Region
#Region "Global Declaration for Spread Commands"

    ''' <summary>
    ''' The control must be an FpSpread, because the assignment below converts it implicitly. The
    ''' print settings are written to the active sheet before printing, so they stay on that sheet
    ''' afterwards.
    ''' </summary>
    Public Function PrintSpreadSheet(ByVal sprActiveCintrol As System.Windows.Forms.Control, Optional ByVal strSheetHeader As String = "", Optional ByVal strSheetFooter As String = "GalreRen Audit Report")
        Dim spr As FarPoint.Win.Spread.FpSpread
        spr = sprActiveCintrol
        sprSpreadSheet = spr.ActiveSheet
        sprSpreadSheet.PrintInfo.Margin.Left = 10
        sprSpreadSheet.PrintInfo.Margin.Top = 20
        sprSpreadSheet.PrintInfo.Header = strSheetHeader
        sprSpreadSheet.PrintInfo.Footer = strSheetFooter
        ' Preview and the print dialog are both enabled, so the user sees the output and can
        ' cancel before anything prints.
        sprSpreadSheet.PrintInfo.Preview = True
        sprSpreadSheet.PrintInfo.ShowPrintDialog = True
        sprSpreadSheet.PrintInfo.ShowShadows = False
        sprSpreadSheet.PrintInfo.ShowGrid = True
        sprSpreadSheet.PrintInfo.ShowColor = False
        sprSpreadSheet.PrintInfo.JobName = "GalreRen Audit Report"
        sprSpreadSheet.PrintInfo.BestFitCols = False
        sprSpreadSheet.PrintInfo.BestFitRows = True
        sprSpreadSheet.PrintInfo.Orientation = PrintOrientation.Landscape
        'Print sheets
        spr.PrintSheet(spr.ActiveSheetIndex)
    End Function
    ''' <summary>
    ''' Always adds exactly one empty row directly below the active row. With the active row at
    ''' index 4, the CellRange starts at row 5 and AddRows inserts one row there, pushing the old
    ''' row 5 down.
    ''' </summary>
    Public Function InsertRows(ByVal crActiveControl As System.Windows.Forms.Control)
        Dim spr As FarPoint.Win.Spread.FpSpread
        Dim crSelectedRow As CellRange

        spr = crActiveControl
        sprSpreadSheet = spr.ActiveSheet

        crSelectedRow = New CellRange(sprSpreadSheet.ActiveRowIndex + 1, sprSpreadSheet.ActiveColumnIndex, 1, 1)

        sprSpreadSheet.AddRows(crSelectedRow.Row, crSelectedRow.RowCount)

    End Function
    ''' <summary>
    ''' Removes the rows of the first selected block. With no block selected it removes only the
    ''' active row. The Yes/No prompt defaults to No, so pressing Enter keeps the rows.
    ''' </summary>
    Public Function DeleteRows(ByVal crActiveControl As System.Windows.Forms.Control)
        Dim spr As FarPoint.Win.Spread.FpSpread
        Dim crSelectedRow As CellRange
        Dim msgResult As Boolean
        spr = crActiveControl
        sprSpreadSheet = spr.GetRootWorkbook().GetActiveWorkbook().GetSheetView()
        If sprSpreadSheet.IsBlockSelected Then
            ' Only the first selection range is taken, so the rows of any further selected blocks
            ' are not removed.
            crSelectedRow = sprSpreadSheet.GetSelection(0)
        Else
            crSelectedRow = New CellRange(sprSpreadSheet.ActiveRowIndex, sprSpreadSheet.ActiveColumnIndex, 1, 1)
        End If
        msgResult = MsgBox("Remove selected rows ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes
        If msgResult Then
            sprSpreadSheet.RemoveRows(crSelectedRow.Row, crSelectedRow.RowCount)
        End If
        ' Runs whether or not the user confirmed, so the selection is cleared in both cases.
        sprSpreadSheet.ClearSelection()
    End Function

#End Region
#Region "Procedures for Setting Text in Report"

    Public blnStartAssesseeIndex As Boolean = False
    ''' <summary>
    ''' Looks the object up by its name in the report definition and treats it as a text object, so
    ''' the name must belong to a text object in that report.
    ''' </summary>
    Public Sub SetCrText(ByRef crReport As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal strTextObjectName As String, _
                         ByVal strTextToSet As String)
        Dim crText As CrystalDecisions.CrystalReports.Engine.TextObject
        crText = crReport.ReportDefinition.ReportObjects.Item(strTextObjectName)
        crText.Text = strTextToSet
    End Sub

    ''' <summary>Closes a report that a new one replaces, so the engine releases it.</summary>
    Public Sub CloseReport(ByVal crReport As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If crReport Is Nothing Then Exit Sub
        crReport.Close()
        crReport.Dispose()
    End Sub

#End Region
#Region "Procedure for checking a file before it is imported"

    ''' <summary>
    ''' Whether the file reads as XML. If it does not, the user is told so, and the form that asked
    ''' keeps its data.
    ''' </summary>
    Public Function IsReadableXml(ByVal strFileName As String) As Boolean
        Try
            ' The whole document is parsed only to test it and is then discarded, so a caller that
            ' goes on to import the file has to load it again. Any failure, such as a missing file
            ' or malformed XML, ends up in the message below.
            Dim checkDoc As New Xml.XmlDocument()
            checkDoc.Load(strFileName)
            Return True
        Catch ex As Exception
            MsgBox("The selected file could not be read: " & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

#End Region
#Region "Procedure for populating Unit Codes"

    ''' <summary>
    ''' Maps a unit code to "code-name", so "118" gives "118-sqft". Any code not listed leaves the
    ''' result unset, which is Nothing.
    ''' </summary>
    Public Function PopulateUnit(ByVal UnitCode As String) As String
        Select Case UnitCode
            Case "101"
                PopulateUnit = "101-gms"
            Case "102"
                PopulateUnit = "102-kilograms"
            Case "103"
                PopulateUnit = "103-litre"
            Case "104"
                PopulateUnit = "104-kilolitre"
            Case "105"
                PopulateUnit = "105-meter"
            Case "106"
                PopulateUnit = "106-kilometer"
            Case "107"
                PopulateUnit = "107-numbers"
            Case "108"
                PopulateUnit = "108-quintal"
            Case "109"
                PopulateUnit = "109-ton"
            Case "110"
                PopulateUnit = "110-pound"
            Case "111"
                PopulateUnit = "111-milligrams"
            Case "112"
                PopulateUnit = "112-carat"
            Case "113"
                PopulateUnit = "113-numbers(1000s)"
            Case "114"
                PopulateUnit = "114-kwatt"
            Case "115"
                PopulateUnit = "115-mwatt"
            Case "116"
                PopulateUnit = "116-inch"
            Case "117"
                PopulateUnit = "117-feet"
            Case "118"
                PopulateUnit = "118-sqft"
            Case "119"
                PopulateUnit = "119-acre"
            Case "120"
                PopulateUnit = "120-cubicft"
            Case "121"
                PopulateUnit = "121-sqmetre"
            Case "122"
                PopulateUnit = "122-cubicmetre"
            Case "999"
                PopulateUnit = "999-residual"
        End Select
    End Function

#End Region

    Public strForm As String = Nothing
    Public strYear As String = Nothing
    Public strAssesseeNo As String = Nothing
    Public blnStart3CB3CD As Boolean = False

#Region "Error Log"

    Private strErrorsToReport As String = ""
    ''' <summary>
    ''' Records the current error (Err) with its context and time in ErrorLog.txt beside the program,
    ''' and keeps it for ReportErrors.
    ''' </summary>
    Public Sub LogError(ByVal strContext As String)
        ' Reads the global Err object, so it describes the last error raised, and Err.Number is 0
        ' if none is pending. An entry has the form "<time> <context>: Error <number> -
        ' <description>".
        Dim strEntry As String = Now.ToString & " " & strContext & ": Error " & Err.Number & " - " & Err.Description
        System.IO.File.AppendAllText(System.IO.Path.Combine(Application.StartupPath, "ErrorLog.txt"), strEntry & vbCrLf)
        ' Entries also pile up in memory until ReportErrors shows them all at once and empties the
        ' buffer.
        strErrorsToReport = strErrorsToReport & strEntry & vbCrLf
    End Sub
    ''' <summary>
    ''' Shows the errors recorded by LogError since the last report.
    ''' </summary>
    Public Sub ReportErrors()
        ' When nothing has been logged since the last report, the message box shows empty text.
        MsgBox(strErrorsToReport, MsgBoxStyle.Exclamation)
        strErrorsToReport = ""
    End Sub

#End Region


End Module
