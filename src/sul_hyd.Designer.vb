<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sul_hyd
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _comp_con_32 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_33 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_34 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label1_46 As System.Windows.Forms.Label
	Public WithEvents _Line50_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_47 As System.Windows.Forms.Label
	Public WithEvents _Line50_7 As System.Windows.Forms.Label
	Public WithEvents _Line53_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_48 As System.Windows.Forms.Label
	Public WithEvents _Line53_1 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sul_hyd))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button
        Me._comp_con_32 = New System.Windows.Forms.TextBox
        Me._comp_con_33 = New System.Windows.Forms.TextBox
        Me._comp_con_34 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Label1_46 = New System.Windows.Forms.Label
        Me._Line50_6 = New System.Windows.Forms.Label
        Me._Label1_47 = New System.Windows.Forms.Label
        Me._Line50_7 = New System.Windows.Forms.Label
        Me._Line53_0 = New System.Windows.Forms.Label
        Me._Label1_48 = New System.Windows.Forms.Label
        Me._Line53_1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(335, 229)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(101, 36)
        Me.Command1.TabIndex = 3
        Me.Command1.Text = "&Okay"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_comp_con_32
        '
        Me._comp_con_32.AcceptsReturn = True
        Me._comp_con_32.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_32.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_32.Location = New System.Drawing.Point(139, 95)
        Me._comp_con_32.MaxLength = 0
        Me._comp_con_32.Name = "_comp_con_32"
        Me._comp_con_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_32.Size = New System.Drawing.Size(31, 26)
        Me._comp_con_32.TabIndex = 0
        '
        '_comp_con_33
        '
        Me._comp_con_33.AcceptsReturn = True
        Me._comp_con_33.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_33.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_33.Location = New System.Drawing.Point(139, 127)
        Me._comp_con_33.MaxLength = 0
        Me._comp_con_33.Name = "_comp_con_33"
        Me._comp_con_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_33.Size = New System.Drawing.Size(31, 26)
        Me._comp_con_33.TabIndex = 1
        '
        '_comp_con_34
        '
        Me._comp_con_34.AcceptsReturn = True
        Me._comp_con_34.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_34.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_34.Location = New System.Drawing.Point(139, 159)
        Me._comp_con_34.MaxLength = 0
        Me._comp_con_34.Name = "_comp_con_34"
        Me._comp_con_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_34.Size = New System.Drawing.Size(31, 26)
        Me._comp_con_34.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(7, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(424, 73)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
            " when completed."
        '
        '_Label1_46
        '
        Me._Label1_46.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_46.Location = New System.Drawing.Point(67, 98)
        Me._Label1_46.Name = "_Label1_46"
        Me._Label1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_46.Size = New System.Drawing.Size(34, 24)
        Me._Label1_46.TabIndex = 8
        Me._Label1_46.Text = "SH"
        '
        '_Line50_6
        '
        Me._Line50_6.BackColor = System.Drawing.SystemColors.Window
        Me._Line50_6.Location = New System.Drawing.Point(52, 106)
        Me._Line50_6.Name = "_Line50_6"
        Me._Line50_6.Size = New System.Drawing.Size(10, 1)
        Me._Line50_6.TabIndex = 10
        '
        '_Label1_47
        '
        Me._Label1_47.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_47.Location = New System.Drawing.Point(68, 130)
        Me._Label1_47.Name = "_Label1_47"
        Me._Label1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_47.Size = New System.Drawing.Size(23, 24)
        Me._Label1_47.TabIndex = 7
        Me._Label1_47.Text = "S"
        '
        '_Line50_7
        '
        Me._Line50_7.BackColor = System.Drawing.SystemColors.Window
        Me._Line50_7.Location = New System.Drawing.Point(54, 138)
        Me._Line50_7.Name = "_Line50_7"
        Me._Line50_7.Size = New System.Drawing.Size(10, 1)
        Me._Line50_7.TabIndex = 11
        '
        '_Line53_0
        '
        Me._Line53_0.BackColor = System.Drawing.SystemColors.Window
        Me._Line53_0.Location = New System.Drawing.Point(90, 138)
        Me._Line53_0.Name = "_Line53_0"
        Me._Line53_0.Size = New System.Drawing.Size(14, 1)
        Me._Line53_0.TabIndex = 12
        '
        '_Label1_48
        '
        Me._Label1_48.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_48.Location = New System.Drawing.Point(55, 165)
        Me._Label1_48.Name = "_Label1_48"
        Me._Label1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_48.Size = New System.Drawing.Size(29, 26)
        Me._Label1_48.TabIndex = 6
        Me._Label1_48.Text = "H"
        '
        '_Line53_1
        '
        Me._Line53_1.BackColor = System.Drawing.SystemColors.Window
        Me._Line53_1.Location = New System.Drawing.Point(84, 171)
        Me._Line53_1.Name = "_Line53_1"
        Me._Line53_1.Size = New System.Drawing.Size(14, 1)
        Me._Line53_1.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(60, 204)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(188, 64)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "(H- for formic acid, formates,hcn, etc.)"
        '
        'sul_hyd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(439, 273)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._comp_con_32)
        Me.Controls.Add(Me._comp_con_33)
        Me.Controls.Add(Me._comp_con_34)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Label1_46)
        Me.Controls.Add(Me._Line50_6)
        Me.Controls.Add(Me._Label1_47)
        Me.Controls.Add(Me._Line50_7)
        Me.Controls.Add(Me._Line53_0)
        Me.Controls.Add(Me._Label1_48)
        Me.Controls.Add(Me._Line53_1)
        Me.Controls.Add(Me.Label7)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sul_hyd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sulphur/Hydrogen"
        Me.ResumeLayout(False)

    End Sub
#End Region
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As sul_hyd
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As sul_hyd
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New sul_hyd()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As sul_hyd)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class
