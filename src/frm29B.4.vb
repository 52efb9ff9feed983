' Fills the fields of a Windows form from an XML file and keeps a few derived fields in step with
' the boxes they depend on. ImportXML walks the loaded document two levels below the root and
' strips an "ns2:" or "ns3:" prefix from each element name. By name, it sends the Declaration,
' OtherInformation3 and Annexure sections to text boxes, combo boxes and two grids. Repeated
' net-profit entries in the annexure are appended to grid rows through two counters that last for
' one import. The TextChanged handlers recompute derived point fields with Val, so they also fire
' while the import writes those boxes, and a later value read directly from the file overwrites
' what they computed.
Partial Public Class frm29B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the named file and copies its values into the form's controls. Elements whose names
    ''' match no case are ignored, and fields absent from the file keep whatever they held before.
    ''' Controls are written in document order, so when two elements feed the same control the later
    ''' one wins. Malformed XML or a missing file raises from Load before any control is touched.
    ''' </summary>
    Private Sub ImportXML(ByVal FileName As String)

        Dim _doc As New System.Xml.XmlDocument
        Dim i, j As Integer
        Dim SubName As String
        Dim _KName As String
        Dim ii As Integer = 0
        Dim jj As Integer = 0
        Dim a As Integer

        ' With no resolver, references to external resources such as a DTD or external entities
        ' are not fetched while the file loads.
        _doc.XmlResolver = Nothing
        _doc.Load(FileName)
        ' Sections are looked for at depth two: for a root holding a wrapper element that holds
        ' Declaration, i picks the wrapper and j picks Declaration.
        For i = 0 To _doc.DocumentElement.ChildNodes.Count - 1
            Dim _node As Xml.XmlNode = _doc.DocumentElement.ChildNodes(i)
            If _node.Equals(Nothing) = True Then Exit Sub
            For j = 0 To _doc.DocumentElement.ChildNodes(i).ChildNodes.Count - 1
                _node = _doc.DocumentElement.ChildNodes(i).ChildNodes(j)
                If _node.Equals(Nothing) = True Then Exit For
                ' Elements with no child nodes at all, such as an empty <Declaration/>, and
                ' comment nodes are skipped. An element holding only text still has one text
                ' child, so it goes on to the name check.
                If _doc.DocumentElement.ChildNodes(i).ChildNodes(j).ChildNodes.Count = 0 Then Continue For
                'Access Main Node here, this is the Main Tag under which data exists
                If _node.Name.StartsWith("ns2:") Or _node.Name.StartsWith("ns3:") Then
                    ' Only these two prefixes are removed, each exactly four characters:
                    ' "ns2:Declaration" gives Substring(4, 11) = "Declaration". A name with any
                    ' other prefix keeps it and matches no case below. The same stripping is
                    ' repeated at each nested level.
                    _KName = _node.Name.Substring(4, _node.Name.Length - 4)
                Else
                    _KName = _node.Name
                End If
                SubName = _KName
                ' The Select Case expression is evaluated once, so later reuse of SubName and
                ' _KName inside the branches, for section codes and child names, does not change
                ' which branch runs.
                Select Case SubName
                    ' These three sections are recognised but read nothing, so they behave like
                    ' any unmatched name.
                    Case Is = "CreationInfo", "Form_Details", "Form3CDAnnexure1PartA"


                    ' Declaration holds groups named Point1 to Point3, and the children of each
                    ' group are leaf values copied by name into controls.
                    Case Is = "Declaration"
                        If _node.HasChildNodes Then
                            For k As Integer = 0 To _node.ChildNodes.Count - 1
                                If _node.ChildNodes(k).Name.StartsWith("ns2:") Or _node.ChildNodes(k).Name.StartsWith("ns3:") Then
                                    _KName = _node.ChildNodes(k).Name.Substring(4, _node.ChildNodes(k).Name.Length - 4)
                                Else
                                    _KName = _node.ChildNodes(k).Name
                                End If
                                Select Case _KName
                                    Case Is = "Point1"
                                        If _node.ChildNodes(k).HasChildNodes Then
                                            For l As Integer = 0 To _node.ChildNodes(k).ChildNodes.Count - 1
                                                If _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns2:") Or _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns3:") Then
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name.Substring(4, _node.ChildNodes(k).ChildNodes(l).Name.Length - 4)
                                                Else
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name
                                                End If
                                                Select Case _KName
                                                    Case Is = "I_We"
                                                        cboI.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "Name"
                                                        txtName.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "Address"
                                                        txtAddress.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "PAN"
                                                        txtPAN.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "BusinessNature"
                                                        ' The raw code is kept in the text box as well as
                                                        ' being split into the two business lists below.
                                                        txtEngBusinessCode.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                        If _node.ChildNodes(k).ChildNodes(l).InnerText <> "" Then
                                                            ' The text must be at least four characters long for
                                                            ' these Substring calls. For a value like "0205",
                                                            ' characters 0-1 ("02") select index 2 in the first
                                                            ' list, and characters 2-3 ("05") select index 5 in
                                                            ' the second; sector 10 ("1001") has no sub-sector to pick.
                                                            cboEngBusiness1.SelectedIndex = Val(_node.ChildNodes(k).ChildNodes(l).InnerText.Substring(0, 2))
                                                            If cboEngBusiness1.SelectedIndex < 10 Then cboEngBusiness2.SelectedIndex = Val(_node.ChildNodes(k).ChildNodes(l).InnerText.Substring(2, 2))
                                                        End If
                                                    Case Is = "Year"
                                                        cboYear.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                End Select
                                            Next
                                        End If
                                    Case Is = "Point2"
                                        If _node.ChildNodes(k).HasChildNodes Then
                                            For l As Integer = 0 To _node.ChildNodes(k).ChildNodes.Count - 1
                                                If _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns2:") Or _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns3:") Then
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name.Substring(4, _node.ChildNodes(k).ChildNodes(l).Name.Length - 4)
                                                Else
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name
                                                End If
                                                Select Case _KName
                                                    ' Writes the same text to both cboI and txtI. Point1
                                                    ' also sets cboI, so whichever group comes later in
                                                    ' the file decides cboI.
                                                    Case Is = "I_We"
                                                        cboI.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                        txtI.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "AssessmentYear"
                                                        txtAY.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                        ' Only the exact text "2013" is widened to
                                                        ' "2013-14"; other years, such as "2014", are shown
                                                        ' as stored.
                                                        If txtAY.Text = "2013" Then
                                                            txtAY.Text = "2013-14"
                                                        End If
                                                    Case Is = "Amount"
                                                        txtAmount115JB.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                End Select
                                            Next
                                        End If
                                    Case Is = "Point3"
                                        If _node.ChildNodes(k).HasChildNodes Then
                                            For l As Integer = 0 To _node.ChildNodes(k).ChildNodes.Count - 1
                                                If _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns2:") Or _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns3:") Then
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name.Substring(4, _node.ChildNodes(k).ChildNodes(l).Name.Length - 4)
                                                Else
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name
                                                End If
                                                Select Case _KName
                                                    Case Is = "My_Our1"
                                                        txtI2.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "My_Our2"
                                                        txtI3.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "Me_Us"
                                                        txtI4.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                    Case Is = "Comments"
                                                        txtComments.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                End Select
                                            Next
                                        End If
                                End Select
                            Next
                        End If
                    ' The signer details are leaf children of this section, so their InnerText is
                    ' read directly without going down a further level.
                    Case Is = "OtherInformation3"
                        If _node.HasChildNodes Then
                            For k As Integer = 0 To _node.ChildNodes.Count - 1
                                If _node.ChildNodes(k).Name.StartsWith("ns2:") Or _node.ChildNodes(k).Name.StartsWith("ns3:") Then
                                    _KName = _node.ChildNodes(k).Name.Substring(4, _node.ChildNodes(k).Name.Length - 4)
                                Else
                                    _KName = _node.ChildNodes(k).Name
                                End If
                                Select Case _KName
                                    Case Is = "Name"
                                        CboCAName.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "Address"
                                        txtCAaddr.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "MembershipNo"
                                        txtmembership.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "Place"
                                        txtPlace.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "Date"
                                        ' CDate parses the text using the current culture before
                                        ' it is reformatted as day/month/year, so "2014-09-30"
                                        ' becomes "30/09/2014". Empty or unparseable text raises
                                        ' an exception that leaves ImportXML, and fields later in
                                        ' the file are then not filled.
                                        txtdate.Text = Format(CDate(_node.ChildNodes(k).InnerText), "dd/MM/yyyy")
                                    Case Is = "FirmRegNum"
                                        txtFirmRegNo.Text = _node.ChildNodes(k).InnerText
                                End Select
                            Next
                        End If
                    ' Annexure mixes three kinds of entry: leaf points copied as text, Y/N points
                    ' shown in combo boxes, and repeated net-profit entries that each fill one
                    ' grid row.
                    Case Is = "Annexure"
                        If _node.HasChildNodes Then
                            For k As Integer = 0 To _node.ChildNodes.Count - 1
                                If _node.ChildNodes(k).Name.StartsWith("ns2:") Or _node.ChildNodes(k).Name.StartsWith("ns3:") Then
                                    _KName = _node.ChildNodes(k).Name.Substring(4, _node.ChildNodes(k).Name.Length - 4)
                                Else
                                    _KName = _node.ChildNodes(k).Name
                                End If
                                Select Case _KName
                                    Case "Name"
                                        txtName1.Text = _node.ChildNodes(k).InnerText
                                    Case "Address"
                                        txtAddress1.Text = _node.ChildNodes(k).InnerText
                                    Case "PAN"
                                        txtPAN1.Text = _node.ChildNodes(k).InnerText
                                    Case "AssessmentYear"
                                        txtAY1.Text = _node.ChildNodes(k).InnerText
                                    Case "Point5"
                                        txtPointNo1.Text = _node.ChildNodes(k).InnerText
                                    Case "Point6"
                                        txtPointNo2.Text = _node.ChildNodes(k).InnerText
                                    ' The comparison is case-sensitive: "Y" selects index 1, "N"
                                    ' selects index 2, and anything else, including "y" or an
                                    ' empty value, selects index 0.
                                    Case "Point7"
                                        If _node.ChildNodes(k).InnerText = "Y" Then
                                            cboPointNo3.SelectedIndex = 1
                                        ElseIf _node.ChildNodes(k).InnerText = "N" Then
                                            cboPointNo3.SelectedIndex = 2
                                        Else
                                            cboPointNo3.SelectedIndex = 0
                                        End If
                                    ' Point8 carries a Y/N flag, mapped the same way as Point7,
                                    ' together with free-text details.
                                    Case "Point8"
                                        If _node.ChildNodes(k).HasChildNodes Then
                                            For l As Integer = 0 To _node.ChildNodes(k).ChildNodes.Count - 1
                                                If _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns2:") Or _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns3:") Then
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name.Substring(4, _node.ChildNodes(k).ChildNodes(l).Name.Length - 4)
                                                Else
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name
                                                End If
                                                Select Case _KName
                                                    Case Is = "IsTrue"
                                                        If _node.ChildNodes(k).ChildNodes(l).InnerText = "Y" Then
                                                            cboPointNo4.SelectedIndex = 1
                                                        ElseIf _node.ChildNodes(k).ChildNodes(l).InnerText = "N" Then
                                                            cboPointNo4.SelectedIndex = 2
                                                        Else
                                                            cboPointNo4.SelectedIndex = 0
                                                        End If
                                                    Case Is = "Details"
                                                        txtPointNo4.Text = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                End Select
                                            Next
                                        End If
                                    Case Is = "Point9"
                                        txtPointNo5.Text = _node.ChildNodes(k).InnerText

                                    Case Is = "Point10NetProfit"
                                        ' Each Point10NetProfit element takes the next row of
                                        ' dgvPoint6, indexed by ii. The grid grows by one row
                                        ' whenever ii reaches its last row, which keeps one spare
                                        ' row past the row being filled. Starting from one row, ii
                                        ' = 0 raises RowCount to 2 and fills row 0, then ii = 1
                                        ' raises it to 3 and fills row 1. A grid that already has
                                        ' five rows has rows 0 to 3 filled before it grows.
                                        If ii >= dgvPoint6.RowCount - 1 Then dgvPoint6.RowCount = dgvPoint6.RowCount + 1
                                        ' a holds the row number for the whole element, so
                                        ' SectionNo and Amount land in the same row whatever their
                                        ' order inside it.
                                        a = ii
                                        If _node.ChildNodes(k).HasChildNodes Then
                                            For l As Integer = 0 To _node.ChildNodes(k).ChildNodes.Count - 1
                                                If _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns2:") Or _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns3:") Then
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name.Substring(4, _node.ChildNodes(k).ChildNodes(l).Name.Length - 4)
                                                Else
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name
                                                End If
                                                Select Case _KName
                                                    Case Is = "SectionNo"
                                                        SubName = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                        ' Section codes "a" to "j" get a label in column 0;
                                                        ' any other code leaves that cell as it was.
                                                        Select Case SubName
                                                            Case Is = "a"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "a-Income tax"
                                                            Case Is = "b"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "b-Reserve"
                                                            Case Is = "c"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "c-Provision"
                                                            Case Is = "d"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "d-Provisions (Subsidiary Company)"
                                                            Case Is = "e"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "e-Divident"
                                                            Case Is = "f"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "f-Expenditure on Exempt Income"
                                                            Case Is = "g"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "g-Depriciation"
                                                            Case Is = "h"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "h-Deferred Tax"
                                                            Case Is = "i"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "i-Provision of Diminuation of value"
                                                            Case Is = "j"
                                                                dgvPoint6.Rows(a).Cells(0).Value = "j-Regulation Reserve"
                                                        End Select
                                                    Case Is = "Amount"
                                                        ' The amount is stored as raw text, not converted to
                                                        ' a number.
                                                        dgvPoint6.Rows(a).Cells(1).Value = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                End Select
                                            Next
                                        End If
                                        ' ii advances for every Point10NetProfit element, even one
                                        ' with no children, so each element uses up a row. Because
                                        ' ii is declared for the whole method, rows from all
                                        ' Annexure sections in the file accumulate in one
                                        ' sequence.
                                        ii = ii + 1
                                    Case Is = "Point10"
                                        ' Setting point 6 here raises its TextChanged handler,
                                        ' which recomputes txtPointNo8. A Point12 element later in
                                        ' the file then overwrites that result.
                                        txtPointNo6.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "Point11NetProfit"
                                        ' Uses the same row-growing scheme as Point10NetProfit,
                                        ' but with jj for dgvPoint7, so the two grids count their
                                        ' rows independently.
                                        If jj >= dgvPoint7.RowCount - 1 Then dgvPoint7.RowCount = dgvPoint7.RowCount + 1
                                        a = jj
                                        If _node.ChildNodes(k).HasChildNodes Then
                                            For l As Integer = 0 To _node.ChildNodes(k).ChildNodes.Count - 1
                                                If _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns2:") Or _node.ChildNodes(k).ChildNodes(l).Name.StartsWith("ns3:") Then
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name.Substring(4, _node.ChildNodes(k).ChildNodes(l).Name.Length - 4)
                                                Else
                                                    _KName = _node.ChildNodes(k).ChildNodes(l).Name
                                                End If
                                                Select Case _KName
                                                    Case Is = "SectionNo"
                                                        SubName = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                        ' Only the codes i, ii, iia, iib, iii, vii and viii
                                                        ' get a label. Any other code, such as "iv", leaves
                                                        ' column 0 unchanged, while its Amount is still
                                                        ' written.
                                                        Select Case SubName
                                                            Case Is = "i"
                                                                dgvPoint7.Rows(a).Cells(0).Value = "i-Withdrawn from Reserve/provision"
                                                            Case Is = "ii"
                                                                dgvPoint7.Rows(a).Cells(0).Value = "ii-Exempt Income"
                                                            Case Is = "iia"
                                                                dgvPoint7.Rows(a).Cells(0).Value = "iia-Depriciation"
                                                            Case Is = "iib"
                                                                dgvPoint7.Rows(a).Cells(0).Value = "iib-Withdrawn from Revaluation Reserve"
                                                            Case Is = "iii"
                                                                dgvPoint7.Rows(a).Cells(0).Value = "iii-Loss b/f or Unabsorbed depriciation"
                                                            Case Is = "vii"
                                                                dgvPoint7.Rows(a).Cells(0).Value = "vii-Profit of sick industrial company"
                                                            Case Is = "viii"
                                                                dgvPoint7.Rows(a).Cells(0).Value = "viii-Deffered Tax"
                                                        End Select
                                                    Case Is = "Amount"
                                                        dgvPoint7.Rows(a).Cells(1).Value = _node.ChildNodes(k).ChildNodes(l).InnerText
                                                End Select
                                            Next
                                        End If
                                        jj = jj + 1
                                    Case Is = "Point11"
                                        txtPointNo7.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "Point12"
                                        txtPointNo8.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "Point13"
                                        txtPointNo9.Text = _node.ChildNodes(k).InnerText
                                    Case Is = "Point14"
                                        txtPointNo10.Text = _node.ChildNodes(k).InnerText
                                End Select
                            Next
                        End If
                End Select
            Next
        Next

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Ends the whole application, not just this form.
        Application.Exit()
    End Sub

    Private Sub btnFillMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillMaster.Click
        LoadMasterData()
    End Sub

    Private Sub txtPointNo6_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPointNo6.TextChanged
        ' Point 8 is recomputed as point 5 plus point 6 minus point 7 using Val, which reads a
        ' leading number and gives 0 for text that has none. For example, "100", "20" and "30"
        ' give 90, while "1,000" counts as 1 because Val stops at the comma.
        txtPointNo8.Text = Val(txtPointNo5.Text) + Val(txtPointNo6.Text) - Val(txtPointNo7.Text)
    End Sub

    Private Sub txtPointNo7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointNo7.TextChanged
        ' Repeats the sum from the txtPointNo6 handler, so a change to either point 6 or point 7
        ' refreshes point 8.
        txtPointNo8.Text = Val(txtPointNo5.Text) + Val(txtPointNo6.Text) - Val(txtPointNo7.Text)
    End Sub

    Private Sub txtPointNo2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointNo2.TextChanged
        ' Point 10 copies the text of whichever of point 2 and point 9 is larger by Val. If point
        ' 9 is larger or the two are equal, point 9's text is used: "500" against "300" gives
        ' "500", while "300" against "300" gives point 9's "300".
        If Val(txtPointNo2.Text) > Val(txtPointNo9.Text) Then
            txtPointNo10.Text = txtPointNo2.Text
        Else
            txtPointNo10.Text = txtPointNo9.Text
        End If
    End Sub

    Private Sub txtPointNo9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointNo9.TextChanged
        ' Mirrors the txtPointNo2 handler so that either input refreshes point 10. During an
        ' import, a Point14 value read after these points replaces the computed result.
        If Val(txtPointNo2.Text) > Val(txtPointNo9.Text) Then
            txtPointNo10.Text = txtPointNo2.Text
        Else
            txtPointNo10.Text = txtPointNo9.Text
        End If
    End Sub

End Class
