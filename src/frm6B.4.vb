' Loads a previously saved XML copy of this form back into its controls, and makes some text boxes
' editable only when a matching combo box is set to its second entry. The import button picks a
' file, and ImportXML walks the document's top-level elements and hands each known section to a
' loader. Those loaders fan out to per-point and per-table loaders that fill text boxes, combo
' boxes and spreadsheet rows. All of them share the strElements field for the element name being
' matched. Setting a combo box in a loader raises the same SelectedIndexChanged handlers a user
' would, so those handlers clear and enable or disable the dependent fields during an import too.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.Xml
Imports System.IO

Partial Public Class frm6B
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Index 1 enables the details box for typing, and index 0 or 2 disables it. Both paths clear
    ''' the text, so a change in either direction discards earlier details; any other index leaves
    ''' the box untouched.
    ''' </summary>
    Private Sub cbo2ii_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo2ii.SelectedIndexChanged
        If cbo2ii.SelectedIndex = 1 Then
            txt2ii.Enabled = True
            txt2ii.Text = ""
        End If
        If cbo2ii.SelectedIndex = 2 Or cbo2ii.SelectedIndex = 0 Then
            txt2ii.Enabled = False
            txt2ii.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same rule as cbo2ii, applied to txt3iii: index 1 enables it, index 0 or 2 disables it, and
    ''' every handled change empties it.
    ''' </summary>
    Private Sub cbo3ii_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo3ii.SelectedIndexChanged
        If cbo3ii.SelectedIndex = 1 Then
            txt3iii.Enabled = True
            txt3iii.Text = ""
        End If
        If cbo3ii.SelectedIndex = 2 Or cbo3ii.SelectedIndex = 0 Then
            txt3iii.Text = ""
            txt3iii.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Unlike the two handlers above, every index other than 1, including -1 for no selection,
    ''' disables and clears txt15b.
    ''' </summary>
    Private Sub cbo15b_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo15b.SelectedIndexChanged
        If cbo15b.SelectedIndex = 1 Then
            txt15b.Text = ""
            txt15b.Enabled = True
        Else
            txt15b.Text = ""
            txt15b.Enabled = False
        End If
    End Sub
    Private Sub btnImportXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportXML.Click
        Dim importFile As New OpenFileDialog()
        importFile.DefaultExt = ".xml"
        importFile.Filter = "XML File (*.xml)|*.xml"
        Dim result As DialogResult = importFile.ShowDialog
        ' Only Cancel stops here; any other dialog result goes on to import the chosen file name.
        If result = Windows.Forms.DialogResult.Cancel Then
            Return
        End If
        ImportXML(importFile.FileName)
    End Sub

    Private Sub ImportXML(ByVal FileName As String)
        ' Any runtime error, such as a missing file, bad XML or a date CDate cannot parse, stops
        ' the import, including one raised inside a called loader, and is reported to the user.
        ' Fields filled before the error keep their values.
        On Error GoTo ImportFailed
        Dim docs As New XmlDocument()
        ' With no resolver, no external resources such as DTDs or entities are fetched while the
        ' file loads.
        docs.XmlResolver = Nothing
        docs.Load(FileName)
        Dim intCntr As Integer
        Dim intCntr1 As Integer
        Dim Node1 As XmlNode
        ' Only direct children of the root element are visited here; each section loader walks its
        ' own subtree.
        For intCntr = 0 To docs.DocumentElement.ChildNodes.Count - 1
            Node1 = docs.DocumentElement.ChildNodes(intCntr)
            If Node1.Equals(Nothing) Then Exit Sub
            ' A node with no child nodes skips straight to the next top-level node.
            If Node1.ChildNodes.Count = 0 Then
                GoTo NextnodeAfillingdata
            End If
            ' A top-level name such as "ns2:Declaration" (length 15) becomes Substring(4, 11),
            ' which is "Declaration". Child elements are later matched by their full Name with no
            ' stripping, so a prefixed child matches no case in the loaders.
            If Node1.Name.StartsWith("ns2:") Or Node1.Name.StartsWith("ns3:") Then
                strElements = Node1.Name.Substring(4, ((Node1.Name.Length) - 4))
            Else
                strElements = Node1.Name

            End If
            Select Case strElements

                ' These sections are recognised but load nothing, and any other unrecognised
                ' top-level name is skipped silently as well.
                Case "CreationInfo", "Form_Details"
                Case "Declaration"
                    ' The parentheses pass copies of the references, so a loader cannot reassign
                    ' this method's docs or Node1 variables.
                    LoadDeclaration((docs), (Node1))


                Case "Annexture"
                    LoadAnnexture((docs), (Node1))

            End Select
NextnodeAfillingdata:
        Next
        Exit Sub
ImportFailed:
        MessageBox.Show("The file could not be imported: " & Err.Description)
    End Sub
    Public Sub LoadDeclaration(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim i As Integer

        For i = 0 To root.ChildNodes.Count - 1
            ' Select Case evaluates strElements once, so the called loaders overwriting the shared
            ' field does not change which case has already been chosen here.
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "Point1"
                    LoadPoint1(document, root.ChildNodes(i))
                Case "Point2"
                    LoadPoint2(document, root.ChildNodes(i))
                Case "Point3"
                    LoadPoint3(document, root.ChildNodes(i))
                Case "Place" : txtPlace.Text = root.ChildNodes(i).InnerText
                ' CDate parses the text with the current culture, and the result is always shown
                ' as day/month/year; for example, a parsed 31 March 2015 is written as
                ' "31/03/2015".
                Case "Date" : txtdate5.Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "Name" : txtCAName.Text = root.ChildNodes(i).InnerText
                Case "MemNo" : txtMembership.Text = root.ChildNodes(i).InnerText
                Case "Address" : txtOAddress.Text = root.ChildNodes(i).InnerText
                Case "FirmRegNum" : txtFRN.Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    Public Sub LoadPoint1(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim i As Integer
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                ' Only the exact text "1" selects index 1; any other value, including empty text,
                ' selects index 2.
                Case "IWe1" : If root.ChildNodes(i).InnerText = "1" Then cboi_we1.SelectedIndex = 1 Else cboi_we1.SelectedIndex = 2
                Case "AssesseeName" : txtname.Text = root.ChildNodes(i).InnerText
                Case "AssesseeAddress" : txtaddress.Text = root.ChildNodes(i).InnerText
                Case "AssesseePAN" : txtPAN.Text = root.ChildNodes(i).InnerText
                Case "BalanceSheetYearEnding" : txtdate1.Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "HeadOfficeLocation" : txtoffice.Text = root.ChildNodes(i).InnerText
                Case "BranchLocation" : txtBranch.Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    Public Sub LoadPoint2(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim i As Integer
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "Comments" : txtcomments.Text = root.ChildNodes(i).InnerText
                ' Point2 has its own BalanceSheetYearEnding, written to txtdate2 and kept separate
                ' from Point1's txtdate1.
                Case "BalanceSheetYearEnding" : txtdate2.Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "AccYearEnding" : txtdate3.Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
            End Select
        Next
    End Sub
    Public Sub LoadPoint3(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim i As Integer
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "AOName" : txtofficer.Text = root.ChildNodes(i).InnerText
                Case "OrderNo" : txtorderNo.Text = root.ChildNodes(i).InnerText
                Case "OrderDate" : txtdate4.Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills the annexure controls from one Annexture element, handling each child by name. Simple
    ''' values go to text boxes and Y/N-style codes go to combo indexes (1 for the first choice, 2
    ''' for the other). Repeated table elements are passed to loaders along with a row index.
    ''' </summary>
    Public Sub LoadAnnexture(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim i As Integer
        ' Each counter is the next spreadsheet row for one repeating element type; for example,
        ' the third PaymentDetails element gets j = 2. Each counter is advanced only after its
        ' loader returns, so rows fill in document order starting at 0.
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim l As Integer = 0
        Dim m As Integer = 0
        Dim n As Integer = 0
        Dim o As Integer = 0
        Dim p As Integer = 0
        Dim q As Integer = 0
        Dim r As Integer = 0
        Dim s As Integer = 0
        Dim t As Integer = 0
        Dim u As Integer = 0
        Dim v As Integer = 0
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "AccBoosDetails" : txt1.Text = root.ChildNodes(i).InnerText
                Case "AccountingMethod" : If root.ChildNodes(i).InnerText = "CASH" Then cbo2i.SelectedIndex = 1 Else cbo2i.SelectedIndex = 2
                ' Setting cbo2ii fires its handler, which empties txt2ii when the index actually
                ' changes. ChangeDetailsOfAccMethod therefore survives only if it comes after this
                ' element in the file. Details are still written when the choice is "N", into a
                ' disabled box.
                Case "ChangeInMethodOfAcc" : If root.ChildNodes(i).InnerText = "Y" Then cbo2ii.SelectedIndex = 1 Else cbo2ii.SelectedIndex = 2
                Case "ChangeDetailsOfAccMethod" : txt2ii.Text = root.ChildNodes(i).InnerText
                Case "RawMaterials" : txt3ia.Text = root.ChildNodes(i).InnerText
                Case "Stores" : txt3ib.Text = root.ChildNodes(i).InnerText
                Case "WorkInProgress" : txt3ic.Text = root.ChildNodes(i).InnerText
                Case "StockInTrade" : txt3id.Text = root.ChildNodes(i).InnerText
                Case "ChangeInMethodOfEval" : If root.ChildNodes(i).InnerText = "Y" Then cbo3ii.SelectedIndex = 1 Else cbo3ii.SelectedIndex = 2
                ' Same ordering rule as txt2ii: the text is kept only if ChangeInMethodOfEval was
                ' set earlier in the file, since the cbo3ii handler clears txt3iii.
                Case "ProfitOrLossAffected" : txt3iii.Text = root.ChildNodes(i).InnerText
                Case "QuntitativeDetails" : LoadQuantitativeDetails(document, root.ChildNodes(i))
                ' "Y" gives 1 and anything else gives 2 first; the next line then overrides "X" to
                ' 3, so an "X" briefly passes through index 2.
                Case "PhysicalVerConducted" : If root.ChildNodes(i).InnerText = "Y" Then cbo5i.SelectedIndex = 1 Else cbo5i.SelectedIndex = 2
                    If root.ChildNodes(i).InnerText = "X" Then cbo5i.SelectedIndex = 3
                Case "Descrepancies" : txt5ii.Text = root.ChildNodes(i).InnerText
                Case "Expenditure" : LoadExpenditure(document, root.ChildNodes(i))
                Case "IsFirm" : If root.ChildNodes(i).InnerText = "Y" Then cbo7.SelectedIndex = 1 Else cbo7.SelectedIndex = 2
                Case "PaymentDetails" : LoadPaymentDetails(document, root.ChildNodes(i), j) : j = j + 1
                Case "IsCompany" : If root.ChildNodes(i).InnerText = "Y" Then cbo8.SelectedIndex = 1 Else cbo8.SelectedIndex = 2
                Case "SpentOnStakeHolder" : If root.ChildNodes(i).InnerText = "Y" Then cbo8i.SelectedIndex = 1 Else cbo8i.SelectedIndex = 2
                Case "ExpenditureForStakeHolder" : LoadExpenditureForStakeHolder(document, root.ChildNodes(i), k) : k = k + 1
                Case "SpentAssetOnStakeHolder" : If root.ChildNodes(i).InnerText = "Y" Then cbo8ii.SelectedIndex = 1 Else cbo8ii.SelectedIndex = 2
                Case "ExpendAsAssetForStakeHolder" : LoadExpendAsAssetForStakeHolder(document, root.ChildNodes(i), l) : l = l + 1
                Case "NonDeductible40A" : LoadNonDeductible40A(document, root.ChildNodes(i))
                Case "Hundi" : LoadHundi(document, root.ChildNodes(i))
                Case "ProformaCredits_Drawback_Refund" : LoadProformaCredits_Drawback_Refund(document, root.ChildNodes(i), m) : m = m + 1
                Case "IncomeCreditedToPLAcc" : LoadIncomeCreditedToPLAcc(document, root.ChildNodes(i), n) : n = n + 1
                Case "ContLiabilityDbtdToPLAcc" : LoadContLiabilityDbtdToPLAcc(document, root.ChildNodes(i), o) : o = o + 1
                Case "LoanFromNonBank" : If root.ChildNodes(i).InnerText = "Y" Then cbo12.SelectedIndex = 1 Else cbo12.SelectedIndex = 2
                Case "NonBankLoan" : LoadNonBankLoan(document, root.ChildNodes(i), p) : p = p + 1
                Case "LoanFromBank" : If root.ChildNodes(i).InnerText = "Y" Then cbo13.SelectedIndex = 1 Else cbo13.SelectedIndex = 2
                Case "BankLoan" : LoadBankLoan(document, root.ChildNodes(i), q) : q = q + 1
                ' Only Y, N and X set cbo14, to 1, 2 and 3; any other value leaves its current
                ' selection unchanged.
                Case "TaxDeductedAtSource" : If root.ChildNodes(i).InnerText = "Y" Then cbo14.SelectedIndex = 1
                    If root.ChildNodes(i).InnerText = "N" Then cbo14.SelectedIndex = 2
                    If root.ChildNodes(i).InnerText = "X" Then cbo14.SelectedIndex = 3
                Case "DeductableNotDeducted" : LoadDeductableNotDeducted(document, root.ChildNodes(i), r) : r = r + 1
                Case "ShortfallOnAccount" : LoadShortfallOnAccount(document, root.ChildNodes(i), s) : s = s + 1
                Case "LateDeduction" : LoadLateDeduction(document, root.ChildNodes(i), t) : t = t + 1
                Case "DeductedNotCredited" : LoadDeductedNotCredited(document, root.ChildNodes(i), u) : u = u + 1
                Case "PrevYear_Tax_Duty" : LoadPrevYear_Tax_Duty(document, root.ChildNodes(i), v) : v = v + 1
                ' As with cbo14, only Y or N change cbo15b. Its handler clears txt15b, so the
                ' details element must follow this one to be kept.
                Case "AmntDtDescrepancy" : If root.ChildNodes(i).InnerText = "Y" Then cbo15b.SelectedIndex = 1
                    If root.ChildNodes(i).InnerText = "N" Then cbo15b.SelectedIndex = 2
                Case "AmntDtDescrepancyDetails" : txt15b.Text = root.ChildNodes(i).InnerText
                ' Any child name not listed above, including a namespace-prefixed one, is shown to
                ' the user as a message box and then skipped, and the loop continues.
                Case Else : MessageBox.Show((strElements.ToString()))
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Writes one PrevYear_Tax_Duty element into row v of spr15's sheet. The three known children
    ''' go to columns 0 to 2, and any missing child leaves that cell as it was.
    ''' </summary>
    Public Sub LoadPrevYear_Tax_Duty(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal v As Integer)
        Dim i As Integer
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "Description_Tax_Duty" : spr15_Sheet1.Cells(v, 0).Text = root.ChildNodes(i).InnerText
                ' Unlike the date fields elsewhere, the payment date is copied as raw text, with
                ' no CDate parsing or reformatting.
                Case "PaymentDate" : spr15_Sheet1.Cells(v, 1).Text = root.ChildNodes(i).InnerText
                Case "AmountPaid" : spr15_Sheet1.Cells(v, 2).Text = root.ChildNodes(i).InnerText

            End Select
        Next
    End Sub
End Class
