' Populates the form's grids from parsed XML: each loader receives one XML element and a target
' row, walks that element's direct children, and copies the text of the child names it recognises
' into fixed columns of one sheet. Along the way it turns coded values and dates into display
' text. LoadHundi and LoadNonDeductible40A act as dispatchers over repeating child elements,
' keeping their own row counters and calling the per-row loaders so that repeated entries fill
' consecutive rows starting at 0. All loaders share the form-level strElements field to hold the
' current child name, and the order of children within a record does not matter.
Imports System.Xml
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills row a of spr14i_Sheet1 from one record. The caller chooses the row, so calling twice
    ''' with the same a overwrites that row. A child missing from the record leaves its cell holding
    ''' whatever text it had before. Amounts are copied as raw text with no numeric formatting.
    ''' </summary>
    Public Sub LoadDeductableNotDeducted(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        ' ChildNodes holds every direct child node. Text, whitespace or comment nodes report names
        ' such as #text or #comment, which match no Case and are skipped, as are any unrecognised
        ' element names.
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "PartyName" : spr14i_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Pan" : spr14i_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
                Case "TaxDeductionSection" : spr14i_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                Case "Amount" : spr14i_Sheet1.Cells(a, 3).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Same pattern for spr14ii_Sheet1, except that the fourth column is read from AmountShort. A
    ''' record carrying Amount instead leaves that column untouched.
    ''' </summary>
    Public Sub LoadShortfallOnAccount(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "PartyName" : spr14ii_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Pan" : spr14ii_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
                Case "TaxDeductionSection" : spr14ii_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                Case "AmountShort" : spr14ii_Sheet1.Cells(a, 3).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills six columns of row a in spr14iii_Sheet1. The two date elements are reformatted and the
    ''' other values are copied as text.
    ''' </summary>
    Public Sub LoadLateDeduction(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "PartyName" : spr14iii_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Pan" : spr14iii_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
                Case "TaxDeductionSection" : spr14iii_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                ' CDate parses the text using the current culture, and Format rewrites it day
                ' first, so 2011-09-30 becomes 30/09/2011. Text that cannot be read as a date
                ' throws, and the remaining children of this record are not written.
                Case "DeductionDueDate" : spr14iii_Sheet1.Cells(a, 3).Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "DeductionActualDate" : spr14iii_Sheet1.Cells(a, 4).Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "Amount" : spr14iii_Sheet1.Cells(a, 5).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills row a of spr14iv_Sheet1. Only DeductionDate is converted through CDate, and Reason is
    ''' copied as free text.
    ''' </summary>
    Public Sub LoadDeductedNotCredited(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "PartyName" : spr14iv_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Pan" : spr14iv_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
                Case "TaxDeductionSection" : spr14iv_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                Case "DeductionDate" : spr14iv_Sheet1.Cells(a, 3).Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "AmountDeducted" : spr14iv_Sheet1.Cells(a, 4).Text = root.ChildNodes(i).InnerText
                Case "Reason" : spr14iv_Sheet1.Cells(a, 5).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills four columns of row a in spr13_Sheet1. If an element name occurs twice in the record,
    ''' the later one wins, because each match simply overwrites the cell.
    ''' </summary>
    Public Sub LoadBankLoan(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "InstName" : spr13_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "MaxOutstandingAmount" : spr13_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
                Case "SecurityDetails" : spr13_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                Case "Guarantor" : spr13_Sheet1.Cells(a, 3).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills nine columns of row a in spr12_Sheet1. The two flag elements are translated and every
    ''' other value is copied as text.
    ''' </summary>
    Public Sub LoadNonBankLoan(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "LenderName" : spr12_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "LenderAddress" : spr12_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
                Case "LenderPan" : spr12_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                ' Only the exact text Y gives Yes. N, an empty element or any other value gives
                ' No, so whenever a flag element is present its column is always set.
                Case "BorrowedOnHundi" : If root.ChildNodes(i).InnerText = "Y" Then : spr12_Sheet1.Cells(a, 3).Text = "Yes" : Else : spr12_Sheet1.Cells(a, 3).Text = "No" : End If
                Case "SquaredUpDuringYear" : If root.ChildNodes(i).InnerText = "Y" Then : spr12_Sheet1.Cells(a, 4).Text = "Yes" : Else : spr12_Sheet1.Cells(a, 4).Text = "No" : End If
                Case "MaxOutstandingAmount" : spr12_Sheet1.Cells(a, 5).Text = root.ChildNodes(i).InnerText
                Case "InterestRate" : spr12_Sheet1.Cells(a, 6).Text = root.ChildNodes(i).InnerText
                Case "SecurityDetails" : spr12_Sheet1.Cells(a, 7).Text = root.ChildNodes(i).InnerText
                Case "Guarantor" : spr12_Sheet1.Cells(a, 8).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    Public Sub LoadContLiabilityDbtdToPLAcc(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "Particulars" : spr11c_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Amount" : spr11c_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills row a of spr11b_Sheet1, with the Type code translated into a label in column 0.
    ''' </summary>
    Public Sub LoadIncomeCreditedToPLAcc(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                ' The two checks are independent and have no fallback. A code other than INCM or
                ' EXPNDTR leaves column 0 unchanged rather than blank.
                Case "Type" : If root.ChildNodes(i).InnerText = "INCM" Then : spr11b_Sheet1.Cells(a, 0).Text = "Income" : End If
                    If root.ChildNodes(i).InnerText = "EXPNDTR" Then : spr11b_Sheet1.Cells(a, 0).Text = "Expenditure" : End If
                Case "Particulars" : spr11b_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
                Case "Amount" : spr11b_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                Case "Year" : spr11b_Sheet1.Cells(a, 3).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills row a of spr11a_Sheet1, turning the particulars code into a lower-case label and the
    ''' credited flag into Yes or No.
    ''' </summary>
    Public Sub LoadProformaCredits_Drawback_Refund(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "DrawbackParticulars"
                    ' Six codes are checked one by one. An unlisted code leaves column 0 as it
                    ' was, while an unknown CreditedToAcc value still produces No.
                    If root.ChildNodes(i).InnerText = "PRFRM_CRDT" Then : spr11a_Sheet1.Cells(a, 0).Text = "proforma credits" : End If
                    If root.ChildNodes(i).InnerText = "DRWBK" Then : spr11a_Sheet1.Cells(a, 0).Text = "drawbacks" : End If
                    If root.ChildNodes(i).InnerText = "REFND_CSTM" Then : spr11a_Sheet1.Cells(a, 0).Text = "refund of duties of custom" : End If
                    If root.ChildNodes(i).InnerText = "REFND_EXCS" Then : spr11a_Sheet1.Cells(a, 0).Text = "refund of duties of excise" : End If
                    If root.ChildNodes(i).InnerText = "REFND_SALE" Then : spr11a_Sheet1.Cells(a, 0).Text = "refund of sales tax" : End If
                    If root.ChildNodes(i).InnerText = "OTHERS" Then : spr11a_Sheet1.Cells(a, 0).Text = "others" : End If
                Case "CreditedToAcc" : If root.ChildNodes(i).InnerText = "Y" Then : spr11a_Sheet1.Cells(a, 1).Text = "Yes" : Else : spr11a_Sheet1.Cells(a, 1).Text = "No" : End If
                Case "Amount" : spr11a_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
                Case "Remarks" : spr11a_Sheet1.Cells(a, 3).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Sets cbo10 from the flag and sends each HundiDetail child to LoadHundiDetail with a counter.
    ''' The first detail lands in row 0 of spr10_Sheet1, the second in row 1, and so on in document
    ''' order. Other child names do not advance the counter.
    ''' </summary>
    Public Sub LoadHundi(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim hundiRow As Integer = 0
        For j = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(j).Name
            Select Case strElements
                ' Y selects index 1 and every other value selects index 2, so index 0 is never
                ' chosen here. If the element is absent, the combo keeps its current selection.
                Case "BorrowedOnHundi" : If root.ChildNodes(j).InnerText = "Y" Then : cbo10.SelectedIndex = 1 : Else : cbo10.SelectedIndex = 2 : End If
                ' The counter advances only after the row is written. The nested call overwrites
                ' strElements, but this Select has already matched, so the outer loop is
                ' unaffected.
                Case "HundiDetail" : LoadHundiDetail(document, root.ChildNodes(j), hundiRow) : hundiRow = hundiRow + 1
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Writes the two columns of one hundi entry into row a of spr10_Sheet1. Rows are numbered by
    ''' LoadHundi.
    ''' </summary>
    Public Sub LoadHundiDetail(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "Particulars" : spr10_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Amount" : spr10_Sheet1.Cells(a, 1).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills row a of spr8i_Sheet1. Relation and expenditure codes are turned into display text,
    ''' and a code outside the listed ones leaves its column unchanged.
    ''' </summary>
    Public Sub LoadExpenditureForStakeHolder(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "PersonName" : spr8i_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Relation" : If root.ChildNodes(i).InnerText = "DIRECTR" Then : spr8i_Sheet1.Cells(a, 1).Text = "Director" : End If
                    If root.ChildNodes(i).InnerText = "INTPERSN" Then : spr8i_Sheet1.Cells(a, 1).Text = "Person who has a substantial intrest in the company" : End If
                    If root.ChildNodes(i).InnerText = "RELATIVE" Then : spr8i_Sheet1.Cells(a, 1).Text = "Relative of the director or of person who has a substancial intrest in the company" : End If
                ' Three independent checks map RENUMRTN, BENEFIT and AMNETY to labels. No check
                ' matches an empty element.
                Case "ExpenditureType"
                    If root.ChildNodes(i).InnerText = "RENUMRTN" Then : spr8i_Sheet1.Cells(a, 2).Text = "Remunaration" : End If
                    If root.ChildNodes(i).InnerText = "BENEFIT" Then : spr8i_Sheet1.Cells(a, 2).Text = "Benefit" : End If
                    If root.ChildNodes(i).InnerText = "AMNETY" Then : spr8i_Sheet1.Cells(a, 2).Text = "Amenity" : End If
                Case "Amount" : spr8i_Sheet1.Cells(a, 3).Text = root.ChildNodes(i).InnerText
                Case "Remarks" : spr8i_Sheet1.Cells(a, 4).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills row a of spr8ii_Sheet1 using the same relation codes as LoadExpenditureForStakeHolder,
    ''' plus an employee flag where anything other than Y shows No.
    ''' </summary>
    Public Sub LoadExpendAsAssetForStakeHolder(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "PersonName" : spr8ii_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "Relation" : If root.ChildNodes(i).InnerText = "DIRECTR" Then : spr8ii_Sheet1.Cells(a, 1).Text = "Director" : End If
                    If root.ChildNodes(i).InnerText = "INTPERSN" Then : spr8ii_Sheet1.Cells(a, 1).Text = "Person who has a substantial intrest in the company" : End If
                    If root.ChildNodes(i).InnerText = "RELATIVE" Then : spr8ii_Sheet1.Cells(a, 1).Text = "Relative of the director or of person who has a substancial intrest in the company" : End If
                Case "IsEmployee" : If root.ChildNodes(i).InnerText = "Y" Then : spr8ii_Sheet1.Cells(a, 2).Text = "Yes" : Else : spr8ii_Sheet1.Cells(a, 2).Text = "No" : End If
                Case "Allowance" : spr8ii_Sheet1.Cells(a, 3).Text = root.ChildNodes(i).InnerText
                Case "Remarks" : spr8ii_Sheet1.Cells(a, 4).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Two separate counters keep the sections independent. For example, children
    ''' Unreasonable40A_2_a, Unreasonable40A_3, Unreasonable40A_2_a fill rows 0 and 1 of
    ''' spr9a_Sheet1 and row 0 of spr9b_Sheet1.
    ''' </summary>
    Public Sub LoadNonDeductible40A(ByRef document As XmlDocument, ByRef root As XmlNode)
        Dim row2a As Integer = 0
        Dim row3 As Integer = 0

        For j = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(j).Name
            Select Case strElements
                Case "Unreasonable40A_2_a" : LoadUnreasonable40A_2_a(document, root.ChildNodes(j), row2a) : row2a = row2a + 1
                Case "Unreasonable40A_3" : LoadUnreasonable40A_3(document, root.ChildNodes(j), row3) : row3 = row3 + 1
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills row a of spr9a_Sheet1 with particulars, a day-first payment date and an amount. A
    ''' PaymentDate that CDate cannot parse throws before Amount is reached if it comes earlier in
    ''' the record.
    ''' </summary>
    Public Sub LoadUnreasonable40A_2_a(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "Particulars" : spr9a_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "PaymentDate" : spr9a_Sheet1.Cells(a, 1).Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "Amount" : spr9a_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Same layout as LoadUnreasonable40A_2_a, but writes to spr9b_Sheet1, so the two sections can
    ''' be numbered separately by LoadNonDeductible40A.
    ''' </summary>
    Public Sub LoadUnreasonable40A_3(ByRef document As XmlDocument, ByRef root As XmlNode, ByVal a As Integer)
        For i = 0 To root.ChildNodes.Count - 1
            strElements = root.ChildNodes(i).Name
            Select Case strElements
                Case "Particulars" : spr9b_Sheet1.Cells(a, 0).Text = root.ChildNodes(i).InnerText
                Case "PaymentDate" : spr9b_Sheet1.Cells(a, 1).Text = Format(CDate(root.ChildNodes(i).InnerText), "dd/MM/yyyy")
                Case "Amount" : spr9b_Sheet1.Cells(a, 2).Text = root.ChildNodes(i).InnerText
            End Select
        Next
    End Sub
End Class
