Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart3()
        '
        '_Lab_an_3_chk_3
        '
        Me._Lab_an_3_chk_3.UseVisualStyleBackColor = True
        '
        '_Lab_an_2_chk_2
        '
        Me._Lab_an_2_chk_2.AutoSize = True
        Me._Lab_an_2_chk_2.Location = New System.Drawing.Point(301, 110)
        Me._Lab_an_2_chk_2.Name = "_Lab_an_2_chk_2"
        Me._Lab_an_2_chk_2.Size = New System.Drawing.Size(101, 20)
        Me._Lab_an_2_chk_2.TabIndex = 69
        Me._Lab_an_2_chk_2.Text = "CheckBox2"
        Me._Lab_an_2_chk_2.UseVisualStyleBackColor = True
        '
        '_Lab_an_1_chk_1
        '
        Me._Lab_an_1_chk_1.AutoSize = True
        Me._Lab_an_1_chk_1.Location = New System.Drawing.Point(301, 83)
        Me._Lab_an_1_chk_1.Name = "_Lab_an_1_chk_1"
        Me._Lab_an_1_chk_1.Size = New System.Drawing.Size(101, 20)
        Me._Lab_an_1_chk_1.TabIndex = 68
        Me._Lab_an_1_chk_1.Text = "CheckBox2"
        Me._Lab_an_1_chk_1.UseVisualStyleBackColor = True
        '
        '_Lab_an_0_chk_0
        '
        Me._Lab_an_0_chk_0.AutoSize = True
        Me._Lab_an_0_chk_0.Location = New System.Drawing.Point(301, 53)
        Me._Lab_an_0_chk_0.Name = "_Lab_an_0_chk_0"
        Me._Lab_an_0_chk_0.Size = New System.Drawing.Size(101, 20)
        Me._Lab_an_0_chk_0.TabIndex = 67
        Me._Lab_an_0_chk_0.Text = "CheckBox2"
        Me._Lab_an_0_chk_0.UseVisualStyleBackColor = True
        '
        '_L7_5_chk_5
        '
        Me._L7_5_chk_5.AutoSize = True
        Me._L7_5_chk_5.Location = New System.Drawing.Point(1, 181)
        Me._L7_5_chk_5.Name = "_L7_5_chk_5"
        Me._L7_5_chk_5.Size = New System.Drawing.Size(101, 20)
        Me._L7_5_chk_5.TabIndex = 65
        Me._L7_5_chk_5.Text = "CheckBox2"
        Me._L7_5_chk_5.UseVisualStyleBackColor = True
        '
        '_L7_4_chk_4
        '
        Me._L7_4_chk_4.AutoSize = True
        Me._L7_4_chk_4.Location = New System.Drawing.Point(1, 159)
        Me._L7_4_chk_4.Name = "_L7_4_chk_4"
        Me._L7_4_chk_4.Size = New System.Drawing.Size(101, 20)
        Me._L7_4_chk_4.TabIndex = 64
        Me._L7_4_chk_4.Text = "CheckBox2"
        Me._L7_4_chk_4.UseVisualStyleBackColor = True
        '
        '_L7_3_chk_3
        '
        Me._L7_3_chk_3.AutoSize = True
        Me._L7_3_chk_3.Location = New System.Drawing.Point(1, 134)
        Me._L7_3_chk_3.Name = "_L7_3_chk_3"
        Me._L7_3_chk_3.Size = New System.Drawing.Size(101, 20)
        Me._L7_3_chk_3.TabIndex = 63
        Me._L7_3_chk_3.Text = "CheckBox2"
        Me._L7_3_chk_3.UseVisualStyleBackColor = True
        '
        '_L7_2_chk_2
        '
        Me._L7_2_chk_2.AutoSize = True
        Me._L7_2_chk_2.Location = New System.Drawing.Point(1, 108)
        Me._L7_2_chk_2.Name = "_L7_2_chk_2"
        Me._L7_2_chk_2.Size = New System.Drawing.Size(101, 20)
        Me._L7_2_chk_2.TabIndex = 62
        Me._L7_2_chk_2.Text = "CheckBox2"
        Me._L7_2_chk_2.UseVisualStyleBackColor = True
        '
        '_L7_1_chk_1
        '
        Me._L7_1_chk_1.AutoSize = True
        Me._L7_1_chk_1.Location = New System.Drawing.Point(1, 83)
        Me._L7_1_chk_1.Name = "_L7_1_chk_1"
        Me._L7_1_chk_1.Size = New System.Drawing.Size(101, 20)
        Me._L7_1_chk_1.TabIndex = 61
        Me._L7_1_chk_1.Text = "CheckBox2"
        Me._L7_1_chk_1.UseVisualStyleBackColor = True
        '
        '_L7_0_chk_0
        '
        Me._L7_0_chk_0.AutoSize = True
        Me._L7_0_chk_0.Location = New System.Drawing.Point(1, 57)
        Me._L7_0_chk_0.Name = "_L7_0_chk_0"
        Me._L7_0_chk_0.Size = New System.Drawing.Size(101, 20)
        Me._L7_0_chk_0.TabIndex = 60
        Me._L7_0_chk_0.Text = "CheckBox2"
        Me._L7_0_chk_0.UseVisualStyleBackColor = True
        '
        '_distr_5
        '
        Me._distr_5.BackColor = System.Drawing.SystemColors.Control
        Me._distr_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_5.Location = New System.Drawing.Point(987, 139)
        Me._distr_5.Name = "_distr_5"
        Me._distr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_5.Size = New System.Drawing.Size(17, 15)
        Me._distr_5.TabIndex = 47
        Me._distr_5.UseVisualStyleBackColor = False
        Me._distr_5.Visible = False
        '
        'txt_x6
        '
        Me.txt_x6.AcceptsReturn = True
        Me.txt_x6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x6.Location = New System.Drawing.Point(1213, 183)
        Me.txt_x6.MaxLength = 0
        Me.txt_x6.Name = "txt_x6"
        Me.txt_x6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x6.Size = New System.Drawing.Size(31, 23)
        Me.txt_x6.TabIndex = 18
        '
        'txt_a6
        '
        Me.txt_a6.AcceptsReturn = True
        Me.txt_a6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a6.Location = New System.Drawing.Point(473, 184)
        Me.txt_a6.MaxLength = 0
        Me.txt_a6.Name = "txt_a6"
        Me.txt_a6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a6.Size = New System.Drawing.Size(32, 23)
        Me.txt_a6.TabIndex = 12
        Me.txt_a6.Text = "1"
        '
        'txt_f6
        '
        Me.txt_f6.AcceptsReturn = True
        Me.txt_f6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f6.Location = New System.Drawing.Point(246, 180)
        Me.txt_f6.MaxLength = 0
        Me.txt_f6.Name = "txt_f6"
        Me.txt_f6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f6.Size = New System.Drawing.Size(32, 23)
        Me.txt_f6.TabIndex = 6
        Me.txt_f6.Text = "1"
        '
        'y1d
        '
        Me.y1d.AcceptsReturn = True
        Me.y1d.BackColor = System.Drawing.SystemColors.Window
        Me.y1d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.y1d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1d.ForeColor = System.Drawing.SystemColors.WindowText
        Me.y1d.Location = New System.Drawing.Point(1010, 216)
        Me.y1d.MaxLength = 0
        Me.y1d.Name = "y1d"
        Me.y1d.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.y1d.Size = New System.Drawing.Size(32, 23)
        Me.y1d.TabIndex = 20
        Me.y1d.Visible = False
        '
        'yd
        '
        Me.yd.AcceptsReturn = True
        Me.yd.BackColor = System.Drawing.SystemColors.Window
        Me.yd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.yd.Location = New System.Drawing.Point(946, 217)
        Me.yd.MaxLength = 0
        Me.yd.Name = "yd"
        Me.yd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yd.Size = New System.Drawing.Size(58, 23)
        Me.yd.TabIndex = 19
        Me.yd.Visible = False
        '
        'tcal
        '
        Me.tcal.BackColor = System.Drawing.SystemColors.Control
        Me.tcal.Cursor = System.Windows.Forms.Cursors.Default
        Me.tcal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcal.ForeColor = System.Drawing.Color.Red
        Me.tcal.Location = New System.Drawing.Point(716, 159)
        Me.tcal.Name = "tcal"
        Me.tcal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tcal.Size = New System.Drawing.Size(140, 40)
        Me.tcal.TabIndex = 21
        Me.tcal.Text = "&Calculate"
        Me.tcal.UseVisualStyleBackColor = False
        '
        '_distr_4
        '
        Me._distr_4.BackColor = System.Drawing.SystemColors.Control
        Me._distr_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_4.Location = New System.Drawing.Point(935, 112)
        Me._distr_4.Name = "_distr_4"
        Me._distr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_4.Size = New System.Drawing.Size(18, 15)
        Me._distr_4.TabIndex = 37
        Me._distr_4.UseVisualStyleBackColor = False
        Me._distr_4.Visible = False
        '
        '_distr_3
        '
        Me._distr_3.BackColor = System.Drawing.SystemColors.Control
        Me._distr_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_3.Location = New System.Drawing.Point(935, 217)
        Me._distr_3.Name = "_distr_3"
        Me._distr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_3.Size = New System.Drawing.Size(17, 15)
        Me._distr_3.TabIndex = 36
        Me._distr_3.UseVisualStyleBackColor = False
        Me._distr_3.Visible = False
        '
        'txt_x5
        '
        Me.txt_x5.AcceptsReturn = True
        Me.txt_x5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x5.Location = New System.Drawing.Point(1213, 158)
        Me.txt_x5.MaxLength = 0
        Me.txt_x5.Name = "txt_x5"
        Me.txt_x5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x5.Size = New System.Drawing.Size(31, 23)
        Me.txt_x5.TabIndex = 17
        '
        'txt_a5
        '
        Me.txt_a5.AcceptsReturn = True
        Me.txt_a5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a5.Location = New System.Drawing.Point(473, 161)
        Me.txt_a5.MaxLength = 0
        Me.txt_a5.Name = "txt_a5"
        Me.txt_a5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a5.Size = New System.Drawing.Size(32, 23)
        Me.txt_a5.TabIndex = 11
        Me.txt_a5.Text = "1"
        '
        'txt_f5
        '
        Me.txt_f5.AcceptsReturn = True
        Me.txt_f5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f5.Location = New System.Drawing.Point(246, 157)
        Me.txt_f5.MaxLength = 0
        Me.txt_f5.Name = "txt_f5"
        Me.txt_f5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f5.Size = New System.Drawing.Size(32, 23)
        Me.txt_f5.TabIndex = 5
        Me.txt_f5.Text = "1"
        '
        'txt_x4
        '
        Me.txt_x4.AcceptsReturn = True
        Me.txt_x4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x4.Location = New System.Drawing.Point(1213, 130)
        Me.txt_x4.MaxLength = 0
        Me.txt_x4.Name = "txt_x4"
        Me.txt_x4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x4.Size = New System.Drawing.Size(31, 23)
        Me.txt_x4.TabIndex = 16
        '
        'txt_a4
        '
        Me.txt_a4.AcceptsReturn = True
        Me.txt_a4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a4.Location = New System.Drawing.Point(473, 136)
        Me.txt_a4.MaxLength = 0
        Me.txt_a4.Name = "txt_a4"
        Me.txt_a4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a4.Size = New System.Drawing.Size(32, 23)
        Me.txt_a4.TabIndex = 10
        Me.txt_a4.Text = "1"
        '
        'txt_f4
        '
        Me.txt_f4.AcceptsReturn = True
        Me.txt_f4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f4.Location = New System.Drawing.Point(246, 132)
        Me.txt_f4.MaxLength = 0
        Me.txt_f4.Name = "txt_f4"
        Me.txt_f4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f4.Size = New System.Drawing.Size(32, 23)
        Me.txt_f4.TabIndex = 4
        Me.txt_f4.Text = "1"
        '
        'txt_x3
        '
        Me.txt_x3.AcceptsReturn = True
        Me.txt_x3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x3.Location = New System.Drawing.Point(770, 119)
        Me.txt_x3.MaxLength = 0
        Me.txt_x3.Name = "txt_x3"
        Me.txt_x3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x3.Size = New System.Drawing.Size(32, 23)
        Me.txt_x3.TabIndex = 15
        Me.txt_x3.Text = "1"
        '
        'txt_a3
        '
        Me.txt_a3.AcceptsReturn = True
        Me.txt_a3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a3.Location = New System.Drawing.Point(473, 108)
        Me.txt_a3.MaxLength = 0
        Me.txt_a3.Name = "txt_a3"
        Me.txt_a3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a3.Size = New System.Drawing.Size(32, 23)
        Me.txt_a3.TabIndex = 9
        Me.txt_a3.Text = "1"
        '
        'txt_f3
        '
        Me.txt_f3.AcceptsReturn = True
        Me.txt_f3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f3.Location = New System.Drawing.Point(246, 107)
        Me.txt_f3.MaxLength = 0
        Me.txt_f3.Name = "txt_f3"
        Me.txt_f3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f3.Size = New System.Drawing.Size(32, 23)
        Me.txt_f3.TabIndex = 3
        Me.txt_f3.Text = "1"
        '
        'txt_x2
        '
        Me.txt_x2.AcceptsReturn = True
        Me.txt_x2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x2.Location = New System.Drawing.Point(770, 91)
        Me.txt_x2.MaxLength = 0
        Me.txt_x2.Name = "txt_x2"
        Me.txt_x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x2.Size = New System.Drawing.Size(32, 23)
        Me.txt_x2.TabIndex = 14
        Me.txt_x2.Text = "1"
        '
        'txt_a2
        '
        Me.txt_a2.AcceptsReturn = True
        Me.txt_a2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a2.Location = New System.Drawing.Point(473, 84)
        Me.txt_a2.MaxLength = 0
        Me.txt_a2.Name = "txt_a2"
        Me.txt_a2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a2.Size = New System.Drawing.Size(32, 23)
        Me.txt_a2.TabIndex = 8
        Me.txt_a2.Text = "1"
        '
        'txt_f2
        '
        Me.txt_f2.AcceptsReturn = True
        Me.txt_f2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f2.Location = New System.Drawing.Point(246, 82)
        Me.txt_f2.MaxLength = 0
        Me.txt_f2.Name = "txt_f2"
        Me.txt_f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f2.Size = New System.Drawing.Size(32, 23)
        Me.txt_f2.TabIndex = 2
        Me.txt_f2.Text = "1"
        '
        'txt_x1
        '
        Me.txt_x1.AcceptsReturn = True
        Me.txt_x1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x1.Location = New System.Drawing.Point(770, 64)
        Me.txt_x1.MaxLength = 0
        Me.txt_x1.Name = "txt_x1"
        Me.txt_x1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x1.Size = New System.Drawing.Size(32, 23)
        Me.txt_x1.TabIndex = 13
        Me.txt_x1.Text = "1"
        '
        'txt_a1
        '
        Me.txt_a1.AcceptsReturn = True
        Me.txt_a1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a1.Location = New System.Drawing.Point(473, 58)
        Me.txt_a1.MaxLength = 0
        Me.txt_a1.Name = "txt_a1"
        Me.txt_a1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a1.Size = New System.Drawing.Size(32, 23)
        Me.txt_a1.TabIndex = 7
        Me.txt_a1.Text = "1"
        '
        'txt_f1
        '
        Me.txt_f1.AcceptsReturn = True
        Me.txt_f1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f1.Location = New System.Drawing.Point(246, 58)
        Me.txt_f1.MaxLength = 0
        Me.txt_f1.Name = "txt_f1"
        Me.txt_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f1.Size = New System.Drawing.Size(32, 23)
        Me.txt_f1.TabIndex = 1
        Me.txt_f1.Text = "1"
        '
        '_dis_x_5
        '
        Me._dis_x_5.BackColor = System.Drawing.SystemColors.Window
        Me._dis_x_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_5.ForeColor = System.Drawing.Color.Blue
        Me._dis_x_5.Location = New System.Drawing.Point(527, 195)
        Me._dis_x_5.Name = "_dis_x_5"
        Me._dis_x_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_5.Size = New System.Drawing.Size(97, 23)
        Me._dis_x_5.TabIndex = 59
        Me._dis_x_5.Text = "x 6 ="
        '
        '_dis_x_4
        '
        Me._dis_x_4.BackColor = System.Drawing.SystemColors.Window
        Me._dis_x_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_4.ForeColor = System.Drawing.Color.Blue
        Me._dis_x_4.Location = New System.Drawing.Point(527, 171)
        Me._dis_x_4.Name = "_dis_x_4"
        Me._dis_x_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_4.Size = New System.Drawing.Size(97, 23)
        Me._dis_x_4.TabIndex = 58
        Me._dis_x_4.Text = "x 5 ="
        '
        '_dis_x_3
        '
        Me._dis_x_3.BackColor = System.Drawing.SystemColors.Window
        Me._dis_x_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_3.ForeColor = System.Drawing.Color.Blue
        Me._dis_x_3.Location = New System.Drawing.Point(527, 144)
        Me._dis_x_3.Name = "_dis_x_3"
        Me._dis_x_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_3.Size = New System.Drawing.Size(97, 23)
        Me._dis_x_3.TabIndex = 57
        Me._dis_x_3.Text = "x 4 ="
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(1010, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(137, 18)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Lengths (m)"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(1070, 216)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(77, 21)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "y1  ="
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(1048, 217)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(31, 24)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "y  = "
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Window
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(901, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(51, 26)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Distributed Load"
        Me.Label15.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Window
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(298, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(207, 26)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Angle, A, (Degrees)"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Window
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(533, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(169, 21)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Distance, x, (m)"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Window
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(2, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(112, 23)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Forces"
        '
        'Chk_Lab_equs10
        '
        Me.Chk_Lab_equs10.AutoSize = True
        Me.Chk_Lab_equs10.Location = New System.Drawing.Point(599, 244)
        Me.Chk_Lab_equs10.Name = "Chk_Lab_equs10"
        Me.Chk_Lab_equs10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs10.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs10.TabIndex = 32
        Me.Chk_Lab_equs10.Text = "CheckBox2"
        Me.Chk_Lab_equs10.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs9
        '
        Me.Chk_Lab_equs9.AutoSize = True
        Me.Chk_Lab_equs9.Location = New System.Drawing.Point(599, 209)
        Me.Chk_Lab_equs9.Name = "Chk_Lab_equs9"
        Me.Chk_Lab_equs9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs9.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs9.TabIndex = 31
        Me.Chk_Lab_equs9.Text = "CheckBox2"
        Me.Chk_Lab_equs9.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs8
        '
        Me.Chk_Lab_equs8.AutoSize = True
        Me.Chk_Lab_equs8.Location = New System.Drawing.Point(599, 174)
        Me.Chk_Lab_equs8.Name = "Chk_Lab_equs8"
        Me.Chk_Lab_equs8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs8.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs8.TabIndex = 30
        Me.Chk_Lab_equs8.Text = "CheckBox2"
        Me.Chk_Lab_equs8.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs7
        '
        Me.Chk_Lab_equs7.AutoSize = True
        Me.Chk_Lab_equs7.Location = New System.Drawing.Point(599, 140)
        Me.Chk_Lab_equs7.Name = "Chk_Lab_equs7"
        Me.Chk_Lab_equs7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs7.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs7.TabIndex = 29
        Me.Chk_Lab_equs7.Text = "CheckBox2"
        Me.Chk_Lab_equs7.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs6
        '
        Me.Chk_Lab_equs6.AutoSize = True
        Me.Chk_Lab_equs6.Location = New System.Drawing.Point(599, 101)
        Me.Chk_Lab_equs6.Name = "Chk_Lab_equs6"
        Me.Chk_Lab_equs6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs6.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs6.TabIndex = 28
        Me.Chk_Lab_equs6.Text = "CheckBox2"
        Me.Chk_Lab_equs6.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs5
        '
        Me.Chk_Lab_equs5.AutoSize = True
        Me.Chk_Lab_equs5.Location = New System.Drawing.Point(8, 239)
        Me.Chk_Lab_equs5.Name = "Chk_Lab_equs5"
        Me.Chk_Lab_equs5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs5.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs5.TabIndex = 27
        Me.Chk_Lab_equs5.Text = "CheckBox2"
        Me.Chk_Lab_equs5.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs4
        '
        Me.Chk_Lab_equs4.AutoSize = True
        Me.Chk_Lab_equs4.Location = New System.Drawing.Point(7, 210)
        Me.Chk_Lab_equs4.Name = "Chk_Lab_equs4"
        Me.Chk_Lab_equs4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs4.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs4.TabIndex = 26
        Me.Chk_Lab_equs4.Text = "CheckBox2"
        Me.Chk_Lab_equs4.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs3
        '
        Me.Chk_Lab_equs3.AutoSize = True
        Me.Chk_Lab_equs3.Location = New System.Drawing.Point(7, 172)
        Me.Chk_Lab_equs3.Name = "Chk_Lab_equs3"
        Me.Chk_Lab_equs3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs3.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs3.TabIndex = 25
        Me.Chk_Lab_equs3.Text = "CheckBox2"
        Me.Chk_Lab_equs3.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs2
        '
        Me.Chk_Lab_equs2.AutoSize = True
        Me.Chk_Lab_equs2.Location = New System.Drawing.Point(7, 136)
        Me.Chk_Lab_equs2.Name = "Chk_Lab_equs2"
        Me.Chk_Lab_equs2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs2.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs2.TabIndex = 24
        Me.Chk_Lab_equs2.Text = "CheckBox2"
        Me.Chk_Lab_equs2.UseVisualStyleBackColor = True
        '
        'Chk_Lab_equs1
        '
        Me.Chk_Lab_equs1.AutoSize = True
        Me.Chk_Lab_equs1.Location = New System.Drawing.Point(7, 101)
        Me.Chk_Lab_equs1.Name = "Chk_Lab_equs1"
        Me.Chk_Lab_equs1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_Lab_equs1.Size = New System.Drawing.Size(100, 21)
        Me.Chk_Lab_equs1.TabIndex = 23
        Me.Chk_Lab_equs1.Text = "CheckBox2"
        Me.Chk_Lab_equs1.UseVisualStyleBackColor = True
        '
        'P_cal
        '
        Me.P_cal.ForeColor = System.Drawing.Color.Red
        Me.P_cal.Location = New System.Drawing.Point(206, 47)
        Me.P_cal.Name = "P_cal"
        Me.P_cal.Size = New System.Drawing.Size(231, 44)
        Me.P_cal.TabIndex = 21
        Me.P_cal.Text = "&Calculate"
        '
        'TextBox_equ10
        '
        Me.TextBox_equ10.Location = New System.Drawing.Point(1012, 241)
        Me.TextBox_equ10.Name = "TextBox_equ10"
        Me.TextBox_equ10.Size = New System.Drawing.Size(42, 22)
        Me.TextBox_equ10.TabIndex = 19
        Me.TextBox_equ10.Text = "9"
        '
        'lab_equname
        '
        Me.lab_equname.ForeColor = System.Drawing.Color.Red
        Me.lab_equname.Location = New System.Drawing.Point(10, 5)
        Me.lab_equname.Name = "lab_equname"
        Me.lab_equname.Size = New System.Drawing.Size(1112, 30)
        Me.lab_equname.TabIndex = 22
        Me.lab_equname.Text = "Default Equation Name"
        '
        'TextBox_equ9
        '
        Me.TextBox_equ9.Location = New System.Drawing.Point(1012, 209)
        Me.TextBox_equ9.Name = "TextBox_equ9"
        Me.TextBox_equ9.Size = New System.Drawing.Size(42, 22)
        Me.TextBox_equ9.TabIndex = 18
        Me.TextBox_equ9.Text = "8"
        '
        'TextBox_equ4
        '
        Me.TextBox_equ4.Location = New System.Drawing.Point(537, 210)
        Me.TextBox_equ4.Name = "TextBox_equ4"
        Me.TextBox_equ4.Size = New System.Drawing.Size(55, 22)
        Me.TextBox_equ4.TabIndex = 13
        Me.TextBox_equ4.Text = "3"
        '
        'TextBox_equ8
        '
        Me.TextBox_equ8.Location = New System.Drawing.Point(1012, 174)
        Me.TextBox_equ8.Name = "TextBox_equ8"
        Me.TextBox_equ8.Size = New System.Drawing.Size(42, 22)
        Me.TextBox_equ8.TabIndex = 17
        Me.TextBox_equ8.Text = "7"
        '
        'TextBox_equ5
        '
        Me.TextBox_equ5.Location = New System.Drawing.Point(538, 242)
        Me.TextBox_equ5.Name = "TextBox_equ5"
        Me.TextBox_equ5.Size = New System.Drawing.Size(54, 22)
        Me.TextBox_equ5.TabIndex = 14
        Me.TextBox_equ5.Text = "4"
        '
        'TextBox_equ7
        '
        Me.TextBox_equ7.Location = New System.Drawing.Point(1012, 143)
        Me.TextBox_equ7.Name = "TextBox_equ7"
        Me.TextBox_equ7.Size = New System.Drawing.Size(41, 22)
        Me.TextBox_equ7.TabIndex = 16
        Me.TextBox_equ7.Text = "6"
        '
        'TextBox_equ1
        '
        Me.TextBox_equ1.Location = New System.Drawing.Point(539, 101)
        Me.TextBox_equ1.Name = "TextBox_equ1"
        Me.TextBox_equ1.Size = New System.Drawing.Size(54, 22)
        Me.TextBox_equ1.TabIndex = 10
        Me.TextBox_equ1.Text = "?"
        '
        'TextBox_equ6
        '
        Me.TextBox_equ6.Location = New System.Drawing.Point(1012, 101)
        Me.TextBox_equ6.Name = "TextBox_equ6"
        Me.TextBox_equ6.Size = New System.Drawing.Size(41, 22)
        Me.TextBox_equ6.TabIndex = 15
        Me.TextBox_equ6.Text = "5"
        '
        'TextBox_equ2
        '
        Me.TextBox_equ2.Location = New System.Drawing.Point(538, 137)
        Me.TextBox_equ2.Name = "TextBox_equ2"
        Me.TextBox_equ2.Size = New System.Drawing.Size(55, 22)
        Me.TextBox_equ2.TabIndex = 11
        Me.TextBox_equ2.Text = "1"
        '
        'TextBox_equ3
        '
        Me.TextBox_equ3.Location = New System.Drawing.Point(538, 172)
        Me.TextBox_equ3.Name = "TextBox_equ3"
        Me.TextBox_equ3.Size = New System.Drawing.Size(54, 22)
        Me.TextBox_equ3.TabIndex = 12
        Me.TextBox_equ3.Text = "2"
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.AutoScroll = True
        Me.SplitContainer7.Panel1.Controls.Add(Me.picbox_equations)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.AutoScroll = True
        Me.SplitContainer7.Panel2.Controls.Add(Me.lbtitleresults)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_131)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_71)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_121)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_111)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_61)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_51)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_101)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_91)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_41)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_31)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_81)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_21)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_71)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_11)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_solution1)
        Me.SplitContainer7.Size = New System.Drawing.Size(1271, 211)
        Me.SplitContainer7.SplitterDistance = 580
        Me.SplitContainer7.TabIndex = 23
        '
        'picbox_equations
        '
        Me.picbox_equations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picbox_equations.Location = New System.Drawing.Point(0, 0)
        Me.picbox_equations.Name = "picbox_equations"
        Me.picbox_equations.Size = New System.Drawing.Size(576, 207)
        Me.picbox_equations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picbox_equations.TabIndex = 20
        Me.picbox_equations.TabStop = False
        '
        'lbtitleresults
        '
        Me.lbtitleresults.BackColor = System.Drawing.SystemColors.Window
        Me.lbtitleresults.Location = New System.Drawing.Point(3, 1)
        Me.lbtitleresults.Name = "lbtitleresults"
        Me.lbtitleresults.Size = New System.Drawing.Size(316, 20)
        Me.lbtitleresults.TabIndex = 29
        Me.lbtitleresults.Text = "Results :"
        '
        'lab_ans_prs_131
        '
        Me.lab_ans_prs_131.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_131.AutoSize = True
        Me.lab_ans_prs_131.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_131.Location = New System.Drawing.Point(25883, 303)
        Me.lab_ans_prs_131.Name = "lab_ans_prs_131"
        Me.lab_ans_prs_131.Size = New System.Drawing.Size(59, 17)
        Me.lab_ans_prs_131.TabIndex = 28
        Me.lab_ans_prs_131.Text = "Label12"
        '
        'lab_ans_71
        '
        Me.lab_ans_71.AutoSize = True
        Me.lab_ans_71.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_71.Location = New System.Drawing.Point(3, 300)
        Me.lab_ans_71.Name = "lab_ans_71"
        Me.lab_ans_71.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_71.TabIndex = 27
        Me.lab_ans_71.Text = "Label7"
        '
        'lab_ans_prs_121
        '
        Me.lab_ans_prs_121.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_121.AutoSize = True
        Me.lab_ans_prs_121.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_121.Location = New System.Drawing.Point(25883, 275)
        Me.lab_ans_prs_121.Name = "lab_ans_prs_121"
        Me.lab_ans_prs_121.Size = New System.Drawing.Size(59, 17)
        Me.lab_ans_prs_121.TabIndex = 26
        Me.lab_ans_prs_121.Text = "Label12"
        '
        'lab_ans_prs_111
        '
        Me.lab_ans_prs_111.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_111.AutoSize = True
        Me.lab_ans_prs_111.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_111.Location = New System.Drawing.Point(25883, 245)
        Me.lab_ans_prs_111.Name = "lab_ans_prs_111"
        Me.lab_ans_prs_111.Size = New System.Drawing.Size(59, 17)
        Me.lab_ans_prs_111.TabIndex = 25
        Me.lab_ans_prs_111.Text = "Label11"
        '
        'lab_ans_61
        '
        Me.lab_ans_61.AutoSize = True
        Me.lab_ans_61.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_61.Location = New System.Drawing.Point(2, 267)
        Me.lab_ans_61.Name = "lab_ans_61"
        Me.lab_ans_61.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_61.TabIndex = 24
        Me.lab_ans_61.Text = "Label6"
        '
        'lab_ans_51
        '
        Me.lab_ans_51.AutoSize = True
        Me.lab_ans_51.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_51.Location = New System.Drawing.Point(2, 237)
        Me.lab_ans_51.Name = "lab_ans_51"
        Me.lab_ans_51.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_51.TabIndex = 23
        Me.lab_ans_51.Text = "Label5"
        '
        'lab_ans_prs_101
        '
        Me.lab_ans_prs_101.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_101.AutoSize = True
        Me.lab_ans_prs_101.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_101.Location = New System.Drawing.Point(25883, 207)
        Me.lab_ans_prs_101.Name = "lab_ans_prs_101"
        Me.lab_ans_prs_101.Size = New System.Drawing.Size(59, 17)
        Me.lab_ans_prs_101.TabIndex = 22
        Me.lab_ans_prs_101.Text = "Label10"
        '
        'lab_ans_prs_91
        '
        Me.lab_ans_prs_91.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_91.AutoSize = True
        Me.lab_ans_prs_91.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_91.Location = New System.Drawing.Point(25883, 170)
        Me.lab_ans_prs_91.Name = "lab_ans_prs_91"
        Me.lab_ans_prs_91.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_prs_91.TabIndex = 21
        Me.lab_ans_prs_91.Text = "Label9"
        '
        'lab_ans_41
        '
        Me.lab_ans_41.AutoSize = True
        Me.lab_ans_41.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_41.Location = New System.Drawing.Point(2, 198)
        Me.lab_ans_41.Name = "lab_ans_41"
        Me.lab_ans_41.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_41.TabIndex = 20
        Me.lab_ans_41.Text = "Label4"
        '
        'lab_ans_31
        '
        Me.lab_ans_31.AutoSize = True
        Me.lab_ans_31.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_31.Location = New System.Drawing.Point(2, 162)
        Me.lab_ans_31.Name = "lab_ans_31"
        Me.lab_ans_31.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_31.TabIndex = 19
        Me.lab_ans_31.Text = "Label3"
        '
        'lab_ans_prs_81
        '
        Me.lab_ans_prs_81.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_81.AutoSize = True
        Me.lab_ans_prs_81.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_81.Location = New System.Drawing.Point(25883, 127)
        Me.lab_ans_prs_81.Name = "lab_ans_prs_81"
        Me.lab_ans_prs_81.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_prs_81.TabIndex = 18
        Me.lab_ans_prs_81.Text = "Label8"
        '
        'lab_ans_21
        '
        Me.lab_ans_21.AutoSize = True
        Me.lab_ans_21.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_21.Location = New System.Drawing.Point(2, 119)
        Me.lab_ans_21.Name = "lab_ans_21"
        Me.lab_ans_21.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_21.TabIndex = 17
        Me.lab_ans_21.Text = "Label2"
        '
        'lab_ans_prs_71
        '
        Me.lab_ans_prs_71.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_71.AutoSize = True
        Me.lab_ans_prs_71.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_71.Location = New System.Drawing.Point(25883, 87)
        Me.lab_ans_prs_71.Name = "lab_ans_prs_71"
        Me.lab_ans_prs_71.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_prs_71.TabIndex = 16
        Me.lab_ans_prs_71.Text = "Label7"
        '
        'lab_ans_11
        '
        Me.lab_ans_11.AutoSize = True
        Me.lab_ans_11.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_11.Location = New System.Drawing.Point(2, 78)
        Me.lab_ans_11.Name = "lab_ans_11"
        Me.lab_ans_11.Size = New System.Drawing.Size(51, 17)
        Me.lab_ans_11.TabIndex = 15
        Me.lab_ans_11.Text = "Label1"
        '
        'lab_solution1
        '
        Me.lab_solution1.AutoSize = True
        Me.lab_solution1.BackColor = System.Drawing.SystemColors.Window
        Me.lab_solution1.Location = New System.Drawing.Point(3, 32)
        Me.lab_solution1.Name = "lab_solution1"
        Me.lab_solution1.Size = New System.Drawing.Size(51, 17)
        Me.lab_solution1.TabIndex = 14
        Me.lab_solution1.Text = "Label1"
        '
        'rtxt_instr
        '
        Me.rtxt_instr.BackColor = System.Drawing.SystemColors.Window
        Me.rtxt_instr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtxt_instr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtxt_instr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxt_instr.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxt_instr.Location = New System.Drawing.Point(0, 0)
        Me.rtxt_instr.Name = "rtxt_instr"
        Me.rtxt_instr.Size = New System.Drawing.Size(530, 114)
        Me.rtxt_instr.TabIndex = 25
        Me.rtxt_instr.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Location = New System.Drawing.Point(1204, 313)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(75, 89)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        Me.GroupBox3.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.lbcc4)
        Me.Panel2.Controls.Add(Me.lbcc3)
        Me.Panel2.Controls.Add(Me.lbcc2)
        Me.Panel2.Controls.Add(Me.lbcc1)
        Me.Panel2.Controls.Add(Me.Label107)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lbinstru_2)
        Me.Panel2.Controls.Add(Me.tbox_molw)
        Me.Panel2.Controls.Add(Me.lab_32)
        Me.Panel2.Controls.Add(Me.lab_31)
        Me.Panel2.Controls.Add(Me.lab_30)
        Me.Panel2.Controls.Add(Me.lab_29)
        Me.Panel2.Controls.Add(Me.lab_28)
        Me.Panel2.Controls.Add(Me.lab_27)
        Me.Panel2.Controls.Add(Me.Lab_26)
        Me.Panel2.Controls.Add(Me.Lab_25)
        Me.Panel2.Controls.Add(Me.Lab_24)
        Me.Panel2.Controls.Add(Me.Lab_23)
        Me.Panel2.Controls.Add(Me.Lab_22)
        Me.Panel2.Controls.Add(Me.Lab_21)
        Me.Panel2.Controls.Add(Me.Lab_20)
        Me.Panel2.Controls.Add(Me.Lab_19)
        Me.Panel2.Controls.Add(Me.Lab_18)
        Me.Panel2.Controls.Add(Me.Lab_17)
        Me.Panel2.Controls.Add(Me.Lab_16)
        Me.Panel2.Controls.Add(Me.Lab_15)
        Me.Panel2.Controls.Add(Me.Lab_14)
        Me.Panel2.Controls.Add(Me.Lab_13)
        Me.Panel2.Controls.Add(Me.Lab_11)
        Me.Panel2.Controls.Add(Me.Lab_10)
        Me.Panel2.Controls.Add(Me.Lab_8)
        Me.Panel2.Controls.Add(Me.Lab_7)
        Me.Panel2.Controls.Add(Me.Lab_6)
        Me.Panel2.Controls.Add(Me.Lab_5)
        Me.Panel2.Controls.Add(Me.Lab_4)
        Me.Panel2.Controls.Add(Me.Lab_3)
        Me.Panel2.Controls.Add(Me.Lab_2)
        Me.Panel2.Controls.Add(Me.Lab_1)
        Me.Panel2.Controls.Add(Me.btn_apply1)
        Me.Panel2.Controls.Add(Me.tbox_sd)
        Me.Panel2.Controls.Add(Me.tbox_id)
        Me.Panel2.Controls.Add(Me.tbox_24)
        Me.Panel2.Controls.Add(Me.tbox_23)
        Me.Panel2.Controls.Add(Me.tbox_22)
        Me.Panel2.Controls.Add(Me.tbox_21)
        Me.Panel2.Controls.Add(Me.tbox_20)
        Me.Panel2.Controls.Add(Me.tbox_19)
        Me.Panel2.Controls.Add(Me.tbox_18)
        Me.Panel2.Controls.Add(Me.tbox_17)
        Me.Panel2.Controls.Add(Me.tbox_16)
        Me.Panel2.Controls.Add(Me.tbox_15)
        Me.Panel2.Controls.Add(Me.tbox_14)
        Me.Panel2.Controls.Add(Me.tbox_13)
        Me.Panel2.Controls.Add(Me.tbox_12)
        Me.Panel2.Controls.Add(Me.tbox_11)
        Me.Panel2.Controls.Add(Me.tbox_10)
        Me.Panel2.Controls.Add(Me.tbox_9)
        Me.Panel2.Controls.Add(Me.tbox_8)
        Me.Panel2.Controls.Add(Me.tbox_7)
        Me.Panel2.Controls.Add(Me.tbox_6)
        Me.Panel2.Controls.Add(Me.Tbox_5)
        Me.Panel2.Controls.Add(Me.TBox_4)
        Me.Panel2.Controls.Add(Me.tbox_3)
        Me.Panel2.Controls.Add(Me.tbox_2)
        Me.Panel2.Controls.Add(Me.tbox_1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(69, 68)
        Me.Panel2.TabIndex = 0
        '
        'lbcc4
        '
        Me.lbcc4.AutoSize = True
        Me.lbcc4.Location = New System.Drawing.Point(508, 435)
        Me.lbcc4.Name = "lbcc4"
        Me.lbcc4.Size = New System.Drawing.Size(55, 17)
        Me.lbcc4.TabIndex = 135
        Me.lbcc4.Text = "Results"
        '
        'lbcc3
        '
        Me.lbcc3.AutoSize = True
        Me.lbcc3.Location = New System.Drawing.Point(508, 407)
        Me.lbcc3.Name = "lbcc3"
        Me.lbcc3.Size = New System.Drawing.Size(55, 17)
        Me.lbcc3.TabIndex = 134
        Me.lbcc3.Text = "Results"
        '
        'lbcc2
        '
        Me.lbcc2.AutoSize = True
        Me.lbcc2.Location = New System.Drawing.Point(508, 375)
        Me.lbcc2.Name = "lbcc2"
        Me.lbcc2.Size = New System.Drawing.Size(55, 17)
    End Sub

End Class
