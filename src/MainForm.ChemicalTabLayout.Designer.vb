Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart4()

        'lbcc2
        '
        Me.lbcc2.TabIndex = 133
        Me.lbcc2.Text = "Results"
        '
        'lbcc1
        '
        Me.lbcc1.AutoSize = True
        Me.lbcc1.Location = New System.Drawing.Point(508, 340)
        Me.lbcc1.Name = "lbcc1"
        Me.lbcc1.Size = New System.Drawing.Size(55, 17)
        Me.lbcc1.TabIndex = 132
        Me.lbcc1.Text = "Results"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(508, 313)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(55, 17)
        Me.Label107.TabIndex = 131
        Me.Label107.Text = "Results"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.Location = New System.Drawing.Point(507, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(384, 50)
        Me.Label11.TabIndex = 130
        Me.Label11.Text = "2 .  Enter the Properties of the Compound and press the Calculate Button :"
        '
        'lbinstru_2
        '
        Me.lbinstru_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinstru_2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbinstru_2.Location = New System.Drawing.Point(14, 12)
        Me.lbinstru_2.Name = "lbinstru_2"
        Me.lbinstru_2.Size = New System.Drawing.Size(847, 40)
        Me.lbinstru_2.TabIndex = 129
        Me.lbinstru_2.Text = "1. Enter the structure of the Compound, by placing a number within the Text Box fo" & _
            "r each element/bond /structure within the Compound., below :"
        '
        'tbox_molw
        '
        Me.tbox_molw.Location = New System.Drawing.Point(796, 226)
        Me.tbox_molw.Name = "tbox_molw"
        Me.tbox_molw.Size = New System.Drawing.Size(65, 22)
        Me.tbox_molw.TabIndex = 128
        '
        'lab_32
        '
        Me.lab_32.ForeColor = System.Drawing.Color.Red
        Me.lab_32.Location = New System.Drawing.Point(316, 278)
        Me.lab_32.Name = "lab_32"
        Me.lab_32.Size = New System.Drawing.Size(55, 23)
        Me.lab_32.TabIndex = 127
        Me.lab_32.Text = "RINGS:"
        '
        'lab_31
        '
        Me.lab_31.ForeColor = System.Drawing.Color.Blue
        Me.lab_31.Location = New System.Drawing.Point(311, 102)
        Me.lab_31.Name = "lab_31"
        Me.lab_31.Size = New System.Drawing.Size(114, 23)
        Me.lab_31.TabIndex = 126
        Me.lab_31.Text = "Terminal"
        '
        'lab_30
        '
        Me.lab_30.ForeColor = System.Drawing.Color.Red
        Me.lab_30.Location = New System.Drawing.Point(281, 59)
        Me.lab_30.Name = "lab_30"
        Me.lab_30.Size = New System.Drawing.Size(126, 24)
        Me.lab_30.TabIndex = 125
        Me.lab_30.Text = "Double Bond :"
        '
        'lab_29
        '
        Me.lab_29.ForeColor = System.Drawing.Color.DarkBlue
        Me.lab_29.Location = New System.Drawing.Point(508, 224)
        Me.lab_29.Name = "lab_29"
        Me.lab_29.Size = New System.Drawing.Size(239, 24)
        Me.lab_29.TabIndex = 124
        Me.lab_29.Text = "Molecular Weight ="
        '
        'lab_28
        '
        Me.lab_28.ForeColor = System.Drawing.Color.DarkBlue
        Me.lab_28.Location = New System.Drawing.Point(508, 184)
        Me.lab_28.Name = "lab_28"
        Me.lab_28.Size = New System.Drawing.Size(272, 26)
        Me.lab_28.TabIndex = 123
        Me.lab_28.Text = "Density of Saturated Vapour, kg/m^3 ="
        '
        'lab_27
        '
        Me.lab_27.ForeColor = System.Drawing.Color.DarkBlue
        Me.lab_27.Location = New System.Drawing.Point(508, 144)
        Me.lab_27.Name = "lab_27"
        Me.lab_27.Size = New System.Drawing.Size(188, 25)
        Me.lab_27.TabIndex = 122
        Me.lab_27.Text = "Liquid Density, kg/m^3 ="
        '
        'Lab_26
        '
        Me.Lab_26.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_26.Location = New System.Drawing.Point(320, 413)
        Me.Lab_26.Name = "Lab_26"
        Me.Lab_26.Size = New System.Drawing.Size(111, 23)
        Me.Lab_26.TabIndex = 121
        Me.Lab_26.Text = "6 - membered"
        '
        'Lab_25
        '
        Me.Lab_25.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_25.Location = New System.Drawing.Point(320, 379)
        Me.Lab_25.Name = "Lab_25"
        Me.Lab_25.Size = New System.Drawing.Size(110, 23)
        Me.Lab_25.TabIndex = 120
        Me.Lab_25.Text = "5 - membered"
        '
        'Lab_24
        '
        Me.Lab_24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_24.Location = New System.Drawing.Point(320, 348)
        Me.Lab_24.Name = "Lab_24"
        Me.Lab_24.Size = New System.Drawing.Size(111, 23)
        Me.Lab_24.TabIndex = 119
        Me.Lab_24.Text = "4 - membered"
        '
        'Lab_23
        '
        Me.Lab_23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_23.Location = New System.Drawing.Point(320, 319)
        Me.Lab_23.Name = "Lab_23"
        Me.Lab_23.Size = New System.Drawing.Size(114, 23)
        Me.Lab_23.TabIndex = 118
        Me.Lab_23.Text = "3-membered"
        '
        'Lab_22
        '
        Me.Lab_22.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_22.Location = New System.Drawing.Point(320, 236)
        Me.Lab_22.Name = "Lab_22"
        Me.Lab_22.Size = New System.Drawing.Size(81, 23)
        Me.Lab_22.TabIndex = 117
        Me.Lab_22.Text = "Triple Bond "
        '
        'Lab_21
        '
        Me.Lab_21.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_21.Location = New System.Drawing.Point(320, 188)
        Me.Lab_21.Name = "Lab_21"
        Me.Lab_21.Size = New System.Drawing.Size(90, 23)
        Me.Lab_21.TabIndex = 116
        Me.Lab_21.Text = "3,4 - position"
        '
        'Lab_20
        '
        Me.Lab_20.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_20.Location = New System.Drawing.Point(320, 134)
        Me.Lab_20.Name = "Lab_20"
        Me.Lab_20.Size = New System.Drawing.Size(93, 32)
        Me.Lab_20.TabIndex = 115
        Me.Lab_20.Text = "2,3- position"
        '
        'Lab_19
        '
        Me.Lab_19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_19.Location = New System.Drawing.Point(160, 187)
        Me.Lab_19.Name = "Lab_19"
        Me.Lab_19.Size = New System.Drawing.Size(57, 23)
        Me.Lab_19.TabIndex = 114
        Me.Lab_19.Text = "As"
        '
        'Lab_18
        '
        Me.Lab_18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_18.Location = New System.Drawing.Point(160, 156)
        Me.Lab_18.Name = "Lab_18"
        Me.Lab_18.Size = New System.Drawing.Size(57, 23)
        Me.Lab_18.TabIndex = 113
        Me.Lab_18.Text = "Sn"
        '
        'Lab_17
        '
        Me.Lab_17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_17.Location = New System.Drawing.Point(160, 123)
        Me.Lab_17.Name = "Lab_17"
        Me.Lab_17.Size = New System.Drawing.Size(57, 23)
        Me.Lab_17.TabIndex = 112
        Me.Lab_17.Text = "Al"
        '
        'Lab_16
        '
        Me.Lab_16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_16.Location = New System.Drawing.Point(160, 91)
        Me.Lab_16.Name = "Lab_16"
        Me.Lab_16.Size = New System.Drawing.Size(57, 24)
        Me.Lab_16.TabIndex = 111
        Me.Lab_16.Text = "Si"
        '
        'Lab_15
        '
        Me.Lab_15.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_15.Location = New System.Drawing.Point(160, 59)
        Me.Lab_15.Name = "Lab_15"
        Me.Lab_15.Size = New System.Drawing.Size(57, 23)
        Me.Lab_15.TabIndex = 110
        Me.Lab_15.Text = "Se"
        '
        'Lab_14
        '
        Me.Lab_14.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_14.Location = New System.Drawing.Point(16, 404)
        Me.Lab_14.Name = "Lab_14"
        Me.Lab_14.Size = New System.Drawing.Size(57, 23)
        Me.Lab_14.TabIndex = 109
        Me.Lab_14.Text = "I"
        '
        'Lab_13
        '
        Me.Lab_13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_13.Location = New System.Drawing.Point(16, 372)
        Me.Lab_13.Name = "Lab_13"
        Me.Lab_13.Size = New System.Drawing.Size(57, 23)
        Me.Lab_13.TabIndex = 108
        Me.Lab_13.Text = "Br"
        '
        'Lab_11
        '
        Me.Lab_11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_11.Location = New System.Drawing.Point(16, 341)
        Me.Lab_11.Name = "Lab_11"
        Me.Lab_11.Size = New System.Drawing.Size(57, 23)
        Me.Lab_11.TabIndex = 107
        Me.Lab_11.Text = "Cl"
        '
        'Lab_10
        '
        Me.Lab_10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_10.Location = New System.Drawing.Point(16, 313)
        Me.Lab_10.Name = "Lab_10"
        Me.Lab_10.Size = New System.Drawing.Size(57, 23)
        Me.Lab_10.TabIndex = 106
        Me.Lab_10.Text = "F"
        '
        'Lab_8
        '
        Me.Lab_8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_8.Location = New System.Drawing.Point(16, 278)
        Me.Lab_8.Name = "Lab_8"
        Me.Lab_8.Size = New System.Drawing.Size(57, 23)
        Me.Lab_8.TabIndex = 105
        Me.Lab_8.Text = "P"
        '
        'Lab_7
        '
        Me.Lab_7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_7.Location = New System.Drawing.Point(16, 250)
        Me.Lab_7.Name = "Lab_7"
        Me.Lab_7.Size = New System.Drawing.Size(57, 23)
        Me.Lab_7.TabIndex = 104
        Me.Lab_7.Text = "S"
        '
        'Lab_6
        '
        Me.Lab_6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_6.Location = New System.Drawing.Point(16, 220)
        Me.Lab_6.Name = "Lab_6"
        Me.Lab_6.Size = New System.Drawing.Size(57, 23)
        Me.Lab_6.TabIndex = 103
        Me.Lab_6.Text = "N"
        '
        'Lab_5
        '
        Me.Lab_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_5.Location = New System.Drawing.Point(16, 187)
        Me.Lab_5.Name = "Lab_5"
        Me.Lab_5.Size = New System.Drawing.Size(57, 23)
        Me.Lab_5.TabIndex = 102
        Me.Lab_5.Text = "O2"
        '
        'Lab_4
        '
        Me.Lab_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_4.Location = New System.Drawing.Point(16, 153)
        Me.Lab_4.Name = "Lab_4"
        Me.Lab_4.Size = New System.Drawing.Size(57, 23)
        Me.Lab_4.TabIndex = 101
        Me.Lab_4.Text = "O"
        '
        'Lab_3
        '
        Me.Lab_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_3.Location = New System.Drawing.Point(16, 123)
        Me.Lab_3.Name = "Lab_3"
        Me.Lab_3.Size = New System.Drawing.Size(65, 32)
        Me.Lab_3.TabIndex = 100
        Me.Lab_3.Text = "H in (OH)"
        '
        'Lab_2
        '
        Me.Lab_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_2.Location = New System.Drawing.Point(16, 90)
        Me.Lab_2.Name = "Lab_2"
        Me.Lab_2.Size = New System.Drawing.Size(57, 23)
        Me.Lab_2.TabIndex = 99
        Me.Lab_2.Text = "H"
        '
        'Lab_1
        '
        Me.Lab_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_1.Location = New System.Drawing.Point(16, 59)
        Me.Lab_1.Name = "Lab_1"
        Me.Lab_1.Size = New System.Drawing.Size(57, 23)
        Me.Lab_1.TabIndex = 98
        Me.Lab_1.Text = "C"
        '
        'btn_apply1
        '
        Me.btn_apply1.ForeColor = System.Drawing.Color.Red
        Me.btn_apply1.Location = New System.Drawing.Point(508, 267)
        Me.btn_apply1.Name = "btn_apply1"
        Me.btn_apply1.Size = New System.Drawing.Size(103, 30)
        Me.btn_apply1.TabIndex = 97
        Me.btn_apply1.Text = "&Calculate"
        '
        'tbox_sd
        '
        Me.tbox_sd.Location = New System.Drawing.Point(796, 183)
        Me.tbox_sd.Name = "tbox_sd"
        Me.tbox_sd.Size = New System.Drawing.Size(65, 22)
        Me.tbox_sd.TabIndex = 96
        '
        'tbox_id
        '
        Me.tbox_id.Location = New System.Drawing.Point(796, 144)
        Me.tbox_id.Name = "tbox_id"
        Me.tbox_id.Size = New System.Drawing.Size(65, 22)
        Me.tbox_id.TabIndex = 95
        '
        'tbox_24
        '
        Me.tbox_24.Location = New System.Drawing.Point(448, 411)
        Me.tbox_24.Name = "tbox_24"
        Me.tbox_24.Size = New System.Drawing.Size(35, 22)
        Me.tbox_24.TabIndex = 94
        '
        'tbox_23
        '
        Me.tbox_23.Location = New System.Drawing.Point(448, 379)
        Me.tbox_23.Name = "tbox_23"
        Me.tbox_23.Size = New System.Drawing.Size(35, 22)
        Me.tbox_23.TabIndex = 93
        '
        'tbox_22
        '
        Me.tbox_22.Location = New System.Drawing.Point(448, 346)
        Me.tbox_22.Name = "tbox_22"
        Me.tbox_22.Size = New System.Drawing.Size(35, 22)
        Me.tbox_22.TabIndex = 92
        '
        'tbox_21
        '
        Me.tbox_21.Location = New System.Drawing.Point(448, 316)
        Me.tbox_21.Name = "tbox_21"
        Me.tbox_21.Size = New System.Drawing.Size(35, 22)
        Me.tbox_21.TabIndex = 91
        '
        'tbox_20
        '
        Me.tbox_20.Location = New System.Drawing.Point(448, 236)
        Me.tbox_20.Name = "tbox_20"
        Me.tbox_20.Size = New System.Drawing.Size(35, 22)
        Me.tbox_20.TabIndex = 90
        '
        'tbox_19
        '
        Me.tbox_19.Location = New System.Drawing.Point(448, 188)
        Me.tbox_19.Name = "tbox_19"
        Me.tbox_19.Size = New System.Drawing.Size(35, 22)
        Me.tbox_19.TabIndex = 89
        '
        'tbox_18
        '
        Me.tbox_18.Location = New System.Drawing.Point(448, 136)
        Me.tbox_18.Name = "tbox_18"
        Me.tbox_18.Size = New System.Drawing.Size(35, 22)
        Me.tbox_18.TabIndex = 88
        '
        'tbox_17
        '
        Me.tbox_17.Location = New System.Drawing.Point(226, 186)
        Me.tbox_17.Name = "tbox_17"
        Me.tbox_17.Size = New System.Drawing.Size(35, 22)
        Me.tbox_17.TabIndex = 87
        '
        'tbox_16
        '
        Me.tbox_16.Location = New System.Drawing.Point(226, 153)
        Me.tbox_16.Name = "tbox_16"
        Me.tbox_16.Size = New System.Drawing.Size(35, 22)
        Me.tbox_16.TabIndex = 86
        '
        'tbox_15
        '
        Me.tbox_15.Location = New System.Drawing.Point(226, 123)
        Me.tbox_15.Name = "tbox_15"
        Me.tbox_15.Size = New System.Drawing.Size(35, 22)
        Me.tbox_15.TabIndex = 85
        '
        'tbox_14
        '
        Me.tbox_14.Location = New System.Drawing.Point(226, 91)
        Me.tbox_14.Name = "tbox_14"
        Me.tbox_14.Size = New System.Drawing.Size(35, 22)
        Me.tbox_14.TabIndex = 84
        '
        'tbox_13
        '
        Me.tbox_13.Location = New System.Drawing.Point(226, 59)
        Me.tbox_13.Name = "tbox_13"
        Me.tbox_13.Size = New System.Drawing.Size(35, 22)
        Me.tbox_13.TabIndex = 83
        '
        'tbox_12
        '
        Me.tbox_12.Location = New System.Drawing.Point(82, 405)
        Me.tbox_12.Name = "tbox_12"
        Me.tbox_12.Size = New System.Drawing.Size(35, 22)
        Me.tbox_12.TabIndex = 82
        '
        'tbox_11
        '
        Me.tbox_11.Location = New System.Drawing.Point(82, 373)
        Me.tbox_11.Name = "tbox_11"
        Me.tbox_11.Size = New System.Drawing.Size(35, 22)
        Me.tbox_11.TabIndex = 81
        '
        'tbox_10
        '
        Me.tbox_10.Location = New System.Drawing.Point(82, 341)
        Me.tbox_10.Name = "tbox_10"
        Me.tbox_10.Size = New System.Drawing.Size(35, 22)
        Me.tbox_10.TabIndex = 80
        '
        'tbox_9
        '
        Me.tbox_9.Location = New System.Drawing.Point(82, 311)
        Me.tbox_9.Name = "tbox_9"
        Me.tbox_9.Size = New System.Drawing.Size(35, 22)
        Me.tbox_9.TabIndex = 79
        '
        'tbox_8
        '
        Me.tbox_8.Location = New System.Drawing.Point(82, 278)
        Me.tbox_8.Name = "tbox_8"
        Me.tbox_8.Size = New System.Drawing.Size(35, 22)
        Me.tbox_8.TabIndex = 78
        '
        'tbox_7
        '
        Me.tbox_7.Location = New System.Drawing.Point(82, 246)
        Me.tbox_7.Name = "tbox_7"
        Me.tbox_7.Size = New System.Drawing.Size(35, 22)
        Me.tbox_7.TabIndex = 77
        '
        'tbox_6
        '
        Me.tbox_6.Location = New System.Drawing.Point(82, 217)
        Me.tbox_6.Name = "tbox_6"
        Me.tbox_6.Size = New System.Drawing.Size(35, 22)
        Me.tbox_6.TabIndex = 76
        '
        'Tbox_5
        '
        Me.Tbox_5.Location = New System.Drawing.Point(82, 185)
        Me.Tbox_5.Name = "Tbox_5"
        Me.Tbox_5.Size = New System.Drawing.Size(35, 22)
        Me.Tbox_5.TabIndex = 75
        '
        'TBox_4
        '
        Me.TBox_4.Location = New System.Drawing.Point(82, 153)
        Me.TBox_4.Name = "TBox_4"
        Me.TBox_4.Size = New System.Drawing.Size(35, 22)
        Me.TBox_4.TabIndex = 74
        '
        'tbox_3
        '
        Me.tbox_3.Location = New System.Drawing.Point(82, 123)
        Me.tbox_3.Name = "tbox_3"
        Me.tbox_3.Size = New System.Drawing.Size(35, 22)
        Me.tbox_3.TabIndex = 73
        '
        'tbox_2
        '
        Me.tbox_2.Location = New System.Drawing.Point(82, 90)
        Me.tbox_2.Name = "tbox_2"
        Me.tbox_2.Size = New System.Drawing.Size(35, 22)
        Me.tbox_2.TabIndex = 72
        '
        'tbox_1
        '
        Me.tbox_1.Location = New System.Drawing.Point(82, 58)
        Me.tbox_1.Name = "tbox_1"
        Me.tbox_1.Size = New System.Drawing.Size(36, 22)
        Me.tbox_1.TabIndex = 71
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.Panel1_grpbx2)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(204, 125)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Group_box_2"
        Me.GroupBox2.Visible = False
        '
        'Panel1_grpbx2
        '
        Me.Panel1_grpbx2.AutoScroll = True
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_8)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_6)
        Me.Panel1_grpbx2.Controls.Add(Me.Label106)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_5)
        Me.Panel1_grpbx2.Controls.Add(Me.lbinstru_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_13)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_7)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc5)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_3)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_21)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_2)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_17)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_1)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_7)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_6)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_12)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_5)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc4)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_11)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_3)
        Me.Panel1_grpbx2.Controls.Add(Me.lbpedcap)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_2)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_10)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc3)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_20)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_19)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc2)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_18)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_16)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_15)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_14)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_3)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_9)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_8)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_2)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_3)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_2)
        Me.Panel1_grpbx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1_grpbx2.Location = New System.Drawing.Point(3, 18)
        Me.Panel1_grpbx2.Name = "Panel1_grpbx2"
        Me.Panel1_grpbx2.Size = New System.Drawing.Size(198, 104)
        Me.Panel1_grpbx2.TabIndex = 97
        '
        'btn_chem_8
        '
        Me.btn_chem_8.ForeColor = System.Drawing.Color.Red
        Me.btn_chem_8.Location = New System.Drawing.Point(866, 359)
        Me.btn_chem_8.Name = "btn_chem_8"
        Me.btn_chem_8.Size = New System.Drawing.Size(87, 31)
        Me.btn_chem_8.TabIndex = 49
        Me.btn_chem_8.Text = "&Calculate"
        '
        'lab_chem_ans_6
        '
        Me.lab_chem_ans_6.Location = New System.Drawing.Point(187, 245)
        Me.lab_chem_ans_6.Name = "lab_chem_ans_6"
        Me.lab_chem_ans_6.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_6.TabIndex = 60
        Me.lab_chem_ans_6.Text = "0"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.SystemColors.Window
        Me.Label106.Location = New System.Drawing.Point(180, 380)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(100, 20)
        Me.Label106.TabIndex = 96
        Me.Label106.Text = "Results :"
        '
        'lab_chem_ans_5
        '
        Me.lab_chem_ans_5.Location = New System.Drawing.Point(187, 204)
        Me.lab_chem_ans_5.Name = "lab_chem_ans_5"
        Me.lab_chem_ans_5.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_5.TabIndex = 59
        Me.lab_chem_ans_5.Text = "0"
        '
        'lbinstru_1
        '
        Me.lbinstru_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinstru_1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbinstru_1.Location = New System.Drawing.Point(458, 10)
        Me.lbinstru_1.Name = "lbinstru_1"
        Me.lbinstru_1.Size = New System.Drawing.Size(581, 176)
        Me.lbinstru_1.TabIndex = 79
        Me.lbinstru_1.Text = "Label11"
        '
        'lab_chem_ans_4
        '
        Me.lab_chem_ans_4.Location = New System.Drawing.Point(186, 163)
        Me.lab_chem_ans_4.Name = "lab_chem_ans_4"
        Me.lab_chem_ans_4.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_4.TabIndex = 58
        Me.lab_chem_ans_4.Text = "0"
        '
        'lab_chem_ans_13
        '
        Me.lab_chem_ans_13.Location = New System.Drawing.Point(277, 248)
        Me.lab_chem_ans_13.Name = "lab_chem_ans_13"
        Me.lab_chem_ans_13.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_13.TabIndex = 74
        Me.lab_chem_ans_13.Text = "0"
        '
        'lab_chem_ans_7
        '
        Me.lab_chem_ans_7.Location = New System.Drawing.Point(186, 295)
        Me.lab_chem_ans_7.Name = "lab_chem_ans_7"
        Me.lab_chem_ans_7.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_7.TabIndex = 55
        Me.lab_chem_ans_7.Text = "0"
        '
        'lbc5
        '
        Me.lbc5.AutoSize = True
        Me.lbc5.BackColor = System.Drawing.SystemColors.Window
        Me.lbc5.Location = New System.Drawing.Point(657, 415)
        Me.lbc5.Name = "lbc5"
        Me.lbc5.Size = New System.Drawing.Size(51, 17)
        Me.lbc5.TabIndex = 90
        Me.lbc5.Text = "Label5"
        '
        'lab_chem_ans_3
        '
        Me.lab_chem_ans_3.Location = New System.Drawing.Point(186, 119)
        Me.lab_chem_ans_3.Name = "lab_chem_ans_3"
        Me.lab_chem_ans_3.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_3.TabIndex = 54
        Me.lab_chem_ans_3.Text = "0"
        '
        'lab_chem_ans_21
        '
        Me.lab_chem_ans_21.Location = New System.Drawing.Point(365, 291)
        Me.lab_chem_ans_21.Name = "lab_chem_ans_21"
        Me.lab_chem_ans_21.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_21.TabIndex = 73
        Me.lab_chem_ans_21.Text = "0"
        '
        'lab_chem_ans_2
        '
        Me.lab_chem_ans_2.Location = New System.Drawing.Point(186, 75)
        Me.lab_chem_ans_2.Name = "lab_chem_ans_2"
        Me.lab_chem_ans_2.Size = New System.Drawing.Size(83, 24)
        Me.lab_chem_ans_2.TabIndex = 53
        Me.lab_chem_ans_2.Text = "0"
        '
        'lab_chem_ans_17
        '
        Me.lab_chem_ans_17.Location = New System.Drawing.Point(366, 122)
        Me.lab_chem_ans_17.Name = "lab_chem_ans_17"
        Me.lab_chem_ans_17.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_17.TabIndex = 72
        Me.lab_chem_ans_17.Text = "0"
        '
        'lab_chem_ans_1
        '
        Me.lab_chem_ans_1.Location = New System.Drawing.Point(187, 32)
        Me.lab_chem_ans_1.Name = "lab_chem_ans_1"
        Me.lab_chem_ans_1.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_1.TabIndex = 52
        Me.lab_chem_ans_1.Text = "0"
        '
        'btn_chem_7
        '
        Me.btn_chem_7.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_7.Location = New System.Drawing.Point(3, 288)
        Me.btn_chem_7.Name = "btn_chem_7"
        Me.btn_chem_7.Size = New System.Drawing.Size(177, 41)
        Me.btn_chem_7.TabIndex = 48
        Me.btn_chem_7.Text = "&Miscell."
        '
        'btn_chem_6
        '
        Me.btn_chem_6.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_6.Location = New System.Drawing.Point(3, 244)
        Me.btn_chem_6.Name = "btn_chem_6"
        Me.btn_chem_6.Size = New System.Drawing.Size(177, 41)
        Me.btn_chem_6.TabIndex = 47
        Me.btn_chem_6.Text = "&Sulphur"
        '
        'lab_chem_ans_12
        '
        Me.lab_chem_ans_12.Location = New System.Drawing.Point(277, 207)
        Me.lab_chem_ans_12.Name = "lab_chem_ans_12"
        Me.lab_chem_ans_12.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_12.TabIndex = 71
        Me.lab_chem_ans_12.Text = "0"
        '
        'btn_chem_5
        '
        Me.btn_chem_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_5.Location = New System.Drawing.Point(3, 202)
        Me.btn_chem_5.Name = "btn_chem_5"
        Me.btn_chem_5.Size = New System.Drawing.Size(177, 40)
        Me.btn_chem_5.TabIndex = 46
        Me.btn_chem_5.Text = "n&Itrogen"
        '
        'lbc4
        '
        Me.lbc4.AutoSize = True
        Me.lbc4.BackColor = System.Drawing.SystemColors.Window
        Me.lbc4.Location = New System.Drawing.Point(657, 388)
        Me.lbc4.Name = "lbc4"
        Me.lbc4.Size = New System.Drawing.Size(51, 17)
        Me.lbc4.TabIndex = 87
        Me.lbc4.Text = "Label4"
        '
        'btn_chem_4
        '
        Me.btn_chem_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_4.Location = New System.Drawing.Point(3, 159)
        Me.btn_chem_4.Name = "btn_chem_4"
        Me.btn_chem_4.Size = New System.Drawing.Size(177, 40)
        Me.btn_chem_4.TabIndex = 45
        Me.btn_chem_4.Text = "&Oxygen"
        '
        'lab_chem_ans_11
        '
        Me.lab_chem_ans_11.Location = New System.Drawing.Point(276, 166)
        Me.lab_chem_ans_11.Name = "lab_chem_ans_11"
        Me.lab_chem_ans_11.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_11.TabIndex = 70
        Me.lab_chem_ans_11.Text = "0"
        '
        'btn_chem_3
        '
        Me.btn_chem_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_3.Location = New System.Drawing.Point(3, 116)
        Me.btn_chem_3.Name = "btn_chem_3"
        Me.btn_chem_3.Size = New System.Drawing.Size(177, 41)
        Me.btn_chem_3.TabIndex = 44
        Me.btn_chem_3.Text = "&Halogen"
        '
        'lbpedcap
        '
        Me.lbpedcap.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpedcap.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbpedcap.Location = New System.Drawing.Point(455, 189)
        Me.lbpedcap.Name = "lbpedcap"
        Me.lbpedcap.Size = New System.Drawing.Size(519, 72)
        Me.lbpedcap.TabIndex = 80
        Me.lbpedcap.Text = "lbpedcap"
        '
        'btn_chem_2
        '
        Me.btn_chem_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_2.Location = New System.Drawing.Point(3, 74)
        Me.btn_chem_2.Name = "btn_chem_2"
        Me.btn_chem_2.Size = New System.Drawing.Size(177, 40)
        Me.btn_chem_2.TabIndex = 43
        Me.btn_chem_2.Text = "&Ring "
        '
        'lab_chem_ans_10
        '
        Me.lab_chem_ans_10.Location = New System.Drawing.Point(276, 122)
        Me.lab_chem_ans_10.Name = "lab_chem_ans_10"
        Me.lab_chem_ans_10.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_10.TabIndex = 69
        Me.lab_chem_ans_10.Text = "0"
        '
        'btn_chem_1
        '
        Me.btn_chem_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_1.Location = New System.Drawing.Point(3, 33)
        Me.btn_chem_1.Name = "btn_chem_1"
        Me.btn_chem_1.Size = New System.Drawing.Size(177, 41)
        Me.btn_chem_1.TabIndex = 42
        Me.btn_chem_1.Text = "&Non-ring"
        '
        'lbc3
        '
        Me.lbc3.AutoSize = True
        Me.lbc3.BackColor = System.Drawing.SystemColors.Window
        Me.lbc3.Location = New System.Drawing.Point(286, 442)
        Me.lbc3.Name = "lbc3"
        Me.lbc3.Size = New System.Drawing.Size(51, 17)
        Me.lbc3.TabIndex = 86
        Me.lbc3.Text = "Label3"
        '
        'lab_chem_ans_20
        '
        Me.lab_chem_ans_20.Location = New System.Drawing.Point(366, 248)
        Me.lab_chem_ans_20.Name = "lab_chem_ans_20"
        Me.lab_chem_ans_20.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_20.TabIndex = 68
        Me.lab_chem_ans_20.Text = "0"
        '
        'lab_chem_ans_19
        '
        Me.lab_chem_ans_19.Location = New System.Drawing.Point(366, 207)
        Me.lab_chem_ans_19.Name = "lab_chem_ans_19"
        Me.lab_chem_ans_19.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_19.TabIndex = 67
        Me.lab_chem_ans_19.Text = "0"
        '
        'lbc2
        '
        Me.lbc2.AutoSize = True
        Me.lbc2.BackColor = System.Drawing.SystemColors.Window
        Me.lbc2.Location = New System.Drawing.Point(286, 412)
        Me.lbc2.Name = "lbc2"
        Me.lbc2.Size = New System.Drawing.Size(51, 17)
        Me.lbc2.TabIndex = 84
        Me.lbc2.Text = "Label2"
        '
        'lab_chem_ans_18
        '
        Me.lab_chem_ans_18.Location = New System.Drawing.Point(366, 166)
        Me.lab_chem_ans_18.Name = "lab_chem_ans_18"
        Me.lab_chem_ans_18.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_18.TabIndex = 66
        Me.lab_chem_ans_18.Text = "0"
        '
        'lab_chem_ans_16
        '
        Me.lab_chem_ans_16.Location = New System.Drawing.Point(366, 78)
        Me.lab_chem_ans_16.Name = "lab_chem_ans_16"
        Me.lab_chem_ans_16.Size = New System.Drawing.Size(83, 24)
        Me.lab_chem_ans_16.TabIndex = 65
        Me.lab_chem_ans_16.Text = "0"
        '
        'lbc1
        '
        Me.lbc1.AutoSize = True
        Me.lbc1.BackColor = System.Drawing.SystemColors.Window
        Me.lbc1.Location = New System.Drawing.Point(286, 381)
        Me.lbc1.Name = "lbc1"
        Me.lbc1.Size = New System.Drawing.Size(51, 17)
        Me.lbc1.TabIndex = 82
        Me.lbc1.Text = "Label1"
        '
        'lab_chem_ans_15
        '
        Me.lab_chem_ans_15.Location = New System.Drawing.Point(366, 35)
        Me.lab_chem_ans_15.Name = "lab_chem_ans_15"
        Me.lab_chem_ans_15.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_15.TabIndex = 64
        Me.lab_chem_ans_15.Text = "0"
        '
        'lab_chem_ans_14
        '
        Me.lab_chem_ans_14.Location = New System.Drawing.Point(275, 292)
        Me.lab_chem_ans_14.Name = "lab_chem_ans_14"
        Me.lab_chem_ans_14.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_14.TabIndex = 63
        Me.lab_chem_ans_14.Text = "0"
        '
        'lab_chem_name_4
        '
        Me.lab_chem_name_4.Location = New System.Drawing.Point(455, 356)
        Me.lab_chem_name_4.Name = "lab_chem_name_4"
        Me.lab_chem_name_4.Size = New System.Drawing.Size(271, 23)
        Me.lab_chem_name_4.TabIndex = 78
        Me.lab_chem_name_4.Text = "Label8"
        '
        'lab_chem_name_3
        '
        Me.lab_chem_name_3.Location = New System.Drawing.Point(455, 328)
        Me.lab_chem_name_3.Name = "lab_chem_name_3"
        Me.lab_chem_name_3.Size = New System.Drawing.Size(274, 24)
        Me.lab_chem_name_3.TabIndex = 77
        Me.lab_chem_name_3.Text = "Label7"
        '
        'txt_chem_1
        '
        Me.txt_chem_1.Location = New System.Drawing.Point(783, 273)
        Me.txt_chem_1.Name = "txt_chem_1"
        Me.txt_chem_1.Size = New System.Drawing.Size(58, 22)
        Me.txt_chem_1.TabIndex = 50
        '
        'lab_chem_ans_9
        '
        Me.lab_chem_ans_9.Location = New System.Drawing.Point(276, 78)
        Me.lab_chem_ans_9.Name = "lab_chem_ans_9"
        Me.lab_chem_ans_9.Size = New System.Drawing.Size(83, 24)
        Me.lab_chem_ans_9.TabIndex = 57
        Me.lab_chem_ans_9.Text = "0"
        '
        'txt_chem_4
        '
        Me.txt_chem_4.Location = New System.Drawing.Point(783, 360)
        Me.txt_chem_4.Name = "txt_chem_4"
        Me.txt_chem_4.Size = New System.Drawing.Size(58, 22)
        Me.txt_chem_4.TabIndex = 76
        '
        'lab_chem_ans_8
        '
        Me.lab_chem_ans_8.Location = New System.Drawing.Point(277, 35)
        Me.lab_chem_ans_8.Name = "lab_chem_ans_8"
        Me.lab_chem_ans_8.Size = New System.Drawing.Size(83, 23)
        Me.lab_chem_ans_8.TabIndex = 56
        Me.lab_chem_ans_8.Text = "0"
        '
        'txt_chem_2
        '
        Me.txt_chem_2.Location = New System.Drawing.Point(783, 301)
        Me.txt_chem_2.Name = "txt_chem_2"
        Me.txt_chem_2.Size = New System.Drawing.Size(58, 22)
        Me.txt_chem_2.TabIndex = 51
        '
        'txt_chem_3
        '
        Me.txt_chem_3.Location = New System.Drawing.Point(783, 332)
        Me.txt_chem_3.Name = "txt_chem_3"
        Me.txt_chem_3.Size = New System.Drawing.Size(58, 22)
        Me.txt_chem_3.TabIndex = 75
        '
        'lab_chem_name_1
        '
        Me.lab_chem_name_1.Location = New System.Drawing.Point(455, 268)
        Me.lab_chem_name_1.Name = "lab_chem_name_1"
        Me.lab_chem_name_1.Size = New System.Drawing.Size(277, 24)
        Me.lab_chem_name_1.TabIndex = 61
        Me.lab_chem_name_1.Text = "Label7"
        '
        'lab_chem_name_2
        '
        Me.lab_chem_name_2.Location = New System.Drawing.Point(455, 298)
        Me.lab_chem_name_2.Name = "lab_chem_name_2"
        Me.lab_chem_name_2.Size = New System.Drawing.Size(276, 24)
        Me.lab_chem_name_2.TabIndex = 62
        Me.lab_chem_name_2.Text = "Label8"
        '
        'grpbox_chemical
        '
        Me.grpbox_chemical.BackColor = System.Drawing.SystemColors.Window
        Me.grpbox_chemical.Controls.Add(Me.Panel1)
        Me.grpbox_chemical.Location = New System.Drawing.Point(1189, 49)
        Me.grpbox_chemical.Name = "grpbox_chemical"
        Me.grpbox_chemical.Size = New System.Drawing.Size(84, 89)
        Me.grpbox_chemical.TabIndex = 22
        Me.grpbox_chemical.TabStop = False
        Me.grpbox_chemical.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.btn_apply)
        Me.Panel1.Controls.Add(Me.vptemp)
        Me.Panel1.Controls.Add(Me.ptemp)
        Me.Panel1.Controls.Add(Me.cname)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.chem_lab_9)
        Me.Panel1.Controls.Add(Me.chem_lab_10)
        Me.Panel1.Controls.Add(Me.chem_lab_11)
        Me.Panel1.Controls.Add(Me.chem_lab_12)
        Me.Panel1.Controls.Add(Me.chem_lab_13)
        Me.Panel1.Controls.Add(Me.chem_lab_14)
        Me.Panel1.Controls.Add(Me.chem_lab_15)
        Me.Panel1.Controls.Add(Me.chem_lab_5)
        Me.Panel1.Controls.Add(Me.chem_lab_6)
        Me.Panel1.Controls.Add(Me.chem_lab_7)
        Me.Panel1.Controls.Add(Me.chem_lab_8)
        Me.Panel1.Controls.Add(Me.chem_lab_3)
        Me.Panel1.Controls.Add(Me.chem_lab_4)
        Me.Panel1.Controls.Add(Me.chem_lab_2)
        Me.Panel1.Controls.Add(Me.chem_lab_1)
        Me.Panel1.Controls.Add(Me.chem_lab_name)
        Me.Panel1.Controls.Add(Me.Combox_dataload)
        Me.Panel1.Controls.Add(Me.chem_lab_16)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(78, 68)
        Me.Panel1.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(539, 338)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(437, 34)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Adjust Temp. to recalculate Heat. Cap and Viscosity :-"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Location = New System.Drawing.Point(839, 390)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 29)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "VP Temp. (Deg. K)"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(541, 390)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(172, 33)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "Heat Temp. (Deg. K)"
        '
        'btn_apply
        '
        Me.btn_apply.ForeColor = System.Drawing.Color.Red
        Me.btn_apply.Location = New System.Drawing.Point(882, 427)
        Me.btn_apply.Name = "btn_apply"
        Me.btn_apply.Size = New System.Drawing.Size(84, 31)
        Me.btn_apply.TabIndex = 89
        Me.btn_apply.Text = "&Apply"
        '
        'vptemp
        '
        Me.vptemp.Location = New System.Drawing.Point(992, 390)
        Me.vptemp.Name = "vptemp"
        Me.vptemp.Size = New System.Drawing.Size(54, 22)
        Me.vptemp.TabIndex = 88
        Me.vptemp.Text = "298"
        '
        'ptemp
        '
        Me.ptemp.Location = New System.Drawing.Point(747, 390)
        Me.ptemp.Name = "ptemp"
        Me.ptemp.Size = New System.Drawing.Size(56, 22)
        Me.ptemp.TabIndex = 87
        Me.ptemp.Text = "298"
        '
        'cname
        '
        Me.cname.ForeColor = System.Drawing.Color.MediumBlue
        Me.cname.Location = New System.Drawing.Point(9, 49)
        Me.cname.Name = "cname"
        Me.cname.Size = New System.Drawing.Size(348, 17)
        Me.cname.TabIndex = 86
        Me.cname.Text = "Label8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(905, 290)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 17)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Label7"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(905, 253)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 17)
        Me.Label23.TabIndex = 83
        Me.Label23.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label24.Location = New System.Drawing.Point(905, 209)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 17)
        Me.Label24.TabIndex = 82
        Me.Label24.Text = "Label24"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(905, 166)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 17)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(905, 128)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 17)
        Me.Label26.TabIndex = 80
        Me.Label26.Text = "Label26"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(905, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(59, 17)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "Label27"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(374, 446)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(488, 24)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "Label28"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(374, 401)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 17)
        Me.Label29.TabIndex = 77
        Me.Label29.Text = "Label29"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(374, 359)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 17)
        Me.Label30.TabIndex = 76
        Me.Label30.Text = "Label30"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(374, 318)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(59, 17)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "Label31"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(374, 280)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(59, 17)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "Label32"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(374, 238)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 17)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "Label33"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(374, 196)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(59, 17)
        Me.Label34.TabIndex = 72
        Me.Label34.Text = "Label34"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(374, 157)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 17)
        Me.Label35.TabIndex = 71
        Me.Label35.Text = "Label35"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(374, 118)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(59, 17)
        Me.Label36.TabIndex = 70
        Me.Label36.Text = "Label36"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(374, 81)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(59, 17)
        Me.Label37.TabIndex = 69
        Me.Label37.Text = "Label37"
        '
        'chem_lab_9
        '
        Me.chem_lab_9.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_9.Location = New System.Drawing.Point(8, 401)
        Me.chem_lab_9.Name = "chem_lab_9"
        Me.chem_lab_9.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_9.TabIndex = 68
        Me.chem_lab_9.Text = "Label16"
    End Sub

End Class
