' Stand-in for Internet Explorer's automation object ("InternetExplorer.Application"), which the Web
' Utility menu creates with CreateObject. There is no COM here: CreateObject finds this class of
' the program by its ProgId. It does not reach the portal; it shows a window with the address it
' was sent to and the login fields as the program filled them.
<System.Runtime.InteropServices.ProgId("InternetExplorer.Application")> _
Public Class InternetExplorerApplication
    Inherits System.Windows.Forms.Form

    Private txtAddress As New System.Windows.Forms.TextBox
    Private lstFields As New System.Windows.Forms.ListBox
    Public ReadOnly document As New BrowserDocument(AddressOf ShowFields)

    Public Sub New()
        txtAddress.Dock = System.Windows.Forms.DockStyle.Top
        txtAddress.ReadOnly = True
        lstFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(lstFields)
        Me.Controls.Add(txtAddress)
        Me.Size = New System.Drawing.Size(640, 300)
        Me.Text = "Browser"
    End Sub

    Public Sub navigate(ByVal strAddress As String)
        txtAddress.Text = strAddress
    End Sub

    ' The page is not fetched, so the browser is never busy and the page is always loaded (4).
    Public ReadOnly Property Busy() As Boolean
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property readyState() As Integer
        Get
            Return 4
        End Get
    End Property

    Private Sub ShowFields()
        lstFields.Items.Clear()
        For Each frm As KeyValuePair(Of String, BrowserForm) In document.FormsByName
            For Each fld As KeyValuePair(Of String, BrowserElement) In frm.Value.ElementsByName
                lstFields.Items.Add(frm.Key & "." & fld.Key & " = " & fld.Value.Value)
            Next
        Next
    End Sub
End Class

Public Class BrowserDocument
    Friend ReadOnly FormsByName As New Dictionary(Of String, BrowserForm)
    Private ReadOnly OnChange As Action

    Friend Sub New(ByVal changed As Action)
        OnChange = changed
    End Sub

    Public Function Forms(ByVal strName As String) As BrowserForm
        If Not FormsByName.ContainsKey(strName) Then FormsByName(strName) = New BrowserForm(OnChange)
        Return FormsByName(strName)
    End Function
End Class

Public Class BrowserForm
    Friend ReadOnly ElementsByName As New Dictionary(Of String, BrowserElement)
    Private ReadOnly OnChange As Action

    Friend Sub New(ByVal changed As Action)
        OnChange = changed
    End Sub

    Public Function elements(ByVal strName As String) As BrowserElement
        If Not ElementsByName.ContainsKey(strName) Then ElementsByName(strName) = New BrowserElement(OnChange)
        Return ElementsByName(strName)
    End Function
End Class

Public Class BrowserElement
    Private strValue As String = ""
    Private ReadOnly OnChange As Action

    Friend Sub New(ByVal changed As Action)
        OnChange = changed
    End Sub

    Public Property Value() As String
        Get
            Return strValue
        End Get
        Set(ByVal value As String)
            strValue = value
            OnChange()
        End Set
    End Property
End Class
