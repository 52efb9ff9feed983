' Code-behind for the frm6B form, which fills pronoun text boxes from a person choice, starts XML
' generation and lists missing entries. The cboi_we1 handler rewrites a fixed set of pronoun boxes
' so later text reads in the chosen form. The Generate button checks only PAN before calling
' GenerateXMLFile. validate shares no state with the button; it only fills lstview with one
' message per missing field or unchosen combo.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frm6B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three separate If blocks test the index, so any other value, such as -1 when nothing is
    ''' selected, leaves every box as it was. Index 0 blanks them all. txtMy_our4 always gets the
    ''' same word as the txtMe_us boxes, not the txtMy_our ones.
    ''' </summary>
    Private Sub cboi_we1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboi_we1.SelectedIndexChanged
        If cboi_we1.SelectedIndex = 0 Then
            txtI_we1.Text = ""

            txtmy_our1.Text = ""
            txtMy_our2.Text = ""
            txtMe_us1.Text = ""
            txtMy_our3.Text = ""
            txtMe_us2.Text = ""

            txtMy_our4.Text = ""
            txtMy_our5.Text = ""
            txtMe_us3.Text = ""
            txtMy_our7.Text = ""
            txtMe_us4.Text = ""
            txtMy_our6.Text = ""
        End If

        ' For example, choosing index 1 puts "I" in txtI_we1. It puts "Me" in txtMe_us1 to
        ' txtMe_us4 and in txtMy_our4, and "My" in the other five txtMy_our boxes.
        If cboi_we1.SelectedIndex = 1 Then
            txtI_we1.Text = "I"

            txtmy_our1.Text = "My"
            txtMy_our2.Text = "My"
            txtMe_us1.Text = "Me"
            txtMy_our3.Text = "My"
            txtMe_us2.Text = "Me"

            txtMy_our4.Text = "Me"
            txtMy_our5.Text = "My"
            txtMe_us3.Text = "Me"
            txtMy_our7.Text = "My"
            txtMe_us4.Text = "Me"
            txtMy_our6.Text = "My"
        End If

        ' Same box-by-box layout as index 1 with the plural words: "We", "Our" and "Us".
        If cboi_we1.SelectedIndex = 2 Then
            txtI_we1.Text = "We"

            txtmy_our1.Text = "Our"
            txtMy_our2.Text = "Our"
            txtMe_us1.Text = "Us"
            txtMy_our3.Text = "Our"
            txtMe_us2.Text = "Us"

            txtMy_our4.Text = "Us"
            txtMy_our5.Text = "Our"
            txtMe_us3.Text = "Us"
            txtMy_our7.Text = "Our"
            txtMe_us4.Text = "Us"
            txtMy_our6.Text = "Our"

        End If
    End Sub

    ''' <summary>
    ''' Only txtPAN is checked here, and only for an exactly empty string, so a value of spaces
    ''' passes. Every other field goes to GenerateXMLFile without the checks in validate.
    ''' </summary>
    Private Sub btnGenerateXMl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateXMl.Click
        If txtPAN.Text = "" Then
            ' Exit Sub after the message means no XML is generated while PAN is blank.
            MessageBox.Show("PAN is mandatroy")
            Exit Sub
        End If
        GenerateXMLFile()

    End Sub

    ''' <summary>
    ''' Clearing first stops messages from an earlier run from piling up. Every check is
    ''' independent, so one run lists all missing items at once, and an empty lstview afterwards
    ''' means every check passed.
    ''' </summary>
    Sub validate()
        ' This Sub will do the Validation
        lstview.Items.Clear()

        ' Here and for the other combos, index 0 counts as no choice made. An index of -1 is not
        ' caught by these checks.
        If cboi_we1.SelectedIndex = 0 Then
            lstview.Items.Add("Select option from comboBox")
        End If

        If txtname.Text = "" Then
            lstview.Items.Add("Please Enter name of assessee")
        End If

        If txtaddress.Text = "" Then
            lstview.Items.Add("Please Enter address of assessee")
        End If

        If txtPAN.Text = "" Then
            lstview.Items.Add("Please Enter PAN of assessee")
        End If

        If txtoffice.Text = "" Then
            lstview.Items.Add("Please enter the place where Head office is situated")
        End If

        If txtBranch.Text = "" Then
            lstview.Items.Add("Please enter the Place(s) where branches is situated, in case of no branch mention NA ")
        End If

        If txtofficer.Text = "" Then
            lstview.Items.Add("Please enter the name of assessing officer")
        End If

        If txtorderNo.Text = "" Then
            lstview.Items.Add("Please enter order No.")
        End If

        If txtPlace.Text = "" Then
            lstview.Items.Add("Please enter the Place of signing")
        End If

        If txtCAName.Text = "" Then
            lstview.Items.Add("Please enter the name of CA/signing partner of the firm")
        End If

        If txtMembership.Text = "" Then
            lstview.Items.Add("Please enter membership No. of CA/signing partner of the firm")
        End If

        If txtOAddress.Text = "" Then
            lstview.Items.Add("Please enter office address of the firm")
        End If

        If txt1.Text = "" Then
            lstview.Items.Add("Please enter the details of Books of accounts maintained")
        End If

        If cbo2i.SelectedIndex = 0 Then
            lstview.Items.Add("Please select an option for the method of accounting employed")
        End If

        If cbo2ii.SelectedIndex = 0 Then
            lstview.Items.Add("Please select an option regarding any change in  the method of accounting employed")
        End If

        If cbo5i.SelectedIndex = 0 Then
            lstview.Items.Add("Please select an option in point 5(i)")
        End If

        ' The four 6a boxes add identical messages, so the list does not say which one is empty.
        ' Only emptiness is tested; non-numeric text is accepted.
        If txt6ai.Text = "" Then
            lstview.Items.Add("Please enter an amount, in case of no details please enter 0")
        End If

        If txt6aii.Text = "" Then
            lstview.Items.Add("Please enter an amount, in case of no details please enter 0")
        End If

        If txt6aiii.Text = "" Then
            lstview.Items.Add("Please enter an amount, in case of no details please enter 0")
        End If

        If txt6aiv.Text = "" Then
            lstview.Items.Add("Please enter an amount, in case of no details please enter 0")
        End If

        If cbo7.SelectedIndex = 0 Then
            lstview.Items.Add("Please select an option wheather the assessee is a firm or not")
        End If

        If cbo8.SelectedIndex = 0 Then
            lstview.Items.Add("Please select an option wheather the assesse is a company or not")
        End If

        If cbo10.SelectedIndex = 0 Then
            lstview.Items.Add("Please select an option in point 10")
        End If

        If cbo12.SelectedIndex = 0 Then
            lstview.Items.Add("Please select either Yes or No in point 12")
        End If

        If cbo13.SelectedIndex = 0 Then
            lstview.Items.Add("Please select either Yes or No in point 13")
        End If

        If cbo14.SelectedIndex = 0 Then
            lstview.Items.Add("Please select an option in point 14")
        End If

        If cbo15b.SelectedIndex = 0 Then
            lstview.Items.Add("Please select either Yes or No in point 15(b)")
        End If

    End Sub

End Class
