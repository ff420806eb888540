Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks

Partial Friend Class matform
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'dmat
        '
        Me.dmat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmat.Location = New System.Drawing.Point(101, 30)
        Me.dmat.MaxLength = 0
        Me.dmat.Name = "dmat"
        Me.dmat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmat.Size = New System.Drawing.Size(37, 29)
        Me.dmat.TabIndex = 127
        Me.dmat.Text = "1"
        '
        'amat
        '
        Me.amat.AcceptsReturn = True
        Me.amat.BackColor = System.Drawing.SystemColors.Window
        Me.amat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.amat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.amat.Location = New System.Drawing.Point(98, 78)
        Me.amat.MaxLength = 0
        Me.amat.Name = "amat"
        Me.amat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.amat.Size = New System.Drawing.Size(38, 25)
        Me.amat.TabIndex = 126
        Me.amat.Text = ".5"
        '
        'rant
        '
        Me.rant.BackColor = System.Drawing.SystemColors.Control
        Me.rant.Cursor = System.Windows.Forms.Cursors.Default
        Me.rant.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rant.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rant.Location = New System.Drawing.Point(422, 18)
        Me.rant.Name = "rant"
        Me.rant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rant.Size = New System.Drawing.Size(75, 37)
        Me.rant.TabIndex = 125
        Me.rant.Text = "&Ranti"
        Me.rant.UseVisualStyleBackColor = False
        '
        'rflex
        '
        Me.rflex.BackColor = System.Drawing.SystemColors.Control
        Me.rflex.Cursor = System.Windows.Forms.Cursors.Default
        Me.rflex.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rflex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rflex.Location = New System.Drawing.Point(562, 66)
        Me.rflex.Name = "rflex"
        Me.rflex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rflex.Size = New System.Drawing.Size(79, 36)
        Me.rflex.TabIndex = 124
        Me.rflex.Text = "R&flex"
        Me.rflex.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(236, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(146, 39)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "Rotation about origin clockwise"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(557, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(116, 48)
        Me.Label6.TabIndex = 132
        Me.Label6.Text = "Reflection in y=mx"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(8, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(87, 44)
        Me.Label7.TabIndex = 131
        Me.Label7.Text = "Diangnal Matrix"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(5, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(75, 29)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Angle"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(259, 295)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(169, 45)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Rotaion about origin anticlockwise "
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Window
        Me.Frame2.Controls.Add(Me.matadd)
        Me.Frame2.Controls.Add(Me.matmult)
        Me.Frame2.Controls.Add(Me.matsub)
        Me.Frame2.Controls.Add(Me.t1)
        Me.Frame2.Controls.Add(Me.t2)
        Me.Frame2.Controls.Add(Me.ncol)
        Me.Frame2.Controls.Add(Me.mapply)
        Me.Frame2.Controls.Add(Me._smat_0)
        Me.Frame2.Controls.Add(Me._smat_1)
        Me.Frame2.Controls.Add(Me._smat_2)
        Me.Frame2.Controls.Add(Me._smat_3)
        Me.Frame2.Controls.Add(Me._smat_4)
        Me.Frame2.Controls.Add(Me._smat_5)
        Me.Frame2.Controls.Add(Me._smat_6)
        Me.Frame2.Controls.Add(Me._smat_7)
        Me.Frame2.Controls.Add(Me._smat_8)
        Me.Frame2.Controls.Add(Me._smat_9)
        Me.Frame2.Controls.Add(Me._smat_10)
        Me.Frame2.Controls.Add(Me._smat_11)
        Me.Frame2.Controls.Add(Me._smat_12)
        Me.Frame2.Controls.Add(Me._smat_13)
        Me.Frame2.Controls.Add(Me._smat_14)
        Me.Frame2.Controls.Add(Me._smat_15)
        Me.Frame2.Controls.Add(Me._smat_16)
        Me.Frame2.Controls.Add(Me._smat_17)
        Me.Frame2.Controls.Add(Me._smat_18)
        Me.Frame2.Controls.Add(Me._smat_19)
        Me.Frame2.Controls.Add(Me._smat_20)
        Me.Frame2.Controls.Add(Me._smat_21)
        Me.Frame2.Controls.Add(Me._smat_22)
        Me.Frame2.Controls.Add(Me._smat_23)
        Me.Frame2.Controls.Add(Me._smat_24)
        Me.Frame2.Controls.Add(Me._smat_25)
        Me.Frame2.Controls.Add(Me._smat_26)
        Me.Frame2.Controls.Add(Me._smat_27)
        Me.Frame2.Controls.Add(Me._smat_28)
        Me.Frame2.Controls.Add(Me._smat_29)
        Me.Frame2.Controls.Add(Me._smat_30)
        Me.Frame2.Controls.Add(Me._smat_31)
        Me.Frame2.Controls.Add(Me._smat_32)
        Me.Frame2.Controls.Add(Me._smat_33)
        Me.Frame2.Controls.Add(Me._smat_34)
        Me.Frame2.Controls.Add(Me._smat_35)
        Me.Frame2.Controls.Add(Me._smat_36)
        Me.Frame2.Controls.Add(Me._smat_37)
        Me.Frame2.Controls.Add(Me._smat_38)
        Me.Frame2.Controls.Add(Me._smat_39)
        Me.Frame2.Controls.Add(Me._smat_40)
        Me.Frame2.Controls.Add(Me._smat_41)
        Me.Frame2.Controls.Add(Me._smat_42)
        Me.Frame2.Controls.Add(Me._smat_43)
        Me.Frame2.Controls.Add(Me._smat_44)
        Me.Frame2.Controls.Add(Me._smat_45)
        Me.Frame2.Controls.Add(Me._smat_46)
        Me.Frame2.Controls.Add(Me._smat_47)
        Me.Frame2.Controls.Add(Me._smat_48)
        Me.Frame2.Controls.Add(Me._smat_49)
        Me.Frame2.Controls.Add(Me._smat_50)
        Me.Frame2.Controls.Add(Me._smat_51)
        Me.Frame2.Controls.Add(Me._smat_52)
        Me.Frame2.Controls.Add(Me._smat_53)
        Me.Frame2.Controls.Add(Me._smat_54)
        Me.Frame2.Controls.Add(Me._smat_55)
        Me.Frame2.Controls.Add(Me._smat_56)
        Me.Frame2.Controls.Add(Me._smat_57)
        Me.Frame2.Controls.Add(Me._smat_58)
        Me.Frame2.Controls.Add(Me._smat_59)
        Me.Frame2.Controls.Add(Me._smat_60)
        Me.Frame2.Controls.Add(Me._smat_61)
        Me.Frame2.Controls.Add(Me._smat_62)
        Me.Frame2.Controls.Add(Me._smat_63)
        Me.Frame2.Controls.Add(Me._smat_64)
        Me.Frame2.Controls.Add(Me._smat_65)
        Me.Frame2.Controls.Add(Me._smat_66)
        Me.Frame2.Controls.Add(Me._smat_67)
        Me.Frame2.Controls.Add(Me._smat_68)
        Me.Frame2.Controls.Add(Me._smat_69)
        Me.Frame2.Controls.Add(Me._smat_70)
        Me.Frame2.Controls.Add(Me._smat_71)
        Me.Frame2.Controls.Add(Me._smat_72)
        Me.Frame2.Controls.Add(Me._smat_73)
        Me.Frame2.Controls.Add(Me._smat_74)
        Me.Frame2.Controls.Add(Me._smat_75)
        Me.Frame2.Controls.Add(Me._smat_76)
        Me.Frame2.Controls.Add(Me._smat_77)
        Me.Frame2.Controls.Add(Me._smat_78)
        Me.Frame2.Controls.Add(Me._smat_79)
        Me.Frame2.Controls.Add(Me._smat_80)
        Me.Frame2.Controls.Add(Me._smat_81)
        Me.Frame2.Controls.Add(Me._smat_82)
        Me.Frame2.Controls.Add(Me._smat_83)
        Me.Frame2.Controls.Add(Me._smat_84)
        Me.Frame2.Controls.Add(Me._smat_85)
        Me.Frame2.Controls.Add(Me._smat_86)
        Me.Frame2.Controls.Add(Me._smat_87)
        Me.Frame2.Controls.Add(Me._smat_88)
        Me.Frame2.Controls.Add(Me._smat_89)
        Me.Frame2.Controls.Add(Me._smat_90)
        Me.Frame2.Controls.Add(Me._smat_91)
        Me.Frame2.Controls.Add(Me._smat_92)
        Me.Frame2.Controls.Add(Me._smat_93)
        Me.Frame2.Controls.Add(Me._smat_94)
        Me.Frame2.Controls.Add(Me._smat_95)
        Me.Frame2.Controls.Add(Me._smat_96)
        Me.Frame2.Controls.Add(Me._smat_97)
        Me.Frame2.Controls.Add(Me._smat_98)
        Me.Frame2.Controls.Add(Me._smat_99)
        Me.Frame2.Controls.Add(Me._mans_0)
        Me.Frame2.Controls.Add(Me._mans_1)
        Me.Frame2.Controls.Add(Me._mans_2)
        Me.Frame2.Controls.Add(Me._mans_3)
        Me.Frame2.Controls.Add(Me._mans_4)
        Me.Frame2.Controls.Add(Me._mans_5)
        Me.Frame2.Controls.Add(Me._mans_6)
        Me.Frame2.Controls.Add(Me._mans_7)
        Me.Frame2.Controls.Add(Me._mans_8)
        Me.Frame2.Controls.Add(Me._mans_9)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Frame8)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.Red
        Me.Frame2.Location = New System.Drawing.Point(10, 246)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(969, 473)
        Me.Frame2.TabIndex = 235
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Solution Matrix"
        '
        'matadd
        '
        Me.matadd.BackColor = System.Drawing.SystemColors.Control
        Me.matadd.Cursor = System.Windows.Forms.Cursors.Default
        Me.matadd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.matadd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.matadd.Location = New System.Drawing.Point(217, 97)
        Me.matadd.Name = "matadd"
        Me.matadd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.matadd.Size = New System.Drawing.Size(108, 40)
        Me.matadd.TabIndex = 244
        Me.matadd.Text = "&Addition"
        Me.matadd.UseVisualStyleBackColor = False
        '
        'matmult
        '
        Me.matmult.BackColor = System.Drawing.SystemColors.Control
        Me.matmult.Cursor = System.Windows.Forms.Cursors.Default
        Me.matmult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.matmult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.matmult.Location = New System.Drawing.Point(217, 140)
        Me.matmult.Name = "matmult"
        Me.matmult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.matmult.Size = New System.Drawing.Size(108, 38)
        Me.matmult.TabIndex = 243
        Me.matmult.Text = "&Multiply"
        Me.matmult.UseVisualStyleBackColor = False
        '
        'matsub
        '
        Me.matsub.BackColor = System.Drawing.SystemColors.Control
        Me.matsub.Cursor = System.Windows.Forms.Cursors.Default
        Me.matsub.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.matsub.ForeColor = System.Drawing.SystemColors.ControlText
        Me.matsub.Location = New System.Drawing.Point(217, 183)
        Me.matsub.Name = "matsub"
        Me.matsub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.matsub.Size = New System.Drawing.Size(108, 39)
        Me.matsub.TabIndex = 242
        Me.matsub.Text = "&Subtract"
        Me.matsub.UseVisualStyleBackColor = False
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.SystemColors.Control
        Me.t1.Cursor = System.Windows.Forms.Cursors.Default
        Me.t1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t1.Location = New System.Drawing.Point(217, 226)
        Me.t1.Name = "t1"
        Me.t1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t1.Size = New System.Drawing.Size(108, 39)
        Me.t1.TabIndex = 241
        Me.t1.Text = "&Transpose 1"
        Me.t1.UseVisualStyleBackColor = False
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.SystemColors.Control
        Me.t2.Cursor = System.Windows.Forms.Cursors.Default
        Me.t2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t2.Location = New System.Drawing.Point(218, 268)
        Me.t2.Name = "t2"
        Me.t2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t2.Size = New System.Drawing.Size(108, 38)
        Me.t2.TabIndex = 240
        Me.t2.Text = "T&ranspose 2"
        Me.t2.UseVisualStyleBackColor = False
        '
        'ncol
        '
        Me.ncol.AcceptsReturn = True
        Me.ncol.BackColor = System.Drawing.SystemColors.Window
        Me.ncol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ncol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ncol.Location = New System.Drawing.Point(216, 48)
        Me.ncol.MaxLength = 0
        Me.ncol.Name = "ncol"
        Me.ncol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ncol.Size = New System.Drawing.Size(34, 30)
        Me.ncol.TabIndex = 238
        Me.ncol.Text = "1"
        '
        'mapply
        '
        Me.mapply.BackColor = System.Drawing.SystemColors.Control
        Me.mapply.Cursor = System.Windows.Forms.Cursors.Default
        Me.mapply.Enabled = False
        Me.mapply.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mapply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mapply.Location = New System.Drawing.Point(216, 246)
        Me.mapply.Name = "mapply"
        Me.mapply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mapply.Size = New System.Drawing.Size(108, 42)
        Me.mapply.TabIndex = 236
        Me.mapply.Text = "A&pply"
        Me.mapply.UseVisualStyleBackColor = False
        Me.mapply.Visible = False
        '
        '_smat_0
        '
        Me._smat_0.AutoSize = True
        Me._smat_0.BackColor = System.Drawing.SystemColors.Window
        Me._smat_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_0, CType(0, Short))
        Me._smat_0.Location = New System.Drawing.Point(398, 31)
        Me._smat_0.Name = "_smat_0"
        Me._smat_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_0.Size = New System.Drawing.Size(0, 16)
        Me._smat_0.TabIndex = 358
        Me._smat_0.Visible = False
        '
        '_smat_1
        '
        Me._smat_1.AutoSize = True
        Me._smat_1.BackColor = System.Drawing.SystemColors.Window
        Me._smat_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_1, CType(1, Short))
        Me._smat_1.Location = New System.Drawing.Point(390, 59)
        Me._smat_1.Name = "_smat_1"
        Me._smat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_1.Size = New System.Drawing.Size(0, 16)
        Me._smat_1.TabIndex = 357
        Me._smat_1.Visible = False
        '
        '_smat_2
        '
        Me._smat_2.AutoSize = True
        Me._smat_2.BackColor = System.Drawing.SystemColors.Window
        Me._smat_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_2, CType(2, Short))
        Me._smat_2.Location = New System.Drawing.Point(360, 87)
        Me._smat_2.Name = "_smat_2"
        Me._smat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_2.Size = New System.Drawing.Size(0, 16)
        Me._smat_2.TabIndex = 356
        Me._smat_2.Visible = False
        '
        '_smat_3
        '
        Me._smat_3.AutoSize = True
        Me._smat_3.BackColor = System.Drawing.SystemColors.Window
        Me._smat_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_3, CType(3, Short))
        Me._smat_3.Location = New System.Drawing.Point(360, 113)
        Me._smat_3.Name = "_smat_3"
        Me._smat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_3.Size = New System.Drawing.Size(0, 16)
        Me._smat_3.TabIndex = 355
        Me._smat_3.Visible = False
        '
        '_smat_4
        '
        Me._smat_4.AutoSize = True
        Me._smat_4.BackColor = System.Drawing.SystemColors.Window
        Me._smat_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_4, CType(4, Short))
        Me._smat_4.Location = New System.Drawing.Point(355, 138)
        Me._smat_4.Name = "_smat_4"
        Me._smat_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_4.Size = New System.Drawing.Size(0, 16)
        Me._smat_4.TabIndex = 354
        Me._smat_4.Visible = False
        '
        '_smat_5
        '
        Me._smat_5.AutoSize = True
        Me._smat_5.BackColor = System.Drawing.SystemColors.Window
        Me._smat_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_5, CType(5, Short))
        Me._smat_5.Location = New System.Drawing.Point(364, 165)
        Me._smat_5.Name = "_smat_5"
        Me._smat_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_5.Size = New System.Drawing.Size(0, 16)
        Me._smat_5.TabIndex = 353
        Me._smat_5.Visible = False
        '
        '_smat_6
        '
        Me._smat_6.AutoSize = True
        Me._smat_6.BackColor = System.Drawing.SystemColors.Window
        Me._smat_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_6, CType(6, Short))
        Me._smat_6.Location = New System.Drawing.Point(390, 169)
        Me._smat_6.Name = "_smat_6"
        Me._smat_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_6.Size = New System.Drawing.Size(0, 16)
        Me._smat_6.TabIndex = 352
        Me._smat_6.Visible = False
        '
        '_smat_7
        '
        Me._smat_7.AutoSize = True
        Me._smat_7.BackColor = System.Drawing.SystemColors.Window
        Me._smat_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_7, CType(7, Short))
        Me._smat_7.Location = New System.Drawing.Point(440, 181)
        Me._smat_7.Name = "_smat_7"
        Me._smat_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_7.Size = New System.Drawing.Size(0, 16)
        Me._smat_7.TabIndex = 351
        Me._smat_7.Visible = False
        '
        '_smat_8
        '
        Me._smat_8.AutoSize = True
        Me._smat_8.BackColor = System.Drawing.SystemColors.Window
        Me._smat_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_8, CType(8, Short))
        Me._smat_8.Location = New System.Drawing.Point(394, 177)
        Me._smat_8.Name = "_smat_8"
        Me._smat_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_8.Size = New System.Drawing.Size(0, 16)
        Me._smat_8.TabIndex = 350
        Me._smat_8.Visible = False
        '
        '_smat_9
        '
        Me._smat_9.AutoSize = True
        Me._smat_9.BackColor = System.Drawing.SystemColors.Window
        Me._smat_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_9, CType(9, Short))
        Me._smat_9.Location = New System.Drawing.Point(456, 192)
        Me._smat_9.Name = "_smat_9"
        Me._smat_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_9.Size = New System.Drawing.Size(0, 16)
        Me._smat_9.TabIndex = 349
        Me._smat_9.Visible = False
        '
        '_smat_10
        '
        Me._smat_10.AutoSize = True
        Me._smat_10.BackColor = System.Drawing.SystemColors.Window
        Me._smat_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_10, CType(10, Short))
        Me._smat_10.Location = New System.Drawing.Point(421, 39)
        Me._smat_10.Name = "_smat_10"
        Me._smat_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_10.Size = New System.Drawing.Size(0, 16)
        Me._smat_10.TabIndex = 348
        Me._smat_10.Visible = False
        '
        '_smat_11
        '
        Me._smat_11.AutoSize = True
        Me._smat_11.BackColor = System.Drawing.SystemColors.Window
        Me._smat_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_11, CType(11, Short))
        Me._smat_11.Location = New System.Drawing.Point(337, 48)
        Me._smat_11.Name = "_smat_11"
        Me._smat_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_11.Size = New System.Drawing.Size(0, 16)
        Me._smat_11.TabIndex = 347
        Me._smat_11.Visible = False
        '
        '_smat_12
        '
        Me._smat_12.AutoSize = True
        Me._smat_12.BackColor = System.Drawing.SystemColors.Window
        Me._smat_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_12, CType(12, Short))
        Me._smat_12.Location = New System.Drawing.Point(402, 63)
        Me._smat_12.Name = "_smat_12"
        Me._smat_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_12.Size = New System.Drawing.Size(0, 16)
        Me._smat_12.TabIndex = 346
        Me._smat_12.Visible = False
        '
        '_smat_13
        '
        Me._smat_13.AutoSize = True
        Me._smat_13.BackColor = System.Drawing.SystemColors.Window
        Me._smat_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_13, CType(13, Short))
        Me._smat_13.Location = New System.Drawing.Point(524, 102)
        Me._smat_13.Name = "_smat_13"
        Me._smat_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_13.Size = New System.Drawing.Size(0, 16)
        Me._smat_13.TabIndex = 345
        Me._smat_13.Visible = False
        '
        '_smat_14
        '
        Me._smat_14.AutoSize = True
        Me._smat_14.BackColor = System.Drawing.SystemColors.Window
        Me._smat_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_14, CType(14, Short))
        Me._smat_14.Location = New System.Drawing.Point(341, 82)
        Me._smat_14.Name = "_smat_14"
        Me._smat_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_14.Size = New System.Drawing.Size(0, 16)
        Me._smat_14.TabIndex = 344
        Me._smat_14.Visible = False
        '
        '_smat_15
        '
        Me._smat_15.AutoSize = True
        Me._smat_15.BackColor = System.Drawing.SystemColors.Window
        Me._smat_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_15, CType(15, Short))
        Me._smat_15.Location = New System.Drawing.Point(383, 118)
        Me._smat_15.Name = "_smat_15"
        Me._smat_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_15.Size = New System.Drawing.Size(0, 16)
        Me._smat_15.TabIndex = 343
        Me._smat_15.Visible = False
        '
        '_smat_16
        '
        Me._smat_16.AutoSize = True
        Me._smat_16.BackColor = System.Drawing.SystemColors.Window
        Me._smat_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_16, CType(16, Short))
        Me._smat_16.Location = New System.Drawing.Point(394, 161)
        Me._smat_16.Name = "_smat_16"
        Me._smat_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_16.Size = New System.Drawing.Size(0, 16)
        Me._smat_16.TabIndex = 342
        Me._smat_16.Visible = False
        '
        '_smat_17
        '
        Me._smat_17.AutoSize = True
        Me._smat_17.BackColor = System.Drawing.SystemColors.Window
        Me._smat_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_17, CType(17, Short))
        Me._smat_17.Location = New System.Drawing.Point(475, 165)
        Me._smat_17.Name = "_smat_17"
        Me._smat_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_17.Size = New System.Drawing.Size(0, 16)
        Me._smat_17.TabIndex = 341
        Me._smat_17.Visible = False
        '
        '_smat_18
        '
        Me._smat_18.AutoSize = True
        Me._smat_18.BackColor = System.Drawing.SystemColors.Window
        Me._smat_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_18, CType(18, Short))
        Me._smat_18.Location = New System.Drawing.Point(402, 185)
        Me._smat_18.Name = "_smat_18"
        Me._smat_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_18.Size = New System.Drawing.Size(0, 16)
        Me._smat_18.TabIndex = 340
        Me._smat_18.Visible = False
        '
        '_smat_19
        '
        Me._smat_19.AutoSize = True
        Me._smat_19.BackColor = System.Drawing.SystemColors.Window
        Me._smat_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_19, CType(19, Short))
        Me._smat_19.Location = New System.Drawing.Point(428, 197)
        Me._smat_19.Name = "_smat_19"
        Me._smat_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_19.Size = New System.Drawing.Size(0, 16)
        Me._smat_19.TabIndex = 339
        Me._smat_19.Visible = False
        '
        '_smat_20
        '
        Me._smat_20.AutoSize = True
        Me._smat_20.BackColor = System.Drawing.SystemColors.Window
        Me._smat_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_20, CType(20, Short))
        Me._smat_20.Location = New System.Drawing.Point(460, 54)
        Me._smat_20.Name = "_smat_20"
        Me._smat_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_20.Size = New System.Drawing.Size(0, 16)
        Me._smat_20.TabIndex = 338
        Me._smat_20.Visible = False
        '
        '_smat_21
        '
        Me._smat_21.AutoSize = True
        Me._smat_21.BackColor = System.Drawing.SystemColors.Window
        Me._smat_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_21, CType(21, Short))
        Me._smat_21.Location = New System.Drawing.Point(448, 79)
        Me._smat_21.Name = "_smat_21"
        Me._smat_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_21.Size = New System.Drawing.Size(0, 16)
        Me._smat_21.TabIndex = 337
        Me._smat_21.Visible = False
        '
        '_smat_22
        '
        Me._smat_22.AutoSize = True
        Me._smat_22.BackColor = System.Drawing.SystemColors.Window
        Me._smat_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_22, CType(22, Short))
        Me._smat_22.Location = New System.Drawing.Point(398, 126)
        Me._smat_22.Name = "_smat_22"
        Me._smat_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_22.Size = New System.Drawing.Size(0, 16)
        Me._smat_22.TabIndex = 336
        Me._smat_22.Visible = False
        '
        '_smat_23
        '
        Me._smat_23.AutoSize = True
        Me._smat_23.BackColor = System.Drawing.SystemColors.Window
        Me._smat_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_23, CType(23, Short))
        Me._smat_23.Location = New System.Drawing.Point(418, 149)
        Me._smat_23.Name = "_smat_23"
        Me._smat_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_23.Size = New System.Drawing.Size(0, 16)
        Me._smat_23.TabIndex = 335
        Me._smat_23.Visible = False
        '
        '_smat_24
        '
        Me._smat_24.AutoSize = True
        Me._smat_24.BackColor = System.Drawing.SystemColors.Window
        Me._smat_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_24, CType(24, Short))
        Me._smat_24.Location = New System.Drawing.Point(390, 181)
        Me._smat_24.Name = "_smat_24"
        Me._smat_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_24.Size = New System.Drawing.Size(0, 16)
        Me._smat_24.TabIndex = 334
        Me._smat_24.Visible = False
        '
        '_smat_25
        '
        Me._smat_25.AutoSize = True
        Me._smat_25.BackColor = System.Drawing.SystemColors.Window
        Me._smat_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_25, CType(25, Short))
        Me._smat_25.Location = New System.Drawing.Point(482, 201)
        Me._smat_25.Name = "_smat_25"
        Me._smat_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_25.Size = New System.Drawing.Size(0, 16)
        Me._smat_25.TabIndex = 333
        Me._smat_25.Visible = False
        '
        '_smat_26
        '
        Me._smat_26.AutoSize = True
        Me._smat_26.BackColor = System.Drawing.SystemColors.Window
        Me._smat_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_26, CType(26, Short))
        Me._smat_26.Location = New System.Drawing.Point(448, 185)
        Me._smat_26.Name = "_smat_26"
        Me._smat_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_26.Size = New System.Drawing.Size(0, 16)
        Me._smat_26.TabIndex = 332
        Me._smat_26.Visible = False
        '
        '_smat_27
        '
        Me._smat_27.AutoSize = True
        Me._smat_27.BackColor = System.Drawing.SystemColors.Window
        Me._smat_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_27, CType(27, Short))
        Me._smat_27.Location = New System.Drawing.Point(467, 172)
        Me._smat_27.Name = "_smat_27"
        Me._smat_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_27.Size = New System.Drawing.Size(0, 16)
        Me._smat_27.TabIndex = 331
        Me._smat_27.Visible = False
        '
        '_smat_28
        '
        Me._smat_28.AutoSize = True
        Me._smat_28.BackColor = System.Drawing.SystemColors.Window
        Me._smat_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_28, CType(28, Short))
        Me._smat_28.Location = New System.Drawing.Point(502, 185)
        Me._smat_28.Name = "_smat_28"
        Me._smat_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_28.Size = New System.Drawing.Size(0, 16)
        Me._smat_28.TabIndex = 330
        Me._smat_28.Visible = False
        '
        '_smat_29
        '
        Me._smat_29.AutoSize = True
        Me._smat_29.BackColor = System.Drawing.SystemColors.Window
        Me._smat_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_29, CType(29, Short))
        Me._smat_29.Location = New System.Drawing.Point(460, 181)
        Me._smat_29.Name = "_smat_29"
        Me._smat_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_29.Size = New System.Drawing.Size(0, 16)
        Me._smat_29.TabIndex = 329
        Me._smat_29.Visible = False
        '
        '_smat_30
        '
        Me._smat_30.AutoSize = True
        Me._smat_30.BackColor = System.Drawing.SystemColors.Window
        Me._smat_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_30, CType(30, Short))
        Me._smat_30.Location = New System.Drawing.Point(444, 39)
        Me._smat_30.Name = "_smat_30"
        Me._smat_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_30.Size = New System.Drawing.Size(0, 16)
        Me._smat_30.TabIndex = 328
        Me._smat_30.Visible = False
        '
        '_smat_31
        '
        Me._smat_31.AutoSize = True
        Me._smat_31.BackColor = System.Drawing.SystemColors.Window
        Me._smat_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_31, CType(31, Short))
        Me._smat_31.Location = New System.Drawing.Point(482, 50)
        Me._smat_31.Name = "_smat_31"
        Me._smat_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_31.Size = New System.Drawing.Size(0, 16)
        Me._smat_31.TabIndex = 327
        Me._smat_31.Visible = False
        '
        '_smat_32
        '
        Me._smat_32.AutoSize = True
        Me._smat_32.BackColor = System.Drawing.SystemColors.Window
        Me._smat_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_32, CType(32, Short))
        Me._smat_32.Location = New System.Drawing.Point(502, 74)
        Me._smat_32.Name = "_smat_32"
        Me._smat_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_32.Size = New System.Drawing.Size(0, 16)
        Me._smat_32.TabIndex = 326
        Me._smat_32.Visible = False
        '
        '_smat_33
        '
        Me._smat_33.AutoSize = True
        Me._smat_33.BackColor = System.Drawing.SystemColors.Window
        Me._smat_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_33, CType(33, Short))
        Me._smat_33.Location = New System.Drawing.Point(467, 86)
        Me._smat_33.Name = "_smat_33"
        Me._smat_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_33.Size = New System.Drawing.Size(0, 16)
        Me._smat_33.TabIndex = 325
        Me._smat_33.Visible = False
        '
        '_smat_34
        '
        Me._smat_34.AutoSize = True
        Me._smat_34.BackColor = System.Drawing.SystemColors.Window
        Me._smat_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_34, CType(34, Short))
        Me._smat_34.Location = New System.Drawing.Point(467, 106)
        Me._smat_34.Name = "_smat_34"
        Me._smat_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_34.Size = New System.Drawing.Size(0, 16)
        Me._smat_34.TabIndex = 324
        Me._smat_34.Visible = False
        '
        '_smat_35
        '
        Me._smat_35.AutoSize = True
        Me._smat_35.BackColor = System.Drawing.SystemColors.Window
        Me._smat_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_35, CType(35, Short))
        Me._smat_35.Location = New System.Drawing.Point(460, 129)
        Me._smat_35.Name = "_smat_35"
        Me._smat_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_35.Size = New System.Drawing.Size(0, 16)
        Me._smat_35.TabIndex = 323
        Me._smat_35.Visible = False
        '
        '_smat_36
        '
        Me._smat_36.AutoSize = True
        Me._smat_36.BackColor = System.Drawing.SystemColors.Window
        Me._smat_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_36, CType(36, Short))
        Me._smat_36.Location = New System.Drawing.Point(467, 149)
        Me._smat_36.Name = "_smat_36"
        Me._smat_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_36.Size = New System.Drawing.Size(0, 16)
        Me._smat_36.TabIndex = 322
        Me._smat_36.Visible = False
        '
        '_smat_37
        '
        Me._smat_37.AutoSize = True
        Me._smat_37.BackColor = System.Drawing.SystemColors.Window
        Me._smat_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_37, CType(37, Short))
        Me._smat_37.Location = New System.Drawing.Point(467, 169)
        Me._smat_37.Name = "_smat_37"
        Me._smat_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_37.Size = New System.Drawing.Size(0, 16)
        Me._smat_37.TabIndex = 321
        Me._smat_37.Visible = False
        '
        '_smat_38
        '
        Me._smat_38.AutoSize = True
        Me._smat_38.BackColor = System.Drawing.SystemColors.Window
        Me._smat_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_38, CType(38, Short))
        Me._smat_38.Location = New System.Drawing.Point(463, 185)
        Me._smat_38.Name = "_smat_38"
        Me._smat_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_38.Size = New System.Drawing.Size(0, 16)
        Me._smat_38.TabIndex = 320
        Me._smat_38.Visible = False
        '
        '_smat_39
        '
        Me._smat_39.AutoSize = True
        Me._smat_39.BackColor = System.Drawing.SystemColors.Window
        Me._smat_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_39, CType(39, Short))
        Me._smat_39.Location = New System.Drawing.Point(479, 204)
        Me._smat_39.Name = "_smat_39"
        Me._smat_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_39.Size = New System.Drawing.Size(0, 16)
        Me._smat_39.TabIndex = 319
        Me._smat_39.Visible = False
        '
        '_smat_40
        '
        Me._smat_40.AutoSize = True
        Me._smat_40.BackColor = System.Drawing.SystemColors.Window
        Me._smat_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_40, CType(40, Short))
        Me._smat_40.Location = New System.Drawing.Point(479, 27)
        Me._smat_40.Name = "_smat_40"
        Me._smat_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_40.Size = New System.Drawing.Size(0, 16)
        Me._smat_40.TabIndex = 318
        Me._smat_40.Visible = False
        '
        '_smat_41
        '
        Me._smat_41.AutoSize = True
        Me._smat_41.BackColor = System.Drawing.SystemColors.Window
        Me._smat_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_41, CType(41, Short))
        Me._smat_41.Location = New System.Drawing.Point(475, 50)
        Me._smat_41.Name = "_smat_41"
        Me._smat_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_41.Size = New System.Drawing.Size(0, 16)
        Me._smat_41.TabIndex = 317
        Me._smat_41.Visible = False
        '
        '_smat_42
        '
        Me._smat_42.AutoSize = True
        Me._smat_42.BackColor = System.Drawing.SystemColors.Window
        Me._smat_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_42, CType(42, Short))
        Me._smat_42.Location = New System.Drawing.Point(440, 82)
        Me._smat_42.Name = "_smat_42"
        Me._smat_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_42.Size = New System.Drawing.Size(0, 16)
        Me._smat_42.TabIndex = 316
        Me._smat_42.Visible = False
        '
        '_smat_43
        '
        Me._smat_43.AutoSize = True
        Me._smat_43.BackColor = System.Drawing.SystemColors.Window
        Me._smat_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_43, CType(43, Short))
        Me._smat_43.Location = New System.Drawing.Point(448, 102)
        Me._smat_43.Name = "_smat_43"
        Me._smat_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_43.Size = New System.Drawing.Size(0, 16)
        Me._smat_43.TabIndex = 315
        Me._smat_43.Visible = False
        '
        '_smat_44
        '
        Me._smat_44.AutoSize = True
        Me._smat_44.BackColor = System.Drawing.SystemColors.Window
        Me._smat_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(Me._smat_44, CType(44, Short))
    End Sub
End Class
