' Decodes sector codes into readable names, launches an external XML validator for the year's
' schema, and keeps two spreadsheet sections of the form consistent as the user works.
' PopulateSector maps a code such as "0712" to a "Sector#Sub-sector" string. The validator button
' builds a relative schema path from strYear and starts the validator program found beside the
' application. The Part B-13 click handler fills column 4 from the choice in column 2. The Part
' C-23A edit handler recomputes totals of columns 3 and 4 into two text boxes on every keystroke.
Imports System.Data.OleDb
Imports System.Xml
Imports CrystalDecisions.CrystalReports.Engine
Imports FarPoint.Win.Spread.CellType

Partial Public Class frm3CEB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a sector code into "Sector#Sub-sector". The first two characters pick the sector and
    ''' the last two pick the sub-sector, so any characters in between are ignored.
    ''' </summary>
    Private Function PopulateSector(ByVal code As String) As String
        ' Stays Nothing unless a known sector prefix assigns it, because a String local starts as
        ' Nothing.
        Dim sSector As String

        ' An empty code skips all matching, so the function returns Nothing.
        If code <> "" Then
            ' The outer case picks the sector name, which every inner case then extends.
            Select Case Microsoft.VisualBasic.Left(code, 2)
                Case "01"
                    sSector = "Manufacturing Industry"
                    ' For example, "0117" gives "01" then "17", which yields "Manufacturing
                    ' Industry#Steel".
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Agro-based industries"
                        Case "02"
                            sSector = sSector & "#" & "Automible and Auto parts"
                        Case "03"
                            sSector = sSector & "#" & "Cement"
                        Case "04"
                            sSector = sSector & "#" & "Diamond cutting"
                        Case "05"
                            sSector = sSector & "#" & "Drugs and pharmaceuticals"
                        Case "06"
                            sSector = sSector & "#" & "Electronics including Computer Hardware"
                        Case "07"
                            sSector = sSector & "#" & "Engineering goods"
                        Case "08"
                            sSector = sSector & "#" & "Fertilizers, Chemicals, Paints"
                        Case "09"
                            sSector = sSector & "#" & "Flour & Rice Mills"
                        Case "10"
                            sSector = sSector & "#" & "Food Processing Units"
                        Case "11"
                            sSector = sSector & "#" & "Marble & Granite"
                        Case "12"
                            sSector = sSector & "#" & "Paper"
                        Case "13"
                            sSector = sSector & "#" & "Petroleum and Petrochemicals"
                        Case "14"
                            sSector = sSector & "#" & "Power and energy"
                        Case "15"
                            sSector = sSector & "#" & "Printing & Publishing"
                        Case "16"
                            sSector = sSector & "#" & "Rubber"
                        Case "17"
                            sSector = sSector & "#" & "Steel"
                        Case "18"
                            sSector = sSector & "#" & "Sugar"
                        Case "19"
                            sSector = sSector & "#" & "Tea, Coffee"
                        Case "20"
                            sSector = sSector & "#" & "Textiles, Handloom, Powerlooms"
                        Case "21"
                            sSector = sSector & "#" & "Tobacco"
                        Case "22"
                            sSector = sSector & "#" & "Tyre"
                        Case "23"
                            sSector = sSector & "#" & "Vanaspati & Edible Oils"
                        Case "24"
                            sSector = sSector & "#" & "Others"
                        ' An unknown sub-code here leaves only the sector name, with no "#"
                        ' appended.
                        Case Else
                    End Select
                Case "02"
                    sSector = "Trading"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Chain Stores"
                        Case "02"
                            sSector = sSector & "#" & "Retailers"
                        Case "03"
                            sSector = sSector & "#" & "Wholesalers"
                        Case "04"
                            sSector = sSector & "#" & "Others"
                        Case Else
                            ' An unknown sub-code still appends the separator. For example, "0299"
                            ' yields "Trading#", so splitting on "#" gives an empty second part.
                            sSector = sSector & "#"
                    End Select
                Case "03"
                    sSector = "Commission Agents"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "General Commission Agents"
                        Case Else
                            sSector = sSector & "#"
                    End Select
                Case "04"
                    sSector = "Builders"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Builders"
                        Case "02"
                            sSector = sSector & "#" & "Estate agents"
                        Case "03"
                            sSector = sSector & "#" & "Property Developers"
                        Case "04"
                            sSector = sSector & "#" & "Others"
                        Case Else
                            sSector = sSector & "#"
                    End Select
                Case "05"
                    sSector = "Contractors"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Civil Contractors"
                        Case "02"
                            sSector = sSector & "#" & "Excise Contractors"
                        Case "03"
                            sSector = sSector & "#" & "Forest Contractors"
                        Case "04"
                            sSector = sSector & "#" & "Mining Contractors"
                        Case "05"
                            sSector = sSector & "#" & "Others"
                        Case Else
                            sSector = sSector & "#"
                    End Select
                Case "06"
                    sSector = "Professionals"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Chartered Accounts, Auditors, etc."
                        Case "02"
                            sSector = sSector & "#" & "Fashion designers"
                        Case "03"
                            sSector = sSector & "#" & "Legal professionals"
                        Case "04"
                            sSector = sSector & "#" & "Medical Professionals"
                        Case "05"
                            sSector = sSector & "#" & "Nursing Homes"
                        Case "06"
                            sSector = sSector & "#" & "Specialty hospitals"
                        Case "07"
                            sSector = sSector & "#" & "Others"
                        Case Else
                            sSector = sSector & "#"
                    End Select
                Case "07"
                    sSector = "Service Sector"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Advertisement agencies "
                        Case "02"
                            sSector = sSector & "#" & "Beauty Parlours"
                        Case "03"
                            sSector = sSector & "#" & "Consultancy services"
                        Case "04"
                            sSector = sSector & "#" & "Courier Agencies"
                        Case "05"
                            sSector = sSector & "#" & "Computer training/educational and coaching institutes"
                        Case "06"
                            sSector = sSector & "#" & "Forex dealers"
                        Case "07"
                            sSector = sSector & "#" & "Hospitality Services"
                        Case "08"
                            sSector = sSector & "#" & "Hotels"
                        Case "09"
                            sSector = sSector & "#" & "I.T.enabled services,BPO service providers"
                        Case "10"
                            sSector = sSector & "#" & "Security agencies"
                        Case "11"
                            sSector = sSector & "#" & "Software development agencies"
                        Case "12"
                            sSector = sSector & "#" & "Transporters"
                        Case "13"
                            sSector = sSector & "#" & "Travel agents, tour operators"
                        Case "14"
                            sSector = sSector & "#" & "Others"
                        Case Else
                            sSector = sSector & "#"
                    End Select
                Case "08"
                    sSector = "Financial Service Sector"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Banking Companies"
                        Case "02"
                            sSector = sSector & "#" & "Chit Funds"
                        Case "03"
                            sSector = sSector & "#" & "Financial Institutions"
                        Case "04"
                            sSector = sSector & "#" & "Financial service providers"
                        Case "05"
                            sSector = sSector & "#" & "Leasing Companies"
                        Case "06"
                            sSector = sSector & "#" & "Money Lenders"
                        Case "07"
                            sSector = sSector & "#" & "Non-Banking Financial Companies"
                        Case "08"
                            sSector = sSector & "#" & "Share brokers, Sub-brokers, etc."
                        Case "09"
                            sSector = sSector & "#" & "Others"
                        Case Else
                            sSector = sSector & "#"
                    End Select
                Case "09"
                    sSector = "Entertainment Industry"
                    Select Case Microsoft.VisualBasic.Right(code, 2)
                        Case "01"
                            sSector = sSector & "#" & "Cable T.V.productions"
                        Case "02"
                            sSector = sSector & "#" & "Film distribution"
                        Case "03"
                            sSector = sSector & "#" & "Film laboratories"
                        Case "04"
                            sSector = sSector & "#" & "Motion Picture Producers"
                        Case "05"
                            sSector = sSector & "#" & "Television Channels"
                        Case "06"
                            sSector = sSector & "#" & "Others"
                        Case Else
                            sSector = sSector & "#"
                    End Select
                ' An unknown sector prefix assigns nothing, so the function returns Nothing.
                Case Else
            End Select
        End If
        ' Sector and sub-sector are joined by a single "#". Splitting on it therefore gives the
        ' sector first and the sub-sector, if any, second.
        Return sSector
    End Function

    ''' <summary>
    ''' Starts the external validator with the Form 3CEB schema path for the selected assessment
    ''' year. It does not wait for the validator to finish.
    ''' </summary>
    Private Sub btnCheckWithValidator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckWithValidator.Click
        Dim sString As String
        Dim iYear As Integer
        ' Forms the short second year of the range. If strYear ends in "09", iYear is 10. CInt
        ' throws if the last two characters are not numeric.
        iYear = CInt(Microsoft.VisualBasic.Right(strYear, 2)) + 1
        ' For a strYear ending in "09", this gives "AuditReport" & strYear & "-10\Form3CEB.xsd", a
        ' path relative to a folder and not a full path.
        sString = "AuditReport" & strYear & "-" & iYear.ToString & "\Form3CEB.xsd"
        ' The program's path is quoted, as it may hold spaces. The schema path is added to the
        ' command line, without quotes, as the validator's only argument.
        Shell("""" & Application.StartupPath & "\GalreRen XML Validator.exe"" " & sString, AppWinStyle.MaximizedFocus)
    End Sub

    ''' <summary>
    ''' When a cell in column 2 is clicked, sets column 4 of the same row to match the direction of
    ''' the transaction chosen in column 2.
    ''' </summary>
    Private Sub sprPartB13_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprPartB13.CellClick
        ' Clicks in any other column leave the row unchanged.
        If e.Column = 2 Then
            ' The comparison is exact and case-sensitive, so the text must match the item exactly.
            If sprPartB13_Sheet1.Cells(e.Row, e.Column).Text = "Provided to AE" Then
                ' Column 4 is two columns to the right of the clicked cell, which is why the code
                ' adds 2.
                sprPartB13_Sheet1.Cells(e.Row, e.Column + 2).Text = "Received/Receivable"
            ElseIf sprPartB13_Sheet1.Cells(e.Row, e.Column).Text = "Availed from AE" Then
                sprPartB13_Sheet1.Cells(e.Row, e.Column + 2).Text = "Paid/Payable"
            Else
                ' Any other text in column 2, including an empty cell, clears column 4 so no stale
                ' label remains.
                sprPartB13_Sheet1.Cells(e.Row, e.Column + 2).Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the totals of columns 3 and 4 into txtPartC23A1 and txtPartC23A2 each time a cell
    ''' in either column is being edited.
    ''' </summary>
    Private Sub sprPartC23A_EditChange(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprPartC23A.EditChange
        If e.Column = 3 Or e.Column = 4 Then
            ' The loop adds onto these boxes' own text, so they must start empty. Val of an empty
            ' string is 0.
            txtPartC23A1.Text = ""
            txtPartC23A2.Text = ""
            ' Only rows up to the last non-empty row or the edited row are summed. Blank rows in
            ' between add 0.
            For iRow As Integer = 0 To Math.Max(sprPartC23A_Sheet1.NonEmptyRowCount - 1, e.Row)
                ' Cells that are not being edited supply their committed text.
                Dim sAmt3 As String = sprPartC23A_Sheet1.Cells(iRow, 3).Text
                Dim sAmt4 As String = sprPartC23A_Sheet1.Cells(iRow, 4).Text
                ' During an edit, the cell's Text still holds the old value, so the editor's
                ' current text replaces it for the edited cell. When there is no editor, the cell
                ' text is used.
                If iRow = e.Row AndAlso e.EditingControl IsNot Nothing Then
                    ' Only the column being edited is replaced. The other column of that row is
                    ' still read from its cell.
                    If e.Column = 3 Then sAmt3 = e.EditingControl.Text Else sAmt4 = e.EditingControl.Text
                End If
                ' Val reads only a leading number, so non-numeric text counts as 0 and "1,000"
                ' counts as 1. For example, if row 0 holds 100 and 300 is being typed in row 1,
                ' the total becomes 400.
                txtPartC23A1.Text = Val(txtPartC23A1.Text) + Val(sAmt3)
                txtPartC23A2.Text = Val(txtPartC23A2.Text) + Val(sAmt4)
            Next
        End If
    End Sub
End Class
