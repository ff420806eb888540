Partial Class ring
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _r_r_5 As System.Windows.Forms.TextBox
    Public WithEvents _r_r_4 As System.Windows.Forms.TextBox
    Public WithEvents _r_r_3 As System.Windows.Forms.TextBox
    Public WithEvents _r_r_2 As System.Windows.Forms.TextBox
    Public WithEvents _r_r_1 As System.Windows.Forms.TextBox
    Public WithEvents _r_r_0 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _Line1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Line5_2 As System.Windows.Forms.Label
    Public WithEvents _Line6_1 As System.Windows.Forms.Label
    Public WithEvents _Line1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Line5_3 As System.Windows.Forms.Label
    Public WithEvents _Line7_1 As System.Windows.Forms.Label
    Public WithEvents Line8 As System.Windows.Forms.Label
    Public WithEvents _Line1_8 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Line5_4 As System.Windows.Forms.Label
    Public WithEvents Line9 As System.Windows.Forms.Label
    Public WithEvents Line10 As System.Windows.Forms.Label
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Line2_0 As System.Windows.Forms.Label
    Public WithEvents _Line1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Line2_1 As System.Windows.Forms.Label
    Public WithEvents _Line3_0 As System.Windows.Forms.Label
    Public WithEvents _Line1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Line2_2 As System.Windows.Forms.Label
    Public WithEvents _Line3_1 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ring))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button
        Me._r_r_5 = New System.Windows.Forms.TextBox
        Me._r_r_4 = New System.Windows.Forms.TextBox
        Me._r_r_3 = New System.Windows.Forms.TextBox
        Me._r_r_2 = New System.Windows.Forms.TextBox
        Me._r_r_1 = New System.Windows.Forms.TextBox
        Me._r_r_0 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Line1_6 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Line5_2 = New System.Windows.Forms.Label
        Me._Line6_1 = New System.Windows.Forms.Label
        Me._Line1_7 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Line5_3 = New System.Windows.Forms.Label
        Me._Line7_1 = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me._Line1_8 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Line5_4 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Line2_0 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Line2_1 = New System.Windows.Forms.Label
        Me._Line3_0 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Line2_2 = New System.Windows.Forms.Label
        Me._Line3_1 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(287, 311)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(84, 46)
        Me.Command1.TabIndex = 6
        Me.Command1.Text = "&Okay"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_r_r_5
        '
        Me._r_r_5.AcceptsReturn = True
        Me._r_r_5.BackColor = System.Drawing.SystemColors.Window
        Me._r_r_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._r_r_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._r_r_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._r_r_5.Location = New System.Drawing.Point(178, 324)
        Me._r_r_5.MaxLength = 0
        Me._r_r_5.Name = "_r_r_5"
        Me._r_r_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._r_r_5.Size = New System.Drawing.Size(30, 32)
        Me._r_r_5.TabIndex = 5
        '
        '_r_r_4
        '
        Me._r_r_4.AcceptsReturn = True
        Me._r_r_4.BackColor = System.Drawing.SystemColors.Window
        Me._r_r_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._r_r_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._r_r_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._r_r_4.Location = New System.Drawing.Point(178, 276)
        Me._r_r_4.MaxLength = 0
        Me._r_r_4.Name = "_r_r_4"
        Me._r_r_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._r_r_4.Size = New System.Drawing.Size(30, 32)
        Me._r_r_4.TabIndex = 4
        '
        '_r_r_3
        '
        Me._r_r_3.AcceptsReturn = True
        Me._r_r_3.BackColor = System.Drawing.SystemColors.Window
        Me._r_r_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._r_r_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._r_r_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._r_r_3.Location = New System.Drawing.Point(178, 219)
        Me._r_r_3.MaxLength = 0
        Me._r_r_3.Name = "_r_r_3"
        Me._r_r_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._r_r_3.Size = New System.Drawing.Size(30, 31)
        Me._r_r_3.TabIndex = 3
        '
        '_r_r_2
        '
        Me._r_r_2.AcceptsReturn = True
        Me._r_r_2.BackColor = System.Drawing.SystemColors.Window
        Me._r_r_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._r_r_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._r_r_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._r_r_2.Location = New System.Drawing.Point(178, 164)
        Me._r_r_2.MaxLength = 0
        Me._r_r_2.Name = "_r_r_2"
        Me._r_r_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._r_r_2.Size = New System.Drawing.Size(30, 32)
        Me._r_r_2.TabIndex = 2
        '
        '_r_r_1
        '
        Me._r_r_1.AcceptsReturn = True
        Me._r_r_1.BackColor = System.Drawing.SystemColors.Window
        Me._r_r_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._r_r_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._r_r_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._r_r_1.Location = New System.Drawing.Point(178, 113)
        Me._r_r_1.MaxLength = 0
        Me._r_r_1.Name = "_r_r_1"
        Me._r_r_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._r_r_1.Size = New System.Drawing.Size(30, 31)
        Me._r_r_1.TabIndex = 1
        '
        '_r_r_0
        '
        Me._r_r_0.AcceptsReturn = True
        Me._r_r_0.BackColor = System.Drawing.SystemColors.Window
        Me._r_r_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._r_r_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._r_r_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._r_r_0.Location = New System.Drawing.Point(178, 70)
        Me._r_r_0.MaxLength = 0
        Me._r_r_0.Name = "_r_r_0"
        Me._r_r_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._r_r_0.Size = New System.Drawing.Size(30, 31)
        Me._r_r_0.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(6, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(358, 55)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confir" & _
            "m when completed."
        '
        '_Line1_6
        '
        Me._Line1_6.BackColor = System.Drawing.SystemColors.Window
        Me._Line1_6.Location = New System.Drawing.Point(85, 244)
        Me._Line1_6.Name = "_Line1_6"
        Me._Line1_6.Size = New System.Drawing.Size(12, 0)
        Me._Line1_6.TabIndex = 15
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_6.Location = New System.Drawing.Point(101, 235)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(31, 32)
        Me._Label1_6.TabIndex = 13
        Me._Label1_6.Text = "CH"
        '
        '_Line5_2
        '
        Me._Line5_2.BackColor = System.Drawing.SystemColors.Window
        Me._Line5_2.Location = New System.Drawing.Point(84, 239)
        Me._Line5_2.Name = "_Line5_2"
        Me._Line5_2.Size = New System.Drawing.Size(13, 1)
        Me._Line5_2.TabIndex = 16
        '
        '_Line6_1
        '
        Me._Line6_1.BackColor = System.Drawing.SystemColors.Window
        Me._Line6_1.Location = New System.Drawing.Point(106, 219)
        Me._Line6_1.Name = "_Line6_1"
        Me._Line6_1.Size = New System.Drawing.Size(1, 16)
        Me._Line6_1.TabIndex = 17
        '
        '_Line1_7
        '
        Me._Line1_7.BackColor = System.Drawing.SystemColors.Window
        Me._Line1_7.Location = New System.Drawing.Point(80, 293)
        Me._Line1_7.Name = "_Line1_7"
        Me._Line1_7.Size = New System.Drawing.Size(17, 1)
        Me._Line1_7.TabIndex = 18
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.Location = New System.Drawing.Point(101, 286)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(30, 25)
        Me._Label1_7.TabIndex = 12
        Me._Label1_7.Text = "C"
        '
        '_Line5_3
        '
        Me._Line5_3.BackColor = System.Drawing.SystemColors.Window
        Me._Line5_3.Location = New System.Drawing.Point(79, 289)
        Me._Line5_3.Name = "_Line5_3"
        Me._Line5_3.Size = New System.Drawing.Size(17, 1)
        Me._Line5_3.TabIndex = 19
        '
        '_Line7_1
        '
        Me._Line7_1.BackColor = System.Drawing.SystemColors.Window
        Me._Line7_1.Location = New System.Drawing.Point(109, 262)
        Me._Line7_1.Name = "_Line7_1"
        Me._Line7_1.Size = New System.Drawing.Size(1, 20)
        Me._Line7_1.TabIndex = 20
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.SystemColors.Window
        Me.Line8.Location = New System.Drawing.Point(119, 292)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(21, 1)
        Me.Line8.TabIndex = 21
        '
        '_Line1_8
        '
        Me._Line1_8.BackColor = System.Drawing.SystemColors.Window
        Me._Line1_8.Location = New System.Drawing.Point(80, 335)
        Me._Line1_8.Name = "_Line1_8"
        Me._Line1_8.Size = New System.Drawing.Size(12, 1)
        Me._Line1_8.TabIndex = 22
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_8.Location = New System.Drawing.Point(98, 326)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(30, 26)
        Me._Label1_8.TabIndex = 11
        Me._Label1_8.Text = "C"
        '
        '_Line5_4
        '
        Me._Line5_4.BackColor = System.Drawing.SystemColors.Window
        Me._Line5_4.Location = New System.Drawing.Point(79, 331)
        Me._Line5_4.Name = "_Line5_4"
        Me._Line5_4.Size = New System.Drawing.Size(13, 1)
        Me._Line5_4.TabIndex = 23
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(125, 340)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(13, 0)
        Me.Line9.TabIndex = 24
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.SystemColors.Window
        Me.Line10.Location = New System.Drawing.Point(116, 334)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(23, 1)
        Me.Line10.TabIndex = 25
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Line1_1.Location = New System.Drawing.Point(88, 79)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(12, 1)
        Me._Line1_1.TabIndex = 26
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(104, 73)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(40, 22)
        Me._Label1_1.TabIndex = 10
        Me._Label1_1.Text = "CH2"
        '
        '_Line2_0
        '
        Me._Line2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Line2_0.Location = New System.Drawing.Point(136, 80)
        Me._Line2_0.Name = "_Line2_0"
        Me._Line2_0.Size = New System.Drawing.Size(18, 1)
        Me._Line2_0.TabIndex = 27
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Line1_2.Location = New System.Drawing.Point(85, 121)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(12, 1)
        Me._Line1_2.TabIndex = 28
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(103, 116)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(39, 22)
        Me._Label1_2.TabIndex = 9
        Me._Label1_2.Text = "CH"
        '
        '_Line2_1
        '
        Me._Line2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Line2_1.Location = New System.Drawing.Point(106, 100)
        Me._Line2_1.Name = "_Line2_1"
        Me._Line2_1.Size = New System.Drawing.Size(1, 14)
        Me._Line2_1.TabIndex = 29
        '
        '_Line3_0
        '
        Me._Line3_0.BackColor = System.Drawing.SystemColors.Window
        Me._Line3_0.Location = New System.Drawing.Point(106, 132)
        Me._Line3_0.Name = "_Line3_0"
        Me._Line3_0.Size = New System.Drawing.Size(1, 18)
        Me._Line3_0.TabIndex = 30
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Line1_3.Location = New System.Drawing.Point(85, 180)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.Size = New System.Drawing.Size(12, 0)
        Me._Line1_3.TabIndex = 31
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(103, 174)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(23, 24)
        Me._Label1_3.TabIndex = 8
        Me._Label1_3.Text = "C"
        '
        '_Line2_2
        '
        Me._Line2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Line2_2.Location = New System.Drawing.Point(106, 158)
        Me._Line2_2.Name = "_Line2_2"
        Me._Line2_2.Size = New System.Drawing.Size(1, 14)
        Me._Line2_2.TabIndex = 32
        '
        '_Line3_1
        '
        Me._Line3_1.BackColor = System.Drawing.SystemColors.Window
        Me._Line3_1.Location = New System.Drawing.Point(106, 191)
        Me._Line3_1.Name = "_Line3_1"
        Me._Line3_1.Size = New System.Drawing.Size(1, 18)
        Me._Line3_1.TabIndex = 33
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.Window
        Me.Line4.Location = New System.Drawing.Point(122, 180)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(24, 1)
        Me.Line4.TabIndex = 34
        '
        'ring
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(377, 363)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._r_r_5)
        Me.Controls.Add(Me._r_r_4)
        Me.Controls.Add(Me._r_r_3)
        Me.Controls.Add(Me._r_r_2)
        Me.Controls.Add(Me._r_r_1)
        Me.Controls.Add(Me._r_r_0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Line1_6)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Line5_2)
        Me.Controls.Add(Me._Line6_1)
        Me.Controls.Add(Me._Line1_7)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Line5_3)
        Me.Controls.Add(Me._Line7_1)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me._Line1_8)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Line5_4)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me.Line10)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Line2_0)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Line2_1)
        Me.Controls.Add(Me._Line3_0)
        Me.Controls.Add(Me._Line1_3)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Line2_2)
        Me.Controls.Add(Me._Line3_1)
        Me.Controls.Add(Me.Line4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ring"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ring"
        Me.ResumeLayout(False)

    End Sub
End Class
