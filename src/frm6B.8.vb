Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens as a maximised child of the main window with the name, address and PAN of assessee
    ''' strAssesseeNo, every choice on "Select" and the grids locked until their question is answered.
    ''' </summary>
    Private Sub frm6B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rs As New DataSet
        Dim ad As OleDb.OleDbDataAdapter
        Dim strAddress As String = ""

        ' Under Mono, making the form an MDI child runs Load again from inside that line.
        If Me.IsMdiChild Then Exit Sub
        Me.MdiParent = frmMainForm
        Me.WindowState = FormWindowState.Maximized

        If cnAssessee.State = ConnectionState.Closed Then cnAssessee.Open()
        ad = New OleDb.OleDbDataAdapter("SELECT Assessee_Name,PAN,Address1,Address2,Address3,Address4,City,State,PIN from AssesseeInfo where AssesseeNo = ?", cnAssessee)
        ad.SelectCommand.Parameters.AddWithValue("?", strAssesseeNo)
        ad.Fill(rs, "AssesseeInformation")
        If rs.Tables(0).Rows.Count <> 0 Then
            txtname.Text = rs.Tables(0).Rows(0)("Assessee_Name").ToString
            txtPAN.Text = rs.Tables(0).Rows(0)("PAN").ToString
            ' The address parts that are there, each followed by a space, then "-PIN".
            For Each strPart As String In New String() {"Address1", "Address2", "Address3", "Address4", "City", "State"}
                If Not IsDBNull(rs.Tables(0).Rows(0)(strPart)) Then strAddress = strAddress & rs.Tables(0).Rows(0)(strPart) & " "
            Next
            If Not IsDBNull(rs.Tables(0).Rows(0)("PIN")) Then strAddress = Trim(strAddress) & "-" & rs.Tables(0).Rows(0)("PIN")
            txtaddress.Text = strAddress
        End If

        For Each cbo As ComboBox In New ComboBox() {cboi_we1, cbo2i, cbo2ii, cbo3ii, cbo5i, cbo7, cbo8, cbo8i, cbo8ii, cbo10, cbo12, cbo13, cbo14, cbo15b}
            cbo.SelectedIndex = 0
        Next
        lockSpread()
    End Sub

    Private Sub btnPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrint.Click
        Cursor.Current = Cursors.WaitCursor
        Dim frmP As New frmPrint
        cr6B = Nothing
        cr6B = New Form6B
        Populate6B()
        strFormToPrint = "6B"
        frmP.Show()
        Cursor.Current = Cursors.Default
    End Sub
End Class
