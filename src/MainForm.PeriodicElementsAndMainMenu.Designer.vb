Partial Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        fe.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fe.ForeColor = System.Drawing.SystemColors.ControlText
        fe.Location = New System.Drawing.Point(535, 273)
        fe.Name = "fe"
        fe.RightToLeft = System.Windows.Forms.RightToLeft.No
        fe.Size = New System.Drawing.Size(44, 42)
        fe.TabIndex = 197
        fe.Text = " 26    Fe"
        fe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mn
        '
        mn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        mn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        mn.Cursor = System.Windows.Forms.Cursors.Default
        mn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mn.ForeColor = System.Drawing.SystemColors.ControlText
        mn.Location = New System.Drawing.Point(493, 273)
        mn.Name = "mn"
        mn.RightToLeft = System.Windows.Forms.RightToLeft.No
        mn.Size = New System.Drawing.Size(44, 41)
        mn.TabIndex = 196
        mn.Text = " 25    Mn"
        mn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ta
        '
        ta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ta.Cursor = System.Windows.Forms.Cursors.Default
        ta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ta.ForeColor = System.Drawing.SystemColors.ControlText
        ta.Location = New System.Drawing.Point(409, 352)
        ta.Name = "ta"
        ta.RightToLeft = System.Windows.Forms.RightToLeft.No
        ta.Size = New System.Drawing.Size(45, 42)
        ta.TabIndex = 193
        ta.Text = " 73    Ta"
        ta.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mo
        '
        mo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        mo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        mo.Cursor = System.Windows.Forms.Cursors.Default
        mo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mo.ForeColor = System.Drawing.SystemColors.ControlText
        mo.Location = New System.Drawing.Point(451, 312)
        mo.Name = "mo"
        mo.RightToLeft = System.Windows.Forms.RightToLeft.No
        mo.Size = New System.Drawing.Size(45, 42)
        mo.TabIndex = 192
        mo.Text = "42    Mo"
        mo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'nb
        '
        nb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        nb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        nb.Cursor = System.Windows.Forms.Cursors.Default
        nb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        nb.ForeColor = System.Drawing.SystemColors.ControlText
        nb.Location = New System.Drawing.Point(409, 312)
        nb.Name = "nb"
        nb.RightToLeft = System.Windows.Forms.RightToLeft.No
        nb.Size = New System.Drawing.Size(44, 42)
        nb.TabIndex = 191
        nb.Text = "41  Nb"
        nb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cr
        '
        cr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        cr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        cr.Cursor = System.Windows.Forms.Cursors.Default
        cr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cr.ForeColor = System.Drawing.SystemColors.ControlText
        cr.Location = New System.Drawing.Point(451, 273)
        cr.Name = "cr"
        cr.RightToLeft = System.Windows.Forms.RightToLeft.No
        cr.Size = New System.Drawing.Size(44, 41)
        cr.TabIndex = 190
        cr.Text = " 24    Cr"
        cr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'v
        '
        v.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        v.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        v.Cursor = System.Windows.Forms.Cursors.Default
        v.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        v.ForeColor = System.Drawing.SystemColors.ControlText
        v.Location = New System.Drawing.Point(409, 273)
        v.Name = "v"
        v.RightToLeft = System.Windows.Forms.RightToLeft.No
        v.Size = New System.Drawing.Size(44, 41)
        v.TabIndex = 189
        v.Text = " 23    V"
        v.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'unq
        '
        unq.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        unq.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        unq.Cursor = System.Windows.Forms.Cursors.Default
        unq.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        unq.ForeColor = System.Drawing.SystemColors.ControlText
        unq.Location = New System.Drawing.Point(368, 392)
        unq.Name = "unq"
        unq.RightToLeft = System.Windows.Forms.RightToLeft.No
        unq.Size = New System.Drawing.Size(44, 42)
        unq.TabIndex = 188
        unq.Text = "  104  Rf"
        '
        'act
        '
        act.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        act.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        act.Cursor = System.Windows.Forms.Cursors.Default
        act.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        act.ForeColor = System.Drawing.SystemColors.ControlText
        act.Location = New System.Drawing.Point(325, 391)
        act.Name = "act"
        act.RightToLeft = System.Windows.Forms.RightToLeft.No
        act.Size = New System.Drawing.Size(44, 43)
        act.TabIndex = 187
        act.Text = "89 -103"
        act.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'hf
        '
        hf.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        hf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        hf.Cursor = System.Windows.Forms.Cursors.Default
        hf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        hf.ForeColor = System.Drawing.SystemColors.ControlText
        hf.Location = New System.Drawing.Point(367, 352)
        hf.Name = "hf"
        hf.RightToLeft = System.Windows.Forms.RightToLeft.No
        hf.Size = New System.Drawing.Size(44, 42)
        hf.TabIndex = 186
        hf.Text = "72    Hf"
        hf.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lan
        '
        lan.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        lan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lan.Cursor = System.Windows.Forms.Cursors.Default
        lan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lan.ForeColor = System.Drawing.SystemColors.ControlText
        lan.Location = New System.Drawing.Point(325, 352)
        lan.Name = "lan"
        lan.RightToLeft = System.Windows.Forms.RightToLeft.No
        lan.Size = New System.Drawing.Size(45, 42)
        lan.TabIndex = 185
        lan.Text = "    57-71"
        lan.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'zr
        '
        zr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        zr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        zr.Cursor = System.Windows.Forms.Cursors.Default
        zr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        zr.ForeColor = System.Drawing.SystemColors.ControlText
        zr.Location = New System.Drawing.Point(367, 312)
        zr.Name = "zr"
        zr.RightToLeft = System.Windows.Forms.RightToLeft.No
        zr.Size = New System.Drawing.Size(44, 42)
        zr.TabIndex = 184
        zr.Text = " 40    Zr"
        zr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'y
        '
        y.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        y.Cursor = System.Windows.Forms.Cursors.Default
        y.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        y.ForeColor = System.Drawing.SystemColors.ControlText
        y.Location = New System.Drawing.Point(325, 312)
        y.Name = "y"
        y.RightToLeft = System.Windows.Forms.RightToLeft.No
        y.Size = New System.Drawing.Size(44, 42)
        y.TabIndex = 183
        y.Text = " 39    Y"
        y.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ti1
        '
        ti1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ti1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ti1.Cursor = System.Windows.Forms.Cursors.Default
        ti1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ti1.ForeColor = System.Drawing.SystemColors.ControlText
        ti1.Location = New System.Drawing.Point(367, 273)
        ti1.Name = "ti1"
        ti1.RightToLeft = System.Windows.Forms.RightToLeft.No
        ti1.Size = New System.Drawing.Size(45, 42)
        ti1.TabIndex = 182
        ti1.Text = " 22    Ti"
        ti1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'sc
        '
        sc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        sc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        sc.Cursor = System.Windows.Forms.Cursors.Default
        sc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sc.ForeColor = System.Drawing.SystemColors.ControlText
        sc.Location = New System.Drawing.Point(325, 273)
        sc.Name = "sc"
        sc.RightToLeft = System.Windows.Forms.RightToLeft.No
        sc.Size = New System.Drawing.Size(44, 41)
        sc.TabIndex = 181
        sc.Text = " 21    Sc"
        sc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ra
        '
        ra.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ra.Cursor = System.Windows.Forms.Cursors.Default
        ra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ra.ForeColor = System.Drawing.SystemColors.ControlText
        ra.Location = New System.Drawing.Point(283, 392)
        ra.Name = "ra"
        ra.RightToLeft = System.Windows.Forms.RightToLeft.No
        ra.Size = New System.Drawing.Size(44, 42)
        ra.TabIndex = 180
        ra.Text = " 88    Ra"
        ra.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbb
        '
        lbb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        lbb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbb.Cursor = System.Windows.Forms.Cursors.Default
        lbb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbb.ForeColor = System.Drawing.SystemColors.ControlText
        lbb.Location = New System.Drawing.Point(745, 194)
        lbb.Name = "lbb"
        lbb.RightToLeft = System.Windows.Forms.RightToLeft.No
        lbb.Size = New System.Drawing.Size(44, 41)
        lbb.TabIndex = 179
        lbb.Text = " 5     B"
        lbb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ba
        '
        ba.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ba.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ba.Cursor = System.Windows.Forms.Cursors.Default
        ba.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ba.ForeColor = System.Drawing.SystemColors.ControlText
        ba.Location = New System.Drawing.Point(283, 352)
        ba.Name = "ba"
        ba.RightToLeft = System.Windows.Forms.RightToLeft.No
        ba.Size = New System.Drawing.Size(44, 42)
        ba.TabIndex = 178
        ba.Text = "56    Ba"
        ba.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cs
        '
        cs.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        cs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        cs.Cursor = System.Windows.Forms.Cursors.Default
        cs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cs.ForeColor = System.Drawing.SystemColors.ControlText
        cs.Location = New System.Drawing.Point(241, 352)
        cs.Name = "cs"
        cs.RightToLeft = System.Windows.Forms.RightToLeft.No
        cs.Size = New System.Drawing.Size(44, 42)
        cs.TabIndex = 177
        cs.Text = "55    Cs"
        cs.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'sr
        '
        sr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        sr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        sr.Cursor = System.Windows.Forms.Cursors.Default
        sr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sr.ForeColor = System.Drawing.SystemColors.ControlText
        sr.Location = New System.Drawing.Point(283, 312)
        sr.Name = "sr"
        sr.RightToLeft = System.Windows.Forms.RightToLeft.No
        sr.Size = New System.Drawing.Size(45, 42)
        sr.TabIndex = 176
        sr.Text = "38    Sr"
        sr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rb
        '
        rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        rb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        rb.Cursor = System.Windows.Forms.Cursors.Default
        rb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rb.ForeColor = System.Drawing.SystemColors.ControlText
        rb.Location = New System.Drawing.Point(241, 312)
        rb.Name = "rb"
        rb.RightToLeft = System.Windows.Forms.RightToLeft.No
        rb.Size = New System.Drawing.Size(44, 42)
        rb.TabIndex = 175
        rb.Text = " 37    Rb"
        rb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ca
        '
        ca.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ca.Cursor = System.Windows.Forms.Cursors.Default
        ca.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ca.ForeColor = System.Drawing.SystemColors.ControlText
        ca.Location = New System.Drawing.Point(283, 273)
        ca.Name = "ca"
        ca.RightToLeft = System.Windows.Forms.RightToLeft.No
        ca.Size = New System.Drawing.Size(44, 41)
        ca.TabIndex = 174
        ca.Text = " 20    Ca"
        ca.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbk
        '
        lbk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbk.Cursor = System.Windows.Forms.Cursors.Default
        lbk.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbk.ForeColor = System.Drawing.SystemColors.ControlText
        lbk.Location = New System.Drawing.Point(241, 273)
        lbk.Name = "lbk"
        lbk.RightToLeft = System.Windows.Forms.RightToLeft.No
        lbk.Size = New System.Drawing.Size(44, 41)
        lbk.TabIndex = 173
        lbk.Text = "19    K"
        lbk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mg
        '
        mg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        mg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        mg.Cursor = System.Windows.Forms.Cursors.Default
        mg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mg.ForeColor = System.Drawing.SystemColors.ControlText
        mg.Location = New System.Drawing.Point(283, 234)
        mg.Name = "mg"
        mg.RightToLeft = System.Windows.Forms.RightToLeft.No
        mg.Size = New System.Drawing.Size(42, 41)
        mg.TabIndex = 172
        mg.Text = " 12    Mg"
        mg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'na
        '
        na.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        na.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        na.Cursor = System.Windows.Forms.Cursors.Default
        na.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        na.ForeColor = System.Drawing.SystemColors.ControlText
        na.Location = New System.Drawing.Point(241, 234)
        na.Name = "na"
        na.RightToLeft = System.Windows.Forms.RightToLeft.No
        na.Size = New System.Drawing.Size(45, 40)
        na.TabIndex = 171
        na.Text = " 11     Na"
        na.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'be
        '
        be.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        be.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        be.Cursor = System.Windows.Forms.Cursors.Default
        be.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        be.ForeColor = System.Drawing.SystemColors.ControlText
        be.Location = New System.Drawing.Point(283, 194)
        be.Name = "be"
        be.RightToLeft = System.Windows.Forms.RightToLeft.No
        be.Size = New System.Drawing.Size(40, 41)
        be.TabIndex = 170
        be.Text = " 4    Be"
        be.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'li
        '
        li.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        li.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        li.Cursor = System.Windows.Forms.Cursors.Default
        li.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        li.ForeColor = System.Drawing.SystemColors.ControlText
        li.Location = New System.Drawing.Point(241, 194)
        li.Name = "li"
        li.RightToLeft = System.Windows.Forms.RightToLeft.No
        li.Size = New System.Drawing.Size(44, 41)
        li.TabIndex = 169
        li.Text = " 3     Li"
        li.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox1
        '
        ComboBox1.AutoCompleteCustomSource.AddRange(New String() {"#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        ComboBox1.Items.AddRange(New Object() {"IWXZ-UJ##CHLOR", "YH#$12GH", "908765342", "WXZ-AMMONUIM", "STRUCTURE", "89#GHSALT", "NUCLEAR", "WXZ-CARBON", "GRAPHITE", "11CHEMXYZ3", "SUGAR", "WXZ-CHEESE", "CHLORINE", "ALCOHOL", "NOtestfghy", "WXZ-ATOMS1234@#XX -150", "CARBON1", "1011-SEALLTE-WXZ", "YESOKAY", "98#$THGFD", "KJHDM345", "WXZ-OKLMH234", "FINKJDNC", "OKLM456##", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###-310", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$-360", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "TAD-T11-011$DDF-0101-660", "TYT-X$#-4456110-11-670", "0103-$%#-4567-101110-680"})
        ComboBox1.Location = New System.Drawing.Point(595, 33)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New System.Drawing.Size(63, 24)
        ComboBox1.TabIndex = 56
        ComboBox1.Text = "ComboBox1"
        ComboBox1.Visible = False
        '
        'SplitContainermain
        '
        SplitContainermain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SplitContainermain.Location = New System.Drawing.Point(0, 33)
        SplitContainermain.Name = "SplitContainermain"
        SplitContainermain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainermain.Panel1
        '
        SplitContainermain.Panel1.Controls.Add(SplitContainertreeviewinstru)
        '
        'SplitContainermain.Panel2
        '
        SplitContainermain.Panel2.Controls.Add(tabmain)
        SplitContainermain.Size = New System.Drawing.Size(1295, 755)
        SplitContainermain.SplitterDistance = 114
        SplitContainermain.TabIndex = 57
        '
        'SplitContainertreeviewinstru
        '
        SplitContainertreeviewinstru.Dock = System.Windows.Forms.DockStyle.Fill
        SplitContainertreeviewinstru.Location = New System.Drawing.Point(0, 0)
        SplitContainertreeviewinstru.Name = "SplitContainertreeviewinstru"
        '
        'SplitContainertreeviewinstru.Panel1
        '
        SplitContainertreeviewinstru.Panel1.Controls.Add(treeView1)
        '
        'SplitContainertreeviewinstru.Panel2
        '
        SplitContainertreeviewinstru.Panel2.Controls.Add(rtxt_instr)
        SplitContainertreeviewinstru.Size = New System.Drawing.Size(1295, 114)
        SplitContainertreeviewinstru.SplitterDistance = 761
        SplitContainertreeviewinstru.TabIndex = 26
        '
        'timburning
        '
        Me.timburning.Interval = 1000
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "eject.png")
        Me.ImageList2.Images.SetKeyName(1, "end.png")
        Me.ImageList2.Images.SetKeyName(2, "fast_forward.png")
        Me.ImageList2.Images.SetKeyName(3, "pause.png")
        Me.ImageList2.Images.SetKeyName(4, "play.png")
        Me.ImageList2.Images.SetKeyName(5, "record.png")
        Me.ImageList2.Images.SetKeyName(6, "repeat.png")
        Me.ImageList2.Images.SetKeyName(7, "rewind.png")
        Me.ImageList2.Images.SetKeyName(8, "shuffle.png")
        Me.ImageList2.Images.SetKeyName(9, "skip_to_start.png")
        Me.ImageList2.Images.SetKeyName(10, "stop.png")
        Me.ImageList2.Images.SetKeyName(11, "megafone.png")
        Me.ImageList2.Images.SetKeyName(12, "megafone2.png")
        Me.ImageList2.Images.SetKeyName(13, "signal_horn.png")
        Me.ImageList2.Images.SetKeyName(14, "settings.png")
        Me.ImageList2.Images.SetKeyName(15, "filing_cabinet.png")
        Me.ImageList2.Images.SetKeyName(16, "music.png")
        Me.ImageList2.Images.SetKeyName(17, "internet.png")
        Me.ImageList2.Images.SetKeyName(18, "plus.png")
        Me.ImageList2.Images.SetKeyName(19, "folder.png")
        Me.ImageList2.Images.SetKeyName(20, "add_folder.png")
        Me.ImageList2.Images.SetKeyName(21, "hdd.png")
        Me.ImageList2.Images.SetKeyName(22, "address_book.png")
        Me.ImageList2.Images.SetKeyName(23, "bookmark.png")
        Me.ImageList2.Images.SetKeyName(24, "calculator.png")
        Me.ImageList2.Images.SetKeyName(25, "download.png")
        Me.ImageList2.Images.SetKeyName(26, "search.png")
        Me.ImageList2.Images.SetKeyName(27, "settings.png")
        Me.ImageList2.Images.SetKeyName(28, "settings2.png")
        Me.ImageList2.Images.SetKeyName(29, "sinchronize.png")
        Me.ImageList2.Images.SetKeyName(30, "unlock.png")
        Me.ImageList2.Images.SetKeyName(31, "upload.png")
        Me.ImageList2.Images.SetKeyName(32, "empty_trash.png")
        Me.ImageList2.Images.SetKeyName(33, "full_trash.png")
        Me.ImageList2.Images.SetKeyName(34, "globe.png")
        Me.ImageList2.Images.SetKeyName(35, "home.png")
        Me.ImageList2.Images.SetKeyName(36, "info.png")
        Me.ImageList2.Images.SetKeyName(37, "key.png")
        Me.ImageList2.Images.SetKeyName(38, "like.png")
        Me.ImageList2.Images.SetKeyName(39, "down.png")
        Me.ImageList2.Images.SetKeyName(40, "down_circular.png")
        Me.ImageList2.Images.SetKeyName(41, "left.png")
        Me.ImageList2.Images.SetKeyName(42, "left_circular.png")
        Me.ImageList2.Images.SetKeyName(43, "right.png")
        Me.ImageList2.Images.SetKeyName(44, "right_circular.png")
        Me.ImageList2.Images.SetKeyName(45, "up.png")
        Me.ImageList2.Images.SetKeyName(46, "up_circular.png")
        Me.ImageList2.Images.SetKeyName(47, "delete.png")
        Me.ImageList2.Images.SetKeyName(48, "lock.png")
        Me.ImageList2.Images.SetKeyName(49, "add_file.png")
        Me.ImageList2.Images.SetKeyName(50, "add_link.png")
        Me.ImageList2.Images.SetKeyName(51, "add_list.png")
        Me.ImageList2.Images.SetKeyName(52, "delete_link.png")
        Me.ImageList2.Images.SetKeyName(53, "burn.png")
        Me.ImageList2.Images.SetKeyName(54, "documents.png")
        Me.ImageList2.Images.SetKeyName(55, "downloads.png")
        Me.ImageList2.Images.SetKeyName(56, "likes.png")
        Me.ImageList2.Images.SetKeyName(57, "movies.png")
        Me.ImageList2.Images.SetKeyName(58, "music.png")
        Me.ImageList2.Images.SetKeyName(59, "pictures.png")
        Me.ImageList2.Images.SetKeyName(60, "user.png")
        Me.ImageList2.Images.SetKeyName(61, "idea.png")
        Me.ImageList2.Images.SetKeyName(62, "attach.png")
        Me.ImageList2.Images.SetKeyName(63, "cllipboard.png")
        Me.ImageList2.Images.SetKeyName(64, "copy.png")
        Me.ImageList2.Images.SetKeyName(65, "cut.png")
        Me.ImageList2.Images.SetKeyName(66, "delete.png")
        Me.ImageList2.Images.SetKeyName(67, "edit.png")
        Me.ImageList2.Images.SetKeyName(68, "erase.png")
        Me.ImageList2.Images.SetKeyName(69, "music_conductor.png")
        Me.ImageList2.Images.SetKeyName(70, "thumbs_down.png")
        Me.ImageList2.Images.SetKeyName(71, "thumbs_up.png")
        Me.ImageList2.Images.SetKeyName(72, "checkout.png")
        Me.ImageList2.Images.SetKeyName(73, "music_record.png")
        Me.ImageList2.Images.SetKeyName(74, "logout.png")
        Me.ImageList2.Images.SetKeyName(75, "product.png")
        Me.ImageList2.Images.SetKeyName(76, "save_as.png")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.HelpToolStripMenuItem1, Me.SettingsToolStripMenuItem, Me.AboutToolStripMenuItem1, Me.AudioToolsToolStripMenuItem, Me.cmdmlists, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem10, Me.webmenugoforward, Me.menuwebsearch, Me.menuwebgo, Me.menuwebrefresh, Me.ToolStripMenuhome, Me.menuwebstop, Me.WebPageToolStripMenuItem, Me.LbsurcitystatToolStripMenuItem, Me.mnuencrptstatus})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(1295, 32)
        Me.MenuStrip1.TabIndex = 60
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitProgramToolStripMenuItem})
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(45, 28)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        Me.ExitToolStripMenuItem.ToolTipText = "Exit the Program"
        '
        'QuitProgramToolStripMenuItem
        '
        Me.QuitProgramToolStripMenuItem.Name = "QuitProgramToolStripMenuItem"
        Me.QuitProgramToolStripMenuItem.Size = New System.Drawing.Size(168, 24)
        Me.QuitProgramToolStripMenuItem.Text = "&Quit program"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.SymbolsUsedToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(53, 28)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        Me.HelpToolStripMenuItem1.ToolTipText = "Help Options"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(171, 24)
        Me.ToolStripMenuItem11.Text = "&Disk help"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(171, 24)
        Me.ToolStripMenuItem12.Text = "&Online help"
        '
        'SymbolsUsedToolStripMenuItem
        '
        Me.SymbolsUsedToolStripMenuItem.Name = "SymbolsUsedToolStripMenuItem"
        Me.SymbolsUsedToolStripMenuItem.Size = New System.Drawing.Size(171, 24)
        Me.SymbolsUsedToolStripMenuItem.Text = "&Symbols Used"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(74, 28)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        Me.SettingsToolStripMenuItem.ToolTipText = "View/Alter Program Settings"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21})
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(62, 28)
        Me.AboutToolStripMenuItem1.Text = "&About"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem15.Text = "&Web site"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem16.Text = "&Home"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem17.Text = "&Products"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem18.Text = "&Support"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem19.Text = "P&urchase"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem20.Text = "&Unlock"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem21.Text = "a&Bout"
        '
        'AudioToolsToolStripMenuItem
        '
        Me.AudioToolsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AudioToolsToolStripMenuItem.Enabled = False
        Me.AudioToolsToolStripMenuItem.Name = "AudioToolsToolStripMenuItem"
        Me.AudioToolsToolStripMenuItem.Size = New System.Drawing.Size(12, 28)
        Me.AudioToolsToolStripMenuItem.Text = "Tools"
        Me.AudioToolsToolStripMenuItem.ToolTipText = "Display settings dialog."
        Me.AudioToolsToolStripMenuItem.Visible = False
        '
        'cmdmlists
        '
        Me.cmdmlists.AutoToolTip = True
        Me.cmdmlists.Enabled = False
        Me.cmdmlists.Name = "cmdmlists"
        Me.cmdmlists.Size = New System.Drawing.Size(192, 28)
        Me.cmdmlists.ToolTipText = "Displays any Music Playlists, Media tab."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpFilesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Enabled = False
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(12, 28)
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.HelpToolStripMenuItem.Visible = False
        '
        'HelpFilesToolStripMenuItem
        '
        Me.HelpFilesToolStripMenuItem.Name = "HelpFilesToolStripMenuItem"
        Me.HelpFilesToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.HelpFilesToolStripMenuItem.Text = "Help Files"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(12, 28)
        Me.ToolStripMenuItem10.Text = "<<"
        Me.ToolStripMenuItem10.ToolTipText = "Go Previous Page"
        '
        'webmenugoforward
        '
        Me.webmenugoforward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.webmenugoforward.Name = "webmenugoforward"
        Me.webmenugoforward.Size = New System.Drawing.Size(12, 28)
        Me.webmenugoforward.Text = ">>"
        Me.webmenugoforward.ToolTipText = "Go Next page"
        '
        'menuwebsearch
        '
        Me.menuwebsearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.menuwebsearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.menuwebsearch.Name = "menuwebsearch"
        Me.menuwebsearch.Size = New System.Drawing.Size(251, 28)
        Me.menuwebsearch.Text = "Web Search"
        Me.menuwebsearch.ToolTipText = "Enter a Web address or search item."
        '
        'menuwebgo
        '
        Me.menuwebgo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menuwebgo.Name = "menuwebgo"
        Me.menuwebgo.Size = New System.Drawing.Size(12, 28)
        Me.menuwebgo.Text = "->"
        Me.menuwebgo.ToolTipText = "Go to Web page"
        '
        'menuwebrefresh
        '
        Me.menuwebrefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menuwebrefresh.Name = "menuwebrefresh"
        Me.menuwebrefresh.Size = New System.Drawing.Size(12, 28)
        Me.menuwebrefresh.Text = "Refresh"
        Me.menuwebrefresh.ToolTipText = "Refresh Web page"
        '
        'ToolStripMenuhome
        '
        Me.ToolStripMenuhome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuhome.Name = "ToolStripMenuhome"
        Me.ToolStripMenuhome.Size = New System.Drawing.Size(12, 28)
        Me.ToolStripMenuhome.Text = "Home"
        Me.ToolStripMenuhome.ToolTipText = "Go Home Web page"
        '
        'menuwebstop
        '
        Me.menuwebstop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menuwebstop.Name = "menuwebstop"
        Me.menuwebstop.Size = New System.Drawing.Size(12, 28)
        Me.menuwebstop.Text = "Stop"
    End Sub
End Class
