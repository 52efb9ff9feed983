''' <summary>
''' Fills a spreadsheet grid with audit return records when the form loads, one grid row per record
''' and nine text columns per row. The update button starts a separate executable and passes it
''' strYear. Errors from that launch are logged and reported, and the click handler then exits.
''' </summary>
Public Class frmReturnDetails

    Dim strSql As String
    Dim dsAssessee As New DataSet
    Dim dsInfo As New DataSet
    Dim daAssessee As New OleDb.OleDbDataAdapter
    Dim PAN As String

    Private Sub frmReturnDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadFromDataBase()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error GoTo L1
        ' Chr(34) quotes strYear so a value containing spaces arrives as one argument; Shell
        ' returns without waiting, so the grid is not reloaded afterwards.
        Shell(Application.StartupPath & "\GalreRenAuditDetails.exe " & Chr(34) & strYear & Chr(34), vbNormalFocus)
L0:     Exit Sub
' Any error is logged and reported, and then Resume L0 clears the error state and leaves through
' Exit Sub.
L1:     LogError("frmUpdatefromDIT - FormLoad") : ReportErrors() : Resume L0
    End Sub

    Private Sub LoadFromDataBase()
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Integer

        Dim strSql As String = "select * from AuditReturnFile  order by FiledBy "
        ' If cnFinancial is closed, Fill opens it and closes it again afterwards.
        da = New OleDb.OleDbDataAdapter(strSql, cnFinancial)
        da.Fill(ds, "list")
        ' An empty table leaves the sheet unchanged.
        If ds.Tables("list").Rows.Count > 0 Then
            sprReturnDetails_Sheet1.Rows.Add(1, ds.Tables("list").Rows.Count)
            ' Columns 0 to 8 follow the field order below, and ToString turns a null database
            ' field into empty text.
            For i = 0 To ds.Tables("list").Rows.Count - 1
                sprReturnDetails_Sheet1.Cells(i, 0).Text = ds.Tables("list").Rows(i)("AssesseeName").ToString
                sprReturnDetails_Sheet1.Cells(i, 1).Text = ds.Tables("list").Rows(i)("AssesseePAN").ToString
                sprReturnDetails_Sheet1.Cells(i, 2).Text = ds.Tables("list").Rows(i)("AY").ToString
                sprReturnDetails_Sheet1.Cells(i, 3).Text = ds.Tables("list").Rows(i)("FiledBy").ToString
                sprReturnDetails_Sheet1.Cells(i, 4).Text = ds.Tables("list").Rows(i)("FiledOn").ToString
                sprReturnDetails_Sheet1.Cells(i, 5).Text = ds.Tables("list").Rows(i)("FormName").ToString
                sprReturnDetails_Sheet1.Cells(i, 6).Text = ds.Tables("list").Rows(i)("AckNo").ToString
                sprReturnDetails_Sheet1.Cells(i, 7).Text = ds.Tables("list").Rows(i)("Status").ToString
                sprReturnDetails_Sheet1.Cells(i, 8).Text = ds.Tables("list").Rows(i)("Remarks").ToString
            Next i
        End If
    End Sub

End Class
