' Handles the events of this part of frm10B. The combo-box handlers turn a grid or text box on or
' off from the user's choice, and clear it when it is turned off. The text handlers copy header
' fields into matching Part 3 boxes, and a change in the Part 3 grid recomputes two column totals.
' Choosing the fifth tab calls ValidateFile. The XML import picks a file, checks it with
' IsReadableXml, calls ClearDetails, and then ImportXML sends each top-level section of the file
' to LoadDeclaration or LoadAnnexture.
Imports System.Xml

Partial Public Class frm10B
    Inherits System.Windows.Forms.Form

    '==================================================================================================================
    '   ComboBox SelectedIndex Changed Event Entries - Controls disabled/enabled based on user selection
    '==================================================================================================================

    Private Sub cboPart23_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart23.SelectedIndexChanged
        ' Index 1 enables the grid. Index -1 (no selection) does nothing, so the grid keeps its
        ' current state. Any other index clears rows 0 to NonEmptyRowCount-1 across every column
        ' and then disables the grid. For example, choosing index 0 with three filled rows calls
        ' ClearRange(0, 0, 3, ColumnCount, True), so a disabled grid never keeps entries.
        Select Case cboPart23.SelectedIndex
            Case -1
            Case 1
                sprPart23.Enabled = True
            Case Else
                sprPart23_Sheet1.ClearRange(0, 0, sprPart23_Sheet1.NonEmptyRowCount, sprPart23_Sheet1.ColumnCount, True)
                sprPart23.Enabled = False
        End Select
    End Sub

    Private Sub cboPart24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart24.SelectedIndexChanged
        ' Same rule as cboPart23: index 1 enables sprPart24, any other index except -1 clears and
        ' disables it.
        Select Case cboPart24.SelectedIndex
            Case -1
            Case 1
                sprPart24.Enabled = True
            Case Else
                sprPart24_Sheet1.ClearRange(0, 0, sprPart24_Sheet1.NonEmptyRowCount, sprPart24_Sheet1.ColumnCount, True)
                sprPart24.Enabled = False
        End Select
    End Sub

    Private Sub cboPart25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart25.SelectedIndexChanged
        ' Same enable, or clear-and-disable, rule, applied to sprPart25.
        Select Case cboPart25.SelectedIndex
            Case -1
            Case 1
                sprPart25.Enabled = True
            Case Else
                sprPart25_Sheet1.ClearRange(0, 0, sprPart25_Sheet1.NonEmptyRowCount, sprPart25_Sheet1.ColumnCount, True)
                sprPart25.Enabled = False
        End Select
    End Sub

    Private Sub cboPart26_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart26.SelectedIndexChanged
        ' Same enable, or clear-and-disable, rule, applied to sprPart26.
        Select Case cboPart26.SelectedIndex
            Case -1
            Case 1
                sprPart26.Enabled = True
            Case Else
                sprPart26_Sheet1.ClearRange(0, 0, sprPart26_Sheet1.NonEmptyRowCount, sprPart26_Sheet1.ColumnCount, True)
                sprPart26.Enabled = False
        End Select
    End Sub

    Private Sub cboPart27_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart27.SelectedIndexChanged
        ' Same enable, or clear-and-disable, rule, applied to sprPart27.
        Select Case cboPart27.SelectedIndex
            Case -1
            Case 1
                sprPart27.Enabled = True
            Case Else
                sprPart27_Sheet1.ClearRange(0, 0, sprPart27_Sheet1.NonEmptyRowCount, sprPart27_Sheet1.ColumnCount, True)
                sprPart27.Enabled = False
        End Select
    End Sub

    Private Sub cboPart28_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPart28.SelectedIndexChanged
        ' Same enable, or clear-and-disable, rule, applied to sprPart28.
        Select Case cboPart28.SelectedIndex
            Case -1
            Case 1
                sprPart28.Enabled = True
            Case Else
                sprPart28_Sheet1.ClearRange(0, 0, sprPart28_Sheet1.NonEmptyRowCount, sprPart28_Sheet1.ColumnCount, True)
                sprPart28.Enabled = False
        End Select
    End Sub

    Private Sub txtPlace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlace.TextChanged
        ' The copy runs on every keystroke and goes one way only, so an edit made directly in the
        ' Part 3 box is overwritten by the next change here.
        txtPart3Palce.Text = txtPlace.Text
    End Sub

    Private Sub txtdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdate.TextChanged
        ' One-way mirror into the Part 3 date box, refreshed on every change.
        txtPart3Date.Text = txtdate.Text
    End Sub

    Private Sub txtCAaddr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCAaddr.TextChanged
        ' One-way mirror into the Part 3 address box, refreshed on every change.
        txtPart3CAAddress.Text = txtCAaddr.Text
    End Sub

    Private Sub txtmembership_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmembership.TextChanged
        ' One-way mirror into the Part 3 membership box, refreshed on every change.
        txtPart3MembershipNo.Text = txtmembership.Text
    End Sub

    Private Sub sprPart3_Change(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart3.Change
        'Variables
        Dim iRow As Integer

        ' Only edits in columns 2 or 3 trigger a recount. Both totals are rebuilt from zero each
        ' time rather than adjusted by the one changed cell.
        If e.Column = 2 Or e.Column = 3 Then
            txtPart31.Text = ""
            txtPart32.Text = ""
            For iRow = 0 To sprPart3_Sheet1.NonEmptyRowCount - 1
                ' Val turns text that has no leading number into 0, and the running sum
                ' round-trips through each box's Text. For example, column 2 cells "100" and "50"
                ' give 0+100=100, then 100+50=150.
                txtPart31.Text = Val(txtPart31.Text) + Val(sprPart3_Sheet1.Cells(iRow, 2).Text)
                txtPart32.Text = Val(txtPart32.Text) + Val(sprPart3_Sheet1.Cells(iRow, 3).Text)
            Next
        End If
    End Sub

    Private Sub cboAnn2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn2.SelectedIndexChanged
        ' Text-box version of the same rule: index 1 enables txtAnn2b, and any other index except
        ' -1 empties and disables it.
        Select Case cboAnn2.SelectedIndex
            Case -1
            Case 1
                txtAnn2b.Enabled = True
            Case Else
                txtAnn2b.Text = ""
                txtAnn2b.Enabled = False
        End Select
    End Sub

    Private Sub cboAnn3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn3.SelectedIndexChanged
        ' Index 1 enables txtAnn3; any other index except -1 empties and disables it.
        Select Case cboAnn3.SelectedIndex
            Case -1
            Case 1
                txtAnn3.Enabled = True
            Case Else
                txtAnn3.Text = ""
                txtAnn3.Enabled = False
        End Select
    End Sub

    Private Sub cboAnn4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn4.SelectedIndexChanged
        ' Grid version of the rule: any index other than 1 or -1 clears all used rows of sprPoint4
        ' before disabling it.
        Select Case cboAnn4.SelectedIndex
            Case -1
            Case 1
                sprPoint4.Enabled = True
            Case Else
                sprPoint4_Sheet1.ClearRange(0, 0, sprPoint4_Sheet1.NonEmptyRowCount, sprPoint4_Sheet1.ColumnCount, True)
                sprPoint4.Enabled = False
        End Select
    End Sub

    Private Sub cboAnn6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn6.SelectedIndexChanged
        ' Index 1 enables txtAnn6; any other index except -1 empties and disables it.
        Select Case cboAnn6.SelectedIndex
            Case -1
            Case 1
                txtAnn6.Enabled = True
            Case Else
                txtAnn6.Text = ""
                txtAnn6.Enabled = False
        End Select
    End Sub

    Private Sub cboAnn7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn7.SelectedIndexChanged
        ' Index 1 enables txtAnn7; any other index except -1 empties and disables it.
        Select Case cboAnn7.SelectedIndex
            Case -1
            Case 1
                txtAnn7.Enabled = True
            Case Else
                txtAnn7.Text = ""
                txtAnn7.Enabled = False
        End Select
    End Sub

    Private Sub cboAnn8a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn8a.SelectedIndexChanged
        ' Index 1 enables txtAnn8a; any other index except -1 empties and disables it.
        Select Case cboAnn8a.SelectedIndex
            Case -1
            Case 1
                txtAnn8a.Enabled = True
            Case Else
                txtAnn8a.Text = ""
                txtAnn8a.Enabled = False
        End Select
    End Sub

    Private Sub cboAnn8b_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn8b.SelectedIndexChanged
        ' Index 1 enables txtAnn8b; any other index except -1 empties and disables it.
        Select Case cboAnn8b.SelectedIndex
            Case -1
            Case 1
                txtAnn8b.Enabled = True
            Case Else
                txtAnn8b.Text = ""
                txtAnn8b.Enabled = False
        End Select
    End Sub

    Private Sub cboAnn8c_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnn8c.SelectedIndexChanged
        ' Index 1 enables txtAnn8c; any other index except -1 empties and disables it.
        Select Case cboAnn8c.SelectedIndex
            Case -1
            Case 1
                txtAnn8c.Enabled = True
            Case Else
                txtAnn8c.Text = ""
                txtAnn8c.Enabled = False
        End Select
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' ValidateFile runs each time the tab at index 4 (the fifth tab) is selected, so its
        ' result reflects the data as it stands at that moment.
        If TabControl1.SelectedIndex = 4 Then
            ValidateFile()
        End If
    End Sub

    Private Sub btnImportXML_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportXML.Click
        ' Any runtime error in the dialog or the import is skipped, and execution continues with
        ' the next statement.
        On Error Resume Next

        Dim ObjDialog As New OpenFileDialog
        ObjDialog.DefaultExt = ".xml"
        ObjDialog.Filter = "XML File (*.xml)|*.xml"

        ' Cancelling, or a file that fails IsReadableXml, exits before ClearDetails or ImportXML
        ' is called.
        If ObjDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If Not IsReadableXml(ObjDialog.FileName) Then Exit Sub

        ClearDetails()
        ImportXML(ObjDialog.FileName)
    End Sub

    Private Sub ImportXML(ByVal FileName As String)
        On Error Resume Next

        Dim XDoc As New XmlDocument, N As XmlNode
        Dim rec As Integer
        Dim TagName As String

        ' With no resolver, Load does not fetch external DTDs or entities that the file refers to.
        XDoc.XmlResolver = Nothing
        XDoc.Load(FileName)

        ' Only the direct children of the root element are examined. Deeper nodes are left to the
        ' loaders.
        For rec = 0 To XDoc.DocumentElement.ChildNodes.Count - 1
            N = XDoc.DocumentElement.ChildNodes(rec)

            If N.Equals(Nothing) Then
                Exit Sub
            End If

            ' Nodes with no child nodes at all, such as an empty element, jump to Line1 and are
            ' skipped.
            If XDoc.DocumentElement.ChildNodes(rec).ChildNodes.Count = 0 Then GoTo Line1

            ' Only the ns2: and ns3: prefixes are stripped. For example, "ns2:Declaration" has
            ' length 15, and Substring(4, 11) gives "Declaration". Any other prefix stays, so that
            ' name matches no case.
            If N.Name.StartsWith("ns2:") Or N.Name.StartsWith("ns3:") Then
                TagName = N.Name.Substring(4, N.Name.Length - 4)
            Else
                TagName = N.Name
            End If

            ' CreationInfo and Form_Details are recognised but ignored. Declaration and Annexture
            ' sections go to their loaders with the whole document. Any other name is passed over.
            Select Case TagName
                Case Is = "CreationInfo" 'Part CreationInfo
                Case Is = "Form_Details" 'Form Details
                Case Is = "Declaration" 'Part Declaration
                    LoadDeclaration(XDoc, N)
                Case Is = "Annexture" 'Part Others
                    LoadAnnexture(XDoc, N)
            End Select
' Target of the skip for childless nodes, placed just before Next so the loop moves on to the next
' node.
Line1:
        Next
    End Sub
End Class
