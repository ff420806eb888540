Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart11()
        Me._Number_5.TabIndex = 160
        Me._Number_5.Text = "5"
        Me._Number_5.UseVisualStyleBackColor = False
        '
        '_Number_6
        '
        Me._Number_6.BackColor = System.Drawing.SystemColors.Control
        Me._Number_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_6.Location = New System.Drawing.Point(713, 380)
        Me._Number_6.Name = "_Number_6"
        Me._Number_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_6.Size = New System.Drawing.Size(56, 42)
        Me._Number_6.TabIndex = 161
        Me._Number_6.Text = "6"
        Me._Number_6.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button27.Location = New System.Drawing.Point(805, 330)
        Me.Button27.Name = "Button27"
        Me.Button27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button27.Size = New System.Drawing.Size(68, 54)
        Me.Button27.TabIndex = 167
        Me.Button27.Text = "+"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button28.Location = New System.Drawing.Point(883, 330)
        Me.Button28.Name = "Button28"
        Me.Button28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button28.Size = New System.Drawing.Size(65, 54)
        Me.Button28.TabIndex = 168
        Me.Button28.Text = "-"
        Me.Button28.UseVisualStyleBackColor = False
        '
        '_Number_1
        '
        Me._Number_1.BackColor = System.Drawing.SystemColors.Control
        Me._Number_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_1.Location = New System.Drawing.Point(598, 428)
        Me._Number_1.Name = "_Number_1"
        Me._Number_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_1.Size = New System.Drawing.Size(53, 41)
        Me._Number_1.TabIndex = 156
        Me._Number_1.Text = "1"
        Me._Number_1.UseVisualStyleBackColor = False
        '
        '_Number_2
        '
        Me._Number_2.BackColor = System.Drawing.SystemColors.Control
        Me._Number_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_2.Location = New System.Drawing.Point(653, 428)
        Me._Number_2.Name = "_Number_2"
        Me._Number_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_2.Size = New System.Drawing.Size(57, 41)
        Me._Number_2.TabIndex = 157
        Me._Number_2.Text = "2"
        Me._Number_2.UseVisualStyleBackColor = False
        '
        '_Number_3
        '
        Me._Number_3.BackColor = System.Drawing.SystemColors.Control
        Me._Number_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_3.Location = New System.Drawing.Point(711, 429)
        Me._Number_3.Name = "_Number_3"
        Me._Number_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_3.Size = New System.Drawing.Size(56, 40)
        Me._Number_3.TabIndex = 158
        Me._Number_3.Text = "3"
        Me._Number_3.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button29.Location = New System.Drawing.Point(805, 389)
        Me.Button29.Name = "Button29"
        Me.Button29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button29.Size = New System.Drawing.Size(68, 53)
        Me.Button29.TabIndex = 169
        Me.Button29.Text = "X"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button30.Location = New System.Drawing.Point(883, 389)
        Me.Button30.Name = "Button30"
        Me.Button30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button30.Size = New System.Drawing.Size(65, 52)
        Me.Button30.TabIndex = 170
        Me.Button30.Text = "/"
        Me.Button30.UseVisualStyleBackColor = False
        '
        '_Number_0
        '
        Me._Number_0.BackColor = System.Drawing.SystemColors.Control
        Me._Number_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_0.Location = New System.Drawing.Point(653, 479)
        Me._Number_0.Name = "_Number_0"
        Me._Number_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_0.Size = New System.Drawing.Size(118, 42)
        Me._Number_0.TabIndex = 155
        Me._Number_0.Text = "0"
        Me._Number_0.UseVisualStyleBackColor = False
        '
        'Decimal_Renamed
        '
        Me.Decimal_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.Decimal_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Decimal_Renamed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Decimal_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Decimal_Renamed.Location = New System.Drawing.Point(598, 479)
        Me.Decimal_Renamed.Name = "Decimal_Renamed"
        Me.Decimal_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Decimal_Renamed.Size = New System.Drawing.Size(52, 42)
        Me.Decimal_Renamed.TabIndex = 172
        Me.Decimal_Renamed.Text = "."
        Me.Decimal_Renamed.UseVisualStyleBackColor = False
        '
        'calc_Operator_4
        '
        Me.calc_Operator_4.BackColor = System.Drawing.SystemColors.Control
        Me.calc_Operator_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.calc_Operator_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calc_Operator_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.calc_Operator_4.Location = New System.Drawing.Point(805, 448)
        Me.calc_Operator_4.Name = "calc_Operator_4"
        Me.calc_Operator_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.calc_Operator_4.Size = New System.Drawing.Size(143, 43)
        Me.calc_Operator_4.TabIndex = 171
        Me.calc_Operator_4.Text = "="
        Me.calc_Operator_4.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button13.Location = New System.Drawing.Point(764, 285)
        Me.Button13.Name = "Button13"
        Me.Button13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button13.Size = New System.Drawing.Size(54, 35)
        Me.Button13.TabIndex = 154
        Me.Button13.Text = "10^x"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'ccpi
        '
        Me.ccpi.BackColor = System.Drawing.SystemColors.Control
        Me.ccpi.Cursor = System.Windows.Forms.Cursors.Default
        Me.ccpi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccpi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ccpi.Location = New System.Drawing.Point(956, 187)
        Me.ccpi.Name = "ccpi"
        Me.ccpi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccpi.Size = New System.Drawing.Size(62, 38)
        Me.ccpi.TabIndex = 150
        Me.ccpi.Text = "Pi"
        Me.ccpi.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button14.Location = New System.Drawing.Point(597, 284)
        Me.Button14.Name = "Button14"
        Me.Button14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button14.Size = New System.Drawing.Size(54, 36)
        Me.Button14.TabIndex = 149
        Me.Button14.Text = "&Sqrt"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button15.Location = New System.Drawing.Point(651, 284)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(54, 36)
        Me.Button15.TabIndex = 148
        Me.Button15.Text = "S&qr"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button16.Location = New System.Drawing.Point(705, 285)
        Me.Button16.Name = "Button16"
        Me.Button16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button16.Size = New System.Drawing.Size(54, 35)
        Me.Button16.TabIndex = 147
        Me.Button16.Text = "&y^x"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'btninv
        '
        Me.btninv.BackColor = System.Drawing.SystemColors.Control
        Me.btninv.Cursor = System.Windows.Forms.Cursors.Default
        Me.btninv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btninv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btninv.Location = New System.Drawing.Point(901, 244)
        Me.btninv.Name = "btninv"
        Me.btninv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btninv.Size = New System.Drawing.Size(66, 35)
        Me.btninv.TabIndex = 146
        Me.btninv.Text = "Inv"
        Me.btninv.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button18.Location = New System.Drawing.Point(820, 242)
        Me.Button18.Name = "Button18"
        Me.Button18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button18.Size = New System.Drawing.Size(75, 36)
        Me.Button18.TabIndex = 145
        Me.Button18.Text = ")"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button19.Location = New System.Drawing.Point(745, 242)
        Me.Button19.Name = "Button19"
        Me.Button19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button19.Size = New System.Drawing.Size(73, 36)
        Me.Button19.TabIndex = 144
        Me.Button19.Text = "("
        Me.Button19.UseVisualStyleBackColor = False
        '
        'btntanx
        '
        Me.btntanx.BackColor = System.Drawing.SystemColors.Control
        Me.btntanx.Cursor = System.Windows.Forms.Cursors.Default
        Me.btntanx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntanx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btntanx.Location = New System.Drawing.Point(969, 286)
        Me.btntanx.Name = "btntanx"
        Me.btntanx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btntanx.Size = New System.Drawing.Size(64, 37)
        Me.btntanx.TabIndex = 143
        Me.btntanx.Text = "Tanx"
        Me.btntanx.UseVisualStyleBackColor = False
        '
        'dalton
        '
        Me.dalton.BackColor = System.Drawing.SystemColors.Control
        Me.dalton.Cursor = System.Windows.Forms.Cursors.Default
        Me.dalton.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dalton.Location = New System.Drawing.Point(1018, 115)
        Me.dalton.Name = "dalton"
        Me.dalton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dalton.Size = New System.Drawing.Size(60, 37)
        Me.dalton.TabIndex = 142
        Me.dalton.Text = "amu"
        Me.dalton.UseVisualStyleBackColor = False
        '
        'curie_const
        '
        Me.curie_const.BackColor = System.Drawing.SystemColors.Control
        Me.curie_const.Cursor = System.Windows.Forms.Cursors.Default
        Me.curie_const.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curie_const.ForeColor = System.Drawing.SystemColors.ControlText
        Me.curie_const.Location = New System.Drawing.Point(1018, 151)
        Me.curie_const.Name = "curie_const"
        Me.curie_const.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.curie_const.Size = New System.Drawing.Size(60, 37)
        Me.curie_const.TabIndex = 141
        Me.curie_const.Text = "Curie"
        Me.curie_const.UseVisualStyleBackColor = False
        '
        'btnratio
        '
        Me.btnratio.BackColor = System.Drawing.SystemColors.Control
        Me.btnratio.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnratio.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnratio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnratio.Location = New System.Drawing.Point(715, 188)
        Me.btnratio.Name = "btnratio"
        Me.btnratio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnratio.Size = New System.Drawing.Size(63, 37)
        Me.btnratio.TabIndex = 140
        Me.btnratio.Text = "Mp/Me"
        Me.btnratio.UseVisualStyleBackColor = False
        '
        'bohrcon
        '
        Me.bohrcon.BackColor = System.Drawing.SystemColors.Control
        Me.bohrcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.bohrcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bohrcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bohrcon.Location = New System.Drawing.Point(778, 188)
        Me.bohrcon.Name = "bohrcon"
        Me.bohrcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bohrcon.Size = New System.Drawing.Size(60, 37)
        Me.bohrcon.TabIndex = 139
        Me.bohrcon.Text = "Bohr"
        Me.bohrcon.UseVisualStyleBackColor = False
        '
        'rybergcon
        '
        Me.rybergcon.BackColor = System.Drawing.SystemColors.Control
        Me.rybergcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.rybergcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rybergcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rybergcon.Location = New System.Drawing.Point(958, 115)
        Me.rybergcon.Name = "rybergcon"
        Me.rybergcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rybergcon.Size = New System.Drawing.Size(60, 37)
        Me.rybergcon.TabIndex = 138
        Me.rybergcon.Text = "Ry"
        Me.rybergcon.UseVisualStyleBackColor = False
        '
        'volmcon
        '
        Me.volmcon.BackColor = System.Drawing.SystemColors.Control
        Me.volmcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.volmcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.volmcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.volmcon.Location = New System.Drawing.Point(896, 115)
        Me.volmcon.Name = "volmcon"
        Me.volmcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.volmcon.Size = New System.Drawing.Size(60, 37)
        Me.volmcon.TabIndex = 137
        Me.volmcon.Text = "Vm"
        Me.volmcon.UseVisualStyleBackColor = False
        '
        'boltcon
        '
        Me.boltcon.BackColor = System.Drawing.SystemColors.Control
        Me.boltcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.boltcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boltcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.boltcon.Location = New System.Drawing.Point(836, 115)
        Me.boltcon.Name = "boltcon"
        Me.boltcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.boltcon.Size = New System.Drawing.Size(60, 37)
        Me.boltcon.TabIndex = 136
        Me.boltcon.Text = "K"
        Me.boltcon.UseVisualStyleBackColor = False
        '
        'pmeacon
        '
        Me.pmeacon.BackColor = System.Drawing.SystemColors.Control
        Me.pmeacon.Cursor = System.Windows.Forms.Cursors.Default
        Me.pmeacon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pmeacon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pmeacon.Location = New System.Drawing.Point(778, 115)
        Me.pmeacon.Name = "pmeacon"
        Me.pmeacon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pmeacon.Size = New System.Drawing.Size(60, 37)
        Me.pmeacon.TabIndex = 135
        Me.pmeacon.Text = "Uo"
        Me.pmeacon.UseVisualStyleBackColor = False
        '
        'mprocon
        '
        Me.mprocon.BackColor = System.Drawing.SystemColors.Control
        Me.mprocon.Cursor = System.Windows.Forms.Cursors.Default
        Me.mprocon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mprocon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mprocon.Location = New System.Drawing.Point(716, 115)
        Me.mprocon.Name = "mprocon"
        Me.mprocon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mprocon.Size = New System.Drawing.Size(60, 37)
        Me.mprocon.TabIndex = 134
        Me.mprocon.Text = "Mp"
        Me.mprocon.UseVisualStyleBackColor = False
        '
        'remecon
        '
        Me.remecon.BackColor = System.Drawing.SystemColors.Control
        Me.remecon.Cursor = System.Windows.Forms.Cursors.Default
        Me.remecon.Font = New System.Drawing.Font("Arial", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remecon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.remecon.Location = New System.Drawing.Point(896, 187)
        Me.remecon.Name = "remecon"
        Me.remecon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.remecon.Size = New System.Drawing.Size(60, 38)
        Me.remecon.TabIndex = 133
        Me.remecon.Text = "e/Me"
        Me.remecon.UseVisualStyleBackColor = False
        '
        'facon
        '
        Me.facon.BackColor = System.Drawing.SystemColors.Control
        Me.facon.Cursor = System.Windows.Forms.Cursors.Default
        Me.facon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.facon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.facon.Location = New System.Drawing.Point(593, 114)
        Me.facon.Name = "facon"
        Me.facon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.facon.Size = New System.Drawing.Size(60, 37)
        Me.facon.TabIndex = 132
        Me.facon.Text = "F"
        Me.facon.UseVisualStyleBackColor = False
        '
        'mve
        '
        Me.mve.BackColor = System.Drawing.SystemColors.Control
        Me.mve.Cursor = System.Windows.Forms.Cursors.Default
        Me.mve.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mve.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mve.Location = New System.Drawing.Point(593, 188)
        Me.mve.Name = "mve"
        Me.mve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mve.Size = New System.Drawing.Size(60, 37)
        Me.mve.TabIndex = 131
        Me.mve.Text = "Mv"
        Me.mve.UseVisualStyleBackColor = False
        '
        'gav
        '
        Me.gav.BackColor = System.Drawing.SystemColors.Control
        Me.gav.Cursor = System.Windows.Forms.Cursors.Default
        Me.gav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gav.Location = New System.Drawing.Point(838, 151)
        Me.gav.Name = "gav"
        Me.gav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gav.Size = New System.Drawing.Size(58, 37)
        Me.gav.TabIndex = 130
        Me.gav.Text = "G"
        Me.gav.UseVisualStyleBackColor = False
        '
        'kn
        '
        Me.kn.BackColor = System.Drawing.SystemColors.Control
        Me.kn.Cursor = System.Windows.Forms.Cursors.Default
        Me.kn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.kn.Location = New System.Drawing.Point(958, 151)
        Me.kn.Name = "kn"
        Me.kn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.kn.Size = New System.Drawing.Size(60, 36)
        Me.kn.TabIndex = 129
        Me.kn.Text = "kn"
        Me.kn.UseVisualStyleBackColor = False
        '
        'rgas
        '
        Me.rgas.BackColor = System.Drawing.SystemColors.Control
        Me.rgas.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgas.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgas.Location = New System.Drawing.Point(896, 151)
        Me.rgas.Name = "rgas"
        Me.rgas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgas.Size = New System.Drawing.Size(60, 37)
        Me.rgas.TabIndex = 128
        Me.rgas.Text = "R"
        Me.rgas.UseVisualStyleBackColor = False
        '
        'planke
        '
        Me.planke.BackColor = System.Drawing.SystemColors.Control
        Me.planke.Cursor = System.Windows.Forms.Cursors.Default
        Me.planke.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.planke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.planke.Location = New System.Drawing.Point(838, 187)
        Me.planke.Name = "planke"
        Me.planke.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.planke.Size = New System.Drawing.Size(60, 38)
        Me.planke.TabIndex = 127
        Me.planke.Text = "pk"
        Me.planke.UseVisualStyleBackColor = False
        '
        'epson
        '
        Me.epson.BackColor = System.Drawing.SystemColors.Control
        Me.epson.Cursor = System.Windows.Forms.Cursors.Default
        Me.epson.Font = New System.Drawing.Font("Symbol", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.epson.ForeColor = System.Drawing.SystemColors.ControlText
        Me.epson.Location = New System.Drawing.Point(778, 151)
        Me.epson.Name = "epson"
        Me.epson.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.epson.Size = New System.Drawing.Size(60, 37)
        Me.epson.TabIndex = 126
        Me.epson.Text = "e"
        Me.epson.UseVisualStyleBackColor = False
        '
        'cme
        '
        Me.cme.BackColor = System.Drawing.SystemColors.Control
        Me.cme.Cursor = System.Windows.Forms.Cursors.Default
        Me.cme.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cme.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cme.Location = New System.Drawing.Point(716, 151)
        Me.cme.Name = "cme"
        Me.cme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cme.Size = New System.Drawing.Size(60, 37)
        Me.cme.TabIndex = 125
        Me.cme.Text = "Me"
        Me.cme.UseVisualStyleBackColor = False
        '
        'btnce
        '
        Me.btnce.BackColor = System.Drawing.SystemColors.Control
        Me.btnce.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnce.Location = New System.Drawing.Point(655, 114)
        Me.btnce.Name = "btnce"
        Me.btnce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnce.Size = New System.Drawing.Size(60, 37)
        Me.btnce.TabIndex = 124
        Me.btnce.Text = "e"
        Me.btnce.UseVisualStyleBackColor = False
        '
        'cav
        '
        Me.cav.BackColor = System.Drawing.SystemColors.Control
        Me.cav.Cursor = System.Windows.Forms.Cursors.Default
        Me.cav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cav.Location = New System.Drawing.Point(655, 151)
        Me.cav.Name = "cav"
        Me.cav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cav.Size = New System.Drawing.Size(60, 37)
        Me.cav.TabIndex = 123
        Me.cav.Text = "Av"
        Me.cav.UseVisualStyleBackColor = False
        '
        'lght
        '
        Me.lght.BackColor = System.Drawing.SystemColors.Control
        Me.lght.Cursor = System.Windows.Forms.Cursors.Default
        Me.lght.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lght.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lght.Location = New System.Drawing.Point(593, 151)
        Me.lght.Name = "lght"
        Me.lght.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lght.Size = New System.Drawing.Size(60, 37)
        Me.lght.TabIndex = 122
        Me.lght.Text = "Light"
        Me.lght.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button22.Location = New System.Drawing.Point(668, 242)
        Me.Button22.Name = "Button22"
        Me.Button22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button22.Size = New System.Drawing.Size(73, 37)
        Me.Button22.TabIndex = 121
        Me.Button22.Text = "&Hype"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button23.Location = New System.Drawing.Point(595, 242)
        Me.Button23.Name = "Button23"
        Me.Button23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button23.Size = New System.Drawing.Size(73, 37)
        Me.Button23.TabIndex = 120
        Me.Button23.Text = "&Mode"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'grav
        '
        Me.grav.BackColor = System.Drawing.SystemColors.Control
        Me.grav.Cursor = System.Windows.Forms.Cursors.Default
        Me.grav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grav.Location = New System.Drawing.Point(655, 188)
        Me.grav.Name = "grav"
        Me.grav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grav.Size = New System.Drawing.Size(60, 37)
        Me.grav.TabIndex = 119
        Me.grav.Text = "g"
        Me.grav.UseVisualStyleBackColor = False
        '
        'btncosx
        '
        Me.btncosx.BackColor = System.Drawing.SystemColors.Control
        Me.btncosx.Cursor = System.Windows.Forms.Cursors.Default
        Me.btncosx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncosx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btncosx.Location = New System.Drawing.Point(901, 286)
        Me.btncosx.Name = "btncosx"
        Me.btncosx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btncosx.Size = New System.Drawing.Size(66, 38)
        Me.btncosx.TabIndex = 118
        Me.btncosx.Text = "cosx"
        Me.btncosx.UseVisualStyleBackColor = False
        '
        'btnsinx
        '
        Me.btnsinx.BackColor = System.Drawing.SystemColors.Control
        Me.btnsinx.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnsinx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsinx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnsinx.Location = New System.Drawing.Point(835, 286)
        Me.btnsinx.Name = "btnsinx"
        Me.btnsinx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnsinx.Size = New System.Drawing.Size(66, 38)
        Me.btnsinx.TabIndex = 117
        Me.btnsinx.Text = "sinx"
        Me.btnsinx.UseVisualStyleBackColor = False
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(592, 83)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(486, 29)
        Me.Label108.TabIndex = 151
        Me.Label108.Text = "CONSTANTS:"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(932, 277)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 8)
        Me.Line2.TabIndex = 152
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(836, 284)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(195, 1)
        Me.Line1.TabIndex = 153
        '
        'richcalcdisplay
        '
        Me.richcalcdisplay.Location = New System.Drawing.Point(26, 122)
        Me.richcalcdisplay.Name = "richcalcdisplay"
        Me.richcalcdisplay.Size = New System.Drawing.Size(557, 61)
        Me.richcalcdisplay.TabIndex = 116
        Me.richcalcdisplay.Text = ""
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(568, 66)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.Size = New System.Drawing.Size(18, 31)
        Me.Text1.TabIndex = 97
        Me.Text1.Visible = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(455, 50)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(92, 35)
        Me.Command3.TabIndex = 113
        Me.Command3.Text = "&Paste"
        Me.Command3.UseVisualStyleBackColor = False
        Me.Command3.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button12.Font = New System.Drawing.Font("Arial", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.Location = New System.Drawing.Point(368, 48)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button12.Size = New System.Drawing.Size(87, 37)
        Me.Button12.TabIndex = 112
        Me.Button12.Text = "&Copy"
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.Visible = False
        '
        'degms
        '
        Me.degms.BackColor = System.Drawing.SystemColors.Control
        Me.degms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.degms.Cursor = System.Windows.Forms.Cursors.Default
        Me.degms.Enabled = False
        Me.degms.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.degms.ForeColor = System.Drawing.SystemColors.ControlText
        Me.degms.Location = New System.Drawing.Point(482, 58)
        Me.degms.Name = "degms"
        Me.degms.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.degms.Size = New System.Drawing.Size(50, 12)
        Me.degms.TabIndex = 107
        Me.degms.TabStop = False
        Me.degms.Visible = False
        '
        'drtan
        '
        Me.drtan.BackColor = System.Drawing.SystemColors.Control
        Me.drtan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.drtan.Cursor = System.Windows.Forms.Cursors.Default
        Me.drtan.Enabled = False
        Me.drtan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drtan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.drtan.Location = New System.Drawing.Point(367, 87)
        Me.drtan.Name = "drtan"
        Me.drtan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.drtan.Size = New System.Drawing.Size(61, 24)
        Me.drtan.TabIndex = 103
        Me.drtan.TabStop = False
        Me.drtan.Visible = False
        '
        'inv
        '
        Me.inv.BackColor = System.Drawing.Color.Red
        Me.inv.Cursor = System.Windows.Forms.Cursors.Default
        Me.inv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.inv.Location = New System.Drawing.Point(204, 55)
        Me.inv.Name = "inv"
        Me.inv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inv.Size = New System.Drawing.Size(35, 26)
        Me.inv.TabIndex = 115
        Me.inv.Text = "inv"
        Me.inv.Visible = False
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.White
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(22, 83)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(494, 34)
        Me._Label1_2.TabIndex = 114
        Me._Label1_2.Text = "Working/Answer Display :"
        '
        'm4lab
        '
        Me.m4lab.AutoSize = True
        Me.m4lab.BackColor = System.Drawing.SystemColors.Control
        Me.m4lab.Cursor = System.Windows.Forms.Cursors.Default
        Me.m4lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m4lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m4lab.Location = New System.Drawing.Point(539, 216)
        Me.m4lab.Name = "m4lab"
        Me.m4lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m4lab.Size = New System.Drawing.Size(0, 16)
        Me.m4lab.TabIndex = 111
        Me.m4lab.Visible = False
        '
        'm3lab
        '
        Me.m3lab.AutoSize = True
        Me.m3lab.BackColor = System.Drawing.SystemColors.Control
        Me.m3lab.Cursor = System.Windows.Forms.Cursors.Default
        Me.m3lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m3lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m3lab.Location = New System.Drawing.Point(571, 181)
        Me.m3lab.Name = "m3lab"
        Me.m3lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m3lab.Size = New System.Drawing.Size(0, 16)
        Me.m3lab.TabIndex = 110
        Me.m3lab.Visible = False
        '
        'm2lab
        '
        Me.m2lab.AutoSize = True
        Me.m2lab.BackColor = System.Drawing.SystemColors.Control
        Me.m2lab.Cursor = System.Windows.Forms.Cursors.Default
        Me.m2lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m2lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m2lab.Location = New System.Drawing.Point(571, 147)
        Me.m2lab.Name = "m2lab"
        Me.m2lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m2lab.Size = New System.Drawing.Size(0, 16)
        Me.m2lab.TabIndex = 109
        Me.m2lab.Visible = False
        '
        'm1lab
        '
        Me.m1lab.AutoSize = True
        Me.m1lab.BackColor = System.Drawing.SystemColors.Control
        Me.m1lab.Cursor = System.Windows.Forms.Cursors.Default
        Me.m1lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m1lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m1lab.Location = New System.Drawing.Point(524, 112)
        Me.m1lab.Name = "m1lab"
        Me.m1lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m1lab.Size = New System.Drawing.Size(0, 16)
        Me.m1lab.TabIndex = 108
        Me.m1lab.Visible = False
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(254, 57)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(74, 35)
        Me._Label1_0.TabIndex = 106
        Me._Label1_0.Visible = False
        '
        'hyp
        '
        Me.hyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.hyp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hyp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.hyp.Location = New System.Drawing.Point(166, 55)
        Me.hyp.Name = "hyp"
        Me.hyp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hyp.Size = New System.Drawing.Size(37, 25)
        Me.hyp.TabIndex = 105
        Me.hyp.Text = "HYP"
        Me.hyp.Visible = False
        '
        'itan
        '
        Me.itan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.itan.Cursor = System.Windows.Forms.Cursors.Default
        Me.itan.Enabled = False
        Me.itan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.itan.Location = New System.Drawing.Point(311, 53)
        Me.itan.Name = "itan"
        Me.itan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.itan.Size = New System.Drawing.Size(73, 36)
        Me.itan.TabIndex = 104
        Me.itan.Text = "invtanx"
        Me.itan.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.itan.Visible = False
        '
        'shlight
        '
        Me.shlight.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.shlight.Cursor = System.Windows.Forms.Cursors.Default
        Me.shlight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shlight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.shlight.Location = New System.Drawing.Point(22, 55)
        Me.shlight.Name = "shlight"
        Me.shlight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.shlight.Size = New System.Drawing.Size(37, 25)
        Me.shlight.TabIndex = 102
        Me.shlight.Text = "shift"
        Me.shlight.Visible = False
        '
        'lrad
        '
        Me.lrad.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lrad.Cursor = System.Windows.Forms.Cursors.Default
        Me.lrad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lrad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lrad.Location = New System.Drawing.Point(126, 55)
        Me.lrad.Name = "lrad"
        Me.lrad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lrad.Size = New System.Drawing.Size(37, 25)
        Me.lrad.TabIndex = 101
        Me.lrad.Text = "rad"
        Me.lrad.Visible = False
        '
        'ldeg
        '
        Me.ldeg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ldeg.Cursor = System.Windows.Forms.Cursors.Default
        Me.ldeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldeg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ldeg.Location = New System.Drawing.Point(82, 55)
        Me.ldeg.Name = "ldeg"
        Me.ldeg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ldeg.Size = New System.Drawing.Size(37, 25)
        Me.ldeg.TabIndex = 100
        Me.ldeg.Text = "deg"
        '
        'lmem
        '
        Me.lmem.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lmem.Cursor = System.Windows.Forms.Cursors.Default
        Me.lmem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lmem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lmem.Location = New System.Drawing.Point(58, 55)
        Me.lmem.Name = "lmem"
        Me.lmem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lmem.Size = New System.Drawing.Size(25, 25)
        Me.lmem.TabIndex = 99
        Me.lmem.Text = "M"
        Me.lmem.Visible = False
        '
        'Readout
        '
        Me.Readout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Readout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Readout.Cursor = System.Windows.Forms.Cursors.Default
        Me.Readout.Font = New System.Drawing.Font("Arial", 11.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Readout.ForeColor = System.Drawing.Color.Black
        Me.Readout.Location = New System.Drawing.Point(518, 52)
        Me.Readout.Name = "Readout"
        Me.Readout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Readout.Size = New System.Drawing.Size(34, 48)
        Me.Readout.TabIndex = 98
        Me.Readout.Text = "0."
        Me.Readout.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Readout.Visible = False
        '
        'tabprosim
        '
        Me.tabprosim.AllowDrop = True
        Me.tabprosim.Controls.Add(Me.Splitprosim)
        Me.tabprosim.Controls.Add(Me.ToolStrip1)
        Me.tabprosim.Location = New System.Drawing.Point(4, 28)
        Me.tabprosim.Name = "tabprosim"
        Me.tabprosim.Size = New System.Drawing.Size(1287, 605)
        Me.tabprosim.TabIndex = 13
        Me.tabprosim.Text = "Prosim"
        Me.tabprosim.UseVisualStyleBackColor = True
        '
        'Splitprosim
        '
        Me.Splitprosim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Splitprosim.Location = New System.Drawing.Point(0, 27)
        Me.Splitprosim.Name = "Splitprosim"
        Me.Splitprosim.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Splitprosim.Panel1
        '
        Me.Splitprosim.Panel1.Controls.Add(Me.grddata)
        '
        'Splitprosim.Panel2
        '
        Me.Splitprosim.Panel2.AllowDrop = True
        Me.Splitprosim.Panel2.Controls.Add(Me.StatusStrip1)
        Me.Splitprosim.Panel2.Controls.Add(Me.txttyping)
        Me.Splitprosim.Size = New System.Drawing.Size(1287, 578)
        Me.Splitprosim.SplitterDistance = 177
        Me.Splitprosim.TabIndex = 3
        '
        'grddata
        '
        Me.grddata.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grddata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grddata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colitemname, Me.colitemnumber, Me.coliteminput, Me.colItemInput1, Me.colitemoutput1, Me.colitemoutput2, Me.colvesselvolume, Me.colvesselperoverfill, Me.coltxtmanualvalue, Me.colmanual, Me.colopenpercent, Me.coltime, Me.coltimetxt, Me.coltxttimeopenper, Me.collevel, Me.coltanknumber, Me.colvessflowoutpercent, Me.colcrtlvalve, Me.colcrtlvalveno, Me.colproport, Me.colhlevel, Me.collowlevel, Me.colhighpercentage, Me.colouthighpercent, Me.Collowpercentage, Me.Coloutlowpercent, Me.colflowin, Me.colflowin1, Me.colflowout, Me.colflowout1, Me.coltotvolume, Me.colpervolume})
        Me.grddata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grddata.Location = New System.Drawing.Point(0, 0)
        Me.grddata.Margin = New System.Windows.Forms.Padding(4)
        Me.grddata.Name = "grddata"
        Me.grddata.Size = New System.Drawing.Size(1287, 177)
        Me.grddata.TabIndex = 13
        '
        'colitemname
        '
        Me.colitemname.HeaderText = "Item Name"
        Me.colitemname.Items.AddRange(New Object() {"Flowmeter", "Pump", "Vessel", "Two Way Valve", "Three Way Valve"})
        Me.colitemname.Name = "colitemname"
        Me.colitemname.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colitemname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colitemnumber
        '
        Me.colitemnumber.HeaderText = "Item Number"
        Me.colitemnumber.Name = "colitemnumber"
        Me.colitemnumber.ReadOnly = True
        '
        'coliteminput
        '
        Me.coliteminput.HeaderText = "Item Input"
        Me.coliteminput.Name = "coliteminput"
        '
        'colItemInput1
        '
        Me.colItemInput1.HeaderText = "Item Input1"
        Me.colItemInput1.Name = "colItemInput1"
        '
        'colitemoutput1
        '
        Me.colitemoutput1.HeaderText = "Item Output1"
        Me.colitemoutput1.Name = "colitemoutput1"
        '
        'colitemoutput2
        '
        Me.colitemoutput2.HeaderText = "Item Output2"
        Me.colitemoutput2.Name = "colitemoutput2"
        Me.colitemoutput2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colitemoutput2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colvesselvolume
        '
        Me.colvesselvolume.HeaderText = "Vessel Total Volume"
        Me.colvesselvolume.Name = "colvesselvolume"
        '
        'colvesselperoverfill
        '
        Me.colvesselperoverfill.HeaderText = "Vessel Overfill %"
        Me.colvesselperoverfill.Name = "colvesselperoverfill"
        '
        'coltxtmanualvalue
        '
        Me.coltxtmanualvalue.HeaderText = "Manual Flow"
        Me.coltxtmanualvalue.Name = "coltxtmanualvalue"
        '
        'colmanual
        '
        Me.colmanual.HeaderText = "Manual"
        Me.colmanual.Name = "colmanual"
        '
        'colopenpercent
        '
        Me.colopenpercent.HeaderText = "Manual Open %"
    End Sub

End Class
