Partial Class MainForm
    Inherits System.Windows.Forms.Form
	Implements WMPLib.IWMPCdrom
    
    Private Sub InitializeComponentPart13()
        Me.tabperiodic.Controls.Add(Me.dy)
        Me.tabperiodic.Controls.Add(Me.tb)
        Me.tabperiodic.Controls.Add(Me.cm)
        Me.tabperiodic.Controls.Add(Me.am)
        Me.tabperiodic.Controls.Add(Me.gd)
        Me.tabperiodic.Controls.Add(Me.eu)
        Me.tabperiodic.Controls.Add(Me.pu)
        Me.tabperiodic.Controls.Add(Me.np)
        Me.tabperiodic.Controls.Add(Me.sm)
        Me.tabperiodic.Controls.Add(Me.pm)
        Me.tabperiodic.Controls.Add(Me.u)
        Me.tabperiodic.Controls.Add(Me.pa)
        Me.tabperiodic.Controls.Add(Me.Nd)
        Me.tabperiodic.Controls.Add(Me.pr)
        Me.tabperiodic.Controls.Add(Me.th)
        Me.tabperiodic.Controls.Add(Me.ce)
        Me.tabperiodic.Controls.Add(Me.la)
        Me.tabperiodic.Controls.Add(Me.rn)
        Me.tabperiodic.Controls.Add(Me.at)
        Me.tabperiodic.Controls.Add(Me.xe)
        Me.tabperiodic.Controls.Add(Me.l)
        Me.tabperiodic.Controls.Add(Me.kr)
        Me.tabperiodic.Controls.Add(Me.br)
        Me.tabperiodic.Controls.Add(Me.ar)
        Me.tabperiodic.Controls.Add(Me.cl)
        Me.tabperiodic.Controls.Add(Me.ne)
        Me.tabperiodic.Controls.Add(Me.f)
        Me.tabperiodic.Controls.Add(Me.po)
        Me.tabperiodic.Controls.Add(Me.bi)
        Me.tabperiodic.Controls.Add(Me.te)
        Me.tabperiodic.Controls.Add(Me.se)
        Me.tabperiodic.Controls.Add(Me.as_Renamed)
        Me.tabperiodic.Controls.Add(Me.lbs)
        Me.tabperiodic.Controls.Add(Me.p)
        Me.tabperiodic.Controls.Add(Me.o)
        Me.tabperiodic.Controls.Add(Me.n)
        Me.tabperiodic.Controls.Add(Me.pb)
        Me.tabperiodic.Controls.Add(Me.sn)
        Me.tabperiodic.Controls.Add(Me.tI)
        Me.tabperiodic.Controls.Add(Me.ge)
        Me.tabperiodic.Controls.Add(Me.In_Renamed)
        Me.tabperiodic.Controls.Add(Me.ga)
        Me.tabperiodic.Controls.Add(Me.c)
        Me.tabperiodic.Controls.Add(Me.aI)
        Me.tabperiodic.Controls.Add(Me.fr)
        Me.tabperiodic.Controls.Add(Me.une)
        Me.tabperiodic.Controls.Add(Me.uno)
        Me.tabperiodic.Controls.Add(Me.hg)
        Me.tabperiodic.Controls.Add(Me.au)
        Me.tabperiodic.Controls.Add(Me.cd)
        Me.tabperiodic.Controls.Add(Me.ag)
        Me.tabperiodic.Controls.Add(Me.zn)
        Me.tabperiodic.Controls.Add(Me.cu)
        Me.tabperiodic.Controls.Add(Me.uns)
        Me.tabperiodic.Controls.Add(Me.unh)
        Me.tabperiodic.Controls.Add(Me.pt)
        Me.tabperiodic.Controls.Add(Me.ir)
        Me.tabperiodic.Controls.Add(Me.pd)
        Me.tabperiodic.Controls.Add(Me.rh)
        Me.tabperiodic.Controls.Add(Me.ni)
        Me.tabperiodic.Controls.Add(Me.co)
        Me.tabperiodic.Controls.Add(Me.unp)
        Me.tabperiodic.Controls.Add(Me.os)
        Me.tabperiodic.Controls.Add(Me.re)
        Me.tabperiodic.Controls.Add(Me.ru)
        Me.tabperiodic.Controls.Add(Me.tc)
        Me.tabperiodic.Controls.Add(Me.fe)
        Me.tabperiodic.Controls.Add(Me.mn)
        Me.tabperiodic.Controls.Add(Me.ta)
        Me.tabperiodic.Controls.Add(Me.mo)
        Me.tabperiodic.Controls.Add(Me.nb)
        Me.tabperiodic.Controls.Add(Me.cr)
        Me.tabperiodic.Controls.Add(Me.v)
        Me.tabperiodic.Controls.Add(Me.unq)
        Me.tabperiodic.Controls.Add(Me.act)
        Me.tabperiodic.Controls.Add(Me.hf)
        Me.tabperiodic.Controls.Add(Me.lan)
        Me.tabperiodic.Controls.Add(Me.zr)
        Me.tabperiodic.Controls.Add(Me.y)
        Me.tabperiodic.Controls.Add(Me.ti1)
        Me.tabperiodic.Controls.Add(Me.sc)
        Me.tabperiodic.Controls.Add(Me.ra)
        Me.tabperiodic.Controls.Add(Me.lbb)
        Me.tabperiodic.Controls.Add(Me.ba)
        Me.tabperiodic.Controls.Add(Me.cs)
        Me.tabperiodic.Controls.Add(Me.sr)
        Me.tabperiodic.Controls.Add(Me.rb)
        Me.tabperiodic.Controls.Add(Me.ca)
        Me.tabperiodic.Controls.Add(Me.lbk)
        Me.tabperiodic.Controls.Add(Me.mg)
        Me.tabperiodic.Controls.Add(Me.na)
        Me.tabperiodic.Controls.Add(Me.be)
        Me.tabperiodic.Controls.Add(Me.li)
        Me.tabperiodic.Location = New System.Drawing.Point(4, 28)
        Me.tabperiodic.Name = "tabperiodic"
        Me.tabperiodic.Size = New System.Drawing.Size(1287, 605)
        Me.tabperiodic.TabIndex = 16
        Me.tabperiodic.Text = "Periodic Table"
        Me.Label111.BackColor = System.Drawing.SystemColors.Window
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(238, 19)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(761, 33)
        Me.Label111.TabIndex = 341
        Me.Label111.Text = "Mouse Hover or Mouse click on an element to view it's properties"
        Me.lbuuo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbuuo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbuuo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbuuo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbuuo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbuuo.Location = New System.Drawing.Point(955, 391)
        Me.lbuuo.Name = "lbuuo"
        Me.lbuuo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbuuo.Size = New System.Drawing.Size(44, 42)
        Me.lbuuo.TabIndex = 340
        Me.lbuuo.Text = "118  Uuo"
        Me.lbuuo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbuus.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbuus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbuus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbuus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbuus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbuus.Location = New System.Drawing.Point(912, 392)
        Me.lbuus.Name = "lbuus"
        Me.lbuus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbuus.Size = New System.Drawing.Size(45, 41)
        Me.lbuus.TabIndex = 339
        Me.lbuus.Text = "117  Uus"
        Me.lbuus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblv.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblv.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblv.Location = New System.Drawing.Point(871, 393)
        Me.lblv.Name = "lblv"
        Me.lblv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblv.Size = New System.Drawing.Size(43, 40)
        Me.lblv.TabIndex = 338
        Me.lblv.Text = "116  Lv"
        Me.lblv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbuup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbuup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbuup.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbuup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbuup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbuup.Location = New System.Drawing.Point(829, 394)
        Me.lbuup.Name = "lbuup"
        Me.lbuup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbuup.Size = New System.Drawing.Size(43, 40)
        Me.lbuup.TabIndex = 337
        Me.lbuup.Text = "115  Uup"
        Me.lbuup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbfl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbfl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbfl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbfl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbfl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbfl.Location = New System.Drawing.Point(787, 394)
        Me.lbfl.Name = "lbfl"
        Me.lbfl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbfl.Size = New System.Drawing.Size(45, 40)
        Me.lbfl.TabIndex = 336
        Me.lbfl.Text = "114    FI"
        Me.lbfl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbuut.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbuut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbuut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbuut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbuut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbuut.Location = New System.Drawing.Point(745, 394)
        Me.lbuut.Name = "lbuut"
        Me.lbuut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbuut.Size = New System.Drawing.Size(45, 40)
        Me.lbuut.TabIndex = 335
        Me.lbuut.Text = " 113  Uut"
        Me.lbuut.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbw.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbw.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbw.Location = New System.Drawing.Point(450, 351)
        Me.lbw.Name = "lbw"
        Me.lbw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbw.Size = New System.Drawing.Size(45, 42)
        Me.lbw.TabIndex = 334
        Me.lbw.Text = " 74    W"
        Me.lbw.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbsb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbsb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbsb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbsb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbsb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbsb.Location = New System.Drawing.Point(830, 312)
        Me.lbsb.Name = "lbsb"
        Me.lbsb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbsb.Size = New System.Drawing.Size(44, 42)
        Me.lbsb.TabIndex = 333
        Me.lbsb.Text = " 51    Sb"
        Me.lbsb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbpsi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbpsi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbpsi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbpsi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpsi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbpsi.Location = New System.Drawing.Point(787, 233)
        Me.lbpsi.Name = "lbpsi"
        Me.lbpsi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbpsi.Size = New System.Drawing.Size(45, 41)
        Me.lbpsi.TabIndex = 332
        Me.lbpsi.Text = "14   Si"
        Me.lbpsi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uub.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uub.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uub.Cursor = System.Windows.Forms.Cursors.Default
        Me.uub.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uub.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uub.Location = New System.Drawing.Point(704, 394)
        Me.uub.Name = "uub"
        Me.uub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uub.Size = New System.Drawing.Size(42, 40)
        Me.uub.TabIndex = 315
        Me.uub.Text = "112  Cn"
        Me.unn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.unn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.unn.Cursor = System.Windows.Forms.Cursors.Default
        Me.unn.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unn.Location = New System.Drawing.Point(662, 392)
        Me.unn.Name = "unn"
        Me.unn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.unn.Size = New System.Drawing.Size(42, 42)
        Me.unn.TabIndex = 314
        Me.unn.Text = "111  Rg"
        Me.uun.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uun.Cursor = System.Windows.Forms.Cursors.Default
        Me.uun.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uun.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uun.Location = New System.Drawing.Point(620, 392)
        Me.uun.Name = "uun"
        Me.uun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uun.Size = New System.Drawing.Size(42, 42)
        Me.uun.TabIndex = 313
        Me.uun.Text = "110  Ds"
        Me.Label66.BackColor = System.Drawing.SystemColors.Window
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(598, 168)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(110, 29)
        Me.Label66.TabIndex = 291
        Me.Label66.Text = "Nonmetals"
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(527, 168)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(41, 20)
        Me.Label75.TabIndex = 300
        Me.Label76.BackColor = System.Drawing.SystemColors.Window
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(598, 140)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(113, 26)
        Me.Label76.TabIndex = 312
        Me.Label76.Text = "Metalloids"
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(527, 140)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(41, 20)
        Me.Label82.TabIndex = 311
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(527, 112)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(41, 19)
        Me.Label83.TabIndex = 310
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(467, 112)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(41, 19)
        Me.Label84.TabIndex = 309
        Me.Line15.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line15.Location = New System.Drawing.Point(613, 252)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(1, 10)
        Me.Line15.TabIndex = 317
        Me.Label85.BackColor = System.Drawing.SystemColors.Window
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(710, 227)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(31, 20)
        Me.Label85.TabIndex = 308
        Me.Label85.Text = "IIB"
        Me.Label87.BackColor = System.Drawing.SystemColors.Window
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(675, 227)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(31, 20)
        Me.Label87.TabIndex = 307
        Me.Label87.Text = "IB"
        Me.Label88.BackColor = System.Drawing.SystemColors.Window
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(593, 234)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(32, 20)
        Me.Label88.TabIndex = 306
        Me.Label88.Text = "VIIIB"
        Me.Label89.BackColor = System.Drawing.SystemColors.Window
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(500, 234)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(31, 19)
        Me.Label89.TabIndex = 305
        Me.Label89.Text = "VIIB"
        Me.Label90.BackColor = System.Drawing.SystemColors.Window
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(458, 234)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(31, 19)
        Me.Label90.TabIndex = 304
        Me.Label90.Text = "VIB"
        Me.Label91.BackColor = System.Drawing.SystemColors.Window
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(416, 234)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(21, 19)
        Me.Label91.TabIndex = 303
        Me.Label91.Text = "VB"
        Me.Label92.BackColor = System.Drawing.SystemColors.Window
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(374, 234)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(31, 19)
        Me.Label92.TabIndex = 302
        Me.Label92.Text = "IVB"
        Me.Label93.BackColor = System.Drawing.SystemColors.Window
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(332, 234)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(31, 19)
        Me.Label93.TabIndex = 301
        Me.Label93.Text = "IIIB"
        Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Location = New System.Drawing.Point(647, 209)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(77, 1)
        Me.Line13.TabIndex = 319
        Me.Line12.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Location = New System.Drawing.Point(327, 209)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(169, 1)
        Me.Line12.TabIndex = 320
        Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Location = New System.Drawing.Point(779, 469)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(217, 0)
        Me.Line11.TabIndex = 321
        Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Location = New System.Drawing.Point(369, 469)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(180, 0)
        Me.Line10.TabIndex = 322
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(913, 352)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(1, 40)
        Me.Line9.TabIndex = 323
        Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line8.Location = New System.Drawing.Point(871, 352)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(42, 1)
        Me.Line8.TabIndex = 324
        Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line7.Location = New System.Drawing.Point(871, 312)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(1, 41)
        Me.Line7.TabIndex = 325
        Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Location = New System.Drawing.Point(829, 312)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(42, 2)
        Me.Line6.TabIndex = 326
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(829, 273)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(1, 41)
        Me.Line5.TabIndex = 327
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(787, 273)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(42, 1)
        Me.Line4.TabIndex = 328
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(787, 234)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 40)
        Me.Line3.TabIndex = 329
        Me.Label94.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label94.Location = New System.Drawing.Point(745, 234)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(42, 0)
        Me.Label94.TabIndex = 330
        Me.Label95.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label95.Location = New System.Drawing.Point(745, 194)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(1, 40)
        Me.Label95.TabIndex = 331
        Me._Label121_13.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_13.Location = New System.Drawing.Point(888, 110)
        Me._Label121_13.Name = "_Label121_13"
        Me._Label121_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_13.Size = New System.Drawing.Size(110, 26)
        Me._Label121_13.TabIndex = 239
        Me._Label121_13.Text = "Noble gases"
        Me._Label121_12.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_12.Location = New System.Drawing.Point(598, 112)
        Me._Label121_12.Name = "_Label121_12"
        Me._Label121_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_12.Size = New System.Drawing.Size(112, 28)
        Me._Label121_12.TabIndex = 228
        Me._Label121_12.Text = "Metals"
        Me._Label121_11.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_11.Location = New System.Drawing.Point(164, 525)
        Me._Label121_11.Name = "_Label121_11"
        Me._Label121_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_11.Size = New System.Drawing.Size(198, 32)
        Me._Label121_11.TabIndex = 194
        Me._Label121_11.Text = "Actinise series"
        Me._Label121_10.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_10.Location = New System.Drawing.Point(155, 484)
        Me._Label121_10.Name = "_Label121_10"
        Me._Label121_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_10.Size = New System.Drawing.Size(207, 33)
        Me._Label121_10.TabIndex = 195
        Me._Label121_10.Text = "Lanthanide series"
        Me._Label121_9.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_9.Location = New System.Drawing.Point(238, 88)
        Me._Label121_9.Name = "_Label121_9"
        Me._Label121_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_9.Size = New System.Drawing.Size(125, 34)
        Me._Label121_9.TabIndex = 202
        Me._Label121_9.Text = "Alkali metals"
        Me._Label121_8.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_8.Location = New System.Drawing.Point(537, 457)
        Me._Label121_8.Name = "_Label121_8"
        Me._Label121_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_8.Size = New System.Drawing.Size(288, 24)
        Me._Label121_8.TabIndex = 299
        Me._Label121_8.Text = "Inner transition metals"
        Me._Label121_7.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_7.Location = New System.Drawing.Point(498, 200)
        Me._Label121_7.Name = "_Label121_7"
        Me._Label121_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_7.Size = New System.Drawing.Size(148, 26)
        Me._Label121_7.TabIndex = 298
        Me._Label121_7.Text = "Transition  metals"
        Me._Label121_6.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_6.Location = New System.Drawing.Point(223, 405)
        Me._Label121_6.Name = "_Label121_6"
        Me._Label121_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_6.Size = New System.Drawing.Size(10, 19)
        Me._Label121_6.TabIndex = 297
        Me._Label121_6.Text = "7"
        Me._Label121_5.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_5.Location = New System.Drawing.Point(227, 365)
        Me._Label121_5.Name = "_Label121_5"
        Me._Label121_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_5.Size = New System.Drawing.Size(13, 20)
        Me._Label121_5.TabIndex = 296
        Me._Label121_5.Text = "6"
        Me._Label121_4.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_4.Location = New System.Drawing.Point(223, 326)
        Me._Label121_4.Name = "_Label121_4"
        Me._Label121_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_4.Size = New System.Drawing.Size(20, 20)
        Me._Label121_4.TabIndex = 295
        Me._Label121_4.Text = "5"
        Me._Label121_3.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_3.Location = New System.Drawing.Point(223, 279)
        Me._Label121_3.Name = "_Label121_3"
        Me._Label121_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_3.Size = New System.Drawing.Size(14, 20)
        Me._Label121_3.TabIndex = 294
        Me._Label121_3.Text = "4"
        Me._Label121_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_2.Location = New System.Drawing.Point(223, 246)
        Me._Label121_2.Name = "_Label121_2"
        Me._Label121_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_2.Size = New System.Drawing.Size(14, 20)
        Me._Label121_2.TabIndex = 293
        Me._Label121_2.Text = "3"
        Me._Label121_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_1.Location = New System.Drawing.Point(223, 210)
        Me._Label121_1.Name = "_Label121_1"
        Me._Label121_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_1.Size = New System.Drawing.Size(14, 20)
        Me._Label121_1.TabIndex = 292
        Me._Label121_1.Text = "2"
        Me.Label129.BackColor = System.Drawing.SystemColors.Window
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(969, 134)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(10, 20)
        Me.Label129.TabIndex = 290
        Me.Label129.Text = "O"
        Me.Label128.BackColor = System.Drawing.SystemColors.Window
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(920, 167)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(31, 20)
        Me.Label128.TabIndex = 289
        Me.Label128.Text = "VIIA"
        Me.Label127.BackColor = System.Drawing.SystemColors.Window
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(878, 167)
        Me.Label127.Name = "Label127"
        Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label127.Size = New System.Drawing.Size(31, 20)
        Me.Label127.TabIndex = 288
        Me.Label127.Text = "VIA"
        Me.Label126.BackColor = System.Drawing.SystemColors.Window
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(836, 167)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(31, 20)
        Me.Label126.TabIndex = 287
        Me.Label126.Text = "VA"
        Me.Label125.BackColor = System.Drawing.SystemColors.Window
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(794, 167)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(31, 20)
        Me.Label125.TabIndex = 286
        Me.Label125.Text = "IVA"
        Me.Label124.BackColor = System.Drawing.SystemColors.Window
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(752, 167)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(31, 20)
        Me.Label124.TabIndex = 285
        Me.Label124.Text = "IIIA"
        Me.Label123.BackColor = System.Drawing.SystemColors.Window
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(284, 174)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(30, 20)
        Me.Label123.TabIndex = 284
        Me.Label123.Text = "IIA"
        Me.Label122.BackColor = System.Drawing.SystemColors.Window
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(251, 134)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(31, 20)
        Me.Label122.TabIndex = 283
        Me.Label122.Text = "IA"
        Me._Label121_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label121_0.Location = New System.Drawing.Point(223, 170)
        Me._Label121_0.Name = "_Label121_0"
        Me._Label121_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_0.Size = New System.Drawing.Size(12, 20)
        Me._Label121_0.TabIndex = 282
        Me._Label121_0.Text = "1"
        Me.he.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.he.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.he.Cursor = System.Windows.Forms.Cursors.Default
        Me.he.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.he.ForeColor = System.Drawing.SystemColors.ControlText
        Me.he.Location = New System.Drawing.Point(955, 154)
        Me.he.Name = "he"
        Me.he.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.he.Size = New System.Drawing.Size(44, 41)
        Me.he.TabIndex = 281
        Me.he.Text = "  2    He"
        Me.he.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.H.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.H.Cursor = System.Windows.Forms.Cursors.Default
        Me.H.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H.ForeColor = System.Drawing.SystemColors.ControlText
        Me.H.Location = New System.Drawing.Point(241, 161)
        Me.H.Name = "H"
        Me.H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.H.Size = New System.Drawing.Size(41, 34)
        Me.H.TabIndex = 280
        Me.H.Text = " 1      H"
        Me.H.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lr.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lr.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lr.Location = New System.Drawing.Point(953, 520)
        Me.lr.Name = "lr"
        Me.lr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lr.Size = New System.Drawing.Size(44, 42)
        Me.lr.TabIndex = 279
        Me.lr.Text = "103   Lr"
        Me.lr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lu.Location = New System.Drawing.Point(953, 482)
        Me.lu.Name = "lu"
        Me.lu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lu.Size = New System.Drawing.Size(44, 40)
        Me.lu.TabIndex = 278
        Me.lu.Text = "71    Lu"
        Me.lu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.no.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.no.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.no.Cursor = System.Windows.Forms.Cursors.Default
        Me.no.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.no.ForeColor = System.Drawing.SystemColors.ControlText
        Me.no.Location = New System.Drawing.Point(913, 520)
        Me.no.Name = "no"
        Me.no.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.no.Size = New System.Drawing.Size(44, 42)
        Me.no.TabIndex = 277
        Me.no.Text = "102    No"
        Me.no.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.md.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.md.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.md.Cursor = System.Windows.Forms.Cursors.Default
        Me.md.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.md.ForeColor = System.Drawing.SystemColors.ControlText
        Me.md.Location = New System.Drawing.Point(869, 520)
        Me.md.Name = "md"
        Me.md.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.md.Size = New System.Drawing.Size(45, 42)
        Me.md.TabIndex = 276
        Me.md.Text = "101    Md"
        Me.md.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.yb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.yb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.yb.Cursor = System.Windows.Forms.Cursors.Default
        Me.yb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.yb.Location = New System.Drawing.Point(912, 482)
        Me.yb.Name = "yb"
        Me.yb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yb.Size = New System.Drawing.Size(45, 40)
        Me.yb.TabIndex = 275
        Me.yb.Text = "70     Yb"
        Me.yb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tm.Cursor = System.Windows.Forms.Cursors.Default
        Me.tm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tm.Location = New System.Drawing.Point(869, 482)
        Me.tm.Name = "tm"
        Me.tm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tm.Size = New System.Drawing.Size(44, 42)
        Me.tm.TabIndex = 274
        Me.tm.Text = "69   Tm"
        Me.tm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ac.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac.Cursor = System.Windows.Forms.Cursors.Default
        Me.ac.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ac.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ac.Location = New System.Drawing.Point(368, 520)
        Me.ac.Name = "ac"
        Me.ac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ac.Size = New System.Drawing.Size(43, 41)
        Me.ac.TabIndex = 273
        Me.ac.Text = " 89    Ac"
        Me.ac.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.fm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fm.Cursor = System.Windows.Forms.Cursors.Default
        Me.fm.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fm.Location = New System.Drawing.Point(828, 520)
        Me.fm.Name = "fm"
        Me.fm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fm.Size = New System.Drawing.Size(44, 42)
        Me.fm.TabIndex = 272
        Me.fm.Text = "100    Fm"
        Me.fm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.es1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.es1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.es1.Cursor = System.Windows.Forms.Cursors.Default
        Me.es1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.es1.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
End Class
