Partial Class in_a_ring
#Region "Windows Form Designer generated code "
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
	Public WithEvents _comp_con_10 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_9 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_11 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_12 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Line2_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Line3_2 As System.Windows.Forms.Label
	Public WithEvents Line23 As System.Windows.Forms.Label
	Public WithEvents Line24 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents Line25 As System.Windows.Forms.Label
	Public WithEvents Line26 As System.Windows.Forms.Label
	Public WithEvents Line27 As System.Windows.Forms.Label
	Public WithEvents Line28 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents _Line2_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Line3_1 As System.Windows.Forms.Label
	Public WithEvents Line21 As System.Windows.Forms.Label
	Public WithEvents Line22 As System.Windows.Forms.Label
	Public WithEvents _Line29_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _Line30_0 As System.Windows.Forms.Label
	Public WithEvents _Line31_0 As System.Windows.Forms.Label
	Public WithEvents _Line31_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _Line29_1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager
        resources = New System.ComponentModel.ComponentResourceManager(GetType(in_a_ring))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command1 = New System.Windows.Forms.Button
        Me._comp_con_10 = New System.Windows.Forms.TextBox
        Me._comp_con_9 = New System.Windows.Forms.TextBox
        Me._comp_con_11 = New System.Windows.Forms.TextBox
        Me._comp_con_12 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Line2_2 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Line3_2 = New System.Windows.Forms.Label
        Me.Line23 = New System.Windows.Forms.Label
        Me.Line24 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me.Line25 = New System.Windows.Forms.Label
        Me.Line26 = New System.Windows.Forms.Label
        Me.Line27 = New System.Windows.Forms.Label
        Me.Line28 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me._Line2_1 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Line3_1 = New System.Windows.Forms.Label
        Me.Line21 = New System.Windows.Forms.Label
        Me.Line22 = New System.Windows.Forms.Label
        Me._Line29_0 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Line30_0 = New System.Windows.Forms.Label
        Me._Line31_0 = New System.Windows.Forms.Label
        Me._Line31_1 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me._Line29_1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(406, 246)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(90, 40)
        Me.Command1.TabIndex = 4
        Me.Command1.Text = "&Okay"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_comp_con_10
        '
        Me._comp_con_10.AcceptsReturn = True
        Me._comp_con_10.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_10.Location = New System.Drawing.Point(221, 234)
        Me._comp_con_10.MaxLength = 0
        Me._comp_con_10.Name = "_comp_con_10"
        Me._comp_con_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_10.Size = New System.Drawing.Size(31, 24)
        Me._comp_con_10.TabIndex = 3
        '
        '_comp_con_9
        '
        Me._comp_con_9.AcceptsReturn = True
        Me._comp_con_9.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_9.Location = New System.Drawing.Point(128, 77)
        Me._comp_con_9.MaxLength = 0
        Me._comp_con_9.Name = "_comp_con_9"
        Me._comp_con_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_9.Size = New System.Drawing.Size(31, 23)
        Me._comp_con_9.TabIndex = 0
        '
        '_comp_con_11
        '
        Me._comp_con_11.AcceptsReturn = True
        Me._comp_con_11.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_11.Location = New System.Drawing.Point(128, 124)
        Me._comp_con_11.MaxLength = 0
        Me._comp_con_11.Name = "_comp_con_11"
        Me._comp_con_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_11.Size = New System.Drawing.Size(31, 24)
        Me._comp_con_11.TabIndex = 1
        '
        '_comp_con_12
        '
        Me._comp_con_12.AcceptsReturn = True
        Me._comp_con_12.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_12.Location = New System.Drawing.Point(130, 167)
        Me._comp_con_12.MaxLength = 0
        Me._comp_con_12.Name = "_comp_con_12"
        Me._comp_con_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_12.Size = New System.Drawing.Size(32, 24)
        Me._comp_con_12.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(6, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(494, 65)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
            " when completed."
        '
        '_Line2_2
        '
        Me._Line2_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line2_2.Location = New System.Drawing.Point(36, 212)
        Me._Line2_2.Name = "_Line2_2"
        Me._Line2_2.Size = New System.Drawing.Size(2, 23)
        Me._Line2_2.TabIndex = 13
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_11.Location = New System.Drawing.Point(25, 234)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(33, 28)
        Me._Label1_11.TabIndex = 11
        Me._Label1_11.Text = "C"
        '
        '_Line3_2
        '
        Me._Line3_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line3_2.Location = New System.Drawing.Point(2, 240)
        Me._Line3_2.Name = "_Line3_2"
        Me._Line3_2.Size = New System.Drawing.Size(20, 1)
        Me._Line3_2.TabIndex = 14
        '
        'Line23
        '
        Me.Line23.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line23.Location = New System.Drawing.Point(52, 238)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(20, 1)
        Me.Line23.TabIndex = 15
        '
        'Line24
        '
        Me.Line24.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line24.Location = New System.Drawing.Point(52, 243)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(20, 2)
        Me.Line24.TabIndex = 16
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_12.Location = New System.Drawing.Point(158, 233)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(34, 25)
        Me._Label1_12.TabIndex = 10
        Me._Label1_12.Text = "C"
        '
        'Line25
        '
        Me.Line25.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line25.Location = New System.Drawing.Point(138, 240)
        Me.Line25.Name = "Line25"
        Me.Line25.Size = New System.Drawing.Size(14, 1)
        Me.Line25.TabIndex = 17
        '
        'Line26
        '
        Me.Line26.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line26.Location = New System.Drawing.Point(168, 222)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(0, 10)
        Me.Line26.TabIndex = 18
        '
        'Line27
        '
        Me.Line27.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line27.Location = New System.Drawing.Point(188, 242)
        Me.Line27.Name = "Line27"
        Me.Line27.Size = New System.Drawing.Size(20, 1)
        Me.Line27.TabIndex = 19
        '
        'Line28
        '
        Me.Line28.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line28.Location = New System.Drawing.Point(168, 253)
        Me.Line28.Name = "Line28"
        Me.Line28.Size = New System.Drawing.Size(0, 20)
        Me.Line28.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(86, 233)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(40, 28)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "or"
        '
        '_Line2_1
        '
        Me._Line2_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line2_1.Location = New System.Drawing.Point(48, 67)
        Me._Line2_1.Name = "_Line2_1"
        Me._Line2_1.Size = New System.Drawing.Size(0, 10)
        Me._Line2_1.TabIndex = 21
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_10.Location = New System.Drawing.Point(38, 77)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(54, 31)
        Me._Label1_10.TabIndex = 8
        Me._Label1_10.Text = "CH"
        '
        '_Line3_1
        '
        Me._Line3_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line3_1.Location = New System.Drawing.Point(6, 84)
        Me._Line3_1.Name = "_Line3_1"
        Me._Line3_1.Size = New System.Drawing.Size(14, 1)
        Me._Line3_1.TabIndex = 22
        '
        'Line21
        '
        Me.Line21.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line21.Location = New System.Drawing.Point(78, 87)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(10, 0)
        Me.Line21.TabIndex = 23
        '
        'Line22
        '
        Me.Line22.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line22.Location = New System.Drawing.Point(78, 77)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(10, 1)
        Me.Line22.TabIndex = 24
        '
        '_Line29_0
        '
        Me._Line29_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line29_0.Location = New System.Drawing.Point(8, 130)
        Me._Line29_0.Name = "_Line29_0"
        Me._Line29_0.Size = New System.Drawing.Size(18, 1)
        Me._Line29_0.TabIndex = 25
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_13.Location = New System.Drawing.Point(28, 124)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(44, 28)
        Me._Label1_13.TabIndex = 7
        Me._Label1_13.Text = "CH"
        '
        '_Line30_0
        '
        Me._Line30_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line30_0.Location = New System.Drawing.Point(75, 129)
        Me._Line30_0.Name = "_Line30_0"
        Me._Line30_0.Size = New System.Drawing.Size(20, 1)
        Me._Line30_0.TabIndex = 26
        '
        '_Line31_0
        '
        Me._Line31_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line31_0.Location = New System.Drawing.Point(75, 135)
        Me._Line31_0.Name = "_Line31_0"
        Me._Line31_0.Size = New System.Drawing.Size(20, 1)
        Me._Line31_0.TabIndex = 27
        '
        '_Line31_1
        '
        Me._Line31_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line31_1.Location = New System.Drawing.Point(78, 173)
        Me._Line31_1.Name = "_Line31_1"
        Me._Line31_1.Size = New System.Drawing.Size(20, 1)
        Me._Line31_1.TabIndex = 28
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_14.Location = New System.Drawing.Point(30, 167)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(48, 24)
        Me._Label1_14.TabIndex = 6
        Me._Label1_14.Text = "CH2"
        '
        '_Line29_1
        '
        Me._Line29_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line29_1.Location = New System.Drawing.Point(8, 173)
        Me._Line29_1.Name = "_Line29_1"
        Me._Line29_1.Size = New System.Drawing.Size(22, 1)
        Me._Line29_1.TabIndex = 29
        '
        'in_a_ring
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(507, 307)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._comp_con_10)
        Me.Controls.Add(Me._comp_con_9)
        Me.Controls.Add(Me._comp_con_11)
        Me.Controls.Add(Me._comp_con_12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Line2_2)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Line3_2)
        Me.Controls.Add(Me.Line23)
        Me.Controls.Add(Me.Line24)
        Me.Controls.Add(Me._Label1_12)
        Me.Controls.Add(Me.Line25)
        Me.Controls.Add(Me.Line26)
        Me.Controls.Add(Me.Line27)
        Me.Controls.Add(Me.Line28)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me._Line2_1)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Line3_1)
        Me.Controls.Add(Me.Line21)
        Me.Controls.Add(Me.Line22)
        Me.Controls.Add(Me._Line29_0)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Line30_0)
        Me.Controls.Add(Me._Line31_0)
        Me.Controls.Add(Me._Line31_1)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Line29_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "in_a_ring"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In a Ring"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
