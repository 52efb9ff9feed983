<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUploadedReturnLIst
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblUserID = New System.Windows.Forms.Label
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.lblDOB = New System.Windows.Forms.Label
        Me.txtDOB = New System.Windows.Forms.TextBox
        Me.btnShow = New System.Windows.Forms.Button
        Me.sprReturnDetails = New FarPoint.Win.Spread.FpSpread
        Me.sprReturnDetails_Sheet1 = New FarPoint.Win.Spread.SheetView
        CType(Me.sprReturnDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprReturnDetails_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUserID
        '
        Me.lblUserID.Location = New System.Drawing.Point(12, 15)
        Me.lblUserID.Name = "lblUserID"
        Me.lblUserID.Size = New System.Drawing.Size(160, 20)
        Me.lblUserID.TabIndex = 0
        Me.lblUserID.Text = "User ID"
        '
        'txtUserID
        '
        Me.txtUserID.Location = New System.Drawing.Point(175, 12)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(180, 20)
        Me.txtUserID.TabIndex = 1
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(12, 45)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(160, 20)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(175, 42)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(180, 20)
        Me.txtPassword.TabIndex = 3
        '
        'lblDOB
        '
        Me.lblDOB.Location = New System.Drawing.Point(12, 75)
        Me.lblDOB.Name = "lblDOB"
        Me.lblDOB.Size = New System.Drawing.Size(160, 20)
        Me.lblDOB.TabIndex = 4
        Me.lblDOB.Text = "Date of Birth (dd/mm/yyyy)"
        '
        'txtDOB
        '
        Me.txtDOB.Location = New System.Drawing.Point(175, 72)
        Me.txtDOB.Name = "txtDOB"
        Me.txtDOB.Size = New System.Drawing.Size(180, 20)
        Me.txtDOB.TabIndex = 5
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(375, 72)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(150, 23)
        Me.btnShow.TabIndex = 6
        Me.btnShow.Text = "&Show Uploaded Forms"
        '
        'sprReturnDetails
        '
        Me.sprReturnDetails.Location = New System.Drawing.Point(12, 105)
        Me.sprReturnDetails.Name = "sprReturnDetails"
        Me.sprReturnDetails.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprReturnDetails_Sheet1})
        Me.sprReturnDetails.Size = New System.Drawing.Size(700, 300)
        Me.sprReturnDetails.TabIndex = 7
        '
        'sprReturnDetails_Sheet1
        '
        Me.sprReturnDetails_Sheet1.ColumnCount = 5
        Me.sprReturnDetails_Sheet1.RowCount = 1
        Me.sprReturnDetails_Sheet1.Columns.Get(0).Label = "Form"
        Me.sprReturnDetails_Sheet1.Columns.Get(0).Width = 130.0!
        Me.sprReturnDetails_Sheet1.Columns.Get(1).Label = "A.Y."
        Me.sprReturnDetails_Sheet1.Columns.Get(1).Width = 130.0!
        Me.sprReturnDetails_Sheet1.Columns.Get(2).Label = "Filed On"
        Me.sprReturnDetails_Sheet1.Columns.Get(2).Width = 130.0!
        Me.sprReturnDetails_Sheet1.Columns.Get(3).Label = "Ack No"
        Me.sprReturnDetails_Sheet1.Columns.Get(3).Width = 130.0!
        Me.sprReturnDetails_Sheet1.Columns.Get(4).Label = "Status"
        Me.sprReturnDetails_Sheet1.Columns.Get(4).Width = 130.0!
        '
        'frmUploadedReturnLIst
        '
        Me.ClientSize = New System.Drawing.Size(725, 420)
        Me.Controls.Add(Me.lblUserID)
        Me.Controls.Add(Me.txtUserID)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblDOB)
        Me.Controls.Add(Me.txtDOB)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.sprReturnDetails)
        Me.Name = "frmUploadedReturnLIst"
        Me.Text = "Uploaded Form (CA Login)"
        CType(Me.sprReturnDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprReturnDetails_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblUserID As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblDOB As System.Windows.Forms.Label
    Friend WithEvents txtDOB As System.Windows.Forms.TextBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents sprReturnDetails As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprReturnDetails_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
