Partial Class Halo
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
	Public WithEvents _h_h_3 As System.Windows.Forms.TextBox
	Public WithEvents _h_h_2 As System.Windows.Forms.TextBox
	Public WithEvents _h_h_1 As System.Windows.Forms.TextBox
	Public WithEvents _h_h_0 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Halo))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button()
        Me._h_h_3 = New System.Windows.Forms.TextBox()
        Me._h_h_2 = New System.Windows.Forms.TextBox()
        Me._h_h_1 = New System.Windows.Forms.TextBox()
        Me._h_h_0 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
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
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(346, 204)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(75, 41)
        Me.Command1.TabIndex = 4
        Me.Command1.Text = "&Okay"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_h_h_3
        '
        Me._h_h_3.AcceptsReturn = True
        Me._h_h_3.BackColor = System.Drawing.SystemColors.Window
        Me._h_h_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._h_h_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._h_h_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._h_h_3.Location = New System.Drawing.Point(114, 219)
        Me._h_h_3.MaxLength = 0
        Me._h_h_3.Name = "_h_h_3"
        Me._h_h_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._h_h_3.Size = New System.Drawing.Size(30, 25)
        Me._h_h_3.TabIndex = 3
        '
        '_h_h_2
        '
        Me._h_h_2.AcceptsReturn = True
        Me._h_h_2.BackColor = System.Drawing.SystemColors.Window
        Me._h_h_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._h_h_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._h_h_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._h_h_2.Location = New System.Drawing.Point(114, 171)
        Me._h_h_2.MaxLength = 0
        Me._h_h_2.Name = "_h_h_2"
        Me._h_h_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._h_h_2.Size = New System.Drawing.Size(30, 25)
        Me._h_h_2.TabIndex = 2
        '
        '_h_h_1
        '
        Me._h_h_1.AcceptsReturn = True
        Me._h_h_1.BackColor = System.Drawing.SystemColors.Window
        Me._h_h_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._h_h_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._h_h_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._h_h_1.Location = New System.Drawing.Point(114, 118)
        Me._h_h_1.MaxLength = 0
        Me._h_h_1.Name = "_h_h_1"
        Me._h_h_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._h_h_1.Size = New System.Drawing.Size(30, 26)
        Me._h_h_1.TabIndex = 1
        '
        '_h_h_0
        '
        Me._h_h_0.AcceptsReturn = True
        Me._h_h_0.BackColor = System.Drawing.SystemColors.Window
        Me._h_h_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._h_h_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._h_h_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._h_h_0.Location = New System.Drawing.Point(114, 73)
        Me._h_h_0.MaxLength = 0
        Me._h_h_0.Name = "_h_h_0"
        Me._h_h_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._h_h_0.Size = New System.Drawing.Size(30, 25)
        Me._h_h_0.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(6, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(416, 54)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
            " when completed."
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(61, 217)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(41, 25)
        Me._Label1_3.TabIndex = 9
        Me._Label1_3.Text = "I"
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_3.Location = New System.Drawing.Point(38, 225)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.Size = New System.Drawing.Size(18, 1)
        Me._Line1_3.TabIndex = 11
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(60, 165)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(44, 37)
        Me._Label1_2.TabIndex = 8
        Me._Label1_2.Text = "Br"
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_2.Location = New System.Drawing.Point(38, 176)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(17, 1)
        Me._Line1_2.TabIndex = 12
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(60, 117)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(41, 33)
        Me._Label1_1.TabIndex = 7
        Me._Label1_1.Text = "CI"
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_1.Location = New System.Drawing.Point(38, 124)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(17, 2)
        Me._Line1_1.TabIndex = 13
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(61, 71)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(39, 32)
        Me._Label1_0.TabIndex = 6
        Me._Label1_0.Text = "F"
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Location = New System.Drawing.Point(38, 80)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(18, 1)
        Me._Line1_0.TabIndex = 14
        '
        'Halo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(433, 296)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._h_h_3)
        Me.Controls.Add(Me._h_h_2)
        Me.Controls.Add(Me._h_h_1)
        Me.Controls.Add(Me._h_h_0)
        Me.Controls.Add(Me.Label5)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Halo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Halogen"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
