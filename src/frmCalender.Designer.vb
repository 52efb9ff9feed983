<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalender
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnToday = New System.Windows.Forms.Button
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.D41 = New System.Windows.Forms.Button
        Me.D42 = New System.Windows.Forms.Button
        Me.D40 = New System.Windows.Forms.Button
        Me.D39 = New System.Windows.Forms.Button
        Me.D38 = New System.Windows.Forms.Button
        Me.D37 = New System.Windows.Forms.Button
        Me.D36 = New System.Windows.Forms.Button
        Me.D34 = New System.Windows.Forms.Button
        Me.D35 = New System.Windows.Forms.Button
        Me.D33 = New System.Windows.Forms.Button
        Me.D32 = New System.Windows.Forms.Button
        Me.D31 = New System.Windows.Forms.Button
        Me.D30 = New System.Windows.Forms.Button
        Me.D29 = New System.Windows.Forms.Button
        Me.D27 = New System.Windows.Forms.Button
        Me.D28 = New System.Windows.Forms.Button
        Me.D26 = New System.Windows.Forms.Button
        Me.D25 = New System.Windows.Forms.Button
        Me.D24 = New System.Windows.Forms.Button
        Me.D23 = New System.Windows.Forms.Button
        Me.D22 = New System.Windows.Forms.Button
        Me.D20 = New System.Windows.Forms.Button
        Me.D21 = New System.Windows.Forms.Button
        Me.D19 = New System.Windows.Forms.Button
        Me.D18 = New System.Windows.Forms.Button
        Me.D17 = New System.Windows.Forms.Button
        Me.D16 = New System.Windows.Forms.Button
        Me.D15 = New System.Windows.Forms.Button
        Me.D13 = New System.Windows.Forms.Button
        Me.D14 = New System.Windows.Forms.Button
        Me.D12 = New System.Windows.Forms.Button
        Me.D11 = New System.Windows.Forms.Button
        Me.D10 = New System.Windows.Forms.Button
        Me.D9 = New System.Windows.Forms.Button
        Me.D8 = New System.Windows.Forms.Button
        Me.D6 = New System.Windows.Forms.Button
        Me.D7 = New System.Windows.Forms.Button
        Me.D5 = New System.Windows.Forms.Button
        Me.D4 = New System.Windows.Forms.Button
        Me.D3 = New System.Windows.Forms.Button
        Me.D2 = New System.Windows.Forms.Button
        Me.D1 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbldate = New System.Windows.Forms.Label
        Me.btnInsert = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnToday
        '
        Me.btnToday.BackColor = System.Drawing.Color.IndianRed
        Me.btnToday.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToday.ForeColor = System.Drawing.Color.Yellow
        Me.btnToday.Location = New System.Drawing.Point(0, 0)
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(47, 28)
        Me.btnToday.TabIndex = 0
        Me.btnToday.Text = "Today"
        Me.btnToday.UseVisualStyleBackColor = False
        '
        'cboMonth
        '
        Me.cboMonth.FormattingEnabled = True
        Me.cboMonth.Location = New System.Drawing.Point(48, 4)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(78, 21)
        Me.cboMonth.TabIndex = 1
        '
        'cboYear
        '
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Location = New System.Drawing.Point(127, 4)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(65, 21)
        Me.cboYear.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel1.Controls.Add(Me.D41)
        Me.Panel1.Controls.Add(Me.D42)
        Me.Panel1.Controls.Add(Me.D40)
        Me.Panel1.Controls.Add(Me.D39)
        Me.Panel1.Controls.Add(Me.D38)
        Me.Panel1.Controls.Add(Me.D37)
        Me.Panel1.Controls.Add(Me.D36)
        Me.Panel1.Controls.Add(Me.D34)
        Me.Panel1.Controls.Add(Me.D35)
        Me.Panel1.Controls.Add(Me.D33)
        Me.Panel1.Controls.Add(Me.D32)
        Me.Panel1.Controls.Add(Me.D31)
        Me.Panel1.Controls.Add(Me.D30)
        Me.Panel1.Controls.Add(Me.D29)
        Me.Panel1.Controls.Add(Me.D27)
        Me.Panel1.Controls.Add(Me.D28)
        Me.Panel1.Controls.Add(Me.D26)
        Me.Panel1.Controls.Add(Me.D25)
        Me.Panel1.Controls.Add(Me.D24)
        Me.Panel1.Controls.Add(Me.D23)
        Me.Panel1.Controls.Add(Me.D22)
        Me.Panel1.Controls.Add(Me.D20)
        Me.Panel1.Controls.Add(Me.D21)
        Me.Panel1.Controls.Add(Me.D19)
        Me.Panel1.Controls.Add(Me.D18)
        Me.Panel1.Controls.Add(Me.D17)
        Me.Panel1.Controls.Add(Me.D16)
        Me.Panel1.Controls.Add(Me.D15)
        Me.Panel1.Controls.Add(Me.D13)
        Me.Panel1.Controls.Add(Me.D14)
        Me.Panel1.Controls.Add(Me.D12)
        Me.Panel1.Controls.Add(Me.D11)
        Me.Panel1.Controls.Add(Me.D10)
        Me.Panel1.Controls.Add(Me.D9)
        Me.Panel1.Controls.Add(Me.D8)
        Me.Panel1.Controls.Add(Me.D6)
        Me.Panel1.Controls.Add(Me.D7)
        Me.Panel1.Controls.Add(Me.D5)
        Me.Panel1.Controls.Add(Me.D4)
        Me.Panel1.Controls.Add(Me.D3)
        Me.Panel1.Controls.Add(Me.D2)
        Me.Panel1.Controls.Add(Me.D1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(191, 151)
        Me.Panel1.TabIndex = 3
        '
        'D41
        '
        Me.D41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D41.Location = New System.Drawing.Point(135, 127)
        Me.D41.Name = "D41"
        Me.D41.Size = New System.Drawing.Size(28, 23)
        Me.D41.TabIndex = 51
        Me.D41.UseVisualStyleBackColor = False
        '
        'D42
        '
        Me.D42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D42.Location = New System.Drawing.Point(162, 127)
        Me.D42.Name = "D42"
        Me.D42.Size = New System.Drawing.Size(28, 23)
        Me.D42.TabIndex = 50
        Me.D42.UseVisualStyleBackColor = False
        '
        'D40
        '
        Me.D40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D40.Location = New System.Drawing.Point(108, 127)
        Me.D40.Name = "D40"
        Me.D40.Size = New System.Drawing.Size(28, 23)
        Me.D40.TabIndex = 49
        Me.D40.UseVisualStyleBackColor = False
        '
        'D39
        '
        Me.D39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D39.Location = New System.Drawing.Point(81, 127)
        Me.D39.Name = "D39"
        Me.D39.Size = New System.Drawing.Size(28, 23)
        Me.D39.TabIndex = 48
        Me.D39.UseVisualStyleBackColor = False
        '
        'D38
        '
        Me.D38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D38.Location = New System.Drawing.Point(54, 127)
        Me.D38.Name = "D38"
        Me.D38.Size = New System.Drawing.Size(28, 23)
        Me.D38.TabIndex = 47
        Me.D38.UseVisualStyleBackColor = False
        '
        'D37
        '
        Me.D37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D37.Location = New System.Drawing.Point(27, 127)
        Me.D37.Name = "D37"
        Me.D37.Size = New System.Drawing.Size(28, 23)
        Me.D37.TabIndex = 46
        Me.D37.UseVisualStyleBackColor = False
        '
        'D36
        '
        Me.D36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D36.Location = New System.Drawing.Point(0, 127)
        Me.D36.Name = "D36"
        Me.D36.Size = New System.Drawing.Size(28, 23)
        Me.D36.TabIndex = 45
        Me.D36.UseVisualStyleBackColor = False
        '
        'D34
        '
        Me.D34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D34.Location = New System.Drawing.Point(135, 105)
        Me.D34.Name = "D34"
        Me.D34.Size = New System.Drawing.Size(28, 23)
        Me.D34.TabIndex = 44
        Me.D34.UseVisualStyleBackColor = False
        '
        'D35
        '
        Me.D35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D35.Location = New System.Drawing.Point(162, 105)
        Me.D35.Name = "D35"
        Me.D35.Size = New System.Drawing.Size(28, 23)
        Me.D35.TabIndex = 43
        Me.D35.UseVisualStyleBackColor = False
        '
        'D33
        '
        Me.D33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D33.Location = New System.Drawing.Point(108, 105)
        Me.D33.Name = "D33"
        Me.D33.Size = New System.Drawing.Size(28, 23)
        Me.D33.TabIndex = 42
        Me.D33.UseVisualStyleBackColor = False
        '
        'D32
        '
        Me.D32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D32.Location = New System.Drawing.Point(81, 105)
        Me.D32.Name = "D32"
        Me.D32.Size = New System.Drawing.Size(28, 23)
        Me.D32.TabIndex = 41
        Me.D32.UseVisualStyleBackColor = False
        '
        'D31
        '
        Me.D31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D31.Location = New System.Drawing.Point(54, 105)
        Me.D31.Name = "D31"
        Me.D31.Size = New System.Drawing.Size(28, 23)
        Me.D31.TabIndex = 40
        Me.D31.UseVisualStyleBackColor = False
        '
        'D30
        '
        Me.D30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D30.Location = New System.Drawing.Point(27, 105)
        Me.D30.Name = "D30"
        Me.D30.Size = New System.Drawing.Size(28, 23)
        Me.D30.TabIndex = 39
        Me.D30.UseVisualStyleBackColor = False
        '
        'D29
        '
        Me.D29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D29.Location = New System.Drawing.Point(0, 105)
        Me.D29.Name = "D29"
        Me.D29.Size = New System.Drawing.Size(28, 23)
        Me.D29.TabIndex = 38
        Me.D29.UseVisualStyleBackColor = False
        '
        'D27
        '
        Me.D27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D27.Location = New System.Drawing.Point(135, 83)
        Me.D27.Name = "D27"
        Me.D27.Size = New System.Drawing.Size(28, 23)
        Me.D27.TabIndex = 37
        Me.D27.UseVisualStyleBackColor = False
        '
        'D28
        '
        Me.D28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D28.Location = New System.Drawing.Point(162, 83)
        Me.D28.Name = "D28"
        Me.D28.Size = New System.Drawing.Size(28, 23)
        Me.D28.TabIndex = 36
        Me.D28.UseVisualStyleBackColor = False
        '
        'D26
        '
        Me.D26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D26.Location = New System.Drawing.Point(108, 83)
        Me.D26.Name = "D26"
        Me.D26.Size = New System.Drawing.Size(28, 23)
        Me.D26.TabIndex = 35
        Me.D26.UseVisualStyleBackColor = False
        '
        'D25
        '
        Me.D25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D25.Location = New System.Drawing.Point(81, 83)
        Me.D25.Name = "D25"
        Me.D25.Size = New System.Drawing.Size(28, 23)
        Me.D25.TabIndex = 34
        Me.D25.UseVisualStyleBackColor = False
        '
        'D24
        '
        Me.D24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D24.Location = New System.Drawing.Point(54, 83)
        Me.D24.Name = "D24"
        Me.D24.Size = New System.Drawing.Size(28, 23)
        Me.D24.TabIndex = 33
        Me.D24.UseVisualStyleBackColor = False
        '
        'D23
        '
        Me.D23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D23.Location = New System.Drawing.Point(27, 83)
        Me.D23.Name = "D23"
        Me.D23.Size = New System.Drawing.Size(28, 23)
        Me.D23.TabIndex = 32
        Me.D23.UseVisualStyleBackColor = False
        '
        'D22
        '
        Me.D22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D22.Location = New System.Drawing.Point(0, 83)
        Me.D22.Name = "D22"
        Me.D22.Size = New System.Drawing.Size(28, 23)
        Me.D22.TabIndex = 31
        Me.D22.UseVisualStyleBackColor = False
        '
        'D20
        '
        Me.D20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D20.Location = New System.Drawing.Point(135, 61)
        Me.D20.Name = "D20"
        Me.D20.Size = New System.Drawing.Size(28, 23)
        Me.D20.TabIndex = 30
        Me.D20.UseVisualStyleBackColor = False
        '
        'D21
        '
        Me.D21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D21.Location = New System.Drawing.Point(162, 61)
        Me.D21.Name = "D21"
        Me.D21.Size = New System.Drawing.Size(28, 23)
        Me.D21.TabIndex = 29
        Me.D21.UseVisualStyleBackColor = False
        '
        'D19
        '
        Me.D19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D19.Location = New System.Drawing.Point(108, 61)
        Me.D19.Name = "D19"
        Me.D19.Size = New System.Drawing.Size(28, 23)
        Me.D19.TabIndex = 28
        Me.D19.UseVisualStyleBackColor = False
        '
        'D18
        '
        Me.D18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D18.Location = New System.Drawing.Point(81, 61)
        Me.D18.Name = "D18"
        Me.D18.Size = New System.Drawing.Size(28, 23)
        Me.D18.TabIndex = 27
        Me.D18.UseVisualStyleBackColor = False
        '
        'D17
        '
        Me.D17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D17.Location = New System.Drawing.Point(54, 61)
        Me.D17.Name = "D17"
        Me.D17.Size = New System.Drawing.Size(28, 23)
        Me.D17.TabIndex = 26
        Me.D17.UseVisualStyleBackColor = False
        '
        'D16
        '
        Me.D16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D16.Location = New System.Drawing.Point(27, 61)
        Me.D16.Name = "D16"
        Me.D16.Size = New System.Drawing.Size(28, 23)
        Me.D16.TabIndex = 25
        Me.D16.UseVisualStyleBackColor = False
        '
        'D15
        '
        Me.D15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D15.Location = New System.Drawing.Point(0, 61)
        Me.D15.Name = "D15"
        Me.D15.Size = New System.Drawing.Size(28, 23)
        Me.D15.TabIndex = 24
        Me.D15.UseVisualStyleBackColor = False
        '
        'D13
        '
        Me.D13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D13.Location = New System.Drawing.Point(135, 39)
        Me.D13.Name = "D13"
        Me.D13.Size = New System.Drawing.Size(28, 23)
        Me.D13.TabIndex = 23
        Me.D13.UseVisualStyleBackColor = False
        '
        'D14
        '
        Me.D14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D14.Location = New System.Drawing.Point(162, 39)
        Me.D14.Name = "D14"
        Me.D14.Size = New System.Drawing.Size(28, 23)
        Me.D14.TabIndex = 22
        Me.D14.UseVisualStyleBackColor = False
        '
        'D12
        '
        Me.D12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D12.Location = New System.Drawing.Point(108, 39)
        Me.D12.Name = "D12"
        Me.D12.Size = New System.Drawing.Size(28, 23)
        Me.D12.TabIndex = 21
        Me.D12.UseVisualStyleBackColor = False
        '
        'D11
        '
        Me.D11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D11.Location = New System.Drawing.Point(81, 39)
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(28, 23)
        Me.D11.TabIndex = 20
        Me.D11.UseVisualStyleBackColor = False
        '
        'D10
        '
        Me.D10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D10.Location = New System.Drawing.Point(54, 39)
        Me.D10.Name = "D10"
        Me.D10.Size = New System.Drawing.Size(28, 23)
        Me.D10.TabIndex = 19
        Me.D10.UseVisualStyleBackColor = False
        '
        'D9
        '
        Me.D9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D9.Location = New System.Drawing.Point(27, 39)
        Me.D9.Name = "D9"
        Me.D9.Size = New System.Drawing.Size(28, 23)
        Me.D9.TabIndex = 18
        Me.D9.UseVisualStyleBackColor = False
        '
        'D8
        '
        Me.D8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D8.Location = New System.Drawing.Point(0, 39)
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(28, 23)
        Me.D8.TabIndex = 17
        Me.D8.UseVisualStyleBackColor = False
        '
        'D6
        '
        Me.D6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D6.Location = New System.Drawing.Point(135, 17)
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(28, 23)
        Me.D6.TabIndex = 16
        Me.D6.UseVisualStyleBackColor = False
        '
        'D7
        '
        Me.D7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D7.Location = New System.Drawing.Point(162, 17)
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(28, 23)
        Me.D7.TabIndex = 15
        Me.D7.UseVisualStyleBackColor = False
        '
        'D5
        '
        Me.D5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D5.Location = New System.Drawing.Point(108, 17)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(28, 23)
        Me.D5.TabIndex = 14
        Me.D5.UseVisualStyleBackColor = False
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4.Location = New System.Drawing.Point(81, 17)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(28, 23)
        Me.D4.TabIndex = 13
        Me.D4.UseVisualStyleBackColor = False
        '
        'D3
        '
        Me.D3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3.Location = New System.Drawing.Point(54, 17)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(28, 23)
        Me.D3.TabIndex = 12
        Me.D3.UseVisualStyleBackColor = False
        '
        'D2
        '
        Me.D2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2.Location = New System.Drawing.Point(27, 17)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(28, 23)
        Me.D2.TabIndex = 11
        Me.D2.UseVisualStyleBackColor = False
        '
        'D1
        '
        Me.D1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1.Location = New System.Drawing.Point(0, 17)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(28, 23)
        Me.D1.TabIndex = 5
        Me.D1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Honeydew
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(136, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Fri"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Honeydew
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(109, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Thu"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(82, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Wed"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(55, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Tue"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(28, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Mon"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(163, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Sat"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Sun"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldate
        '
        Me.lbldate.BackColor = System.Drawing.Color.MintCream
        Me.lbldate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate.ForeColor = System.Drawing.Color.Indigo
        Me.lbldate.Location = New System.Drawing.Point(1, 180)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(191, 22)
        Me.lbldate.TabIndex = 4
        Me.lbldate.Text = "Select Desired Date"
        Me.lbldate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnInsert
        '
        Me.btnInsert.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsert.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnInsert.Location = New System.Drawing.Point(2, 202)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 5
        Me.btnInsert.Text = "Insert Date"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnClear.Location = New System.Drawing.Point(77, 202)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(54, 23)
        Me.btnClear.TabIndex = 6
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCancel.Location = New System.Drawing.Point(131, 202)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(61, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCalender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(193, 225)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.lbldate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cboYear)
        Me.Controls.Add(Me.cboMonth)
        Me.Controls.Add(Me.btnToday)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalender"
        Me.Text = "Calender"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnToday As System.Windows.Forms.Button
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents D13 As System.Windows.Forms.Button
    Friend WithEvents D14 As System.Windows.Forms.Button
    Friend WithEvents D12 As System.Windows.Forms.Button
    Friend WithEvents D11 As System.Windows.Forms.Button
    Friend WithEvents D10 As System.Windows.Forms.Button
    Friend WithEvents D9 As System.Windows.Forms.Button
    Friend WithEvents D8 As System.Windows.Forms.Button
    Friend WithEvents D6 As System.Windows.Forms.Button
    Friend WithEvents D7 As System.Windows.Forms.Button
    Friend WithEvents D5 As System.Windows.Forms.Button
    Friend WithEvents D4 As System.Windows.Forms.Button
    Friend WithEvents D3 As System.Windows.Forms.Button
    Friend WithEvents D2 As System.Windows.Forms.Button
    Friend WithEvents D1 As System.Windows.Forms.Button
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents D34 As System.Windows.Forms.Button
    Friend WithEvents D35 As System.Windows.Forms.Button
    Friend WithEvents D33 As System.Windows.Forms.Button
    Friend WithEvents D32 As System.Windows.Forms.Button
    Friend WithEvents D31 As System.Windows.Forms.Button
    Friend WithEvents D30 As System.Windows.Forms.Button
    Friend WithEvents D29 As System.Windows.Forms.Button
    Friend WithEvents D27 As System.Windows.Forms.Button
    Friend WithEvents D28 As System.Windows.Forms.Button
    Friend WithEvents D26 As System.Windows.Forms.Button
    Friend WithEvents D25 As System.Windows.Forms.Button
    Friend WithEvents D24 As System.Windows.Forms.Button
    Friend WithEvents D23 As System.Windows.Forms.Button
    Friend WithEvents D22 As System.Windows.Forms.Button
    Friend WithEvents D20 As System.Windows.Forms.Button
    Friend WithEvents D21 As System.Windows.Forms.Button
    Friend WithEvents D19 As System.Windows.Forms.Button
    Friend WithEvents D18 As System.Windows.Forms.Button
    Friend WithEvents D17 As System.Windows.Forms.Button
    Friend WithEvents D16 As System.Windows.Forms.Button
    Friend WithEvents D15 As System.Windows.Forms.Button
    Friend WithEvents D41 As System.Windows.Forms.Button
    Friend WithEvents D42 As System.Windows.Forms.Button
    Friend WithEvents D40 As System.Windows.Forms.Button
    Friend WithEvents D39 As System.Windows.Forms.Button
    Friend WithEvents D38 As System.Windows.Forms.Button
    Friend WithEvents D37 As System.Windows.Forms.Button
    Friend WithEvents D36 As System.Windows.Forms.Button
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
