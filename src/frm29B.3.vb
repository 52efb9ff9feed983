' Loads auditor records from the AuditorInfo table into a combo box through the shared OleDb
' connection cnTPAdmin, and fills the membership, address and firm registration boxes when a name
' is picked. Header text boxes copy what is typed into counterpart boxes, and the PAN text also
' sets cboI to "I" or "We". The point 6 and point 7 grids keep running totals of column 1 in text
' boxes, recomputed after each cell edit or button deletion. XML import asks for a file, checks
' it, blanks the controls directly inside Panel2 and then imports.
Imports System.Xml
Partial Public Class frm29B
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboI As System.Windows.Forms.ComboBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtPAN As System.Windows.Forms.TextBox
    Friend WithEvents txtAY As System.Windows.Forms.TextBox
    Friend WithEvents txtCAaddr As System.Windows.Forms.TextBox
    Friend WithEvents txtmembership As System.Windows.Forms.TextBox
    Friend WithEvents dgvPoint7 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvPoint6 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CboCAName As System.Windows.Forms.ComboBox

#Region "Private Methods"
    ''' <summary>
    ''' Binds CboCAName to every AuditorInfo row and opens cnTPAdmin if it is closed, leaving it
    ''' open for later handlers.
    ''' </summary>
    Private Sub LoadAuditorDetails()
        Dim da As Data.OleDb.OleDbDataAdapter

        Dim ds As New DataSet()
        Dim strsql As String

        da = New Data.OleDb.OleDbDataAdapter

        If cnTPAdmin.State = ConnectionState.Closed Then
            cnTPAdmin.Open()
        End If

        strsql = "SELECT * from AuditorInfo"

        da = New Data.OleDb.OleDbDataAdapter(strsql, cnTPAdmin)
        da.Fill(ds, "AuditorInformation")
        CboCAName.Items.Clear()

        ' Subtracting one and comparing to -1 is the zero-row case, so an empty table leaves the
        ' combo cleared and unbound.
        If ((ds.Tables(0).Rows.Count - 1) = -1) Then

        Else

            ' The first column's text becomes CboCAName.Text, which the selection handler queries
            ' as AuditorName, so a lookup matches only when that column holds the auditor name.
            CboCAName.DisplayMember = ds.Tables("AuditorInformation").Columns(0).ColumnName
            CboCAName.DataSource = ds.Tables("AuditorInformation")

        End If
    End Sub
#End Region

    Private Sub CboCAName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCAName.SelectedIndexChanged
        Dim da As Data.OleDb.OleDbDataAdapter
        Dim ds As DataSet
        Dim strsql As String

        ' With no selection (index -1) the detail boxes keep their current text.
        If CboCAName.SelectedIndex = -1 Then Exit Sub

        ds = New DataSet()

        If cnTPAdmin.State = ConnectionState.Closed Then cnTPAdmin.Open()
        ds.Clear()

        ' OleDb binds ? placeholders by position, so the "@AuditorName" name given below plays no
        ' part in matching.
        strsql = "SELECT * from AuditorInfo Where AuditorName = ?"
        da = New Data.OleDb.OleDbDataAdapter(strsql, cnTPAdmin)
        da.SelectCommand.Parameters.AddWithValue("@AuditorName", CboCAName.Text)

        da.Fill(ds, "AuditorInformation")

        ' With no match the boxes keep their old values; with duplicate names only the first row
        ' is shown.
        If ds.Tables("AuditorInformation").Rows.Count = 0 Then Exit Sub

        txtmembership.Text = ds.Tables("AuditorInformation").Rows(0).Item("MembershipNo").ToString
        txtCAaddr.Text = ds.Tables("AuditorInformation").Rows(0).Item("CAaddress").ToString
        txtFirmRegNo.Text = ds.Tables("AuditorInformation").Rows(0).Item("FirmRegNo").ToString
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        txtName1.Text = txtName.Text
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        txtAddress1.Text = txtAddress.Text
    End Sub

    Private Sub txtPAN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPAN.TextChanged
        txtPAN1.Text = txtPAN.Text
        ' Substring(3, 1) needs at least four characters; below ten characters cboI is left
        ' unchanged.
        If txtPAN.TextLength < 10 Then Exit Sub
        ' Index 3 is the fourth character. "P" there selects "I", and any other letter selects
        ' "We".
        If txtPAN.Text.Substring(3, 1) = "P" Then cboI.Text = "I" Else cboI.Text = "We"
    End Sub

    Private Sub txtAY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAY.TextChanged
        txtAY1.Text = txtAY.Text
    End Sub

    ''' <summary>
    ''' The total is rebuilt from zero over every row, including the empty new-row placeholder. Val
    ''' reads the leading number and gives 0 for non-numeric text, so the cell values 10, "2.5" and
    ''' "abc" total 12.5.
    ''' </summary>
    Private Sub dgvPoint6_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPoint6.CellEndEdit
        txtPointNo6.Text = 0
        For i As Integer = 0 To dgvPoint6.Rows.Count - 1
            txtPointNo6.Text = Val(txtPointNo6.Text) + Val(dgvPoint6.Rows.Item(i).Cells(1).Value)
        Next
    End Sub

    Private Sub dgvPoint6_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvPoint6.RowsAdded
        ' The header shows a 1-based number, so the row at index 2 shows "3".
        Me.dgvPoint6.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
        Me.dgvPoint6.Rows(e.RowIndex).Height = 20
    End Sub

    Private Sub dgvPoint6_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dgvPoint6.RowsRemoved
        ' Deleting shifts the indexes of later rows, so every header is renumbered.
        RowIndexing(dgvPoint6)
    End Sub

    Private Sub RowIndexing(ByRef DataGrid As DataGridView)
        Dim counter As Integer
        For counter = 0 To DataGrid.RowCount - 1
            DataGrid.Rows(counter).HeaderCell.Value = (counter + 1).ToString
        Next counter
    End Sub
    ''' <summary>
    ''' Uses the same rebuild-from-zero total as dgvPoint6, over column 1 of dgvPoint7.
    ''' </summary>
    Private Sub dgvPoint7_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPoint7.CellEndEdit
        txtPointNo7.Text = 0
        For i As Integer = 0 To dgvPoint7.Rows.Count - 1
            txtPointNo7.Text = Val(txtPointNo7.Text) + Val(dgvPoint7.Rows.Item(i).Cells(1).Value)
        Next
    End Sub

    Private Sub btnPointNo6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPointNo6.Click
        ' The uncommitted new-row placeholder cannot be removed, so it is skipped along with the
        ' case of no current row.
        If dgvPoint6.CurrentRow Is Nothing OrElse dgvPoint6.CurrentRow.IsNewRow Then Exit Sub
        dgvPoint6.Rows.RemoveAt(dgvPoint6.CurrentRow.Index)
        txtPointNo6.Text = 0
        For i As Integer = 0 To dgvPoint6.Rows.Count - 1
            txtPointNo6.Text = Val(txtPointNo6.Text) + Val(dgvPoint6.Rows.Item(i).Cells(1).Value)
        Next
    End Sub
    Private Sub btnPointNo7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPointNo7.Click
        If dgvPoint7.CurrentRow Is Nothing OrElse dgvPoint7.CurrentRow.IsNewRow Then Exit Sub
        dgvPoint7.Rows.RemoveAt(dgvPoint7.CurrentRow.Index)
        txtPointNo7.Text = 0
        For i As Integer = 0 To dgvPoint7.Rows.Count - 1
            txtPointNo7.Text = Val(txtPointNo7.Text) + Val(dgvPoint7.Rows.Item(i).Cells(1).Value)
        Next
    End Sub

#Region "Import XML"
    ''' <summary>
    ''' Only direct children of Panel2 are reset; controls nested inside other containers are left
    ''' untouched. Grid cells are set to "" rather than removed, so each grid keeps its row count.
    ''' </summary>
    Private Sub ClearDetails()
        Dim rowc, colc As Integer
        For Each ctrl As Control In Panel2.Controls
            If TypeOf ctrl Is DataGridView Then
                For rowc = 0 To CType(ctrl, DataGridView).RowCount - 1
                    For colc = 0 To CType(ctrl, DataGridView).ColumnCount - 1
                        CType(ctrl, DataGridView).Rows(rowc).Cells(colc).Value = ""
                    Next
                Next
            End If
            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).Text = ""
            End If
            If TypeOf ctrl Is ComboBox Then
                CType(ctrl, ComboBox).SelectedIndex = -1
            End If

            If TypeOf ctrl Is MaskedTextBox Then
                CType(ctrl, MaskedTextBox).Text = ""
            End If
        Next
    End Sub
    Private Sub btnImportXML_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImportXML.Click
        ' Any exception from the dialog, the check, the clearing or the import is ignored, and
        ' execution continues with the next statement.
        On Error Resume Next
        Dim opd As New OpenFileDialog

        opd.DefaultExt = ".xml"
        opd.Filter = "XML File (*.xml)|*.xml"

        If opd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            ' The panel is cleared only after IsReadableXml accepts the file, so a rejected file
            ' leaves the current entries in place.
            If Not IsReadableXml(opd.FileName) Then Exit Sub
            ClearDetails()
            ImportXML(opd.FileName)
        End If

    End Sub
#End Region

End Class
