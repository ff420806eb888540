Partial Class sul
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sul))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me._s_s_3 = New System.Windows.Forms.TextBox
		Me._s_s_2 = New System.Windows.Forms.TextBox
		Me._s_s_1 = New System.Windows.Forms.TextBox
		Me._s_s_0 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(330, 186)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(74, 36)
		Me.Command2.TabIndex = 5
		Me.Command2.Text = "e&Xit"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(330, 130)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(74, 37)
		Me.Command1.TabIndex = 4
		Me.Command1.Text = "&Okay"
		Me.Command1.UseVisualStyleBackColor = False
		Me._s_s_3.AcceptsReturn = True
		Me._s_s_3.BackColor = System.Drawing.SystemColors.Window
		Me._s_s_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._s_s_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._s_s_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._s_s_3.Location = New System.Drawing.Point(134, 207)
		Me._s_s_3.MaxLength = 0
		Me._s_s_3.Name = "_s_s_3"
		Me._s_s_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._s_s_3.Size = New System.Drawing.Size(30, 23)
		Me._s_s_3.TabIndex = 3
		Me._s_s_2.AcceptsReturn = True
		Me._s_s_2.BackColor = System.Drawing.SystemColors.Window
		Me._s_s_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._s_s_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._s_s_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._s_s_2.Location = New System.Drawing.Point(134, 175)
		Me._s_s_2.MaxLength = 0
		Me._s_s_2.Name = "_s_s_2"
		Me._s_s_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._s_s_2.Size = New System.Drawing.Size(30, 23)
		Me._s_s_2.TabIndex = 2
		Me._s_s_1.AcceptsReturn = True
		Me._s_s_1.BackColor = System.Drawing.SystemColors.Window
		Me._s_s_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._s_s_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._s_s_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._s_s_1.Location = New System.Drawing.Point(134, 142)
		Me._s_s_1.MaxLength = 0
		Me._s_s_1.Name = "_s_s_1"
		Me._s_s_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._s_s_1.Size = New System.Drawing.Size(30, 23)
		Me._s_s_1.TabIndex = 1
		Me._s_s_0.AcceptsReturn = True
		Me._s_s_0.BackColor = System.Drawing.SystemColors.Window
		Me._s_s_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._s_s_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._s_s_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._s_s_0.Location = New System.Drawing.Point(134, 103)
		Me._s_s_0.MaxLength = 0
		Me._s_s_0.Name = "_s_s_0"
		Me._s_s_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._s_s_0.Size = New System.Drawing.Size(30, 23)
		Me._s_s_0.TabIndex = 0
		Me.Label5.BackColor = System.Drawing.SystemColors.Window
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Red
		Me.Label5.Location = New System.Drawing.Point(10, 4)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(404, 72)
		Me.Label5.TabIndex = 10
		Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
			" when completed."
		Me._Line1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Line1_0.Location = New System.Drawing.Point(68, 110)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(18, 1)
		Me._Line1_0.TabIndex = 11
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Location = New System.Drawing.Point(92, 101)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(32, 29)
		Me._Label1_0.TabIndex = 9
		Me._Label1_0.Text = "F"
		Me._Line1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Line1_1.Location = New System.Drawing.Point(68, 148)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(18, 1)
		Me._Line1_1.TabIndex = 12
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Location = New System.Drawing.Point(92, 140)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(32, 30)
		Me._Label1_1.TabIndex = 8
		Me._Label1_1.Text = "CI"
		Me._Line1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Line1_2.Location = New System.Drawing.Point(70, 183)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(16, 2)
		Me._Line1_2.TabIndex = 13
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Location = New System.Drawing.Point(92, 175)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(33, 29)
		Me._Label1_2.TabIndex = 7
		Me._Label1_2.Text = "Br"
		Me._Line1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Line1_3.Location = New System.Drawing.Point(68, 218)
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_3.Size = New System.Drawing.Size(18, 1)
		Me._Line1_3.TabIndex = 14
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_3.Location = New System.Drawing.Point(92, 210)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(32, 29)
		Me._Label1_3.TabIndex = 6
		Me._Label1_3.Text = "I"
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(413, 243)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._s_s_3)
		Me.Controls.Add(Me._s_s_2)
		Me.Controls.Add(Me._s_s_1)
		Me.Controls.Add(Me._s_s_0)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._Line1_0)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._Line1_1)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Line1_2)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Line1_3)
		Me.Controls.Add(Me._Label1_3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "sul"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Sulphur"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _s_s_3 As System.Windows.Forms.TextBox
	Public WithEvents _s_s_2 As System.Windows.Forms.TextBox
	Public WithEvents _s_s_1 As System.Windows.Forms.TextBox
	Public WithEvents _s_s_0 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
#End Region 
End Class
