Imports PrivaTor.My.MyProject
Imports FarPoint.Win.Spread

''' <summary>The grid as a user works it, through Form 3CEB's point 11A handlers.</summary>
<Collection("Program")>
Public Class GridTests
    Implements IDisposable

    Private ReadOnly main As frmMainForm
    Private ReadOnly frm As frm3CEB
    Private ReadOnly grid As DataGridView
    Private intChanges As Integer

    Public Sub New()
        ProgramFixture.SetCommandLine("2014", "1", "1")
        main = Forms.frmMainForm
        main.Show()
        Using New Dialogs
            Raise(main, "Form3CEBToolStripMenuItem_Click")
        End Using
        frm = Forms.frm3CEB
        frm.cboPartB11A.SelectedIndex = 1
        grid = CType(frm.sprPartB11A.Controls(0), DataGridView)
        ' The user goes to the point's tab, where the grid is shown.
        Dim page As Control = frm.sprPartB11A
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        System.Windows.Forms.Application.DoEvents()
        AddHandler frm.sprPartB11A.Change, Sub(s, e) intChanges += 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseProgram()
    End Sub

    ''' <summary>Types into a cell as a user does: select it, edit, leave the edit.</summary>
    Private Sub TypeInto(ByVal intRow As Integer, ByVal intCol As Integer, ByVal strText As String)
        System.Windows.Forms.Application.DoEvents()
        grid.CurrentCell = grid(intCol, intRow)
        grid.BeginEdit(True)
        grid.EditingControl.Text = strText
        grid.EndEdit()
    End Sub

    <Fact>
    Public Sub TypedAmounts_AreKept_RaiseChangeOnce_AndSumIntoTheTotal()
        TypeInto(0, 6, "100")
        TypeInto(1, 6, "250")
        Assert.Equal(2, intChanges)
        Assert.Equal(100.0, frm.sprPartB11A_Sheet1.Cells(0, 6).Value)
        Assert.Equal("350", frm.txtPart2Total111.Text)
        Assert.Equal(2, frm.sprPartB11A_Sheet1.NonEmptyRowCount)
        TypeInto(1, 6, "250")
        Assert.Equal(2, intChanges)
    End Sub

    <Fact>
    Public Sub TabPastTheLastRow_AddsARowAndMovesIntoIt()
        Dim sheet = frm.sprPartB11A_Sheet1
        Dim intRows = sheet.RowCount
        grid.CurrentCell = grid(sheet.ColumnCount - 1, intRows - 1)
        Dim processCmdKey = GetType(FpSpread).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        processCmdKey.Invoke(frm.sprPartB11A, New Object() {New Message, Keys.Tab})
        Assert.Equal(intRows + 1, sheet.RowCount)
        Assert.Equal(intRows, grid.CurrentCell.RowIndex)
    End Sub

    <Fact>
    Public Sub No_ClearsEveryUsedRowAndDisablesTheGrid_YesTakesInputAgain()
        TypeInto(0, 6, "100")
        TypeInto(4, 7, "40")
        frm.cboPartB11A.SelectedIndex = 2
        Assert.Equal(0, frm.sprPartB11A_Sheet1.NonEmptyRowCount)
        Assert.Null(frm.sprPartB11A_Sheet1.Cells(4, 7).Value)
        Assert.False(frm.sprPartB11A.Enabled)
        frm.cboPartB11A.SelectedIndex = 1
        TypeInto(0, 7, "5")
        Assert.Equal("5", frm.txtPart2Total112.Text)
    End Sub
End Class
