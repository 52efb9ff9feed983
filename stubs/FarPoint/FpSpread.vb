' Stand-in for FarPoint Spread for Windows Forms (FarPoint.Win.Spread.FpSpread): the grid control. It shows its
' active sheet in a DataGridView (column headers with their spans, cells, text/number/list editing; Tab, Enter and the
' arrows move) and raises the events that the program's forms handle. Printing goes to the stand-in printer: a text
' file in the system temp folder.

Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread

    Public Class FpSpread
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _grid As New DataGridView
        Private WithEvents _sheet As SheetView          ' the active sheet, watched for changes
        Private _activeSheetIndex As Integer
        Private _syncPosted As Boolean
        Private _syncing As Boolean
        Private _current As New Point(-1, -1)           ' the active cell seen last (column, row)
        Private _editStartText As String                ' the cell's text when its edit began
        Private _editText As String                     ' the editor's text seen last
        Private WithEvents _editBox As TextBox
        Private WithEvents _editCombo As ComboBox

        Public Event Change(ByVal sender As Object, ByVal e As ChangeEventArgs)
        Public Event Advance(ByVal sender As Object, ByVal e As AdvanceEventArgs)
        Public Event CellClick(ByVal sender As Object, ByVal e As CellClickEventArgs)
        Public Event LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs)
        Public Event EditChange(ByVal sender As Object, ByVal e As EditorNotifyEventArgs)
        Public Event ComboCloseUp(ByVal sender As Object, ByVal e As EditorNotifyEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Sheets = New SheetViewCollection(Me)
            With _grid
                .Dock = DockStyle.Fill
                .BorderStyle = Windows.Forms.BorderStyle.None
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
                .BackgroundColor = SystemColors.Window
            End With
            AddHandler _grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler _grid.CellEndEdit, AddressOf Grid_CellEndEdit
            AddHandler _grid.EditingControlShowing, AddressOf Grid_EditingControlShowing
            AddHandler _grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler _grid.CellClick, AddressOf Grid_CellClick
            AddHandler _grid.CellMouseDown, AddressOf Grid_CellMouseDown
            AddHandler _grid.SelectionChanged, AddressOf Grid_SelectionChanged
            AddHandler _grid.CellPainting, AddressOf Grid_CellPainting
            AddHandler _grid.DataError, Sub(s, e) e.ThrowException = False
            Controls.Add(_grid)
        End Sub

        Public ReadOnly Property Sheets As SheetViewCollection
        Public Property About As String
        ''' <summary>
        ''' Only stored, and this stub never reads it; in Spread, this setting decides whether
        ''' starting an edit replaces the cell's text.
        ''' </summary>
        Public Property EditModeReplace As Boolean
        ''' <summary>
        ''' The scroll-bar policies, the track policy and the tip appearance are only stored and
        ''' never applied; the DataGridView shows its scroll bars whenever its content overflows,
        ''' whatever these say.
        ''' </summary>
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
        Public Property ScrollBarTrackPolicy As ScrollBarTrackPolicy
        Public Property TextTipAppearance As TipAppearance
        Public ReadOnly Property TabStrip As New TabStrip

        Public Property ActiveSheetIndex As Integer
            Get
                Return _activeSheetIndex
            End Get
            Set(ByVal value As Integer)
                _activeSheetIndex = value
                OnSheetsChanged()
            End Set
        End Property

        Public Property ActiveSheet As SheetView
            Get
                If _activeSheetIndex < 0 OrElse _activeSheetIndex >= Sheets.Count Then Return Nothing
                Return Sheets(_activeSheetIndex)
            End Get
            Set(ByVal value As SheetView)
                ActiveSheetIndex = Sheets.List.IndexOf(value)
            End Set
        End Property

        Public Function GetRootWorkbook() As SpreadView
            Return New SpreadView(Me)
        End Function

        Friend Sub OnSheetsChanged()
            _sheet = ActiveSheet
            RequestSync()
        End Sub

        Private Sub Sheet_Changed() Handles _sheet.Changed
            RequestSync()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As EventArgs)
            _grid.ContextMenuStrip = ContextMenuStrip
            MyBase.OnContextMenuStripChanged(e)
        End Sub

        ''' <summary>The designer brackets its settings with BeginInit and EndInit; the view follows the sheet anyway.</summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>A disabled grid (it takes no input) shows greyed cells.</summary>
        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            _grid.DefaultCellStyle.BackColor = If(Enabled, SystemColors.Window, SystemColors.Control)
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            SyncGrid()
        End Sub

#Region "Showing the sheet"

        ''' <summary>Brings the view up to the sheet once the current message is done (many changes, one update).</summary>
        Private Sub RequestSync()
            If _syncing OrElse _syncPosted OrElse Not IsHandleCreated Then Return
            _syncPosted = True
            BeginInvoke(New MethodInvoker(AddressOf SyncGrid))
        End Sub

        ''' <summary>Makes the view show the sheet: columns, header, rows, each cell's kind and text.</summary>
        Private Sub SyncGrid()
            _syncPosted = False
            Dim sh = _sheet
            If sh Is Nothing OrElse _grid.IsDisposed Then Return
            _syncing = True
            Try
                If sh.ColumnCount = 0 Then _grid.RowCount = 0
                If _grid.ColumnCount <> sh.ColumnCount Then _grid.ColumnCount = sh.ColumnCount
                For c As Integer = 0 To sh.ColumnCount - 1
                    Dim col = sh.ColumnList(c)
                    Dim gc = _grid.Columns(c)
                    gc.SortMode = DataGridViewColumnSortMode.NotSortable
                    gc.Width = Math.Max(5, CInt(col.Width))
                    gc.Visible = col.Visible
                    gc.ReadOnly = col.Locked
                    gc.HeaderText = sh.ColumnHeader.LabelOf(c)
                    Dim text = TryCast(col.CellType, TextCellType)
                    gc.DefaultCellStyle.WrapMode = If(text IsNot Nothing AndAlso text.WordWrap, DataGridViewTriState.True, DataGridViewTriState.False)
                    Select Case col.HorizontalAlignment
                        Case CellHorizontalAlignment.Left : gc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        Case CellHorizontalAlignment.Center : gc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        Case CellHorizontalAlignment.Right : gc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        Case Else
                            gc.DefaultCellStyle.Alignment = If(TypeOf col.CellType Is NumberCellType, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft)
                    End Select
                Next
                _grid.ColumnHeadersVisible = sh.ColumnHeader.RowCount > 0
                _grid.ColumnHeadersHeight = Math.Max(4, CInt(sh.ColumnHeader.RowList.Sum(Function(r) r.Height)))
                _grid.RowHeadersWidth = Math.Max(4, CInt(sh.RowHeader.Columns(0).Width))
                If _grid.RowCount <> sh.RowCount Then _grid.RowCount = sh.RowCount
                Dim editing = If(_grid.IsCurrentCellInEditMode, _grid.CurrentCell, Nothing)
                For r As Integer = 0 To sh.RowCount - 1
                    Dim gr = _grid.Rows(r)
                    gr.Height = Math.Max(gr.MinimumHeight, CInt(sh.RowList(r).Height))
                    gr.HeaderCell.Value = (r + 1).ToString()
                    For c As Integer = 0 To sh.ColumnCount - 1
                        Dim gcell = gr.Cells(c)
                        If gcell Is editing Then Continue For
                        Dim combo = TryCast(sh.CellTypeAt(r, c), ComboBoxCellType)
                        If combo IsNot Nothing Then
                            Dim list = TryCast(gcell, DataGridViewComboBoxCell)
                            If list Is Nothing Then
                                list = New DataGridViewComboBoxCell With {.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox}
                                gr.Cells(c) = list
                                gcell = list
                            End If
                            If Not list.Items.Cast(Of Object)().SequenceEqual(combo.Items) Then
                                list.Items.Clear()
                                list.Items.AddRange(combo.Items)
                            End If
                        ElseIf TypeOf gcell Is DataGridViewComboBoxCell Then
                            gcell = New DataGridViewTextBoxCell
                            gr.Cells(c) = gcell
                        End If
                        Dim cell = sh.CellAt(r, c)
                        Dim shown As String = If(cell Is Nothing, "", cell.Text)
                        Dim value As Object = If(shown = "", Nothing, shown)
                        If Not Equals(gcell.Value, value) Then gcell.Value = value
                    Next
                Next
                If sh.Selection Is Nothing AndAlso _grid.SelectedCells.Count > 1 Then
                    _grid.ClearSelection()
                    If _grid.CurrentCell IsNot Nothing Then _grid.CurrentCell.Selected = True
                End If
                UpdateCurrent()
            Finally
                _syncing = False
            End Try
        End Sub

        ''' <summary>Draws the column header rows, each header cell over the columns and rows it spans.</summary>
        Private Sub Grid_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex <> -1 OrElse e.ColumnIndex < 0 OrElse _sheet Is Nothing Then Return
            Dim header = _sheet.ColumnHeader
            Dim total = header.RowList.Sum(Function(r) r.Height)
            If total <= 0 Then Return
            Dim g = e.Graphics
            Dim scale = e.CellBounds.Height / total
            Dim top = Function(row As Integer) e.CellBounds.Top + CInt(header.RowList.Take(row).Sum(Function(r) r.Height) * scale)
            Dim font = If(header.DefaultStyle.Font, _grid.ColumnHeadersDefaultCellStyle.Font)
            Dim fore = If(header.DefaultStyle.ForeColor.IsEmpty, SystemColors.ControlText, header.DefaultStyle.ForeColor)
            Using back As New SolidBrush(SystemColors.Control)
                g.FillRectangle(back, e.CellBounds)
            End Using
            Dim state = g.Save()
            g.SetClip(e.CellBounds)
            For r As Integer = 0 To header.RowCount - 1
                Dim ownerRow, ownerColumn As Integer
                Dim cell = header.OwnerOf(r, e.ColumnIndex, ownerRow, ownerColumn)
                If cell IsNot Nothing AndAlso ownerRow < r Then Continue For
                Dim left = e.CellBounds.Left, right = e.CellBounds.Right, bottom = top(r + 1)
                If cell IsNot Nothing Then
                    For c As Integer = ownerColumn To e.ColumnIndex - 1
                        If _grid.Columns(c).Visible Then left -= _grid.Columns(c).Width
                    Next
                    For c As Integer = e.ColumnIndex + 1 To Math.Min(_grid.ColumnCount, ownerColumn + Math.Max(1, cell.ColumnSpan)) - 1
                        If _grid.Columns(c).Visible Then right += _grid.Columns(c).Width
                    Next
                    bottom = top(Math.Min(header.RowCount, r + Math.Max(1, cell.RowSpan)))
                End If
                Dim box = New Rectangle(left, top(r), right - left - 1, bottom - top(r) - 1)
                If box.Height <= 0 Then Continue For
                g.DrawRectangle(SystemPens.ControlDark, box)
                If cell IsNot Nothing Then
                    TextRenderer.DrawText(g, cell.Text, font, box, fore, TextFormatFlags.WordBreak Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
            Next
            g.Restore(state)
            e.Handled = True
        End Sub

#End Region

#Region "Editing and its events"

        Private Sub Grid_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            _editStartText = _sheet.Cells(e.RowIndex, e.ColumnIndex).Text
            _editText = _editStartText
        End Sub

        Private Sub Grid_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
            Dim cur = _grid.CurrentCell
            Dim kind = _sheet.CellTypeAt(cur.RowIndex, cur.ColumnIndex)
            _editBox = TryCast(e.Control, TextBox)
            _editCombo = TryCast(e.Control, ComboBox)
            If _editBox IsNot Nothing Then
                _editBox.CharacterCasing = CharacterCasing.Normal
                _editBox.MaxLength = 32767
                If TypeOf kind Is TextCellType Then _editBox.MaxLength = CType(kind, TextCellType).MaxLength
                ' A mask is enforced only by its length and, if a U appears anywhere in it, by
                ' upper-casing every letter typed. Spread's mask cell checks each typed character
                ' against the mask character at that position, so a mask like "##UU" accepts
                ' letters in its first two places here.
                If TypeOf kind Is MaskCellType AndAlso CType(kind, MaskCellType).Mask <> "" Then
                    _editBox.MaxLength = CType(kind, MaskCellType).Mask.Length
                    If CType(kind, MaskCellType).Mask.Contains("U") Then _editBox.CharacterCasing = CharacterCasing.Upper
                End If
            End If
            If _editCombo IsNot Nothing Then _editCombo.DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        ''' <summary>A number cell takes digits, a point and a minus sign only.</summary>
        Private Sub EditBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles _editBox.KeyPress
            Dim cur = _grid.CurrentCell
            If cur Is Nothing OrElse Not TypeOf _sheet.CellTypeAt(cur.RowIndex, cur.ColumnIndex) Is NumberCellType Then Return
            If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then e.Handled = True
        End Sub

        ''' <summary>While the user types, EditChange is raised; the cell takes the editor's text when the edit ends.</summary>
        Private Sub EditBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _editBox.TextChanged
            Dim cur = _grid.CurrentCell
            If _syncing OrElse cur Is Nothing OrElse Not _grid.IsCurrentCellInEditMode OrElse _editBox.Text = _editText Then Return
            _editText = _editBox.Text
            RaiseEvent EditChange(Me, New EditorNotifyEventArgs(cur.RowIndex, cur.ColumnIndex, _editBox))
        End Sub

        ''' <summary>When a list cell's list closes, the cell takes the chosen item and ComboCloseUp is raised.</summary>
        Private Sub EditCombo_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles _editCombo.DropDownClosed
            Dim cur = _grid.CurrentCell
            If cur Is Nothing OrElse Not _grid.IsCurrentCellInEditMode Then Return
            If _editCombo.SelectedItem IsNot Nothing Then _sheet.Cells(cur.RowIndex, cur.ColumnIndex).Text = _editCombo.SelectedItem.ToString()
            RaiseEvent ComboCloseUp(Me, New EditorNotifyEventArgs(cur.RowIndex, cur.ColumnIndex))
        End Sub

        ''' <summary>The edit is committed: the cell takes the text, and Change is raised when it differs from before.</summary>
        Private Sub Grid_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim value = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Dim cell = _sheet.Cells(e.RowIndex, e.ColumnIndex)
            cell.Text = If(value Is Nothing, "", value.ToString())
            If cell.Text <> _editStartText Then RaiseEvent Change(Me, New ChangeEventArgs(e.RowIndex, e.ColumnIndex))
        End Sub

        Private Sub Grid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not _syncing Then UpdateCurrent()
        End Sub

        ''' <summary>Keeps the sheet's active cell with the view's, and raises LeaveCell when the user moved off a cell.</summary>
        Private Sub UpdateCurrent()
            Dim cur = _grid.CurrentCell
            If cur Is Nothing Then Return
            Dim now = New Point(cur.ColumnIndex, cur.RowIndex)
            Dim before = _current
            _current = now
            _sheet.ActiveRowIndex = cur.RowIndex
            _sheet.ActiveColumnIndex = cur.ColumnIndex
            If Not _syncing AndAlso before.X >= 0 AndAlso before <> now AndAlso before.Y < _sheet.RowCount Then
                RaiseEvent LeaveCell(Me, New LeaveCellEventArgs(before.Y, before.X))
            End If
        End Sub

        Private Sub Grid_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then RaiseEvent CellClick(Me, New CellClickEventArgs(e.RowIndex, e.ColumnIndex))
        End Sub

        ''' <summary>A right click focuses the grid (the context menu acts on the focused grid) and makes the cell active.</summary>
        Private Sub Grid_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Right Then Return
            _grid.Focus()
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso Not _grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
                _grid.CurrentCell = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            End If
        End Sub

        ''' <summary>A selection of more than one cell is the sheet's selected block.</summary>
        Private Sub Grid_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _syncing OrElse _sheet Is Nothing Then Return
            Dim cells = _grid.SelectedCells.Cast(Of DataGridViewCell)().ToList()
            If cells.Count < 2 Then
                _sheet.Selection = Nothing
            Else
                Dim r0 = cells.Min(Function(c) c.RowIndex), c0 = cells.Min(Function(c) c.ColumnIndex)
                _sheet.Selection = New CellRange(r0, c0, cells.Max(Function(c) c.RowIndex) - r0 + 1, cells.Max(Function(c) c.ColumnIndex) - c0 + 1)
            End If
        End Sub

        ''' <summary>Tab, Shift+Tab and Enter move to the next cell; moving on past the last row raises Advance, and
        ''' the move goes on into the rows that its handler adds.</summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            Dim cur = _grid.CurrentCell
            If cur Is Nothing OrElse Not (keyData = Keys.Tab OrElse keyData = (Keys.Tab Or Keys.Shift) OrElse keyData = Keys.Enter) Then Return MyBase.ProcessCmdKey(msg, keyData)
            If _editCombo IsNot Nothing AndAlso _grid.IsCurrentCellInEditMode AndAlso _editCombo.DroppedDown Then Return MyBase.ProcessCmdKey(msg, keyData)
            Dim shown = Enumerable.Range(0, _grid.ColumnCount).Where(Function(c) _grid.Columns(c).Visible).ToList()
            If shown.Count = 0 Then Return MyBase.ProcessCmdKey(msg, keyData)
            Dim row = cur.RowIndex, col = cur.ColumnIndex
            Dim at = shown.IndexOf(col)
            Select Case keyData
                Case Keys.Enter
                    row += 1
                Case Keys.Tab
                    If at < shown.Count - 1 Then col = shown(at + 1) Else row += 1 : col = shown(0)
                Case Else
                    If at > 0 Then
                        col = shown(at - 1)
                    ElseIf row > 0 Then
                        row -= 1 : col = shown(shown.Count - 1)
                    Else
                        ' Shift+Tab on the first shown cell of row 0 falls through to the base key
                        ' handling, and Advance is never raised going backwards. Spread also
                        ' raises Advance when the user tries to move before the first cell, with
                        ' its flag set to false.
                        Return MyBase.ProcessCmdKey(msg, keyData)
                    End If
            End Select
            ' Only a forward move past the last row raises Advance, always with the flag true. If
            ' the handler adds no rows, the key is swallowed and the current cell stays where it
            ' was.
            If row >= _grid.RowCount Then
                _grid.EndEdit()
                RaiseEvent Advance(Me, New AdvanceEventArgs(True))
                SyncGrid()
                If row >= _grid.RowCount Then Return True
            End If
            _grid.CurrentCell = _grid.Rows(row).Cells(col)
            Return True
        End Function

#End Region

        ''' <summary>Prints the sheet: writes its header, cells and footer as text to a file in the temp folder.</summary>
        Public Sub PrintSheet(ByVal sheet As Integer)
            ' No printer is used: the sheet is written as tab-separated text to a new file in the
            ' temp folder. The file is named by the control's Name and the current time to the
            ' millisecond, so each call makes a fresh file.
            Dim sh = Sheets(sheet)
            Dim info = sh.PrintInfo
            Dim text As New System.Text.StringBuilder
            ' Header and Footer are written exactly as they stand. Spread reads slash codes in
            ' them (for example for centring or page numbers), so any such codes appear here as
            ' literal characters. The other PrintInfo settings are ignored, and JobName only
            ' appears in the console message.
            If info.Header <> "" Then text.AppendLine(info.Header).AppendLine()
            ' Only visible columns are written, and only the first NonEmptyRowCount rows. Each
            ' cell is written as its shown Text, with no formatting, spans or grid lines.
            Dim visible = Enumerable.Range(0, sh.ColumnCount).Where(Function(c) sh.Columns(c).Visible).ToList()
            text.AppendLine(String.Join(vbTab, visible.Select(Function(c) sh.Columns(c).Label)))
            For r As Integer = 0 To sh.NonEmptyRowCount - 1
                Dim row = r
                text.AppendLine(String.Join(vbTab, visible.Select(Function(c) sh.Cells(row, c).Text)))
            Next
            If info.Footer <> "" Then text.AppendLine().AppendLine(info.Footer)
            Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Me.Name & " " & Date.Now.ToString("yyyyMMdd-HHmmss-fff") & ".txt")
            IO.File.WriteAllText(path, text.ToString())
            Console.WriteLine("Printed " & Me.Name & " (" & info.JobName & ") to " & path)
        End Sub
    End Class

End Namespace
