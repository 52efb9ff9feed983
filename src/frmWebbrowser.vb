''' <summary>
''' Signs in to the income tax e-filing site and copies its request list into the sheet on
''' frmUploadedReturnLIst. Load opens the login page, and DocumentCompleted then runs once per
''' loaded page, with blnLogin and blnExit deciding which step applies. The first page gets the user
''' ID, password and date of birth from frmUploadedReturnLIst's text boxes, and later pages follow
''' the request-list link and set the ViewMyRequestList form's option. btnUpdate_Click reads the
''' rows of the current page into the sheet, using OwnerTable so that each row is copied only once.
''' </summary>
Public Class frmWebbrowser

    ''' <summary>
    ''' blnLogin is True only until the credentials are filled in. blnExit turns True once the
    ''' ViewMyRequestList form is found, and after that no more links are followed.
    ''' </summary>
    Dim blnLogin, blnExit As Boolean

    Private Sub frmWebbrowser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        blnLogin = True
        blnExit = False
        WebBrowser1.Navigate("https://incometaxindiaefiling.gov.in/e-Filing/UserLogin/LoginHome.html?nextPage=myReturn")

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        If blnLogin = True Then
            WebBrowser1.Document.GetElementById("userName").InnerText = frmUploadedReturnLIst.txtUserID.Text
            WebBrowser1.Document.GetElementById("password").InnerText = frmUploadedReturnLIst.txtPassword.Text
            WebBrowser1.Document.GetElementById("dob").InnerText = frmUploadedReturnLIst.txtDOB.Text
            blnLogin = False
        End If

        If blnLogin = False And blnExit = False Then
            Dim iLinkCount As Integer = 0
            Dim iPos As Integer = 0
            iLinkCount = 0
            For Each link In WebBrowser1.Document.Links
                ' InStr returns a 1-based position, or 0 when the href lacks the list URL, so only
                ' the first matching link is followed.
                iPos = InStr(link.GetAttribute("href"), "https://incometaxindiaefiling.gov.in/e-Filing/MyAccount/ViewMyRequestListLink.html", CompareMethod.Binary)
                If iPos > 0 Then
                    WebBrowser1.Navigate(link.GetAttribute("href"))
                    Exit For
                Else
                    iLinkCount = iLinkCount + 1
                End If
            Next link

            ' If the current page has no form with this name, inputforms is Nothing and the block
            ' runs again on the next completed page.
            Dim inputforms As HtmlElement = WebBrowser1.Document.Forms("ViewMyRequestList")

            If inputforms IsNot Nothing Then
                inputforms.All("opt").SetAttribute("value", 3)
                blnExit = True
            End If
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click


        If WebBrowser1.Document.GetElementsByTagName("table") Is Nothing = False Then

            Dim tables As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("table")
            Dim rowcount As Integer = 0
            Dim colno As Integer = 0
            Dim rownno As Integer = 0
            For Each table As HtmlElement In tables

                For Each td2 As HtmlElement In table.All
                    For Each td1 As HtmlElement In td2.Children
                        ' table.All also holds elements inside nested tables, so a row can be
                        ' reached through an outer table too; only the row's nearest enclosing
                        ' table may copy it.
                        If Not table.Equals(OwnerTable(td1)) Then Continue For
                        If Trim(td1.InnerText) = "" Then Continue For

                        If td1.InnerText = Nothing Then Continue For
                        ' Only elements with exactly six children count as data rows, and the
                        ' first child is skipped, so children 2 to 6 go to columns 0 to 4.
                        If td1.CanHaveChildren = True And td1.Children.Count = 6 Then
                            colno = 0
                            rowcount = 0
                            If rownno > frmUploadedReturnLIst.sprReturnDetails_Sheet1.RowCount - 1 Then
                                frmUploadedReturnLIst.sprReturnDetails_Sheet1.RowCount += 1
                            End If
                            For Each a As HtmlElement In td1.Children
                                If rowcount = 0 Then
                                    rowcount = rowcount + 1
                                    GoTo test1
                                End If
                                frmUploadedReturnLIst.sprReturnDetails_Sheet1.Cells.Item(rownno, colno).Text = a.InnerText
                                colno = colno + 1
test1:
                            Next a
                            rownno = rownno + 1
                        End If

                    Next td1

                Next td2
            Next table
            frmUploadedReturnLIst.sprReturnDetails_Sheet1.RowCount = rownno
        End If

    End Sub

    Private Function OwnerTable(ByVal el As HtmlElement) As HtmlElement
        Dim p As HtmlElement = el.Parent
        ' Tag names are compared without regard to case, and Nothing is returned if no TABLE
        ' ancestor exists.
        Do While p IsNot Nothing AndAlso String.Compare(p.TagName, "TABLE", True) <> 0
            p = p.Parent
        Loop
        Return p
    End Function
End Class
