Partial Friend Class nit_gen
	Inherits System.Windows.Forms.Form
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _comp_con_28 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_29 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_30 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_31 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_35 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label1_37 As System.Windows.Forms.Label
	Public WithEvents _Label1_38 As System.Windows.Forms.Label
	Public WithEvents _Line38_2 As System.Windows.Forms.Label
	Public WithEvents _Line40_2 As System.Windows.Forms.Label
	Public WithEvents _Line41_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_39 As System.Windows.Forms.Label
	Public WithEvents _Label1_40 As System.Windows.Forms.Label
	Public WithEvents _Label1_41 As System.Windows.Forms.Label
	Public WithEvents _Line38_3 As System.Windows.Forms.Label
	Public WithEvents _Line40_3 As System.Windows.Forms.Label
	Public WithEvents _Line41_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_43 As System.Windows.Forms.Label
	Public WithEvents _Line40_4 As System.Windows.Forms.Label
	Public WithEvents _Line41_4 As System.Windows.Forms.Label
	Public WithEvents _Line51_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_42 As System.Windows.Forms.Label
	Public WithEvents _Label1_44 As System.Windows.Forms.Label
	Public WithEvents _Line40_5 As System.Windows.Forms.Label
	Public WithEvents _Line41_5 As System.Windows.Forms.Label
	Public WithEvents _Line51_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_45 As System.Windows.Forms.Label
	Public WithEvents Line52 As System.Windows.Forms.Label
	Public WithEvents _Line41_6 As System.Windows.Forms.Label
	Public WithEvents _Line40_6 As System.Windows.Forms.Label
	Public WithEvents _Line38_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_49 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(nit_gen))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button
		Me._comp_con_28 = New System.Windows.Forms.TextBox
		Me._comp_con_29 = New System.Windows.Forms.TextBox
		Me._comp_con_30 = New System.Windows.Forms.TextBox
		Me._comp_con_31 = New System.Windows.Forms.TextBox
		Me._comp_con_35 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me._Label1_37 = New System.Windows.Forms.Label
		Me._Label1_38 = New System.Windows.Forms.Label
		Me._Line38_2 = New System.Windows.Forms.Label
		Me._Line40_2 = New System.Windows.Forms.Label
		Me._Line41_2 = New System.Windows.Forms.Label
		Me._Label1_39 = New System.Windows.Forms.Label
		Me._Label1_40 = New System.Windows.Forms.Label
		Me._Label1_41 = New System.Windows.Forms.Label
		Me._Line38_3 = New System.Windows.Forms.Label
		Me._Line40_3 = New System.Windows.Forms.Label
		Me._Line41_3 = New System.Windows.Forms.Label
		Me._Label1_43 = New System.Windows.Forms.Label
		Me._Line40_4 = New System.Windows.Forms.Label
		Me._Line41_4 = New System.Windows.Forms.Label
		Me._Line51_0 = New System.Windows.Forms.Label
		Me._Label1_42 = New System.Windows.Forms.Label
		Me._Label1_44 = New System.Windows.Forms.Label
		Me._Line40_5 = New System.Windows.Forms.Label
		Me._Line41_5 = New System.Windows.Forms.Label
		Me._Line51_1 = New System.Windows.Forms.Label
		Me._Label1_45 = New System.Windows.Forms.Label
		Me.Line52 = New System.Windows.Forms.Label
		Me._Line41_6 = New System.Windows.Forms.Label
		Me._Line40_6 = New System.Windows.Forms.Label
		Me._Line38_4 = New System.Windows.Forms.Label
		Me._Label1_49 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(358, 287)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(97, 45)
		Me.Command1.TabIndex = 5
		Me.Command1.Text = "&Okay"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'_comp_con_28
		'
		Me._comp_con_28.AcceptsReturn = True
		Me._comp_con_28.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_28.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_28.Location = New System.Drawing.Point(208, 87)
		Me._comp_con_28.MaxLength = 0
		Me._comp_con_28.Name = "_comp_con_28"
		Me._comp_con_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_28.Size = New System.Drawing.Size(32, 26)
		Me._comp_con_28.TabIndex = 0
		'
		'_comp_con_29
		'
		Me._comp_con_29.AcceptsReturn = True
		Me._comp_con_29.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_29.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_29.Location = New System.Drawing.Point(208, 158)
		Me._comp_con_29.MaxLength = 0
		Me._comp_con_29.Name = "_comp_con_29"
		Me._comp_con_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_29.Size = New System.Drawing.Size(32, 25)
		Me._comp_con_29.TabIndex = 1
		'
		'_comp_con_30
		'
		Me._comp_con_30.AcceptsReturn = True
		Me._comp_con_30.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_30.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_30.Location = New System.Drawing.Point(208, 255)
		Me._comp_con_30.MaxLength = 0
		Me._comp_con_30.Name = "_comp_con_30"
		Me._comp_con_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_30.Size = New System.Drawing.Size(32, 26)
		Me._comp_con_30.TabIndex = 3
		'
		'_comp_con_31
		'
		Me._comp_con_31.AcceptsReturn = True
		Me._comp_con_31.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_31.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_31.Location = New System.Drawing.Point(208, 300)
		Me._comp_con_31.MaxLength = 0
		Me._comp_con_31.Name = "_comp_con_31"
		Me._comp_con_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_31.Size = New System.Drawing.Size(32, 26)
		Me._comp_con_31.TabIndex = 4
		'
		'_comp_con_35
		'
		Me._comp_con_35.AcceptsReturn = True
		Me._comp_con_35.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_35.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_35.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_35.Location = New System.Drawing.Point(208, 209)
		Me._comp_con_35.MaxLength = 0
		Me._comp_con_35.Name = "_comp_con_35"
		Me._comp_con_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_35.Size = New System.Drawing.Size(32, 26)
		Me._comp_con_35.TabIndex = 2
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Window
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(6, 9)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(440, 51)
		Me.Label5.TabIndex = 17
		Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
			" when completed."
		'
		'_Label1_37
		'
		Me._Label1_37.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_37.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_37.Location = New System.Drawing.Point(71, 68)
		Me._Label1_37.Name = "_Label1_37"
		Me._Label1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_37.Size = New System.Drawing.Size(21, 18)
		Me._Label1_37.TabIndex = 16
		Me._Label1_37.Text = "H"
		'
		'_Label1_38
		'
		Me._Label1_38.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_38.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_38.Location = New System.Drawing.Point(71, 100)
		Me._Label1_38.Name = "_Label1_38"
		Me._Label1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_38.Size = New System.Drawing.Size(21, 22)
		Me._Label1_38.TabIndex = 15
		Me._Label1_38.Text = "C"
		'
		'_Line38_2
		'
		Me._Line38_2.BackColor = System.Drawing.SystemColors.Window
		Me._Line38_2.Location = New System.Drawing.Point(74, 84)
		Me._Line38_2.Name = "_Line38_2"
		Me._Line38_2.Size = New System.Drawing.Size(2, 13)
		Me._Line38_2.TabIndex = 18
		'
		'_Line40_2
		'
		Me._Line40_2.BackColor = System.Drawing.SystemColors.Window
		Me._Line40_2.Location = New System.Drawing.Point(89, 106)
		Me._Line40_2.Name = "_Line40_2"
		Me._Line40_2.Size = New System.Drawing.Size(13, 1)
		Me._Line40_2.TabIndex = 19
		'
		'_Line41_2
		'
		Me._Line41_2.BackColor = System.Drawing.SystemColors.Window
		Me._Line41_2.Location = New System.Drawing.Point(59, 106)
		Me._Line41_2.Name = "_Line41_2"
		Me._Line41_2.Size = New System.Drawing.Size(9, 1)
		Me._Line41_2.TabIndex = 20
		'
		'_Label1_39
		'
		Me._Label1_39.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_39.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_39.Location = New System.Drawing.Point(36, 97)
		Me._Label1_39.Name = "_Label1_39"
		Me._Label1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_39.Size = New System.Drawing.Size(20, 19)
		Me._Label1_39.TabIndex = 14
		Me._Label1_39.Text = "H"
		'
		'_Label1_40
		'
		Me._Label1_40.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_40.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_40.Location = New System.Drawing.Point(60, 137)
		Me._Label1_40.Name = "_Label1_40"
		Me._Label1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_40.Size = New System.Drawing.Size(20, 19)
		Me._Label1_40.TabIndex = 13
		Me._Label1_40.Text = "H"
		'
		'_Label1_41
		'
		Me._Label1_41.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_41.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_41.Location = New System.Drawing.Point(60, 169)
		Me._Label1_41.Name = "_Label1_41"
		Me._Label1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_41.Size = New System.Drawing.Size(20, 22)
		Me._Label1_41.TabIndex = 12
		Me._Label1_41.Text = "N"
		'
		'_Line38_3
		'
		Me._Line38_3.BackColor = System.Drawing.SystemColors.Window
		Me._Line38_3.Location = New System.Drawing.Point(64, 153)
		Me._Line38_3.Name = "_Line38_3"
		Me._Line38_3.Size = New System.Drawing.Size(1, 13)
		Me._Line38_3.TabIndex = 21
		'
		'_Line40_3
		'
		Me._Line40_3.BackColor = System.Drawing.SystemColors.Window
		Me._Line40_3.Location = New System.Drawing.Point(78, 175)
		Me._Line40_3.Name = "_Line40_3"
		Me._Line40_3.Size = New System.Drawing.Size(13, 1)
		Me._Line40_3.TabIndex = 22
		'
		'_Line41_3
		'
		Me._Line41_3.BackColor = System.Drawing.SystemColors.Window
		Me._Line41_3.Location = New System.Drawing.Point(43, 175)
		Me._Line41_3.Name = "_Line41_3"
		Me._Line41_3.Size = New System.Drawing.Size(9, 1)
		Me._Line41_3.TabIndex = 23
		'
		'_Label1_43
		'
		Me._Label1_43.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_43.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_43.Location = New System.Drawing.Point(50, 260)
		Me._Label1_43.Name = "_Label1_43"
		Me._Label1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_43.Size = New System.Drawing.Size(22, 23)
		Me._Label1_43.TabIndex = 11
		Me._Label1_43.Text = "N"
		'
		'_Line40_4
		'
		Me._Line40_4.BackColor = System.Drawing.SystemColors.Window
		Me._Line40_4.Location = New System.Drawing.Point(68, 270)
		Me._Line40_4.Name = "_Line40_4"
		Me._Line40_4.Size = New System.Drawing.Size(14, 1)
		Me._Line40_4.TabIndex = 24
		'
		'_Line41_4
		'
		Me._Line41_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line41_4.Location = New System.Drawing.Point(34, 268)
		Me._Line41_4.Name = "_Line41_4"
		Me._Line41_4.Size = New System.Drawing.Size(9, 0)
		Me._Line41_4.TabIndex = 25
		'
		'_Line51_0
		'
		Me._Line51_0.BackColor = System.Drawing.SystemColors.Window
		Me._Line51_0.Location = New System.Drawing.Point(70, 265)
		Me._Line51_0.Name = "_Line51_0"
		Me._Line51_0.Size = New System.Drawing.Size(15, 1)
		Me._Line51_0.TabIndex = 26
		'
		'_Label1_42
		'
		Me._Label1_42.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_42.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_42.Location = New System.Drawing.Point(90, 257)
		Me._Label1_42.Name = "_Label1_42"
		Me._Label1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_42.Size = New System.Drawing.Size(58, 27)
		Me._Label1_42.TabIndex = 10
		Me._Label1_42.Text = "(in ring)"
		'
		'_Label1_44
		'
		Me._Label1_44.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_44.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_44.Location = New System.Drawing.Point(54, 303)
		Me._Label1_44.Name = "_Label1_44"
		Me._Label1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_44.Size = New System.Drawing.Size(20, 22)
		Me._Label1_44.TabIndex = 9
		Me._Label1_44.Text = "C"
		'
		'_Line40_5
		'
		Me._Line40_5.BackColor = System.Drawing.SystemColors.Window
		Me._Line40_5.Location = New System.Drawing.Point(71, 313)
		Me._Line40_5.Name = "_Line40_5"
		Me._Line40_5.Size = New System.Drawing.Size(13, 1)
		Me._Line40_5.TabIndex = 27
		'
		'_Line41_5
		'
		Me._Line41_5.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line41_5.Location = New System.Drawing.Point(36, 310)
		Me._Line41_5.Name = "_Line41_5"
		Me._Line41_5.Size = New System.Drawing.Size(8, 1)
		Me._Line41_5.TabIndex = 28
		'
		'_Line51_1
		'
		Me._Line51_1.BackColor = System.Drawing.SystemColors.Window
		Me._Line51_1.Location = New System.Drawing.Point(73, 308)
		Me._Line51_1.Name = "_Line51_1"
		Me._Line51_1.Size = New System.Drawing.Size(12, 0)
		Me._Line51_1.TabIndex = 29
		'
		'_Label1_45
		'
		Me._Label1_45.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_45.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_45.Location = New System.Drawing.Point(94, 303)
		Me._Label1_45.Name = "_Label1_45"
		Me._Label1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_45.Size = New System.Drawing.Size(25, 22)
		Me._Label1_45.TabIndex = 8
		Me._Label1_45.Text = "N"
		'
		'Line52
		'
		Me.Line52.BackColor = System.Drawing.SystemColors.Window
		Me.Line52.Location = New System.Drawing.Point(71, 318)
		Me.Line52.Name = "Line52"
		Me.Line52.Size = New System.Drawing.Size(12, 1)
		Me.Line52.TabIndex = 30
		'
		'_Line41_6
		'
		Me._Line41_6.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line41_6.Location = New System.Drawing.Point(38, 226)
		Me._Line41_6.Name = "_Line41_6"
		Me._Line41_6.Size = New System.Drawing.Size(10, 2)
		Me._Line41_6.TabIndex = 31
		'
		'_Line40_6
		'
		Me._Line40_6.BackColor = System.Drawing.SystemColors.Window
		Me._Line40_6.Location = New System.Drawing.Point(74, 226)
		Me._Line40_6.Name = "_Line40_6"
		Me._Line40_6.Size = New System.Drawing.Size(12, 2)
		Me._Line40_6.TabIndex = 32
		'
		'_Line38_4
		'
		Me._Line38_4.BackColor = System.Drawing.SystemColors.Window
		Me._Line38_4.Location = New System.Drawing.Point(60, 204)
		Me._Line38_4.Name = "_Line38_4"
		Me._Line38_4.Size = New System.Drawing.Size(1, 14)
		Me._Line38_4.TabIndex = 33
		'
		'_Label1_49
		'
		Me._Label1_49.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_49.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_49.Location = New System.Drawing.Point(56, 220)
		Me._Label1_49.Name = "_Label1_49"
		Me._Label1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_49.Size = New System.Drawing.Size(21, 22)
		Me._Label1_49.TabIndex = 7
		Me._Label1_49.Text = "N"
		'
		'nit_gen
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(458, 352)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._comp_con_28)
		Me.Controls.Add(Me._comp_con_29)
		Me.Controls.Add(Me._comp_con_30)
		Me.Controls.Add(Me._comp_con_31)
		Me.Controls.Add(Me._comp_con_35)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._Label1_37)
		Me.Controls.Add(Me._Label1_38)
		Me.Controls.Add(Me._Line38_2)
		Me.Controls.Add(Me._Line40_2)
		Me.Controls.Add(Me._Line41_2)
		Me.Controls.Add(Me._Label1_39)
		Me.Controls.Add(Me._Label1_40)
		Me.Controls.Add(Me._Label1_41)
		Me.Controls.Add(Me._Line38_3)
		Me.Controls.Add(Me._Line40_3)
		Me.Controls.Add(Me._Line41_3)
		Me.Controls.Add(Me._Label1_43)
		Me.Controls.Add(Me._Line40_4)
		Me.Controls.Add(Me._Line41_4)
		Me.Controls.Add(Me._Line51_0)
		Me.Controls.Add(Me._Label1_42)
		Me.Controls.Add(Me._Label1_44)
		Me.Controls.Add(Me._Line40_5)
		Me.Controls.Add(Me._Line41_5)
		Me.Controls.Add(Me._Line51_1)
		Me.Controls.Add(Me._Label1_45)
		Me.Controls.Add(Me.Line52)
		Me.Controls.Add(Me._Line41_6)
		Me.Controls.Add(Me._Line40_6)
		Me.Controls.Add(Me._Line38_4)
		Me.Controls.Add(Me._Label1_49)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "nit_gen"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Nitrogen"
		Me.ResumeLayout(False)

	End Sub
End Class
