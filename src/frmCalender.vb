''' <summary>
''' Shows one month as a six-week grid of 42 day cells, D1 to D42 on Panel1, and lets the user pick
''' a date, which is shown in lbldate. Load fills the month and year combo boxes, sets CreateCal,
''' then runs the Today handler. After that, any change of month or year rebuilds the grid through
''' Build_Calendar. Each cell keeps its full date in its tooltip. A cell click reads that tooltip
''' into ThisButton, calls ChkDate to switch the month combo when the date lies in a neighbouring
''' month, then shows the date. Insert and Clear/Cancel close the form, and Insert first asks when
''' no date has been chosen.
''' </summary>
Public Class frmCalender
    ''' <summary>
    ''' Captured once at Load; the month names, the year list and the first value of ThisButton all
    ''' come from it.
    ''' </summary>
    Dim ThisDay As Date
    ''' <summary>
    ''' ThisButton holds the selected date as a dd/MM/yyyy string once Today or a cell has been
    ''' clicked. ChkDate and Build_Calendar both read it, so it must be set before either runs.
    ''' </summary>
    Dim ThisYear, ThisMth, ThisButton As Object
    ''' <summary>
    ''' False until Load has filled both combo boxes, so the selection changes raised while filling
    ''' and presetting them do not build a grid from incomplete combo text.
    ''' </summary>
    Dim CreateCal As Boolean
    ''' <summary>
    ''' One loop counter shared by Build_Calendar and the Load loops, so no loop body may trigger
    ''' the other loop.
    ''' </summary>
    Dim i As Integer

    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        ' Stored in the same dd/MM/yyyy form the cell tooltips use, so Build_Calendar can match it
        ' against a cell's date and ChkDate can slice its month.
        ThisButton = Format(Now(), "dd/MM/yyyy")
        ' Assigning Text selects the matching combo item, which raises SelectedIndexChanged and
        ' rebuilds the grid. ThisButton is set first so that rebuild can focus today's cell.
        cboMonth.Text = Format(Now, "MMMM")
        cboYear.Text = Format(Now, "yyyy")
        lbldate.Text = ThisButton

    End Sub
    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        Build_Calendar()
    End Sub
    ''' <summary>
    ''' Cell i shows the date that is i minus the weekday of the 1st days after the 1st, with Sunday
    ''' counted as 1. For example, if the 1st is a Wednesday (weekday 4), cell 1 is 3 days before it
    ''' (the Sunday), cell 4 is the 1st and cell 42 is 38 days after it. Leading and trailing cells
    ''' therefore hold days of the previous and next months.
    ''' </summary>
    Private Sub Build_Calendar()
        If CreateCal = True Then
            ' The title bar shows the displayed month and year.
            Text = " " & cboMonth.Text & " " & cboYear.Text
            ' Focus starts on Today, and the loop moves it to the selected date's cell when that
            ' date is in view.
            btnToday.Focus()
            For i = 1 To 42
                If i < Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday) Then
                    ' Cell text is the day number alone. The % prefix makes the single d a custom
                    ' specifier, giving 5 rather than 05 for the fifth.
                    Panel1.Controls.Item("D" & i).Text = Format(DateAdd("d", i - Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday), 1 & "/" & cboMonth.Text & "/" & cboYear.Text), "%d")
                    ' The tooltip keeps the cell's full dd/MM/yyyy date, and the click handlers
                    ' read it back as the chosen date.
                    ToolTip1.SetToolTip(Panel1.Controls.Item("D" & i), Format(DateAdd("d", i - Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday), 1 & "/" & cboMonth.Text & "/" & cboYear.Text), "dd/MM/yyyy"))
                ElseIf i >= Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday) Then
                    Panel1.Controls.Item("D" & i).Text = Format(DateAdd("d", i - Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday), 1 & "/" & cboMonth.Text & "/" & cboYear.Text), "%d")
                    ToolTip1.SetToolTip(Panel1.Controls.Item("D" & i), Format(DateAdd("d", i - Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday), 1 & "/" & cboMonth.Text & "/" & cboYear.Text), "dd/MM/yyyy"))
                End If
                ' A cell belongs to the displayed month when its full month name equals the combo
                ' text. This works because Load filled cboMonth with the same MMMM names.
                If Format(DateAdd("d", i - Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday), 1 & "/" & cboMonth.Text & "/" & cboYear.Text), "MMMM") = cboMonth.Text Then
                    ' Cells already WhiteSmoke keep that colour, and other cells of the displayed
                    ' month turn DimGray.
                    If Panel1.Controls.Item("D" & i).BackColor <> Color.WhiteSmoke Then Panel1.Controls.Item("D" & i).BackColor = Color.DimGray
                    If Format(DateAdd("d", i - Weekday(CDate(1 & "/" & cboMonth.Text & "/" & cboYear.Text), FirstDayOfWeek.Sunday), 1 & "/" & cboMonth.Text & "/" & cboYear.Text), "dd/MM/yyyy") = Format(ThisButton, "dd/MM/yyyy") Then
                        ' Focusing here replaces the focus given to Today above, so after a
                        ' rebuild the selected day is the focused cell.
                        Panel1.Controls.Item("D" & i).Focus()
                    End If
                Else
                    ' Days of neighbouring months turn Coral. This also recolours cells that
                    ' belonged to the month on the previous build.
                    If Panel1.Controls.Item("D" & i).BackColor <> Color.Coral Then Panel1.Controls.Item("D" & i).BackColor = Color.Coral
                End If
            Next i
        End If
    End Sub
    ''' <summary>
    ''' ThisButton is dd/MM/yyyy, so characters 4 and 5 are its month. Minus 1, that is the
    ''' zero-based index into cboMonth, which Load filled January first. A month part of 03 gives 3
    ''' - 1 = 2, which is March.
    ''' </summary>
    Private Sub ChkDate()
        'To check the month of the chosen date matches that of the combo 
        'box in case we need to update the month and re-create entire calendar
        If Mid((ThisButton), 4, 2) - 1 <> cboMonth.SelectedIndex Then
            ' Changing the index raises SelectedIndexChanged and rebuilds the grid, so clicking a
            ' Coral cell moves the view to that cell's month.
            cboMonth.SelectedIndex = (Mid(ThisButton, 4, 2)) - 1
        End If

    End Sub
    ''' <summary>
    ''' Every cell handler from D1 to D42 keeps this order. ThisButton is set from the tooltip
    ''' before ChkDate, because a month change there rebuilds the grid and Build_Calendar focuses
    ''' the cell matching ThisButton. The label is updated last.
    ''' </summary>
    Private Sub D1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D1.Click
        ThisButton = ToolTip1.GetToolTip(D1)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D2.Click
        ThisButton = ToolTip1.GetToolTip(D2)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D3.Click
        ThisButton = ToolTip1.GetToolTip(D3)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D4.Click
        ThisButton = ToolTip1.GetToolTip(D4)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D5.Click
        ThisButton = ToolTip1.GetToolTip(D5)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D6.Click
        ThisButton = ToolTip1.GetToolTip(D6)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D7.Click
        ThisButton = ToolTip1.GetToolTip(D7)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D8.Click
        ThisButton = ToolTip1.GetToolTip(D8)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D9.Click
        ThisButton = ToolTip1.GetToolTip(D9)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D10.Click
        ThisButton = ToolTip1.GetToolTip(D10)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D11.Click
        ThisButton = ToolTip1.GetToolTip(D11)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D12.Click
        ThisButton = ToolTip1.GetToolTip(D12)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D13.Click
        ThisButton = ToolTip1.GetToolTip(D13)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D14.Click
        ThisButton = ToolTip1.GetToolTip(D14)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D15.Click
        ThisButton = ToolTip1.GetToolTip(D15)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D16.Click
        ThisButton = ToolTip1.GetToolTip(D16)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D17.Click
        ThisButton = ToolTip1.GetToolTip(D17)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D18.Click
        ThisButton = ToolTip1.GetToolTip(D18)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D19.Click
        ThisButton = ToolTip1.GetToolTip(D19)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D20.Click
        ThisButton = ToolTip1.GetToolTip(D20)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D21.Click
        ThisButton = ToolTip1.GetToolTip(D21)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D22.Click
        ThisButton = ToolTip1.GetToolTip(D22)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D23.Click
        ThisButton = ToolTip1.GetToolTip(D23)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D24.Click
        ThisButton = ToolTip1.GetToolTip(D24)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D25.Click
        ThisButton = ToolTip1.GetToolTip(D25)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D26.Click
        ThisButton = ToolTip1.GetToolTip(D26)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D27.Click
        ThisButton = ToolTip1.GetToolTip(D27)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D28.Click
        ThisButton = ToolTip1.GetToolTip(D28)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D29.Click
        ThisButton = ToolTip1.GetToolTip(D29)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D30.Click
        ThisButton = ToolTip1.GetToolTip(D30)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D31.Click
        ThisButton = ToolTip1.GetToolTip(D31)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D32.Click
        ThisButton = ToolTip1.GetToolTip(D32)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D33.Click
        ThisButton = ToolTip1.GetToolTip(D33)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D34.Click
        ThisButton = ToolTip1.GetToolTip(D34)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D35.Click
        ThisButton = ToolTip1.GetToolTip(D35)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D36.Click
        ThisButton = ToolTip1.GetToolTip(D36)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D37.Click
        ThisButton = ToolTip1.GetToolTip(D37)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D38.Click
        ThisButton = ToolTip1.GetToolTip(D38)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D39.Click
        ThisButton = ToolTip1.GetToolTip(D39)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D40.Click
        ThisButton = ToolTip1.GetToolTip(D40)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D41.Click
        ThisButton = ToolTip1.GetToolTip(D41)
        Call ChkDate()

        lbldate.Text = ThisButton
    End Sub
    Private Sub D42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D42.Click
        ThisButton = ToolTip1.GetToolTip(D42)
        Call ChkDate()
        lbldate.Text = ThisButton
    End Sub
    Private Sub cboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYear.SelectedIndexChanged
        Call Build_Calendar()
    End Sub
    ''' <summary>
    ''' Closes the form in every case except one: the label still shows the placeholder text and the
    ''' user answers Yes to return to the calendar.
    ''' </summary>
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Dim r As Object
        If lbldate.Text <> "Select Desired Date" Then

        End If
        If lbldate.Text = "Select Desired Date" Then
            ' Asked only while the label still shows the placeholder, meaning no Today or cell
            ' click has replaced it.
            r = MsgBox("You have not selected a date to insert.  Would you like to return to the calendar to select a date?", MsgBoxStyle.YesNo, "No date selected")
        End If
        ' When a date was chosen r is still Nothing, which does not equal Yes, so the Else closes
        ' the form.
        If r = MsgBoxResult.Yes Then
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Clear and Cancel close the dialog without changing any field shown here.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click, btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Both combo boxes are filled and preset while CreateCal is still False, so none of those
    ''' selection changes builds the grid. The grid is first built by the Today call at the end.
    ''' </summary>
    Private Sub frmCalender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisDay = Now()
        ThisMth = Format(ThisDay, "MM")
        ThisYear = Format(ThisDay, "yyyy")
        For i = 1 To 12
            ' The date i/i/year has the same number as day and month, so it parses to month i
            ' whether the culture reads the day or the month first. For i = 12 it is 12/12/year,
            ' which formats as December. The list runs January at index 0 to December at index 11.
            cboMonth.Items.Add(Format(CDate((i & "/" & i & "/") & ThisYear), "MMMM"))
        Next

        ' The 101 entries run oldest first, from 91 years before the current year (i = -90 gives
        ' an offset of -91) to 9 years after it (i = 10 gives +9). The current year comes from i =
        ' 1 at index 91.
        For i = -90 To 10
            If i = 1 Then
                cboYear.Items.Add(Format(ThisDay, "yyyy"))
            Else
                cboYear.Items.Add(Format(DateAdd("yyyy", i - 1, ThisDay), "yyyy"))
            End If
        Next
        ' Index 21 comes from i = -69, the year 70 years before the current one. No grid is built
        ' yet, and the Today call below reselects the current year.
        cboYear.SelectedIndex = 21
        CreateCal = True
        ' Briefly holds a Date; the Today handler replaces it with the dd/MM/yyyy string the rest
        ' of the form expects.
        ThisButton = ThisDay
        ' The Today handler runs last so the label shows today's date and the combo boxes point at
        ' the current month and year; choosing them builds the calendar.
        Call btnToday_Click(sender, e)
    End Sub

End Class
