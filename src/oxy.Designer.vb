Option Strict Off
Option Explicit On
Partial Class oxy
	Inherits System.Windows.Forms.Form
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso Not components Is Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _o_o_9 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_8 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_7 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_6 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_5 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_4 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_3 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_2 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_1 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_0 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Line2_2 As System.Windows.Forms.Label
	Public WithEvents _Line3_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Line2_1 As System.Windows.Forms.Label
	Public WithEvents _Line3_1 As System.Windows.Forms.Label
	Public WithEvents _Line4_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Line4_1 As System.Windows.Forms.Label
	Public WithEvents _Line4_0 As System.Windows.Forms.Label
	Public WithEvents _Line3_0 As System.Windows.Forms.Label
	Public WithEvents _Line2_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(oxy))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button()
		Me._o_o_9 = New System.Windows.Forms.TextBox()
		Me._o_o_8 = New System.Windows.Forms.TextBox()
		Me._o_o_7 = New System.Windows.Forms.TextBox()
		Me._o_o_6 = New System.Windows.Forms.TextBox()
		Me._o_o_5 = New System.Windows.Forms.TextBox()
		Me._o_o_4 = New System.Windows.Forms.TextBox()
		Me._o_o_3 = New System.Windows.Forms.TextBox()
		Me._o_o_2 = New System.Windows.Forms.TextBox()
		Me._o_o_1 = New System.Windows.Forms.TextBox()
		Me._o_o_0 = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me._Label1_8 = New System.Windows.Forms.Label()
		Me._Line2_2 = New System.Windows.Forms.Label()
		Me._Line3_2 = New System.Windows.Forms.Label()
		Me._Label1_7 = New System.Windows.Forms.Label()
		Me._Label1_6 = New System.Windows.Forms.Label()
		Me._Label1_5 = New System.Windows.Forms.Label()
		Me._Label2_2 = New System.Windows.Forms.Label()
		Me._Line2_1 = New System.Windows.Forms.Label()
		Me._Line3_1 = New System.Windows.Forms.Label()
		Me._Line4_2 = New System.Windows.Forms.Label()
		Me._Line1_5 = New System.Windows.Forms.Label()
		Me._Label2_1 = New System.Windows.Forms.Label()
		Me._Line4_1 = New System.Windows.Forms.Label()
		Me._Line4_0 = New System.Windows.Forms.Label()
		Me._Line3_0 = New System.Windows.Forms.Label()
		Me._Line2_0 = New System.Windows.Forms.Label()
		Me._Label2_0 = New System.Windows.Forms.Label()
		Me._Label1_4 = New System.Windows.Forms.Label()
		Me._Line1_4 = New System.Windows.Forms.Label()
		Me._Label1_3 = New System.Windows.Forms.Label()
		Me._Line1_3 = New System.Windows.Forms.Label()
		Me._Label1_2 = New System.Windows.Forms.Label()
		Me._Line1_2 = New System.Windows.Forms.Label()
		Me._Label1_1 = New System.Windows.Forms.Label()
		Me._Line1_1 = New System.Windows.Forms.Label()
		Me._Label1_0 = New System.Windows.Forms.Label()
		Me._Line1_0 = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(463, 434)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(90, 46)
		Me.Command1.TabIndex = 10
		Me.Command1.Text = "&Okay"
		Me.Command1.UseVisualStyleBackColor = false
		'
		'_o_o_9
		'
		Me._o_o_9.AcceptsReturn = true
		Me._o_o_9.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_9.Location = New System.Drawing.Point(308, 453)
		Me._o_o_9.MaxLength = 0
		Me._o_o_9.Name = "_o_o_9"
		Me._o_o_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_9.Size = New System.Drawing.Size(32, 27)
		Me._o_o_9.TabIndex = 9
		'
		'_o_o_8
		'
		Me._o_o_8.AcceptsReturn = true
		Me._o_o_8.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_8.Location = New System.Drawing.Point(202, 418)
		Me._o_o_8.MaxLength = 0
		Me._o_o_8.Name = "_o_o_8"
		Me._o_o_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_8.Size = New System.Drawing.Size(32, 26)
		Me._o_o_8.TabIndex = 8
		'
		'_o_o_7
		'
		Me._o_o_7.AcceptsReturn = true
		Me._o_o_7.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_7.Location = New System.Drawing.Point(202, 375)
		Me._o_o_7.MaxLength = 0
		Me._o_o_7.Name = "_o_o_7"
		Me._o_o_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_7.Size = New System.Drawing.Size(32, 27)
		Me._o_o_7.TabIndex = 7
		'
		'_o_o_6
		'
		Me._o_o_6.AcceptsReturn = true
		Me._o_o_6.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_6.Location = New System.Drawing.Point(202, 330)
		Me._o_o_6.MaxLength = 0
		Me._o_o_6.Name = "_o_o_6"
		Me._o_o_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_6.Size = New System.Drawing.Size(32, 26)
		Me._o_o_6.TabIndex = 6
		'
		'_o_o_5
		'
		Me._o_o_5.AcceptsReturn = true
		Me._o_o_5.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_5.Location = New System.Drawing.Point(202, 281)
		Me._o_o_5.MaxLength = 0
		Me._o_o_5.Name = "_o_o_5"
		Me._o_o_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_5.Size = New System.Drawing.Size(32, 27)
		Me._o_o_5.TabIndex = 5
		'
		'_o_o_4
		'
		Me._o_o_4.AcceptsReturn = true
		Me._o_o_4.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_4.Location = New System.Drawing.Point(202, 231)
		Me._o_o_4.MaxLength = 0
		Me._o_o_4.Name = "_o_o_4"
		Me._o_o_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_4.Size = New System.Drawing.Size(32, 27)
		Me._o_o_4.TabIndex = 4
		'
		'_o_o_3
		'
		Me._o_o_3.AcceptsReturn = true
		Me._o_o_3.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_3.Location = New System.Drawing.Point(202, 183)
		Me._o_o_3.MaxLength = 0
		Me._o_o_3.Name = "_o_o_3"
		Me._o_o_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_3.Size = New System.Drawing.Size(32, 27)
		Me._o_o_3.TabIndex = 3
		'
		'_o_o_2
		'
		Me._o_o_2.AcceptsReturn = true
		Me._o_o_2.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_2.Location = New System.Drawing.Point(202, 143)
		Me._o_o_2.MaxLength = 0
		Me._o_o_2.Name = "_o_o_2"
		Me._o_o_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_2.Size = New System.Drawing.Size(32, 27)
		Me._o_o_2.TabIndex = 2
		'
		'_o_o_1
		'
		Me._o_o_1.AcceptsReturn = true
		Me._o_o_1.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_1.Location = New System.Drawing.Point(202, 107)
		Me._o_o_1.MaxLength = 0
		Me._o_o_1.Name = "_o_o_1"
		Me._o_o_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_1.Size = New System.Drawing.Size(32, 26)
		Me._o_o_1.TabIndex = 1
		'
		'_o_o_0
		'
		Me._o_o_0.AcceptsReturn = true
		Me._o_o_0.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_0.Location = New System.Drawing.Point(202, 73)
		Me._o_o_0.MaxLength = 0
		Me._o_o_0.Name = "_o_o_0"
		Me._o_o_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_0.Size = New System.Drawing.Size(32, 27)
		Me._o_o_0.TabIndex = 0
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Window
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(2, 6)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(544, 54)
		Me.Label5.TabIndex = 24
		Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" &
    " when completed."
		'
		'_Label1_8
		'
		Me._Label1_8.AutoSize = true
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_8.Location = New System.Drawing.Point(29, 455)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(236, 17)
		Me._Label1_8.TabIndex = 23
		Me._Label1_8.Text = "O  (except for combinations above)"
		'
		'_Line2_2
		'
		Me._Line2_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line2_2.Location = New System.Drawing.Point(6, 464)
		Me._Line2_2.Name = "_Line2_2"
		Me._Line2_2.Size = New System.Drawing.Size(19, 1)
		Me._Line2_2.TabIndex = 25
		'
		'_Line3_2
		'
		Me._Line3_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line3_2.Location = New System.Drawing.Point(6, 458)
		Me._Line3_2.Name = "_Line3_2"
		Me._Line3_2.Size = New System.Drawing.Size(19, 1)
		Me._Line3_2.TabIndex = 26
		'
		'_Label1_7
		'
		Me._Label1_7.AutoSize = true
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_7.Location = New System.Drawing.Point(4, 420)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(122, 17)
		Me._Label1_7.TabIndex = 22
		Me._Label1_7.Text = "-- COO --  (ester)"
		'
		'_Label1_6
		'
		Me._Label1_6.AutoSize = true
		Me._Label1_6.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_6.Location = New System.Drawing.Point(5, 378)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(112, 17)
		Me._Label1_6.TabIndex = 21
		Me._Label1_6.Text = "-- COOH  (acid)"
		'
		'_Label1_5
		'
		Me._Label1_5.AutoSize = true
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_5.Location = New System.Drawing.Point(60, 335)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(96, 17)
		Me._Label1_5.TabIndex = 20
		Me._Label1_5.Text = "O  (aldehyde)"
		'
		'_Label2_2
		'
		Me._Label2_2.AutoSize = true
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_2.Location = New System.Drawing.Point(6, 334)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(29, 17)
		Me._Label2_2.TabIndex = 19
		Me._Label2_2.Text = "HC"
		'
		'_Line2_1
		'
		Me._Line2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Line2_1.Location = New System.Drawing.Point(34, 340)
		Me._Line2_1.Name = "_Line2_1"
		Me._Line2_1.Size = New System.Drawing.Size(19, 1)
		Me._Line2_1.TabIndex = 27
		'
		'_Line3_1
		'
		Me._Line3_1.BackColor = System.Drawing.SystemColors.Window
		Me._Line3_1.Location = New System.Drawing.Point(34, 346)
		Me._Line3_1.Name = "_Line3_1"
		Me._Line3_1.Size = New System.Drawing.Size(19, 1)
		Me._Line3_1.TabIndex = 28
		'
		'_Line4_2
		'
		Me._Line4_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line4_2.Location = New System.Drawing.Point(24, 322)
		Me._Line4_2.Name = "_Line4_2"
		Me._Line4_2.Size = New System.Drawing.Size(1, 10)
		Me._Line4_2.TabIndex = 29
		'
		'_Line1_5
		'
		Me._Line1_5.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_5.Location = New System.Drawing.Point(6, 292)
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_5.Size = New System.Drawing.Size(14, 1)
		Me._Line1_5.TabIndex = 30
		'
		'_Label2_1
		'
		Me._Label2_1.AutoSize = true
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Location = New System.Drawing.Point(20, 284)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(73, 17)
		Me._Label2_1.TabIndex = 18
		Me._Label2_1.Text = "CO  (ring)"
		'
		'_Line4_1
		'
		Me._Line4_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line4_1.Location = New System.Drawing.Point(25, 272)
		Me._Line4_1.Name = "_Line4_1"
		Me._Line4_1.Size = New System.Drawing.Size(1, 11)
		Me._Line4_1.TabIndex = 31
		'
		'_Line4_0
		'
		Me._Line4_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line4_0.Location = New System.Drawing.Point(26, 219)
		Me._Line4_0.Name = "_Line4_0"
		Me._Line4_0.Size = New System.Drawing.Size(0, 10)
		Me._Line4_0.TabIndex = 32
		'
		'_Line3_0
		'
		Me._Line3_0.BackColor = System.Drawing.SystemColors.Window
		Me._Line3_0.Location = New System.Drawing.Point(41, 244)
		Me._Line3_0.Name = "_Line3_0"
		Me._Line3_0.Size = New System.Drawing.Size(18, 0)
		Me._Line3_0.TabIndex = 33
		'
		'_Line2_0
		'
		Me._Line2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Line2_0.Location = New System.Drawing.Point(41, 238)
		Me._Line2_0.Name = "_Line2_0"
		Me._Line2_0.Size = New System.Drawing.Size(19, 1)
		Me._Line2_0.TabIndex = 34
		'
		'_Label2_0
		'
		Me._Label2_0.AutoSize = true
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Location = New System.Drawing.Point(23, 231)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(19, 17)
		Me._Label2_0.TabIndex = 17
		Me._Label2_0.Text = "C"
		'
		'_Label1_4
		'
		Me._Label1_4.AutoSize = true
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_4.Location = New System.Drawing.Point(68, 229)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(97, 17)
		Me._Label1_4.TabIndex = 16
		Me._Label1_4.Text = "O-- (non-ring)"
		'
		'_Line1_4
		'
		Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_4.Location = New System.Drawing.Point(8, 239)
		Me._Line1_4.Name = "_Line1_4"
		Me._Line1_4.Size = New System.Drawing.Size(14, 1)
		Me._Line1_4.TabIndex = 35
		'
		'_Label1_3
		'
		Me._Label1_3.AutoSize = true
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_3.Location = New System.Drawing.Point(24, 183)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(68, 17)
		Me._Label1_3.TabIndex = 15
		Me._Label1_3.Text = "O-- (ring)"
		'
		'_Line1_3
		'
		Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_3.Location = New System.Drawing.Point(8, 191)
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_3.Size = New System.Drawing.Size(14, 1)
		Me._Line1_3.TabIndex = 36
		'
		'_Label1_2
		'
		Me._Label1_2.AutoSize = true
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Location = New System.Drawing.Point(26, 143)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(97, 17)
		Me._Label1_2.TabIndex = 14
		Me._Label1_2.Text = "O-- (non-ring)"
		'
		'_Line1_2
		'
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Location = New System.Drawing.Point(10, 151)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(14, 2)
		Me._Line1_2.TabIndex = 37
		'
		'_Label1_1
		'
		Me._Label1_1.AutoSize = true
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Location = New System.Drawing.Point(26, 108)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(95, 17)
		Me._Label1_1.TabIndex = 13
		Me._Label1_1.Text = "OH (phenols)"
		'
		'_Line1_1
		'
		Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_1.Location = New System.Drawing.Point(11, 116)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(14, 1)
		Me._Line1_1.TabIndex = 38
		'
		'_Label1_0
		'
		Me._Label1_0.AutoSize = true
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Location = New System.Drawing.Point(29, 73)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(98, 17)
		Me._Label1_0.TabIndex = 12
		Me._Label1_0.Text = "OH (alcohols)"
		'
		'_Line1_0
		'
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Location = New System.Drawing.Point(13, 80)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(13, 1)
		Me._Line1_0.TabIndex = 39
		'
		'oxy
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(559, 491)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._o_o_9)
		Me.Controls.Add(Me._o_o_8)
		Me.Controls.Add(Me._o_o_7)
		Me.Controls.Add(Me._o_o_6)
		Me.Controls.Add(Me._o_o_5)
		Me.Controls.Add(Me._o_o_4)
		Me.Controls.Add(Me._o_o_3)
		Me.Controls.Add(Me._o_o_2)
		Me.Controls.Add(Me._o_o_1)
		Me.Controls.Add(Me._o_o_0)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._Line2_2)
		Me.Controls.Add(Me._Line3_2)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me._Label1_6)
		Me.Controls.Add(Me._Label1_5)
		Me.Controls.Add(Me._Label2_2)
		Me.Controls.Add(Me._Line2_1)
		Me.Controls.Add(Me._Line3_1)
		Me.Controls.Add(Me._Line4_2)
		Me.Controls.Add(Me._Line1_5)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me._Line4_1)
		Me.Controls.Add(Me._Line4_0)
		Me.Controls.Add(Me._Line3_0)
		Me.Controls.Add(Me._Line2_0)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me._Line1_4)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me._Line1_3)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Line1_2)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Line1_1)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._Line1_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(5, 29)
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.Name = "oxy"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Oxygen"
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
End Class
