''' <summary>
''' Help > How to enter data: short help on entering data in the forms.
''' </summary>
Public Class frmHelp
End Class
