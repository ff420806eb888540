Partial Class MainForm
	Inherits System.Windows.Forms.Form
	Implements WMPLib.IWMPCdrom

    Private Sub InitializeComponentPart6()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_9)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label7_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_10)
        Me.SplitContainer11.Panel1.Controls.Add(Me.prod_comp)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_11)
        Me.SplitContainer11.Panel1.Controls.Add(Me.com_name)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Command1)
        Me.SplitContainer11.Panel1.Controls.Add(Me.en_okay)
        Me.SplitContainer11.Panel1.Controls.Add(Me.pstreams)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label38)
        Me.SplitContainer11.Panel1.Controls.Add(Me.en_print)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Command2)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label22)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label20)
        Me.SplitContainer11.Panel1.Controls.Add(Me.next_comp)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label2_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me.n_num_lab)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label3_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label39)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label10_1)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label21)
        Me.SplitContainer11.Panel1.Controls.Add(Me.nstream)
        '
        'SplitContainer11.Panel2
        '
        Me.SplitContainer11.Panel2.AutoScroll = True
        Me.SplitContainer11.Panel2.Controls.Add(Me.DataGridHeat)
        Me.SplitContainer11.Size = New System.Drawing.Size(1042, 487)
        Me.SplitContainer11.SplitterDistance = 327
        Me.SplitContainer11.TabIndex = 126
        '
        'Temp_change
        '
        Me.Temp_change.AcceptsReturn = True
        Me.Temp_change.BackColor = System.Drawing.SystemColors.Window
        Me.Temp_change.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Temp_change.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temp_change.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Temp_change.Location = New System.Drawing.Point(245, 279)
        Me.Temp_change.MaxLength = 0
        Me.Temp_change.Name = "Temp_change"
        Me.Temp_change.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Temp_change.Size = New System.Drawing.Size(39, 23)
        Me.Temp_change.TabIndex = 46
        Me.Temp_change.Text = "1"
        '
        'fstreams
        '
        Me.fstreams.AcceptsReturn = True
        Me.fstreams.BackColor = System.Drawing.SystemColors.Window
        Me.fstreams.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fstreams.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fstreams.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fstreams.Location = New System.Drawing.Point(264, 19)
        Me.fstreams.MaxLength = 0
        Me.fstreams.Name = "fstreams"
        Me.fstreams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fstreams.Size = New System.Drawing.Size(56, 23)
        Me.fstreams.TabIndex = 36
        '
        'PBHBal1
        '
        Me.PBHBal1.Image = CType(resources.GetObject("PBHBal1.Image"), System.Drawing.Image)
        Me.PBHBal1.Location = New System.Drawing.Point(574, 62)
        Me.PBHBal1.Name = "PBHBal1"
        Me.PBHBal1.Size = New System.Drawing.Size(325, 240)
        Me.PBHBal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBHBal1.TabIndex = 125
        Me.PBHBal1.TabStop = False
        '
        'pchange
        '
        Me.pchange.AcceptsReturn = True
        Me.pchange.BackColor = System.Drawing.SystemColors.Window
        Me.pchange.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pchange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pchange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pchange.Location = New System.Drawing.Point(620, 19)
        Me.pchange.MaxLength = 0
        Me.pchange.Name = "pchange"
        Me.pchange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pchange.Size = New System.Drawing.Size(51, 23)
        Me.pchange.TabIndex = 39
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Window
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(5, 279)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(201, 27)
        Me.Label43.TabIndex = 88
        Me.Label43.Text = "Temperature Change"
        '
        '_Text5_3
        '
        Me._Text5_3.AcceptsReturn = True
        Me._Text5_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_3.Location = New System.Drawing.Point(938, 18)
        Me._Text5_3.MaxLength = 0
        Me._Text5_3.Name = "_Text5_3"
        Me._Text5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_3.Size = New System.Drawing.Size(20, 23)
        Me._Text5_3.TabIndex = 86
        Me._Text5_3.Text = "0"
        Me._Text5_3.Visible = False
        '
        'ncomp
        '
        Me.ncomp.AcceptsReturn = True
        Me.ncomp.BackColor = System.Drawing.SystemColors.Window
        Me.ncomp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ncomp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncomp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ncomp.Location = New System.Drawing.Point(249, 139)
        Me.ncomp.MaxLength = 0
        Me.ncomp.Name = "ncomp"
        Me.ncomp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ncomp.Size = New System.Drawing.Size(39, 23)
        Me.ncomp.TabIndex = 41
        '
        '_Text5_4
        '
        Me._Text5_4.AcceptsReturn = True
        Me._Text5_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_4.Location = New System.Drawing.Point(932, 19)
        Me._Text5_4.MaxLength = 0
        Me._Text5_4.Name = "_Text5_4"
        Me._Text5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_4.Size = New System.Drawing.Size(30, 23)
        Me._Text5_4.TabIndex = 85
        Me._Text5_4.Text = "0"
        Me._Text5_4.Visible = False
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(248, 169)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(39, 23)
        Me.Text4.TabIndex = 42
        Me.Text4.Text = "1"
        '
        '_Text5_5
        '
        Me._Text5_5.AcceptsReturn = True
        Me._Text5_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_5.Location = New System.Drawing.Point(925, 18)
        Me._Text5_5.MaxLength = 0
        Me._Text5_5.Name = "_Text5_5"
        Me._Text5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_5.Size = New System.Drawing.Size(30, 23)
        Me._Text5_5.TabIndex = 84
        Me._Text5_5.Text = "0"
        Me._Text5_5.Visible = False
        '
        'h_change
        '
        Me.h_change.BackColor = System.Drawing.SystemColors.Control
        Me.h_change.Cursor = System.Windows.Forms.Cursors.Default
        Me.h_change.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h_change.ForeColor = System.Drawing.SystemColors.ControlText
        Me.h_change.Location = New System.Drawing.Point(415, 263)
        Me.h_change.Name = "h_change"
        Me.h_change.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h_change.Size = New System.Drawing.Size(143, 37)
        Me.h_change.TabIndex = 49
        Me.h_change.Text = "He&At Change"
        Me.h_change.UseVisualStyleBackColor = False
        '
        '_Text5_6
        '
        Me._Text5_6.AcceptsReturn = True
        Me._Text5_6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_6.Location = New System.Drawing.Point(928, 16)
        Me._Text5_6.MaxLength = 0
        Me._Text5_6.Name = "_Text5_6"
        Me._Text5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_6.Size = New System.Drawing.Size(30, 23)
        Me._Text5_6.TabIndex = 83
        Me._Text5_6.Text = "0"
        Me._Text5_6.Visible = False
        '
        '_Text5_2
        '
        Me._Text5_2.AcceptsReturn = True
        Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_2.Location = New System.Drawing.Point(245, 249)
        Me._Text5_2.MaxLength = 0
        Me._Text5_2.Name = "_Text5_2"
        Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_2.Size = New System.Drawing.Size(39, 23)
        Me._Text5_2.TabIndex = 45
        Me._Text5_2.Text = "1"
        '
        '_Text5_7
        '
        Me._Text5_7.AcceptsReturn = True
        Me._Text5_7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_7.Location = New System.Drawing.Point(934, 18)
        Me._Text5_7.MaxLength = 0
        Me._Text5_7.Name = "_Text5_7"
        Me._Text5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_7.Size = New System.Drawing.Size(22, 23)
        Me._Text5_7.TabIndex = 82
        Me._Text5_7.Text = "0"
        Me._Text5_7.Visible = False
        '
        '_Label8_0
        '
        Me._Label8_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_0.ForeColor = System.Drawing.Color.Blue
        Me._Label8_0.Location = New System.Drawing.Point(5, 249)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(222, 25)
        Me._Label8_0.TabIndex = 96
        Me._Label8_0.Text = "Component Heat Capacity"
        '
        '_Text5_8
        '
        Me._Text5_8.AcceptsReturn = True
        Me._Text5_8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_8.Location = New System.Drawing.Point(932, 19)
        Me._Text5_8.MaxLength = 0
        Me._Text5_8.Name = "_Text5_8"
        Me._Text5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_8.Size = New System.Drawing.Size(20, 23)
        Me._Text5_8.TabIndex = 81
        Me._Text5_8.Text = "0"
        Me._Text5_8.Visible = False
        '
        '_Text5_1
        '
        Me._Text5_1.AcceptsReturn = True
        Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_1.Location = New System.Drawing.Point(245, 221)
        Me._Text5_1.MaxLength = 0
        Me._Text5_1.Name = "_Text5_1"
        Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_1.Size = New System.Drawing.Size(39, 23)
        Me._Text5_1.TabIndex = 44
        Me._Text5_1.Text = "1"
        '
        '_Text5_9
        '
        Me._Text5_9.AcceptsReturn = True
        Me._Text5_9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_9.Location = New System.Drawing.Point(932, 16)
        Me._Text5_9.MaxLength = 0
        Me._Text5_9.Name = "_Text5_9"
        Me._Text5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_9.Size = New System.Drawing.Size(20, 23)
        Me._Text5_9.TabIndex = 80
        Me._Text5_9.Text = "0"
        Me._Text5_9.Visible = False
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_0.ForeColor = System.Drawing.Color.Blue
        Me._Label7_0.Location = New System.Drawing.Point(5, 221)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(212, 24)
        Me._Label7_0.TabIndex = 97
        Me._Label7_0.Text = "Component Flowrate"
        '
        '_Text5_10
        '
        Me._Text5_10.AcceptsReturn = True
        Me._Text5_10.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_10.Location = New System.Drawing.Point(939, 19)
        Me._Text5_10.MaxLength = 0
        Me._Text5_10.Name = "_Text5_10"
        Me._Text5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_10.Size = New System.Drawing.Size(19, 23)
        Me._Text5_10.TabIndex = 79
        Me._Text5_10.Text = "0"
        Me._Text5_10.Visible = False
        '
        'prod_comp
        '
        Me.prod_comp.BackColor = System.Drawing.SystemColors.Control
        Me.prod_comp.Cursor = System.Windows.Forms.Cursors.Default
        Me.prod_comp.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod_comp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.prod_comp.Location = New System.Drawing.Point(415, 224)
        Me.prod_comp.Name = "prod_comp"
        Me.prod_comp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prod_comp.Size = New System.Drawing.Size(143, 36)
        Me.prod_comp.TabIndex = 48
        Me.prod_comp.Text = "Next &Comp. Product Stream"
        Me.prod_comp.UseVisualStyleBackColor = False
        '
        '_Text5_11
        '
        Me._Text5_11.AcceptsReturn = True
        Me._Text5_11.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_11.Location = New System.Drawing.Point(928, 17)
        Me._Text5_11.MaxLength = 0
        Me._Text5_11.Name = "_Text5_11"
        Me._Text5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_11.Size = New System.Drawing.Size(21, 23)
        Me._Text5_11.TabIndex = 78
        Me._Text5_11.Text = "0"
        Me._Text5_11.Visible = False
        '
        'com_name
        '
        Me.com_name.AcceptsReturn = True
        Me.com_name.BackColor = System.Drawing.SystemColors.Window
        Me.com_name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.com_name.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.com_name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.com_name.Location = New System.Drawing.Point(245, 196)
        Me.com_name.MaxLength = 0
        Me.com_name.Name = "com_name"
        Me.com_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.com_name.Size = New System.Drawing.Size(167, 23)
        Me.com_name.TabIndex = 43
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(748, 16)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(88, 29)
        Me.Command1.TabIndex = 51
        Me.Command1.Text = "c&Lear grid"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'en_okay
        '
        Me.en_okay.BackColor = System.Drawing.SystemColors.Window
        Me.en_okay.Cursor = System.Windows.Forms.Cursors.Default
        Me.en_okay.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en_okay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.en_okay.Location = New System.Drawing.Point(415, 113)
        Me.en_okay.Name = "en_okay"
        Me.en_okay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.en_okay.Size = New System.Drawing.Size(135, 33)
        Me.en_okay.TabIndex = 40
        Me.en_okay.Text = "&Okay"
        Me.en_okay.UseVisualStyleBackColor = False
        '
        'pstreams
        '
        Me.pstreams.AcceptsReturn = True
        Me.pstreams.BackColor = System.Drawing.SystemColors.Window
        Me.pstreams.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pstreams.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pstreams.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pstreams.Location = New System.Drawing.Point(264, 60)
        Me.pstreams.MaxLength = 0
        Me.pstreams.Name = "pstreams"
        Me.pstreams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pstreams.Size = New System.Drawing.Size(56, 23)
        Me.pstreams.TabIndex = 38
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Window
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(8, 196)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(204, 23)
        Me.Label38.TabIndex = 98
        Me.Label38.Text = "Component Name"
        '
        'en_print
        '
        Me.en_print.BackColor = System.Drawing.SystemColors.Control
        Me.en_print.Cursor = System.Windows.Forms.Cursors.Default
        Me.en_print.Enabled = False
        Me.en_print.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en_print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.en_print.Location = New System.Drawing.Point(842, 24)
        Me.en_print.Name = "en_print"
        Me.en_print.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.en_print.Size = New System.Drawing.Size(57, 29)
        Me.en_print.TabIndex = 50
        Me.en_print.Text = "Print"
        Me.en_print.UseVisualStyleBackColor = False
        Me.en_print.Visible = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(682, 18)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(60, 24)
        Me.Command2.TabIndex = 52
        Me.Command2.Text = "&Save"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Window
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(8, 169)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(212, 23)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "Temperature"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Window
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(6, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(243, 30)
        Me.Label20.TabIndex = 103
        Me.Label20.Text = "Number of Feed Streams ?"
        '
        'next_comp
        '
        Me.next_comp.BackColor = System.Drawing.SystemColors.Control
        Me.next_comp.Cursor = System.Windows.Forms.Cursors.Default
        Me.next_comp.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.next_comp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.next_comp.Location = New System.Drawing.Point(415, 182)
        Me.next_comp.Name = "next_comp"
        Me.next_comp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.next_comp.Size = New System.Drawing.Size(143, 37)
        Me.next_comp.TabIndex = 47
        Me.next_comp.Text = "&Next Comp."
        Me.next_comp.UseVisualStyleBackColor = False
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.Color.Blue
        Me._Label2_0.Location = New System.Drawing.Point(7, 59)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(242, 30)
        Me._Label2_0.TabIndex = 102
        Me._Label2_0.Text = "Number of Product Streams ?"
        '
        'n_num_lab
        '
        Me.n_num_lab.BackColor = System.Drawing.SystemColors.Window
        Me.n_num_lab.Cursor = System.Windows.Forms.Cursors.Default
        Me.n_num_lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n_num_lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.n_num_lab.Location = New System.Drawing.Point(316, 139)
        Me.n_num_lab.Name = "n_num_lab"
        Me.n_num_lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.n_num_lab.Size = New System.Drawing.Size(38, 18)
        Me.n_num_lab.TabIndex = 87
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.Blue
        Me._Label3_0.Location = New System.Drawing.Point(330, 18)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(284, 31)
        Me._Label3_0.TabIndex = 101
        Me._Label3_0.Text = "Number of Phase change/reactions ?"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Window
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(9, 137)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(222, 23)
        Me.Label39.TabIndex = 93
        Me.Label39.Text = "Number of components"
        '
        '_Label10_1
        '
        Me._Label10_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_1.ForeColor = System.Drawing.Color.Red
        Me._Label10_1.Location = New System.Drawing.Point(246, 98)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_1.Size = New System.Drawing.Size(118, 30)
        Me._Label10_1.TabIndex = 94
        Me._Label10_1.Text = "Enter Data :"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Window
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(9, 98)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(145, 30)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "For Feed Stream :"
        '
        'nstream
        '
        Me.nstream.BackColor = System.Drawing.SystemColors.Window
        Me.nstream.Cursor = System.Windows.Forms.Cursors.Default
        Me.nstream.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nstream.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nstream.Location = New System.Drawing.Point(162, 98)
        Me.nstream.Name = "nstream"
        Me.nstream.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nstream.Size = New System.Drawing.Size(30, 30)
        Me.nstream.TabIndex = 95
        '
        'DataGridHeat
        '
        Me.DataGridHeat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridHeat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13})
        Me.DataGridHeat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridHeat.Location = New System.Drawing.Point(0, 0)
        Me.DataGridHeat.Name = "DataGridHeat"
        Me.DataGridHeat.RowTemplate.Height = 24
        Me.DataGridHeat.Size = New System.Drawing.Size(1042, 156)
        Me.DataGridHeat.TabIndex = 124
        '
        'Column3
        '
        Me.Column3.HeaderText = ""
        Me.Column3.Name = "Column3"
        '
        'Column6
        '
        Me.Column6.HeaderText = ""
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = ""
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = ""
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = ""
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = ""
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = ""
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = ""
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = ""
        Me.Column13.Name = "Column13"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Window
        Me.Frame2.Controls.Add(Me.molgrid)
        Me.Frame2.Controls.Add(Me.Label81)
        Me.Frame2.Controls.Add(Me.Label80)
        Me.Frame2.Controls.Add(Me.Label79)
        Me.Frame2.Controls.Add(Me.unitf)
        Me.Frame2.Controls.Add(Me.Frammol)
        Me.Frame2.Controls.Add(Me.Command4)
        Me.Frame2.Controls.Add(Me.ptable)
        Me.Frame2.Controls.Add(Me.mol_clear)
        Me.Frame2.Controls.Add(Me.comp_name)
        Me.Frame2.Controls.Add(Me._data_1_0)
        Me.Frame2.Controls.Add(Me._data_1_1)
        Me.Frame2.Controls.Add(Me._data_1_2)
        Me.Frame2.Controls.Add(Me._data_1_3)
        Me.Frame2.Controls.Add(Me._data_1_4)
        Me.Frame2.Controls.Add(Me.mol_print)
        Me.Frame2.Controls.Add(Me.mol_save)
        Me.Frame2.Controls.Add(Me.Label44)
        Me.Frame2.Controls.Add(Me.Label45)
        Me.Frame2.Controls.Add(Me._data_label_0)
        Me.Frame2.Controls.Add(Me._data_label_1)
        Me.Frame2.Controls.Add(Me._data_label_2)
        Me.Frame2.Controls.Add(Me._data_label_3)
        Me.Frame2.Controls.Add(Me.Label46)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.Red
        Me.Frame2.Location = New System.Drawing.Point(1107, 394)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(51, 38)
        Me.Frame2.TabIndex = 159
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Mole Calculations"
        Me.Frame2.Visible = False
        '
        'molgrid
        '
        Me.molgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.molgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22})
        Me.molgrid.Location = New System.Drawing.Point(13, 429)
        Me.molgrid.Name = "molgrid"
        Me.molgrid.RowTemplate.Height = 24
        Me.molgrid.Size = New System.Drawing.Size(777, 76)
        Me.molgrid.TabIndex = 121
        '
        'Column14
        '
        Me.Column14.HeaderText = ""
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        Me.Column15.HeaderText = ""
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = ""
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = ""
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = ""
        Me.Column18.Name = "Column18"
        '
        'Column19
        '
        Me.Column19.HeaderText = ""
        Me.Column19.Name = "Column19"
        '
        'Column20
        '
        Me.Column20.HeaderText = ""
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = ""
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = ""
        Me.Column22.Name = "Column22"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(13, 398)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(790, 28)
        Me.Label81.TabIndex = 119
        Me.Label81.Text = "After the last compoents/elements details have been entered the results will appe" & _
            "ar in the Grid below."
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.SystemColors.Window
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(10, 197)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(762, 37)
        Me.Label80.TabIndex = 118
        Me.Label80.Text = "3. Enter details of each component, Click the Next Component button for each comp" & _
            "onent."
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.SystemColors.Window
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(10, 28)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(739, 32)
        Me.Label79.TabIndex = 117
        Me.Label79.Text = "1. Enter the number of components/elements within the compound and click the OK b" & _
            "utton."
        '
        'unitf
        '
        Me.unitf.BackColor = System.Drawing.SystemColors.Window
        Me.unitf.Controls.Add(Me.weights)
        Me.unitf.Controls.Add(Me.volume)
        Me.unitf.Controls.Add(Me.massv)
        Me.unitf.Controls.Add(Me.massmol)
        Me.unitf.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unitf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unitf.Location = New System.Drawing.Point(424, 119)
        Me.unitf.Name = "unitf"
        Me.unitf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.unitf.Size = New System.Drawing.Size(392, 64)
        Me.unitf.TabIndex = 109
        Me.unitf.TabStop = False
        Me.unitf.Text = "Select units to convert to mol fractions"
        '
        'weights
        '
        Me.weights.BackColor = System.Drawing.SystemColors.Window
        Me.weights.Cursor = System.Windows.Forms.Cursors.Default
        Me.weights.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weights.ForeColor = System.Drawing.SystemColors.ControlText
        Me.weights.Location = New System.Drawing.Point(10, 28)
        Me.weights.Name = "weights"
        Me.weights.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.weights.Size = New System.Drawing.Size(97, 19)
        Me.weights.TabIndex = 54
        Me.weights.TabStop = True
        Me.weights.Text = "% w/w"
        Me.weights.UseVisualStyleBackColor = False
        '
        'volume
        '
        Me.volume.BackColor = System.Drawing.SystemColors.Window
        Me.volume.Cursor = System.Windows.Forms.Cursors.Default
        Me.volume.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.volume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.volume.Location = New System.Drawing.Point(259, 28)
        Me.volume.Name = "volume"
        Me.volume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.volume.Size = New System.Drawing.Size(107, 20)
        Me.volume.TabIndex = 56
        Me.volume.TabStop = True
        Me.volume.Text = "% v/v"
        Me.volume.UseVisualStyleBackColor = False
        '
        'massv
        '
        Me.massv.BackColor = System.Drawing.SystemColors.Window
        Me.massv.Cursor = System.Windows.Forms.Cursors.Default
        Me.massv.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massv.Location = New System.Drawing.Point(125, 28)
        Me.massv.Name = "massv"
        Me.massv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massv.Size = New System.Drawing.Size(113, 23)
        Me.massv.TabIndex = 55
        Me.massv.TabStop = True
        Me.massv.Text = "% m/v"
        Me.massv.UseVisualStyleBackColor = False
        '
        'massmol
        '
        Me.massmol.BackColor = System.Drawing.SystemColors.Window
        Me.massmol.Cursor = System.Windows.Forms.Cursors.Default
        Me.massmol.Enabled = False
        Me.massmol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massmol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massmol.Location = New System.Drawing.Point(337, 13)
        Me.massmol.Name = "massmol"
        Me.massmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massmol.Size = New System.Drawing.Size(29, 18)
        Me.massmol.TabIndex = 57
        Me.massmol.TabStop = True
        Me.massmol.Text = "Mol"
        Me.massmol.UseVisualStyleBackColor = False
        Me.massmol.Visible = False
        '
        'Frammol
        '
        Me.Frammol.BackColor = System.Drawing.SystemColors.Window
        Me.Frammol.Controls.Add(Me.compn)
        Me.Frammol.Controls.Add(Me.mol_okay)
        Me.Frammol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frammol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frammol.Location = New System.Drawing.Point(141, 59)
        Me.Frammol.Name = "Frammol"
        Me.Frammol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frammol.Size = New System.Drawing.Size(439, 46)
        Me.Frammol.TabIndex = 107
        Me.Frammol.TabStop = False
        Me.Frammol.Text = "Enter number of components"
        '
        'compn
        '
        Me.compn.AcceptsReturn = True
        Me.compn.BackColor = System.Drawing.SystemColors.Window
        Me.compn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.compn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.compn.Location = New System.Drawing.Point(278, 18)
        Me.compn.MaxLength = 0
        Me.compn.Name = "compn"
        Me.compn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.compn.Size = New System.Drawing.Size(40, 23)
        Me.compn.TabIndex = 58
        Me.compn.Text = "1"
        '
        'mol_okay
        '
        Me.mol_okay.BackColor = System.Drawing.SystemColors.Control
        Me.mol_okay.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_okay.Enabled = False
        Me.mol_okay.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_okay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_okay.Location = New System.Drawing.Point(365, 20)
        Me.mol_okay.Name = "mol_okay"
        Me.mol_okay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_okay.Size = New System.Drawing.Size(39, 22)
        Me.mol_okay.TabIndex = 59
        Me.mol_okay.Text = "&Ok"
        Me.mol_okay.UseVisualStyleBackColor = False
        Me.mol_okay.Visible = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(615, 266)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(115, 36)
        Me.Command4.TabIndex = 65
        Me.Command4.Text = "&Calculate"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'ptable
        '
        Me.ptable.BackColor = System.Drawing.SystemColors.Control
        Me.ptable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ptable.Enabled = False
        Me.ptable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ptable.Location = New System.Drawing.Point(690, 69)
        Me.ptable.Name = "ptable"
        Me.ptable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ptable.Size = New System.Drawing.Size(82, 33)
        Me.ptable.TabIndex = 68
        Me.ptable.Text = "&P. table"
        Me.ptable.UseVisualStyleBackColor = False
        Me.ptable.Visible = False
        '
        'mol_clear
        '
        Me.mol_clear.BackColor = System.Drawing.SystemColors.Control
        Me.mol_clear.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_clear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_clear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_clear.Location = New System.Drawing.Point(617, 353)
        Me.mol_clear.Name = "mol_clear"
        Me.mol_clear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_clear.Size = New System.Drawing.Size(114, 35)
        Me.mol_clear.TabIndex = 70
        Me.mol_clear.Text = "&Clear grid"
        Me.mol_clear.UseVisualStyleBackColor = False
        '
        'comp_name
        '
        Me.comp_name.AcceptsReturn = True
        Me.comp_name.BackColor = System.Drawing.SystemColors.Window
        Me.comp_name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.comp_name.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comp_name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comp_name.Location = New System.Drawing.Point(490, 234)
        Me.comp_name.MaxLength = 0
        Me.comp_name.Name = "comp_name"
        Me.comp_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comp_name.Size = New System.Drawing.Size(240, 23)
        Me.comp_name.TabIndex = 60
        '
        '_data_1_0
        '
        Me._data_1_0.AcceptsReturn = True
        Me._data_1_0.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_0.Location = New System.Drawing.Point(488, 267)
        Me._data_1_0.MaxLength = 0
        Me._data_1_0.Name = "_data_1_0"
        Me._data_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_0.Size = New System.Drawing.Size(70, 23)
        Me._data_1_0.TabIndex = 61
        '
        '_data_1_1
        '
        Me._data_1_1.AcceptsReturn = True
        Me._data_1_1.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_1.Location = New System.Drawing.Point(488, 298)
        Me._data_1_1.MaxLength = 0
        Me._data_1_1.Name = "_data_1_1"
        Me._data_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_1.Size = New System.Drawing.Size(70, 23)
        Me._data_1_1.TabIndex = 62
        '
        '_data_1_2
        '
        Me._data_1_2.AcceptsReturn = True
        Me._data_1_2.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_2.Location = New System.Drawing.Point(488, 332)
        Me._data_1_2.MaxLength = 0
        Me._data_1_2.Name = "_data_1_2"
        Me._data_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_2.Size = New System.Drawing.Size(69, 23)
        Me._data_1_2.TabIndex = 63
        '
        '_data_1_3
        '
        Me._data_1_3.AcceptsReturn = True
        Me._data_1_3.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_3.Location = New System.Drawing.Point(488, 365)
        Me._data_1_3.MaxLength = 0
        Me._data_1_3.Name = "_data_1_3"
        Me._data_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_3.Size = New System.Drawing.Size(69, 23)
        Me._data_1_3.TabIndex = 64
        Me._data_1_3.Visible = False
        '
        '_data_1_4
        '
        Me._data_1_4.AcceptsReturn = True
        Me._data_1_4.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_4.Location = New System.Drawing.Point(755, 28)
        Me._data_1_4.MaxLength = 0
        Me._data_1_4.Name = "_data_1_4"
        Me._data_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_4.Size = New System.Drawing.Size(35, 23)
        Me._data_1_4.TabIndex = 105
        Me._data_1_4.Visible = False
        '
        'mol_print
        '
        Me.mol_print.BackColor = System.Drawing.SystemColors.Control
        Me.mol_print.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_print.Enabled = False
        Me.mol_print.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_print.Location = New System.Drawing.Point(599, 68)
        Me.mol_print.Name = "mol_print"
        Me.mol_print.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_print.Size = New System.Drawing.Size(85, 33)
        Me.mol_print.TabIndex = 67
        Me.mol_print.Text = "p&Rint"
        Me.mol_print.UseVisualStyleBackColor = False
        Me.mol_print.Visible = False
        '
        'mol_save
        '
        Me.mol_save.BackColor = System.Drawing.SystemColors.Control
        Me.mol_save.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_save.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_save.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_save.Location = New System.Drawing.Point(617, 308)
        Me.mol_save.Name = "mol_save"
        Me.mol_save.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_save.Size = New System.Drawing.Size(113, 31)
        Me.mol_save.TabIndex = 66
        Me.mol_save.Text = "&Save"
        Me.mol_save.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Window
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(625, 271)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(97, 28)
        Me.Label44.TabIndex = 116
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Window
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(10, 234)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(351, 26)
        Me.Label45.TabIndex = 115
        Me.Label45.Text = "Component Name"
        '
        '_data_label_0
        '
        Me._data_label_0.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_0.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
End Class
