''' <summary>
''' Web Utility > Upload Form (CA Login): the CA's user ID, password and date of birth, and Upload,
''' which opens the portal's login page in the browser with those fields filled, as the Add CA
''' menu does with the assessee's.
''' </summary>
Public Class frmUploadReturn

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        ' As the Add CA menu: a page without the Login form or a field leaves it unfilled.
        On Error Resume Next
        Dim counter As Integer
        Dim web As Object = CreateObject("InternetExplorer.Application")
        web.Visible = True
        web.navigate("https://incometaxindiaefiling.gov.in/e-Filing/UserLogin/LoginHome.html?nextPage=efile")
        ' Waits, as the Add CA menu does, until the browser is free and the page has loaded.
        Do While (web.Busy Or web.readyState <> 4) And counter <= 150000
            counter = counter + 1
        Loop
        web.document.Forms("Login").elements("userName").Value = LCase(txtUserID.Text)
        web.document.Forms("Login").elements("password").Value = txtPassword.Text
        web.document.Forms("Login").elements("dob").Value = txtDOB.Text
    End Sub
End Class
