' Fills the Form 10B screen from a saved XML declaration, starts an external schema validator,
' saves through GenerateXMLFile, and fills in auditor details from the AuditorInfo table when an
' auditor is picked. LoadDeclaration writes into the same text boxes and combo box that the user
' edits. Setting CboCAName's text also fires CboCAName_TextChanged, so loading and picking an
' auditor share one path. The spreadsheet Change handlers re-add column 1 into their total boxes
' after each edit. The Advance handlers append a blank row when the user moves forward past the
' end of a sheet.
Imports System.Xml
Imports System.Data.OleDb
Imports System.Math

Partial Public Class frm10B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the root's direct children and acts only on the one named Point1 (with or without a
    ''' prefix); other top-level elements are skipped. Each child of Point1 is matched by local name
    ''' to a form control. Unknown child names are ignored, and a missing child leaves its control
    ''' unchanged. The document parameter is not read here.
    ''' </summary>
    Private Sub LoadDeclaration(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim i, j As Integer
        Dim strElemName, strsubElemName As String

        If root.HasChildNodes = True Then

            For i = 0 To root.ChildNodes.Count - 1
                ' Only the prefixes "ns2:" and "ns3:" are removed, by cutting the first four
                ' characters, so "ns3:Point1" becomes "Point1". An element with any other prefix
                ' keeps its full name and matches no Case.
                If root.ChildNodes(i).Name.StartsWith("ns2:") = True Or root.ChildNodes(i).Name.StartsWith("ns3:") = True Then
                    strElemName = root.ChildNodes(i).Name.Substring(4, root.ChildNodes(i).Name.Length - 4)
                Else : strElemName = root.ChildNodes(i).Name
                End If
                Select Case strElemName

                    Case "Point1"
                        If root.ChildNodes(i).HasChildNodes = True Then
                            For j = 0 To root.ChildNodes(i).ChildNodes.Count - 1
                                If root.ChildNodes(i).ChildNodes(j).Name.StartsWith("ns2:") = True Or root.ChildNodes(i).ChildNodes(j).Name.StartsWith("ns3:") = True Then
                                    strsubElemName = root.ChildNodes(i).ChildNodes(j).Name.Substring(4, root.ChildNodes(i).ChildNodes(j).Name.Length - 4)
                                Else : strsubElemName = root.ChildNodes(i).ChildNodes(j).Name
                                End If
                                Select Case strsubElemName
                                    Case "IWe1"
                                        ' InnerText is converted implicitly to an Integer index.
                                        ' Text that is not a whole number throws, and a number
                                        ' outside the item range is rejected by the combo box.
                                        cboI.SelectedIndex = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "TrustName"
                                        txtName.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "TrustPAN"
                                        txtPAN.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "BSPLDate"
                                        ' CDate parses the stored text using the current culture,
                                        ' and Format rewrites it as day/month/year. Text that
                                        ' CDate cannot parse throws and stops the load of every
                                        ' element after it.
                                        txt1.Text = Format(CDate(root.ChildNodes(i).ChildNodes(j).InnerText), "dd/MM/yyyy")
                                    Case "TrustInstType"
                                        cbo2.SelectedIndex = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "Comments"
                                        txtComments.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "BSDate"
                                        txt2.Text = Format(CDate(root.ChildNodes(i).ChildNodes(j).InnerText), "dd/MM/yyyy")
                                    Case "PLACDate"
                                        txt3.Text = Format(CDate(root.ChildNodes(i).ChildNodes(j).InnerText), "dd/MM/yyyy")
                                    Case "PlaceofSign"
                                        txtPlace.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "DateOfSign"
                                        txtdate.Text = Format(CDate(root.ChildNodes(i).ChildNodes(j).InnerText), "dd/MM/yyyy")
                                    Case "Name"
                                        ' Setting CboCAName.Text raises CboCAName_TextChanged. If
                                        ' that leaves an item selected, membership number and
                                        ' address are reloaded from the database, so the XML's own
                                        ' MembershipNo and Address win only when they come after
                                        ' Name in the file.
                                        CboCAName.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                        txtPart3CAName.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "MembershipNo"
                                        txtmembership.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "Address"
                                        txtCAaddr.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                    Case "FirmRegNum"
                                        txtFirmRegNo.Text = root.ChildNodes(i).ChildNodes(j).InnerText
                                End Select
                            Next
                        End If
                End Select
            Next
        End If
    End Sub

    Private Sub btnCheckWithValidator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckWithValidator.Click
        Dim xsd As String

        ' Only this one year value picks the first schema folder; every other value, including an
        ' empty one, falls back to the second.
        If PrivaTor.strYear = "2014" Then
            xsd = "AuditReport2014-15\Form10B.xsd"
        Else
            xsd = "AuditReport2013-14\Form10B.xsd"
        End If

        ' The executable path is wrapped in quotes so that spaces in the startup folder or file
        ' name survive. The schema path is passed unquoted and relative. Shell returns as soon as
        ' the process starts, so validation runs on its own and nothing is read back.
        Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" " & xsd, vbMaximizedFocus)
    End Sub

    Private Sub btnSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The only test made here is that the PAN box is not empty; nothing in this handler
        ' compares it with another PAN.
        If txtPAN.Text <> "" Then
            ' blnSave is set before the call and checked after it. "Data Saved" appears only if
            ' GenerateXMLFile, or something it calls, clears the flag. If the flag is still True,
            ' it is quietly reset and no message is shown.
            blnSave = True
            GenerateXMLFile()
            If blnSave Then blnSave = False Else MsgBox("Data Saved", MsgBoxStyle.Information)
        Else
            MsgBox("To save the Details, PAN on Assessee Index and on Form 10B should be same.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub CboCAName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCAName.TextChanged
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim strSQL As String

        ' The CA name is copied before the selection check, so typed text that matches no list
        ' item still reaches txtPart3CAName.
        txtPart3CAName.Text = CboCAName.Text

        ' Free-typed names have no selected index, so no lookup runs and the membership and
        ' address boxes keep whatever they held.
        If CboCAName.SelectedIndex = -1 Then Exit Sub

        ds = New DataSet

        ' The shared connection is opened if it is closed and is left open afterwards for other
        ' users of PrivaTor.cnTPAdmin.
        If PrivaTor.cnTPAdmin.State = ConnectionState.Closed Then PrivaTor.cnTPAdmin.Open()
        ds.Clear()
        strSQL = "SELECT * from AuditorInfo Where AuditorName = ?"
        da = New OleDbDataAdapter(strSQL, PrivaTor.cnTPAdmin)
        ' OleDb binds parameters by position to the "?" in the query, so the name given here is
        ' not what links it.
        da.SelectCommand.Parameters.AddWithValue("@AuditorName", CboCAName.Text)
        da.Fill(ds, "AuditorInformation")

        ' Only the first matching row is used when several auditors share a name. No match clears
        ' both fields instead of leaving stale values.
        If ds.Tables("AuditorInformation").Rows.Count <> 0 Then
            txtmembership.Text = ds.Tables("AuditorInformation").Rows(0).Item("MembershipNo").ToString
            txtCAaddr.Text = ds.Tables("AuditorInformation").Rows(0).Item("CAaddress").ToString
        Else
            txtmembership.Text = ""
            txtCAaddr.Text = ""
        End If
    End Sub

    Private Sub sprPoint4_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPoint4.Change
        Dim i As Integer

        ' The total is rebuilt from scratch on every change in any column. The empty string starts
        ' it at zero because Val("") is 0.
        txtPart1Total4.Text = ""
        For i = 0 To sprPoint4_Sheet1.NonEmptyRowCount - 1
            ' Val returns 0 for blank or non-numeric cells, so rows holding 100, "abc" and 50 give
            ' a total of 150. Rows from NonEmptyRowCount onward are not read.
            txtPart1Total4.Text = Val(txtPart1Total4.Text) + Val(sprPoint4_Sheet1.Cells(i, 1).Value)
        Next
    End Sub

    Private Sub sprPart21_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart21.Change
        Dim i As Integer

        ' Only edits in column 1, the amount column summed below, trigger a recount. This sheet
        ' reads the cell's Value, while the other Part 2 sheets read its Text.
        If e.Column = 1 Then
            txtPart2Total1.Text = ""
            For i = 0 To sprPart21_Sheet1.NonEmptyRowCount - 1
                txtPart2Total1.Text = Val(txtPart2Total1.Text) + Val(sprPart21_Sheet1.Cells(i, 1).Value)
            Next
        End If
    End Sub

    Private Sub sprPart22_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart22.Change
        Dim i As Integer

        If e.Column = 1 Then
            txtPart2Total2.Text = ""
            For i = 0 To sprPart22_Sheet1.NonEmptyRowCount - 1
                ' Val parses the displayed text and stops at the first character it cannot read,
                ' so a displayed "1,000" adds 1. The same holds for sprPart23 to sprPart28, which
                ' repeat this pattern with their own total boxes.
                txtPart2Total2.Text = Val(txtPart2Total2.Text) + Val(sprPart22_Sheet1.Cells(i, 1).Text)
            Next
        End If
    End Sub

    Private Sub sprPart23_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart23.Change
        Dim i As Integer

        If e.Column = 1 Then
            txtPart2Total3.Text = ""
            For i = 0 To sprPart23_Sheet1.NonEmptyRowCount - 1
                txtPart2Total3.Text = Val(txtPart2Total3.Text) + Val(sprPart23_Sheet1.Cells(i, 1).Text)
            Next
        End If
    End Sub

    Private Sub sprPart24_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart24.Change
        Dim i As Integer

        If e.Column = 1 Then
            txtPart2Total4.Text = ""
            For i = 0 To sprPart24_Sheet1.NonEmptyRowCount - 1
                txtPart2Total4.Text = Val(txtPart2Total4.Text) + Val(sprPart24_Sheet1.Cells(i, 1).Text)
            Next
        End If
    End Sub

    Private Sub sprPart25_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart25.Change
        Dim i As Integer

        If e.Column = 1 Then
            txtPart2Total5.Text = ""
            For i = 0 To sprPart25_Sheet1.NonEmptyRowCount - 1
                txtPart2Total5.Text = Val(txtPart2Total5.Text) + Val(sprPart25_Sheet1.Cells(i, 1).Text)
            Next
        End If
    End Sub

    Private Sub sprPart26_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart26.Change
        Dim i As Integer

        If e.Column = 1 Then
            txtPart2Total6.Text = ""
            For i = 0 To sprPart26_Sheet1.NonEmptyRowCount - 1
                txtPart2Total6.Text = Val(txtPart2Total6.Text) + Val(sprPart26_Sheet1.Cells(i, 1).Text)
            Next
        End If
    End Sub

    Private Sub sprPart27_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart27.Change
        Dim i As Integer

        If e.Column = 1 Then
            txtPart2Total7.Text = ""
            For i = 0 To sprPart27_Sheet1.NonEmptyRowCount - 1
                txtPart2Total7.Text = Val(txtPart2Total7.Text) + Val(sprPart27_Sheet1.Cells(i, 1).Text)
            Next
        End If
    End Sub

    Private Sub sprPart28_Change(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.ChangeEventArgs) Handles sprPart28.Change
        Dim i As Integer

        If e.Column = 1 Then
            txtPart2Total8.Text = ""
            For i = 0 To sprPart28_Sheet1.NonEmptyRowCount - 1
                txtPart2Total8.Text = Val(txtPart2Total8.Text) + Val(sprPart28_Sheet1.Cells(i, 1).Text)
            Next
        End If
    End Sub

    Private Sub sprPart21_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart21.Advance
        ' AdvanceNext is True when the user moves forward off the end of the sheet. Adding one row
        ' at index Rows.Count appends it, so data entry can continue without a fixed row limit.
        If e.AdvanceNext = True Then
            sprPart21_Sheet1.Rows.Add(sprPart21_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart22_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart22.Advance
        If e.AdvanceNext = True Then
            sprPart22_Sheet1.Rows.Add(sprPart22_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart23_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart23.Advance
        If e.AdvanceNext = True Then
            sprPart23_Sheet1.Rows.Add(sprPart23_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart24_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart24.Advance
        If e.AdvanceNext = True Then
            sprPart24_Sheet1.Rows.Add(sprPart24_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart25_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart25.Advance
        If e.AdvanceNext = True Then
            sprPart25_Sheet1.Rows.Add(sprPart25_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart26_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart26.Advance
        If e.AdvanceNext = True Then
            sprPart26_Sheet1.Rows.Add(sprPart26_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart27_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart27.Advance
        If e.AdvanceNext = True Then
            sprPart27_Sheet1.Rows.Add(sprPart27_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart28_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart28.Advance
        If e.AdvanceNext = True Then
            sprPart28_Sheet1.Rows.Add(sprPart28_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPart3_Advance(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.AdvanceEventArgs) Handles sprPart3.Advance
        ' Part 3 grows in the same way as the Part 2 sheets but has no matching Change handler in
        ' this file, so it keeps no running total here.
        If e.AdvanceNext = True Then
            sprPart3_Sheet1.Rows.Add(sprPart3_Sheet1.Rows.Count, 1)
        End If
    End Sub

    Private Sub sprPoint4_CellClick(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprPoint4.CellClick

    End Sub

End Class
