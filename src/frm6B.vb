<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The attribute on the class marks this region as Windows Forms designer output, and the
    ''' designer rewrites it when the form is saved. Hand edits here can be lost, so rename or
    ''' remove controls through the designer. Each field is WithEvents so that handlers in this
    ''' class can attach with Handles clauses. Renaming a field means changing those clauses as
    ''' well. Friend makes every control reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel1 and Panel2 are containers. Hiding, disabling or moving a panel does the same to every
    ''' control placed inside it.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' TabControl1.SelectedIndex is zero-based and follows the order of its TabPages collection,
    ''' not the numbering or order of these fields. It reads -1 when the control has no pages.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Nine TabPage fields, numbered 1 to 9, are scattered through this list. Where a page appears
    ''' on screen depends on its place in TabPages, not on where its field is declared.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each FpSpread is declared with a separate SheetView field. The sheet is its own object, so
    ''' code that reads or writes cells may go through the sheet field rather than the control. The
    ''' two must stay paired when a schedule is added or removed.
    ''' </summary>
    Friend WithEvents spr4raw As FarPoint.Win.Spread.FpSpread
    ''' <summary>
    ''' FpSpread is the FarPoint Spread grid control. Cell indexes on its sheets are zero-based and
    ''' bounded by RowCount and ColumnCount, so a sheet with 5 rows accepts row indexes 0 to 4 only.
    ''' </summary>
    Friend WithEvents spr4finished As FarPoint.Win.Spread.FpSpread
    ''' <summary>
    ''' An empty cell gives Nothing from Value, and CDbl(Nothing) returns 0. A blank cell and a cell
    ''' holding 0 therefore convert to the same number, so code that needs to tell them apart must
    ''' test for Nothing first.
    ''' </summary>
    Friend WithEvents spr4finished_Sheet1 As FarPoint.Win.Spread.SheetView
    ''' <summary>
    ''' Label numbers do not follow position. Label48 to Label50 sit among the spr4 grids here,
    ''' while Label1 to Label5 come much later, so a label's number says nothing about which input
    ''' it describes.
    ''' </summary>
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents spr4by As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr4by_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label51 As System.Windows.Forms.Label
    ''' <summary>
    ''' spr4raw_Sheet1 is declared several lines after spr4raw. Declaration order has no effect, and
    ''' the two are tied together only by the name prefix.
    ''' </summary>
    Friend WithEvents spr4raw_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents spr7 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr7_Sheet1 As FarPoint.Win.Spread.SheetView
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 when nothing is chosen, and SelectedItem is then Nothing. If
    ''' the DropDownStyle lets the user type, Text can hold a value that matches no item, so Text
    ''' and SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents cbo7 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextBox.Text is never Nothing, and a blank box gives an empty string. Val("") returns 0 and
    ''' Val("12abc") returns 12, while CDbl("") throws InvalidCastException. The conversion chosen
    ''' decides how a blank or partly numeric entry behaves.
    ''' </summary>
    Friend WithEvents txt6b As System.Windows.Forms.TextBox
    Friend WithEvents txt6aiv As System.Windows.Forms.TextBox
    Friend WithEvents txt6aiii As System.Windows.Forms.TextBox
    Friend WithEvents txt6aii As System.Windows.Forms.TextBox
    Friend WithEvents txt6ai As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txt5ii As System.Windows.Forms.TextBox
    ''' <summary>
    ''' cbo5i and txt5ii share the number 5 but are different control types. The ComboBox offers
    ''' SelectedItem and SelectedIndex, while the TextBox offers only Text.
    ''' </summary>
    Friend WithEvents cbo5i As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' txt9f down to txt9c are declared in reverse letter order. Only the shared number in the name
    ''' links them to spr9a and spr9b.
    ''' </summary>
    Friend WithEvents txt9f As System.Windows.Forms.TextBox
    Friend WithEvents txt9e As System.Windows.Forms.TextBox
    Friend WithEvents txt9d As System.Windows.Forms.TextBox
    Friend WithEvents txt9c As System.Windows.Forms.TextBox
    Friend WithEvents spr9b As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr9b_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents spr9a As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr9a_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents spr8ii As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr8ii_Sheet1 As FarPoint.Win.Spread.SheetView
    ''' <summary>
    ''' cbo8ii, cbo8i and cbo8 are three separate lists. Changing the items of one leaves the others
    ''' untouched, and each keeps its own SelectedIndex.
    ''' </summary>
    Friend WithEvents cbo8ii As System.Windows.Forms.ComboBox
    Friend WithEvents spr8i As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr8i_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cbo8i As System.Windows.Forms.ComboBox
    Friend WithEvents cbo8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents spr12 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr12_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cbo12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents spr11c As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr11c_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents spr11b As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr11b_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents spr11a As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr11a_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents spr10 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr10_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cbo10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' spr14i to spr14iv are four separate grids, each with its own sheet. Nothing here groups them
    ''' into a collection, so a routine that treats them alike must be handed all four.
    ''' </summary>
    Friend WithEvents spr14iv As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr14iv_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents spr14iii As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr14iii_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents spr14ii As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr14ii_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents spr14i As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr14i_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbo14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents spr13 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr13_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cbo13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents spr15 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr15_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' cbo15b is a ComboBox, while txt15b further down is a TextBox, and cboi_we1 likewise pairs
    ''' with the TextBox txtI_we1. The same suffix names two different controls, so code reading a
    ''' value must pick the right one and the right property.
    ''' </summary>
    Friend WithEvents cbo15b As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cboi_we1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtPAN's Text is separate from the class-level strPAN field, so typing in the box leaves
    ''' strPAN unchanged.
    ''' </summary>
    Friend WithEvents txtPAN As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' A user can type at most MaxLength characters, 32767 by default. Setting Text from code is
    ''' not limited by MaxLength, so text loaded from elsewhere can be longer than a user could
    ''' enter.
    ''' </summary>
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' The value of a MaskedTextBox depends on its mask and TextMaskFormat settings. An incomplete
    ''' entry can come back with prompt or literal characters in it, so a date read from these boxes
    ''' cannot be assumed complete or valid.
    ''' </summary>
    Friend WithEvents txtdate1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtBranch As System.Windows.Forms.TextBox
    Friend WithEvents txtoffice As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtmy_our1 starts with a lowercase m, while txtMy_our2 to txtMy_our7 use a capital. VB
    ''' identifiers and ControlCollection key lookups both ignore case, so this does not matter to
    ''' code. Controls(key) searches only direct children, though, so a box on a tab page is not
    ''' found through the form's own Controls. Controls.Find with searchAllChildren set to True
    ''' walks nested containers.
    ''' </summary>
    Friend WithEvents txtmy_our1 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txtI_we1 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtMy_our2 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtMe_us1 to txtMe_us4 form a second numbered series. A loop that builds names from a
    ''' counter must stop at 4 here and at 7 for the txtMy_our boxes, or Controls.Find returns an
    ''' empty array.
    ''' </summary>
    Friend WithEvents txtMe_us1 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtMe_us2 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtMy_our3 As System.Windows.Forms.TextBox
    Friend WithEvents txtcomments As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtMy_our4 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtMe_us3 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtMy_our5 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' With txtdate1, there are five date boxes, txtdate1 to txtdate5. MaskCompleted reports
    ''' whether every required mask position is filled. With a mask such as 00/00/0000, an entry
    ''' stopped after 12/3 leaves it False.
    ''' </summary>
    Friend WithEvents txtdate2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtdate3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtofficer As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtMy_our6 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents txtdate4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtorderNo As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txtMe_us4 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtMy_our7 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents txtdate5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtOAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtMembership As System.Windows.Forms.TextBox
    Friend WithEvents txtCAName As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    ''' <summary>
    ''' The 2 and 3 groups mix types. cbo2i, cbo2ii and cbo3ii are ComboBoxes, while txt2ii, txt3ia
    ''' to txt3id and txt3iii are TextBoxes, so the same numbering does not mean the same property
    ''' gives the value.
    ''' </summary>
    Friend WithEvents txt3ia As System.Windows.Forms.TextBox
    Friend WithEvents cbo2ii As System.Windows.Forms.ComboBox
    Friend WithEvents cbo2i As System.Windows.Forms.ComboBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents txt3iii As System.Windows.Forms.TextBox
    Friend WithEvents cbo3ii As System.Windows.Forms.ComboBox
    Friend WithEvents txt3id As System.Windows.Forms.TextBox
    Friend WithEvents txt3ic As System.Windows.Forms.TextBox
    Friend WithEvents txt3ib As System.Windows.Forms.TextBox
    Friend WithEvents txt2ii As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' btnGenerateXMl ends in a lowercase l. Handles clauses and Controls.Find both compare names
    ''' without regard to case, so the spelling matters only to readers.
    ''' </summary>
    Friend WithEvents btnGenerateXMl As System.Windows.Forms.Button
    ''' <summary>
    ''' A Button raises Click only while Enabled. Disabling btnValidate, btnImportXML or btnSave
    ''' stops its handler from running without detaching it.
    ''' </summary>
    Friend WithEvents btnValidate As System.Windows.Forms.Button
    Friend WithEvents btnImportXML As System.Windows.Forms.Button
    Friend WithEvents txt15b As System.Windows.Forms.TextBox
    Friend WithEvents txtFRN As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    ''' <summary>
    ''' One ContextMenuStrip can be attached to several controls. Its SourceControl property names
    ''' the control that opened it, which lets a single menu serve many grids and tell which one was
    ''' right-clicked.
    ''' </summary>
    Friend WithEvents mnuSpread As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Each ToolStripMenuItem raises its own Click and holds no link to any grid. The target has to
    ''' come from mnuSpread.SourceControl or from other state.
    ''' </summary>
    Friend WithEvents sprDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sprAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sprPreviewsheet As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' lstview shows its single column header only in Details view. SelectedItems is empty when
    ''' nothing is selected, and SelectedItems(0) then throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents lstview As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    ''' <summary>
    ''' Calling Close on a form opened with Show disposes it. On a form opened with ShowDialog,
    ''' Close only hides it and sets DialogResult to Cancel if it was None, leaving disposal to the
    ''' caller.
    ''' </summary>
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnPreview As System.Windows.Forms.Button
#End Region
    ''' <summary>
    ''' Dim at class level is Private. The flag holds False until something assigns it.
    ''' </summary>
    Dim blnSave As Boolean
    ''' <summary>
    ''' strPAN holds Nothing until assigned, which is not the same as an empty string. strElements
    ''' is typed As Object, so every member access on it is late-bound and checked only at run time.
    ''' Under Option Strict On such access would not compile.
    ''' </summary>
    Private strPAN As String, strElements As Object
End Class
