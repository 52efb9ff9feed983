' Loads a Form 10BB XML file back into this form's controls and keeps each Yes/No answer's detail
' box or grid enabled or cleared to match that answer. The same controls then feed saving, an
' external schema validator and a Crystal Reports preview. Import walks the top-level sections of
' the file and cuts an ns2: or ns3: prefix from each element name before matching. It hands
' Declaration and Annexture to their loaders, which write straight into text boxes, combo boxes
' and the two FarPoint grids. Because the loaders set controls, the change handlers below also run
' during import, so mirrored boxes such as the Annexure C date and place fill as a side effect,
' and a flag read as No clears its detail. Saving goes through blnSave and GenerateXMLFile, and
' preview builds a new report in PrivaTor.cr10BB before Populate10BB fills it.
Partial Class frm10BB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the declaration page from the Point1, Point2 and Point3 children of root; the document
    ''' argument is not read. A name with another prefix, a text or comment node, or an unknown name
    ''' matches no case and is passed over. This method has no error handler of its own. A value
    ''' that CInt or CDate cannot convert raises back to btnImportXML_Click, whose Resume Next
    ''' continues after this call, so the rest of the declaration is left unloaded.
    ''' </summary>
    Private Sub LoadDeclaration(ByRef document As Xml.XmlDocument, ByRef root As Xml.XmlNode)
        Dim I As Integer, J As Integer
        Dim ChildNodeName As String
        Dim SubChildNodeName As String
        ' A root with no children changes nothing. Boxes that no element names keep whatever they
        ' held before, so importing over a filled form mixes old and new values.
        If root.HasChildNodes Then
            For I = 0 To root.ChildNodes.Count - 1
                If root.ChildNodes(I).Name.StartsWith("ns2:") Or root.ChildNodes(I).Name.StartsWith("ns3:") Then
                    ' Substring(4, Length - 4) keeps everything after the prefix: "ns2:Point1",
                    ' ten characters long, gives the six characters "Point1".
                    ChildNodeName = root.ChildNodes(I).Name.Substring(4, root.ChildNodes(I).Name.Length - 4)
                Else
                    ChildNodeName = root.ChildNodes(I).Name
                End If
                Select Case ChildNodeName
                    Case "Point1"
                        'Inside  Partner Node 
                        If root.ChildNodes(I).HasChildNodes Then
                            For J = 0 To root.ChildNodes(I).ChildNodes.Count - 1
                                If root.ChildNodes(I).ChildNodes(J).Name.StartsWith("ns2:") Or root.ChildNodes(I).ChildNodes(J).Name.StartsWith("ns3:") Then
                                    SubChildNodeName = root.ChildNodes(I).ChildNodes(J).Name.Substring(4, root.ChildNodes(I).ChildNodes(J).Name.Length - 4)
                                Else
                                    SubChildNodeName = root.ChildNodes(I).ChildNodes(J).Name
                                End If
                                Select Case SubChildNodeName
                                    Case "IWe1"
                                        ' The element's number is used directly as the list
                                        ' position, so "0" selects the first item. A number past
                                        ' the end of the list, or text that is not a number,
                                        ' raises an error.
                                        cbo11.SelectedIndex = CInt(root.ChildNodes(I).ChildNodes(J).InnerText)
                                    Case "AcctPrepr"
                                        ' CDate reads the text by the current culture's date
                                        ' rules, and Format shows the result as day/month/year;
                                        ' for example "2014-03-31" becomes "31/03/2014". Setting
                                        ' txt12 also copies the date into txt3c1Date through
                                        ' txt12_TextChanged, so a Point3 AcctPrep read later
                                        ' overwrites that copy.
                                        txt12.Text = Format(CDate(root.ChildNodes(I).ChildNodes(J).InnerText), "dd/MM/yyyy")
                                    Case "TrustName"
                                        txtName.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                    Case "TrustPAN"
                                        txtPAN.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                End Select
                            Next
                        End If
                    Case "Point2"
                        'To load Point2 details

                        If root.ChildNodes(I).HasChildNodes Then
                            For J = 0 To root.ChildNodes(I).ChildNodes.Count - 1
                                If root.ChildNodes(I).ChildNodes(J).Name.StartsWith("ns2:") Or root.ChildNodes(I).ChildNodes(J).Name.StartsWith("ns3:") Then
                                    SubChildNodeName = root.ChildNodes(I).ChildNodes(J).Name.Substring(4, root.ChildNodes(I).ChildNodes(J).Name.Length - 4)
                                Else
                                    SubChildNodeName = root.ChildNodes(I).ChildNodes(J).Name
                                End If
                                Select Case SubChildNodeName
                                    Case "HeadOfficeLocation"
                                        txtHeadOfficeLocation.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                    Case "BranchLocation"
                                        ' The BranchLocation element is written to the
                                        ' number-of-branches box, and Populate10BB later prints
                                        ' that box as txtnobranches.
                                        txtNoOfBranches.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                End Select
                            Next
                        End If
                    Case "Point3"
                        'To load Point3 details
                        If root.ChildNodes(I).HasChildNodes Then
                            For J = 0 To root.ChildNodes(I).ChildNodes.Count - 1
                                If root.ChildNodes(I).ChildNodes(J).Name.StartsWith("ns2:") Or root.ChildNodes(I).ChildNodes(J).Name.StartsWith("ns3:") Then
                                    SubChildNodeName = root.ChildNodes(I).ChildNodes(J).Name.Substring(4, root.ChildNodes(I).ChildNodes(J).Name.Length - 4)
                                Else
                                    SubChildNodeName = root.ChildNodes(I).ChildNodes(J).Name
                                End If
                                Select Case SubChildNodeName
                                    Case "AcctPrep"
                                        txt3c1Date.Text = Format(CDate(root.ChildNodes(I).ChildNodes(J).InnerText), "dd/MM/yyyy")
                                    Case "placeofSign"
                                        txtPlace.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                    Case "dateofSign"
                                        ' txtdate's change handler copies this date into
                                        ' txtPartCDate. An Annexture partC dateofSign read later
                                        ' in the file replaces it there.
                                        txtdate.Text = Format(CDate(root.ChildNodes(I).ChildNodes(J).InnerText), "dd/MM/yyyy")
                                    Case "MemberShpNo"
                                        txtmembership.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                    Case "CAAddress"
                                        txtCAaddr.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                    Case "Comments"
                                        txtComments.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                    Case "Name"
                                        CboCAName.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                    Case "FirmRegNum"
                                        txtFirmRegNo.Text = root.ChildNodes(I).ChildNodes(J).InnerText
                                End Select
                            Next
                        End If
                End Select
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads a file that Generate XML or Save wrote back into the form: Declaration through
    ''' LoadDeclaration and Annexture through LoadAnnexture. Any other section is passed over.
    ''' </summary>
    Private Sub btnImportXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportXML.Click
        ' As in the other forms' imports, a statement that fails is passed over, so one bad
        ' section does not stop the sections after it.
        On Error Resume Next
        Dim ObjDialog As New OpenFileDialog
        Dim XDoc As New Xml.XmlDocument
        Dim I As Integer
        Dim ChildNodeName As String

        ObjDialog.DefaultExt = ".xml"
        ObjDialog.Filter = "XML File (*.xml)|*.xml"
        ' Cancel returns with the form unchanged; any other result goes on to load the chosen
        ' file.
        If ObjDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' A False result from IsReadableXml ends the import before any control is touched.
        If Not IsReadableXml(ObjDialog.FileName) Then Exit Sub
        ' With no resolver set, Load does not fetch external DTDs or entities that the file refers
        ' to.
        XDoc.XmlResolver = Nothing
        XDoc.Load(ObjDialog.FileName)
        ' Only the direct children of the root element are examined, and in file order. A section
        ' later in the file overwrites boxes that an earlier one filled, such as txtPartCDate.
        For I = 0 To XDoc.DocumentElement.ChildNodes.Count - 1
            If XDoc.DocumentElement.ChildNodes(I).Name.StartsWith("ns2:") Or XDoc.DocumentElement.ChildNodes(I).Name.StartsWith("ns3:") Then
                ChildNodeName = XDoc.DocumentElement.ChildNodes(I).Name.Substring(4, XDoc.DocumentElement.ChildNodes(I).Name.Length - 4)
            Else
                ChildNodeName = XDoc.DocumentElement.ChildNodes(I).Name
            End If
            Select Case ChildNodeName
                Case "Declaration"
                    ' XDoc is passed along, but both loaders read only the section node they are
                    ' given.
                    LoadDeclaration(XDoc, XDoc.DocumentElement.ChildNodes(I))
                Case "Annexture"
                    LoadAnnexture(XDoc, XDoc.DocumentElement.ChildNodes(I))
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Fills Annexure parts A, B and C from the children of partA, partB and partC under root. Each
    ''' Notification fills the next row of the point 6 grid and each OthervoluntryContribnDtl the
    ''' next row of the point 15 grid. A "Y" flag selects "Yes" and anything else "No"; the flag
    ''' comes before its detail, so the detail box is enabled when its text is set.
    ''' </summary>
    Private Sub LoadAnnexture(ByRef document As Xml.XmlDocument, ByRef root As Xml.XmlNode)
        ' VB starts iRow6 and iRow15 at 0, so imported rows fill each grid from the top. As in
        ' LoadDeclaration, a conversion error ends the rest of the annexure load, and the caller
        ' then moves on to the next section.
        Dim I As Integer, J As Integer, K As Integer
        Dim iRow6 As Integer, iRow15 As Integer
        Dim Node As Xml.XmlNode
        Dim SubChildNodeName As String
        Dim LeafName As String
        For I = 0 To root.ChildNodes.Count - 1
            ' The element names of the three parts differ, so the part itself need not be named.
            For J = 0 To root.ChildNodes(I).ChildNodes.Count - 1
                ' Node is the element inside a part (partA, partB or partC), two levels below the
                ' Annexture node.
                Node = root.ChildNodes(I).ChildNodes(J)
                If Node.Name.StartsWith("ns2:") Or Node.Name.StartsWith("ns3:") Then
                    SubChildNodeName = Node.Name.Substring(4, Node.Name.Length - 4)
                Else
                    SubChildNodeName = Node.Name
                End If
                Select Case SubChildNodeName
                    ' These three elements are containers, so their children are matched one level
                    ' deeper against a single shared list of leaf names. For example, a Street
                    ' element under Notification would still fill the address box.
                    Case "Address", "Notification", "OthervoluntryContribnDtl"
                        For K = 0 To Node.ChildNodes.Count - 1
                            If Node.ChildNodes(K).Name.StartsWith("ns2:") Or Node.ChildNodes(K).Name.StartsWith("ns3:") Then
                                LeafName = Node.ChildNodes(K).Name.Substring(4, Node.ChildNodes(K).Name.Length - 4)
                            Else
                                LeafName = Node.ChildNodes(K).Name
                            End If
                            Select Case LeafName
                                Case "FlatDoorBuildng"
                                    txtAnnexAAdd1.Text = Node.ChildNodes(K).InnerText
                                Case "Premises"
                                    txtAnnexAAdd2.Text = Node.ChildNodes(K).InnerText
                                Case "Street"
                                    txtAnnexAAdd3.Text = Node.ChildNodes(K).InnerText
                                Case "Area"
                                    txtAnnexAAdd4.Text = Node.ChildNodes(K).InnerText
                                Case "Town"
                                    txtAnnexAAdd5.Text = Node.ChildNodes(K).InnerText
                                ' Any State text other than "99" goes through CInt as a list
                                ' position, so text that is not a number raises an error here.
                                Case "State"
                                    ' "99" is the last item, State outside India; any other code is
                                    ' the item's index.
                                    If Node.ChildNodes(K).InnerText = "99" Then cboState.SelectedIndex = 36 Else cboState.SelectedIndex = CInt(Node.ChildNodes(K).InnerText)
                                Case "Pincode"
                                    txtAnnexAAdd6.Text = Node.ChildNodes(K).InnerText
                                Case "NoOfApprval"
                                    ' iRow6 stays the same for every child of one Notification and
                                    ' moves on only after all of them are read. That keeps
                                    ' NoOfApprval and DateOfApprval side by side in one row.
                                    sprPoint6_Sheet1.Cells(iRow6, 0).Text = Node.ChildNodes(K).InnerText
                                Case "DateOfApprval"
                                    ' The cell gets a Date value rather than text, so the grid
                                    ' cell's own format decides how the date is shown.
                                    sprPoint6_Sheet1.Cells(iRow6, 1).Value = CDate(Node.ChildNodes(K).InnerText)
                                Case "NatureInvestmnt"
                                    ' The investment cells are filled with the raw text, and no
                                    ' amount is parsed or checked on import.
                                    sprPoint15b_Sheet1.Cells(iRow15, 0).Text = Node.ChildNodes(K).InnerText
                                Case "AmountInvstd"
                                    sprPoint15b_Sheet1.Cells(iRow15, 1).Text = Node.ChildNodes(K).InnerText
                                Case "PeriodInvstmnt"
                                    sprPoint15b_Sheet1.Cells(iRow15, 2).Text = Node.ChildNodes(K).InnerText
                            End Select
                        Next
                        ' Example: three Notification elements fill rows 0, 1 and 2 and leave
                        ' iRow6 at 3, while an Address block moves neither counter. The grids are
                        ' not cleared here, so rows past the last imported one keep what they
                        ' held.
                        If SubChildNodeName = "Notification" Then iRow6 = iRow6 + 1
                        If SubChildNodeName = "OthervoluntryContribnDtl" Then iRow15 = iRow15 + 1
                    Case "AssYear"
                        ' cboAY's text is what btnCheckWithValidator reads to pick a schema
                        ' folder, so the imported year also chooses the schema.
                        cboAY.Text = Node.InnerText
                    Case "SubClause"
                        ' The element's number is the list position, so "2" picks the third item.
                        cboPoint5.SelectedIndex = CInt(Node.InnerText)
                    Case "TrustNature"
                        txtPoint7.Text = Node.InnerText
                    Case "TotalIncome"
                        txtPoint8.Text = Node.InnerText
                    Case "IncomePreviousYear"
                        txtPoint9.Text = Node.InnerText
                    Case "IncomePYNot15percnt"
                        txtPoint10.Text = Node.InnerText
                    Case "IncomePYExceeds15percnt"
                        txtPoint11.Text = Node.InnerText
                    Case "NotExc15Percnt"
                        ' Index 1 is taken as Yes and index 2 as No, and only an exact "Y" gives
                        ' Yes. An empty flag or a lowercase "y" selects No, which through
                        ' cboPoint12a's handler clears and disables txtPoint12b.
                        If Node.InnerText = "Y" Then cboPoint12a.SelectedIndex = 1 Else cboPoint12a.SelectedIndex = 2
                    Case "NotExc15PercntDtl"
                        txtPoint12b.Text = Node.InnerText
                    Case "Exceed15Percnt"
                        If Node.InnerText = "Y" Then cboPoint13a.SelectedIndex = 1 Else cboPoint13a.SelectedIndex = 2
                    Case "Exceed15PercntDtl"
                        txtPoint13b.Text = Node.InnerText
                    Case "Accumltd1023C"
                        If Node.InnerText = "Y" Then cboPoint14a.SelectedIndex = 1 Else cboPoint14a.SelectedIndex = 2
                    Case "Accumltd1023CDtl"
                        txtPoint14b.Text = Node.InnerText
                    Case "OthervoluntryContribn"
                        If Node.InnerText = "Y" Then cboPoint15a.SelectedIndex = 1 Else cboPoint15a.SelectedIndex = 2
                    Case "Incidental"
                        If Node.InnerText = "Y" Then cboPoint16a.SelectedIndex = 1 Else cboPoint16a.SelectedIndex = 2
                    Case "BooksForAccnt"
                        If Node.InnerText = "Y" Then cboPoint16b.SelectedIndex = 1 Else cboPoint16b.SelectedIndex = 2
                    Case "AmountIncBook"
                        txtPoint16c.Text = Node.InnerText
                    Case "UnderSection12AA"
                        If Node.InnerText = "Y" Then cboPoint17a.SelectedIndex = 1 Else cboPoint17a.SelectedIndex = 2
                    Case "IncomePaidOrCredit"
                        txtPoint17b.Text = Node.InnerText
                    Case "OtherVoluntary"
                        If Node.InnerText = "Y" Then cboPoint18a.SelectedIndex = 1 Else cboPoint18a.SelectedIndex = 2
                    Case "OtherVoluntaryDtl"
                        txtPoint18b.Text = Node.InnerText
                    Case "Anonymous"
                        If Node.InnerText = "Y" Then cboPoint19a.SelectedIndex = 1 Else cboPoint19a.SelectedIndex = 2
                    Case "AnonymousDtl"
                        txtPoint19b.Text = Node.InnerText
                    Case "dateofSign"
                        txtPartCDate.Text = Format(CDate(Node.InnerText), "dd/MM/yyyy")
                    Case "placeofSign"
                        txtPartCPlace.Text = Node.InnerText
                End Select
            Next
        Next
    End Sub
    ''' <summary>
    ''' This handler runs for both TextChanged and SelectedIndexChanged, so one selection can run it
    ''' twice. Any text other than exactly "Yes", including blank or "No", empties the point 15 grid
    ''' and disables it.
    ''' </summary>
    Private Sub cboPoint15a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint15a.TextChanged, cboPoint15a.SelectedIndexChanged
        If cboPoint15a.Text = "Yes" Then
            sprPoint15b.Enabled = True
        Else
            ' Clears from row 0 across every column for NonEmptyRowCount rows. The final True
            ' clears data only and keeps the cells' formatting.
            sprPoint15b_Sheet1.ClearRange(0, 0, sprPoint15b_Sheet1.NonEmptyRowCount, sprPoint15b_Sheet1.ColumnCount, True)
            sprPoint15b.Enabled = False
        End If

    End Sub

    'UPGRADE_WARNING: Event cboPoint16b.TextChanged may fire when form is initialized.
    Private Sub cboPoint16b_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint16b.TextChanged, cboPoint16b.SelectedIndexChanged
        ' And binds tighter than Or, so this reads as three paired tests: No/No, Yes/No and No/Yes
        ' enable txtPoint16c. Yes/Yes, or either combo blank or holding other text, clears and
        ' disables it; for example, a blank 16a with 16b at No clears the box.
        If cboPoint16a.Text = "No" And cboPoint16b.Text = "No" Or cboPoint16a.Text = "Yes" And cboPoint16b.Text = "No" Or cboPoint16a.Text = "No" And cboPoint16b.Text = "Yes" Then
            txtPoint16c.Enabled = True
        Else
            txtPoint16c.Text = ""
            txtPoint16c.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event cboPoint16a.TextChanged may fire when form is initialized.
    Private Sub cboPoint16a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint16a.TextChanged, cboPoint16a.SelectedIndexChanged
        ' This is the same test as cboPoint16b's handler, so changing either combo re-checks the
        ' pair.
        If cboPoint16a.Text = "No" And cboPoint16b.Text = "No" Or cboPoint16a.Text = "Yes" And cboPoint16b.Text = "No" Or cboPoint16a.Text = "No" And cboPoint16b.Text = "Yes" Then
            txtPoint16c.Enabled = True
        Else
            txtPoint16c.Text = ""
            txtPoint16c.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event cboPoint17a.TextChanged may fire when form is initialized.
    Private Sub cboPoint17a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint17a.TextChanged, cboPoint17a.SelectedIndexChanged
        ' Only the exact text "Yes" keeps the detail box open. A blank combo counts as not Yes and
        ' empties the box, and points 12, 13, 14, 18 and 19 follow the same rule.
        If cboPoint17a.Text = "Yes" Then
            txtPoint17b.Enabled = True
        Else
            txtPoint17b.Text = ""
            txtPoint17b.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event cboPoint18a.TextChanged may fire when form is initialized.
    Private Sub cboPoint18a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint18a.TextChanged, cboPoint18a.SelectedIndexChanged
        If cboPoint18a.Text = "Yes" Then
            txtPoint18b.Enabled = True
        Else
            txtPoint18b.Text = ""
            txtPoint18b.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event cboPoint19a.TextChanged may fire when form is initialized.
    Private Sub cboPoint19a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint19a.TextChanged, cboPoint19a.SelectedIndexChanged
        If cboPoint19a.Text = "Yes" Then
            txtPoint19b.Enabled = True
        Else
            txtPoint19b.Text = ""
            txtPoint19b.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the point 15a rule again when a cell is clicked. A grid left enabled while 15a is
    ''' not Yes is emptied and disabled on the first click.
    ''' </summary>
    Private Sub sprPoint15b_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprPoint15b.CellClick
        If cboPoint15a.Text = "Yes" Then
            sprPoint15b.Enabled = True
        Else
            sprPoint15b_Sheet1.ClearRange(0, 0, sprPoint15b_Sheet1.NonEmptyRowCount, sprPoint15b_Sheet1.ColumnCount, True)
            sprPoint15b.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event cboPoint12a.TextChanged may fire when form is initialized.
    Private Sub cboPoint12a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint12a.TextChanged, cboPoint12a.SelectedIndexChanged


        If cboPoint12a.Text = "Yes" Then
            txtPoint12b.Enabled = True
        Else
            txtPoint12b.Text = ""
            txtPoint12b.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event cboPoint13a.TextChanged may fire when form is initialized.
    Private Sub cboPoint13a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint13a.TextChanged, cboPoint13a.SelectedIndexChanged

        If cboPoint13a.Text = "Yes" Then
            txtPoint13b.Enabled = True
        Else
            txtPoint13b.Text = ""
            txtPoint13b.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event cboPoint14a.TextChanged may fire when form is initialized.
    Private Sub cboPoint14a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint14a.TextChanged, cboPoint14a.SelectedIndexChanged

        If cboPoint14a.Text = "Yes" Then
            txtPoint14b.Enabled = True
        Else
            txtPoint14b.Text = ""
            txtPoint14b.Enabled = False
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Both checks must hold: an empty PAN never saves, and the PAN must equal strPAN, which
        ' this code reads but never sets.
        If txtPAN.Text <> "" And strPAN = txtPAN.Text Then
            blnSave = True
            GenerateXMLFile()
            ' GenerateXMLFile clears the flag once the file is written. A file that could not be
            ' made leaves it set, and then no message is shown.
            If blnSave Then blnSave = False Else MsgBox("Data Saved", MsgBoxStyle.Information)
        Else
            MsgBox("To save the Details, PAN on Assessee Index and on Form 10BB should be same.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Index 4 is the fifth tab. ValidateFile runs each time that tab becomes selected, not
        ' while it stays selected.
        If TabControl1.SelectedIndex = 4 Then
            ValidateFile()
        End If
    End Sub

    Private Sub btnCheckWithValidator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckWithValidator.Click
        Dim sAppFilePath As String

        ' Only the exact text "2014" chooses the 2014-15 schema folder; any other year, including
        ' blank, uses 2013-14.
        If cboAY.Text = "2014" Then
            sAppFilePath = "AuditReport2014-15\Form10BB.xsd"
        Else
            sAppFilePath = "AuditReport2013-14\Form10BB.xsd"
        End If
        ' The executable's path is wrapped in doubled quotes because it contains spaces, and the
        ' schema path follows unquoted as the argument. Shell starts the validator maximized and
        ' focused, then returns without waiting for it.
        Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" " & sAppFilePath, AppWinStyle.MaximizedFocus)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The signatory's date and place are copied one way into Annexure C's read-only boxes, which
    ''' the XML's partC signing date and place are written from.
    ''' </summary>
    Private Sub txtdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdate.TextChanged
        txtPartCDate.Text = txtdate.Text
    End Sub

    Private Sub txtPlace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlace.TextChanged
        ' This is the same one-way copy as txtdate's handler, so an edit to txtPartCPlace never
        ' flows back to txtPlace.
        txtPartCPlace.Text = txtPlace.Text
    End Sub

    ' Point (iii)(c)(1) repeats the balance-sheet date of point (i).
    Private Sub txt12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt12.TextChanged
        txt3c1Date.Text = txt12.Text
    End Sub

    'UPGRADE_WARNING: Event cboPoint16b.SelectedIndexChanged may fire when form is initialized.
    Private Sub cboPoint16b_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPoint16b.SelectedIndexChanged
        ' This handler also handles SelectedIndexChanged, as cboPoint16b_TextChanged does, so one
        ' selection runs both. This one only toggles Enabled and leaves the text, which the other
        ' handler clears.
        If cboPoint16a.Text = "No" And cboPoint16b.Text = "No" Or cboPoint16a.Text = "Yes" And cboPoint16b.Text = "No" Or cboPoint16a.Text = "No" And cboPoint16b.Text = "Yes" Then
            txtPoint16c.Enabled = True
        Else
            txtPoint16c.Enabled = False
        End If
    End Sub

    'UPGRADE_WARNING: Event txtPoint8.TextChanged may fire when form is initialized.
    Private Sub txtPoint8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPoint8.TextChanged
        ' IsNumeric("") is False, so clearing the box, or importing a TotalIncome that is not a
        ' number, also shows the message. The text itself is kept as typed.
        If Not IsNumeric(txtPoint8.Text) Then
            MessageBox.Show("Enter Numeric valuse only.")
        End If
    End Sub

    'UPGRADE_WARNING: Event txtPoint9.TextChanged may fire when form is initialized.
    Private Sub txtPoint9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPoint9.TextChanged
        ' Same check for point 9. An imported IncomePreviousYear that is not a number shows this
        ' message during import as well.
        If Not IsNumeric(txtPoint9.Text) Then
            MessageBox.Show("Enter Numeric valuse only.")
        End If
    End Sub

    'UPGRADE_WARNING: Event brnPreview.Click may fire when form is initialized.
    Private Sub brnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brnPreview.Click
        ' The previous report is closed and dropped before a new Form10BB is made, so each preview
        ' starts from an empty report.
        CloseReport(PrivaTor.cr10BB)
        PrivaTor.cr10BB = Nothing
        PrivaTor.cr10BB = New Form10BB
        'Fill Data in Crystal Report

        Populate10BB()

        ' Populate10BB has already written into the new report by now, so the viewer receives the
        ' filled fields.
        frmRepPreview.crsReportViewer.ReportSource = PrivaTor.cr10BB
        Dim sTempPageMargin As CrystalDecisions.Shared.PageMargins
        sTempPageMargin = PrivaTor.cr10BB.PrintOptions.PageMargins
        ' Multiplying by 56.7 turns millimetres into twips (1440 per inch over 25.4 mm), so a
        ' setting of 10 gives 567. Text that Val cannot read as a number yields 0, which means no
        ' margin.
        sTempPageMargin.topMargin = CInt(Val(RegistryAccess.GetKeyValue("Software\Contoso Ledger\GalreRen IT", "Form No 10BB Top Margin")) * 56.7)
        sTempPageMargin.leftMargin = CInt(Val(RegistryAccess.GetKeyValue("Software\Contoso Ledger\GalreRen IT", "Form No 10BB Left Margin")) * 56.7)
        PrivaTor.cr10BB.PrintOptions.ApplyPageMargins(sTempPageMargin)
        frmRepPreview.Show()

    End Sub
    Private Sub Populate10BB()
        ' With Resume Next, a SetCrText call that raises is skipped and the calls after it still
        ' run, so one failing field does not leave the rest blank.
        On Error Resume Next
        Dim I As Integer
        'Page 1
        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbo11", cbo11.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt12", txt12.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtname", txtName.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtPAN", txtPAN.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt21", txt21.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtheadofficelocation", txtHeadOfficeLocation.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtnobranches", txtNoOfBranches.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt3a1", txt3a1.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt3a2", txt3a2.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt3b1", txt3b1.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt3b2", txt3b2.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt3c1", txt3c1.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt3c2", txt3c2.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txt3c1date", txt3c1Date.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtcomments", txtComments.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtplace", txtPlace.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtdate", txtdate.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtfirmregno", txtFirmRegNo.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "cboCAname", CboCAName.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtmembership", txtmembership.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtCAaddress", txtCAaddr.Text)

        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexAName", txtAnnexAName.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexAadd1", txtAnnexAAdd1.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexAadd2", txtAnnexAAdd2.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexAadd3", txtAnnexAAdd3.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexAadd4", txtAnnexAAdd4.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexAadd5", txtAnnexAAdd5.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbostate", cboState.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexAadd6", txtAnnexAAdd6.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtAnnexPAN", txtAnnexPAN.Text)

        PrivaTor.SetCrText(PrivaTor.cr10BB, "cboAY", cboAY.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "cboPoint5", cboPoint5.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint7", txtPoint7.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint8", txtPoint8.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint9", txtPoint9.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint10", txtPoint10.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint11", txtPoint11.Text)

        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint12a", cboPoint12a.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint12b", txtPoint12b.Text)

        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint13a", cboPoint13a.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint13b", txtPoint13b.Text)


        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint14a", cboPoint14a.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint14b", txtPoint14b.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint15a", cboPoint15a.Text)


        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint16a", cboPoint16a.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint16b", cboPoint16b.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint16c", txtPoint16c.Text)

        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint17a", cboPoint17a.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint17b", txtPoint17b.Text)

        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint18a", cboPoint18a.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint18b", txtPoint18b.Text)

        PrivaTor.SetCrText(PrivaTor.cr10BB, "cbopoint19a", cboPoint19a.Text)
        PrivaTor.SetCrText(PrivaTor.cr10BB, "txtpoint19b", txtPoint19b.Text)

        'item no. 6 details
        If sprPoint6_Sheet1.NonEmptyRowCount <= 5 Then
            PrivaTor.SetCrText(PrivaTor.cr10BB, "txtDetailsAs1", "")
            For I = 0 To sprPoint6_Sheet1.NonEmptyRowCount - 1
                PrivaTor.SetCrText(PrivaTor.cr10BB, "txtno.ofnotifcation/approval" & (I + 1).ToString, sprPoint6_Sheet1.Cells(I, 0).Text)
                PrivaTor.SetCrText(PrivaTor.cr10BB, "txtno.dteofnotification/approval" & (I + 1).ToString, sprPoint6_Sheet1.Cells(I, 1).Text)
            Next
        End If

        'item no 15 details
        If sprPoint15b_Sheet1.NonEmptyRowCount <= 5 Then
            ' The point 15 grid has the same five-row limit. Row 0's nature, amount and period go
            ' to the fields ending in ".1", and txtDetailsAs1, the same field used for point 6, is
            ' blanked again here.
            PrivaTor.SetCrText(PrivaTor.cr10BB, "txtDetailsAs1", "")
            For I = 0 To sprPoint15b_Sheet1.NonEmptyRowCount - 1
                PrivaTor.SetCrText(PrivaTor.cr10BB, "txtnatureofinvstmnt." & (I + 1).ToString, sprPoint15b_Sheet1.Cells(I, 0).Text)

                PrivaTor.SetCrText(PrivaTor.cr10BB, "txtamountofinvstmnt." & (I + 1).ToString, sprPoint15b_Sheet1.Cells(I, 1).Text)

                PrivaTor.SetCrText(PrivaTor.cr10BB, "txtprriodofinvstmnt." & (I + 1).ToString, sprPoint15b_Sheet1.Cells(I, 2).Text)


            Next
        End If


    End Sub
End Class
