Imports System.Xml

Partial Public Class frm10B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the Annexture element (Part1, Part2, Part3 with their grids) back into the form. Each
    ''' Y/N/X answer is set before its details, so that its combo has enabled the box or grid they go
    ''' into. Repeated detail elements fill the grid's rows 0, 1, 2... in document order.
    ''' </summary>
    Private Sub LoadAnnexture(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim i, j, iRow As Integer
        Dim strElemName As String
        Dim Node As XmlNode

        For i = 0 To root.ChildNodes.Count - 1
            iRow = 0
            For j = 0 To root.ChildNodes(i).ChildNodes.Count - 1
                Node = root.ChildNodes(i).ChildNodes(j)
                ' The same "ns2:" and "ns3:" prefixes as in LoadDeclaration are removed.
                If Node.Name.StartsWith("ns2:") = True Or Node.Name.StartsWith("ns3:") = True Then
                    strElemName = Node.Name.Substring(4, Node.Name.Length - 4)
                Else : strElemName = Node.Name
                End If
                ' Every element name of Part1, Part2 and Part3 is distinct, so one Select reads all
                ' three parts. A Y/N/X answer restarts the row count for the grid that follows it.
                Select Case strElemName
                    ' Part 1
                    Case "IncomePrvs" : txtAnn1.Text = Node.InnerText
                    Case "Section11_1" : cboAnn2.SelectedIndex = AnswerIndex(Node.InnerText)
                    Case "Section11_1Dtl" : txtAnn2b.Text = Node.InnerText
                    Case "AccmltdType" : cboAnn3a.SelectedIndex = Node.InnerText
                    Case "PropertyType" : cboAnn3c.SelectedIndex = Node.InnerText
                    Case "IncmAcuumulated" : cboAnn3.SelectedIndex = AnswerIndex(Node.InnerText)
                    Case "IncmAcuumulatedDtl" : txtAnn3.Text = Node.InnerText
                    Case "Section11_c" : cboAnn4.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "Section11_cDtl" : LoadGridRow(sprPoint4_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "Incm11_2" : txtAnn5.Text = Node.InnerText
                    Case "Incm11_2_b" : cboAnn6.SelectedIndex = AnswerIndex(Node.InnerText)
                    Case "Incm11_2_b_Dtl" : txtAnn6.Text = Node.InnerText
                    Case "Section11_1_b" : cboAnn7.SelectedIndex = AnswerIndex(Node.InnerText)
                    Case "Section11_1_b_Dtl" : txtAnn7.Text = Node.InnerText
                    Case "OthethanCharity" : cboAnn8a.SelectedIndex = AnswerIndex(Node.InnerText)
                    Case "OthethanCharityDtl" : txtAnn8a.Text = Node.InnerText
                    Case "RemainInvstd" : cboAnn8b.SelectedIndex = AnswerIndex(Node.InnerText)
                    Case "RemainInvstdDtl" : txtAnn8b.Text = Node.InnerText
                    Case "NotUtilized" : cboAnn8c.SelectedIndex = AnswerIndex(Node.InnerText)
                    Case "NotUtilizedDtl" : txtAnn8c.Text = Node.InnerText
                    ' Part 2
                    Case "PropertyLent" : cboPart21.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "PropertyLentDtl" : LoadGridRow(sprPart21_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "PropertyMade" : cboPart22.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "PropertyMadeDtl" : LoadGridRow(sprPart22_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "PaymntMade" : cboPart23.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "PaymntMadeDtl" : LoadGridRow(sprPart23_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "ServiceTrust" : cboPart24.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "ServiceTrustDtl" : LoadGridRow(sprPart24_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "ShareSecrty" : cboPart25.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "ShareSecrtyDtl" : LoadGridRow(sprPart25_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "ShareSecrtyBhalf" : cboPart26.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "ShareSecrtyBhalfDtl" : LoadGridRow(sprPart26_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "IncomePrprtyDivrt" : cboPart27.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "IncomePrprtyDivrtDtl" : LoadGridRow(sprPart27_Sheet1, iRow, Node) : iRow = iRow + 1
                    Case "IncomePrprty" : cboPart28.SelectedIndex = AnswerIndex(Node.InnerText) : iRow = 0
                    Case "IncomePrprtyDtl" : LoadGridRow(sprPart28_Sheet1, iRow, Node) : iRow = iRow + 1
                    ' Part 3: the last column was written as Y or N for the grid's "Yes" or "No".
                    Case "InvstmtHeld"
                        LoadGridRow(sprPart3_Sheet1, iRow, Node)
                        sprPart3_Sheet1.Cells(iRow, 4).Text = IIf(sprPart3_Sheet1.Cells(iRow, 4).Text = "Y", "Yes", "No")
                        iRow = iRow + 1
                    Case "PlaceofSign" : txtPart3Palce.Text = Node.InnerText
                    Case "DateofSign" : txtPart3Date.Text = Format(CDate(Node.InnerText), "dd/MM/yyyy")
                End Select
            Next
        Next

        ' The totals are kept by the grids' Change handlers, which a cell set from code does not
        ' raise: they are run once here for the amount columns.
        sprPoint4_Change(sprPoint4, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart21_Change(sprPart21, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart22_Change(sprPart22, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart23_Change(sprPart23, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart24_Change(sprPart24, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart25_Change(sprPart25, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart26_Change(sprPart26, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart27_Change(sprPart27, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart28_Change(sprPart28, New FarPoint.Win.Spread.ChangeEventArgs(0, 1))
        sprPart3_Change(sprPart3, New FarPoint.Win.Spread.ChangeEventArgs(0, 2))
    End Sub

    ''' <summary>
    ''' The list position of a written answer: Y is 1, N is 2 and X (NA) is 3, as GenerateXMLFile
    ''' writes them; anything else is "Select".
    ''' </summary>
    Private Function AnswerIndex(ByVal strAnswer As String) As Integer
        Select Case strAnswer
            Case "Y" : AnswerIndex = 1
            Case "N" : AnswerIndex = 2
            Case "X" : AnswerIndex = 3
            Case Else : AnswerIndex = 0
        End Select
    End Function

    ''' <summary>
    ''' Fills one grid row from a detail element: its child elements are the row's cells, in column
    ''' order, as GenerateXMLFile writes them. A row past the grid's end is added first.
    ''' </summary>
    Private Sub LoadGridRow(ByVal Sheet As FarPoint.Win.Spread.SheetView, ByVal iRow As Integer, ByVal Node As XmlNode)
        Dim iCol As Integer

        If iRow >= Sheet.RowCount Then Sheet.Rows.Add(Sheet.RowCount, 1)
        For iCol = 0 To Node.ChildNodes.Count - 1
            Sheet.Cells(iRow, iCol).Text = Node.ChildNodes(iCol).InnerText
        Next
    End Sub
End Class
