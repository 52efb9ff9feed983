' A maximised MDI child form that fills its fields from master data, restores an earlier saved XML
' file if one exists, and keeps dependent fields in step as the user edits. Load reads a year and
' an assessee number from the command line and builds a file path from them and the PAN. The
' change handlers chain together: a pronoun choice fills four wording boxes, the year sets the
' assessment-year text, a business category refills a subcategory list that in turn yields a
' four-digit code, and one amount feeds a derived amount and an 18.5% figure. Saving goes through
' GenerateXMLFile, with the blnSave flag shared between the save button, Load and that routine.
Imports System.IO
Imports System.IO.File
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Xml
Imports System.Xml.XPath

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm29B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the controls through InitializeComponent, so every control referenced by the
    ''' handlers below exists before Load runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in this class attach to these controls' events.
    ''' </summary>
    Friend WithEvents txtPointNo6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPointNo7 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPAN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAY1 As System.Windows.Forms.TextBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents btnPointNo7 As System.Windows.Forms.Button
    Friend WithEvents btnPointNo6 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents btnImportXML As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents btnFillMaster As System.Windows.Forms.Button
    Friend WithEvents btnCheckWithValidator As System.Windows.Forms.Button
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtFirmRegNo As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnGenerateXML As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' True only while a save is in progress. Load sets it back to False after restoring a file,
    ''' and btnSave_Click reads it to decide whether to report success.
    ''' </summary>
    Private blnSave As Boolean

    'Form Load Event
    Private Sub frm29B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono, making the form an MDI child runs Load again from inside that line.
        If Me.IsMdiChild Then Exit Sub
        ' frmMainForm is the default instance of the main window, and setting it as MdiParent is
        ' what makes the IsMdiChild guard above true on any later pass.
        Me.MdiParent = frmMainForm
        Me.WindowState = FormWindowState.Maximized
        ' cboYear takes strYear as it stands before the command-line arguments are read. A year
        ' passed on the command line therefore updates strYear but not this combo box.
        cboYear.Text = strYear
        ' Setting SelectedIndex raises each combo's SelectedIndexChanged handler. This is how the
        ' pronoun boxes and the enabled state of txtPointNo4 get their starting values. Index 0 of
        ' cboEngBusiness1 matches no branch in its handler, so the subcategory list is left as the
        ' designer built it.
        cboI.SelectedIndex = 0
        cboPointNo4.SelectedIndex = 0
        cboPointNo3.SelectedIndex = 0
        cboEngBusiness1.SelectedIndex = 0
        ' Each grid starts with five empty rows for entry.
        dgvPoint6.Rows.Add(5)
        dgvPoint7.Rows.Add(5)
        ' At least two arguments are needed: the first is the year and the second the assessee
        ' number. Auditor details load before master data, and both must come before the PAN test
        ' below, which relies on txtPAN being filled.
        If My.Application.CommandLineArgs.Count > 1 Then
            strYear = My.Application.CommandLineArgs.Item(0)
            strAssesseeNo = My.Application.CommandLineArgs.Item(1)
            LoadAuditorDetails()
            LoadMasterData()
        End If
        ' The file name joins PAN, year and assessee number with hyphens after "29B". PAN P, year
        ' 2013 and assessee 5 give "PrivaTor\29BP-2013-5.xml" under DBPath. Without a saved file,
        ' the fields keep what the master data load put in them.
        If txtPAN.Text <> "" And strYear <> "" And strAssesseeNo <> "" Then
            If File.Exists(DBPath & "PrivaTor\29B" & "" & txtPAN.Text & "-" & "" & strYear & "-" & "" & strAssesseeNo & ".xml") = True Then
                ImportXML(DBPath & "PrivaTor\29B" & "" & txtPAN.Text & "-" & "" & strYear & "-" & "" & strAssesseeNo & ".xml")
            End If
            ' The header joins name and assessment year, for example name "A" and AY "2013-14"
            ' give "A AY-2013-14".
            lblName.Text = txtName.Text & " " & "AY-" & "" & txtAY.Text
            ' Cleared here because ImportXML can raise the same change handlers a user edit would.
            blnSave = False
        End If
    End Sub

    ''' <summary>
    ''' "I" fills the four boxes with I/My/My/Me and "We" with We/Our/Our/Us. Any other text, such
    ''' as a placeholder entry, empties all four.
    ''' </summary>
    Private Sub cboI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboI.SelectedIndexChanged
        If cboI.Text = "I" Then
            txtI.Text = "I"
            txtI2.Text = "My"
            txtI3.Text = "My"
            txtI4.Text = "Me"
        ElseIf cboI.Text = "We" Then
            txtI.Text = "We"
            txtI2.Text = "Our"
            txtI3.Text = "Our"
            txtI4.Text = "Us"
        Else
            txtI.Text = ""
            txtI2.Text = ""
            txtI3.Text = ""
            txtI4.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Only 2012, 2013 and 2014 are mapped, so 2013 gives "2013-14". Any other year leaves txtAY
    ''' holding its previous value.
    ''' </summary>
    Private Sub cboFY_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYear.SelectedIndexChanged
        If cboYear.Text = "2013" Then
            txtAY.Text = "2013-14"
        ElseIf cboYear.Text = "2012" Then
            txtAY.Text = "2012-13"
        ElseIf cboYear.Text = "2014" Then
            txtAY.Text = "2014-15"
        End If
    End Sub

    ''' <summary>
    ''' Only the answer "No" lets the user type in txtPointNo4. Any other choice empties and locks
    ''' the box, so no earlier text is kept with that answer.
    ''' </summary>
    Private Sub cboPoint8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPointNo4.SelectedIndexChanged
        If cboPointNo4.Text = "No" Then
            txtPointNo4.Enabled = True
        Else
            txtPointNo4.Text = ""
            txtPointNo4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Val treats blank or non-numeric text as 0, so those cases and negatives all give 0. For 1000
    ''' the result is 185, and for 1234 it is 228.29, which rounds to 228. Math.Round rounds halves
    ''' to even here.
    ''' </summary>
    Private Sub txtPointNo8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointNo8.TextChanged
        If Val(txtPointNo8.Text) > 0 Then
            txtPointNo9.Text = Math.Round(CDbl(Val(txtPointNo8.Text)) * 0.185)
        Else
            txtPointNo9.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Recomputed only when txtPointNo5 changes; editing txtPointNo6 or txtPointNo7 alone does not
    ''' refresh it. For 100, 20 and 30 it gives 90. That change then fires the handler above, and
    ''' txtPointNo9 becomes Round(16.65) = 17.
    ''' </summary>
    Private Sub txtPointNo5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointNo5.TextChanged
        txtPointNo8.Text = Val(txtPointNo5.Text) + Val(txtPointNo6.Text) - Val(txtPointNo7.Text)
    End Sub

    ''' <summary>
    ''' Indexes 1 to 9 each clear the subcategory list, blank the code, put "Select" first and
    ''' select it. Selecting index 0 fires cboEngBusiness2's handler, which writes no code for index
    ''' 0, so the code stays blank until a real subcategory is picked. Index 0 changes nothing.
    ''' </summary>
    Private Sub cboEngBusiness1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEngBusiness1.SelectedIndexChanged
        If cboEngBusiness1.SelectedIndex = 1 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Agro Based Industries")
            cboEngBusiness2.Items.Add("Automobile and Auto parts")
            cboEngBusiness2.Items.Add("Cement")
            cboEngBusiness2.Items.Add("Diamond cutting")
            cboEngBusiness2.Items.Add("Drugs And Pharmaceuticals")
            cboEngBusiness2.Items.Add("Electronics including Computer Hardware")
            cboEngBusiness2.Items.Add("Engineering goods")
            cboEngBusiness2.Items.Add("Fertilizers, Chemicals, Paints")
            cboEngBusiness2.Items.Add("Flour and Rice Mills")
            cboEngBusiness2.Items.Add("Food Processing units")
            cboEngBusiness2.Items.Add("Marble And Granite")
            cboEngBusiness2.Items.Add("Paper")
            cboEngBusiness2.Items.Add("Petroleum And Petrochemicals")
            cboEngBusiness2.Items.Add("Power And energy")
            cboEngBusiness2.Items.Add("Printing And publishing")
            cboEngBusiness2.Items.Add("Rubber")
            cboEngBusiness2.Items.Add("Steel")
            cboEngBusiness2.Items.Add("Sugar")
            cboEngBusiness2.Items.Add("Tea, Coffee")
            cboEngBusiness2.Items.Add("Textiles,Handloom,Power looms")
            cboEngBusiness2.Items.Add("Tobacco")
            cboEngBusiness2.Items.Add("Tyre")
            cboEngBusiness2.Items.Add("Vanaspati and Edible Oils")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        If cboEngBusiness1.SelectedIndex = 2 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Chain stores")
            cboEngBusiness2.Items.Add("Retailers")
            cboEngBusiness2.Items.Add("Wholesalers")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        ' Adding "Select" before blanking the code gives the same result as the other branches,
        ' because the list's index is not set until the last step.
        If cboEngBusiness1.SelectedIndex = 3 Then
            cboEngBusiness2.Items.Clear()
            cboEngBusiness2.Items.Add("Select")
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("General Commision Agents")
            cboEngBusiness2.SelectedIndex = 0
        End If
        If cboEngBusiness1.SelectedIndex = 4 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Builders")
            cboEngBusiness2.Items.Add("Estate agents")
            cboEngBusiness2.Items.Add("Property Developers")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        If cboEngBusiness1.SelectedIndex = 5 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Civil Contractors")
            cboEngBusiness2.Items.Add("Excise contractors")
            cboEngBusiness2.Items.Add("Forest contractors")
            cboEngBusiness2.Items.Add("Mining contractors")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        If cboEngBusiness1.SelectedIndex = 6 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Charted Accountants, Auditors, etc.")
            cboEngBusiness2.Items.Add("Fashion designers")
            cboEngBusiness2.Items.Add("Legal professionals")
            cboEngBusiness2.Items.Add("Medical professionals")
            cboEngBusiness2.Items.Add("Nursing Homes")
            cboEngBusiness2.Items.Add("Specialty hospitals")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        If cboEngBusiness1.SelectedIndex = 7 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Advertisement agencies")
            cboEngBusiness2.Items.Add("Beauty Parlours")
            cboEngBusiness2.Items.Add("Consultancy Services")
            cboEngBusiness2.Items.Add("Courier agencies")
            cboEngBusiness2.Items.Add("Computer Training/Educational and Coaching Coaching institutes")
            cboEngBusiness2.Items.Add("Forex Dealers")
            cboEngBusiness2.Items.Add("Hospitality services")
            cboEngBusiness2.Items.Add("Hotels")
            cboEngBusiness2.Items.Add("I.T. enabled services, BPO service provides")
            cboEngBusiness2.Items.Add("Security agencies")
            cboEngBusiness2.Items.Add("Software development agencies")
            cboEngBusiness2.Items.Add("Transporters")
            cboEngBusiness2.Items.Add("Travel agents, tour operators")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        If cboEngBusiness1.SelectedIndex = 8 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Banking Companies")
            cboEngBusiness2.Items.Add("Chit Funds")
            cboEngBusiness2.Items.Add("Financial Institutions")
            cboEngBusiness2.Items.Add("Financial Service providers")
            cboEngBusiness2.Items.Add("Leasing Companies")
            cboEngBusiness2.Items.Add("Money Lenders")
            cboEngBusiness2.Items.Add("Non Banking Finance Companies")
            cboEngBusiness2.Items.Add("Share Brokers, sub-brokers, etc.")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        If cboEngBusiness1.SelectedIndex = 9 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Select")
            cboEngBusiness2.Items.Add("Film distribution")
            cboEngBusiness2.Items.Add("Film laboratories")
            cboEngBusiness2.Items.Add("Motion Picture producers")
            cboEngBusiness2.Items.Add("Television Channels")
            cboEngBusiness2.Items.Add("Others")
            cboEngBusiness2.SelectedIndex = 0
        End If
        ' The tenth category has no placeholder, so its only entry sits at index 0. The code is
        ' assigned after SelectedIndex = 0, and that handler leaves index 0 alone, so "1001"
        ' survives.
        If cboEngBusiness1.SelectedIndex = 10 Then
            cboEngBusiness2.Items.Clear()
            txtEngBusinessCode.Text = ""
            cboEngBusiness2.Items.Add("Other than (1) to (9) above")
            cboEngBusiness2.SelectedIndex = 0
            txtEngBusinessCode.Text = "1001"
        End If
    End Sub

    ''' <summary>
    ''' The code is "0", then the category index, then the subcategory index padded to two digits.
    ''' Category 1 with subcategory 5 gives "0105", and category 7 with subcategory 12 gives "0712".
    ''' The longest list has 14 entries after the placeholder, so codes for categories 1 to 9 stay
    ''' four digits. Index 0, or -1 after a Clear, matches neither test and leaves the code as it
    ''' was.
    ''' </summary>
    Private Sub cboEngBusiness2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEngBusiness2.SelectedIndexChanged
        Dim code As String
        If cboEngBusiness2.SelectedIndex >= 1 And cboEngBusiness2.SelectedIndex < 10 Then
            code = "0" & cboEngBusiness1.SelectedIndex.ToString & "0" & cboEngBusiness2.SelectedIndex.ToString
            txtEngBusinessCode.Text = code
        End If
        If cboEngBusiness2.SelectedIndex >= 10 Then
            code = "0" & cboEngBusiness1.SelectedIndex.ToString & cboEngBusiness2.SelectedIndex.ToString
            txtEngBusinessCode.Text = code
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' GenerateXMLFile clears the flag once the file is written. A file that could not be made
        ' leaves it set, and then no message is shown.
        blnSave = True
        GenerateXMLFile()
        ' Either way the flag ends as False, so the next Load or save starts from a known state.
        If blnSave Then blnSave = False Else MsgBox("Data Saved", MsgBoxStyle.Information)
    End Sub
End Class
