Partial Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    Private Sub InitializeComponentPart7()
        Me._data_label_0.Location = New System.Drawing.Point(8, 267)
        Me._data_label_0.Name = "_data_label_0"
        Me._data_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_0.Size = New System.Drawing.Size(352, 26)
        Me._data_label_0.TabIndex = 114
        Me._data_label_0.Text = "Total Mass of Compound"
        Me._data_label_1.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._data_label_1.Location = New System.Drawing.Point(8, 298)
        Me._data_label_1.Name = "_data_label_1"
        Me._data_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_1.Size = New System.Drawing.Size(352, 29)
        Me._data_label_1.TabIndex = 113
        Me._data_label_1.Text = "Molecular Weight of component"
        Me._data_label_2.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._data_label_2.Location = New System.Drawing.Point(8, 332)
        Me._data_label_2.Name = "_data_label_2"
        Me._data_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_2.Size = New System.Drawing.Size(351, 29)
        Me._data_label_2.TabIndex = 112
        Me._data_label_2.Text = "Percentage (%) of component"
        Me._data_label_3.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._data_label_3.Location = New System.Drawing.Point(8, 365)
        Me._data_label_3.Name = "_data_label_3"
        Me._data_label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_3.Size = New System.Drawing.Size(354, 27)
        Me._data_label_3.TabIndex = 111
        Me.Label46.BackColor = System.Drawing.SystemColors.Window
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(10, 129)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(408, 54)
        Me.Label46.TabIndex = 110
        Me.Label46.Text = "2. Select the current units representing the data."
        Me.Frame8.BackColor = System.Drawing.SystemColors.Window
        Me.Frame8.Controls.Add(Me.f_text)
        Me.Frame8.Controls.Add(Me.tops_text)
        Me.Frame8.Controls.Add(Me.Command5)
        Me.Frame8.Controls.Add(Me.R_flux)
        Me.Frame8.Controls.Add(Me.bots_text)
        Me.Frame8.Controls.Add(Me.Rel_vol)
        Me.Frame8.Controls.Add(Me.rel_strip)
        Me.Frame8.Controls.Add(Me.Line40)
        Me.Frame8.Controls.Add(Me.Line39)
        Me.Frame8.Controls.Add(Me.Line38)
        Me.Frame8.Controls.Add(Me.Line37)
        Me.Frame8.Controls.Add(Me.Line36)
        Me.Frame8.Controls.Add(Me.Line35)
        Me.Frame8.Controls.Add(Me.Line34)
        Me.Frame8.Controls.Add(Me.Line33)
        Me.Frame8.Controls.Add(Me.Line32)
        Me.Frame8.Controls.Add(Me.Line31)
        Me.Frame8.Controls.Add(Me.Line30)
        Me.Frame8.Controls.Add(Me.Line29)
        Me.Frame8.Controls.Add(Me.Line28)
        Me.Frame8.Controls.Add(Me.Line27)
        Me.Frame8.Controls.Add(Me.Label60)
        Me.Frame8.Controls.Add(Me.Label61)
        Me.Frame8.Controls.Add(Me.Label62)
        Me.Frame8.Controls.Add(Me.Label63)
        Me.Frame8.Controls.Add(Me._Label8_2)
        Me.Frame8.Controls.Add(Me.Label64)
        Me.Frame8.Controls.Add(Me.Label65)
        Me.Frame8.Controls.Add(Me.Rect_num)
        Me.Frame8.Controls.Add(Me.strip_num)
        Me.Frame8.Controls.Add(Me.txtsmoker)
        Me.Frame8.Controls.Add(Me._Label8_1)
        Me.Frame8.Controls.Add(Me.Label67)
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.Red
        Me.Frame8.Location = New System.Drawing.Point(1067, 100)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(91, 63)
        Me.Frame8.TabIndex = 158
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Smoker Calculations :"
        Me.Frame8.Visible = False
        Me.f_text.AcceptsReturn = True
        Me.f_text.BackColor = System.Drawing.SystemColors.Window
        Me.f_text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.f_text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f_text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.f_text.Location = New System.Drawing.Point(414, 222)
        Me.f_text.MaxLength = 0
        Me.f_text.Name = "f_text"
        Me.f_text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.f_text.Size = New System.Drawing.Size(49, 23)
        Me.f_text.TabIndex = 10
        Me.f_text.Text = "0.5"
        Me.tops_text.AcceptsReturn = True
        Me.tops_text.BackColor = System.Drawing.SystemColors.Window
        Me.tops_text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tops_text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tops_text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tops_text.Location = New System.Drawing.Point(676, 202)
        Me.tops_text.MaxLength = 0
        Me.tops_text.Name = "tops_text"
        Me.tops_text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tops_text.Size = New System.Drawing.Size(58, 23)
        Me.tops_text.TabIndex = 11
        Me.tops_text.Text = "0.87"
        Me.Command5.BackColor = System.Drawing.SystemColors.Window
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(14, 231)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(115, 38)
        Me.Command5.TabIndex = 13
        Me.Command5.Text = "&Calculate"
        Me.Command5.UseVisualStyleBackColor = False
        Me.R_flux.AcceptsReturn = True
        Me.R_flux.BackColor = System.Drawing.SystemColors.Window
        Me.R_flux.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.R_flux.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R_flux.ForeColor = System.Drawing.SystemColors.WindowText
        Me.R_flux.Location = New System.Drawing.Point(309, 82)
        Me.R_flux.MaxLength = 0
        Me.R_flux.Name = "R_flux"
        Me.R_flux.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R_flux.Size = New System.Drawing.Size(50, 20)
        Me.R_flux.TabIndex = 7
        Me.R_flux.Text = "8"
        Me.bots_text.AcceptsReturn = True
        Me.bots_text.BackColor = System.Drawing.SystemColors.Window
        Me.bots_text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bots_text.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bots_text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bots_text.Location = New System.Drawing.Point(676, 392)
        Me.bots_text.MaxLength = 0
        Me.bots_text.Name = "bots_text"
        Me.bots_text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bots_text.Size = New System.Drawing.Size(50, 23)
        Me.bots_text.TabIndex = 12
        Me.bots_text.Text = "0.005"
        Me.Rel_vol.AcceptsReturn = True
        Me.Rel_vol.BackColor = System.Drawing.SystemColors.Window
        Me.Rel_vol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Rel_vol.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rel_vol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Rel_vol.Location = New System.Drawing.Point(309, 128)
        Me.Rel_vol.MaxLength = 0
        Me.Rel_vol.Name = "Rel_vol"
        Me.Rel_vol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rel_vol.Size = New System.Drawing.Size(48, 20)
        Me.Rel_vol.TabIndex = 8
        Me.Rel_vol.Text = "1.35"
        Me.rel_strip.AcceptsReturn = True
        Me.rel_strip.BackColor = System.Drawing.SystemColors.Window
        Me.rel_strip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rel_strip.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rel_strip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rel_strip.Location = New System.Drawing.Point(309, 178)
        Me.rel_strip.MaxLength = 0
        Me.rel_strip.Name = "rel_strip"
        Me.rel_strip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rel_strip.Size = New System.Drawing.Size(48, 20)
        Me.rel_strip.TabIndex = 9
        Me.rel_strip.Text = "1.32"
        Me.Line40.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line40.Location = New System.Drawing.Point(544, 107)
        Me.Line40.Name = "Line40"
        Me.Line40.Size = New System.Drawing.Size(0, 223)
        Me.Line40.TabIndex = 14
        Me.Line39.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line39.Location = New System.Drawing.Point(542, 107)
        Me.Line39.Name = "Line39"
        Me.Line39.Size = New System.Drawing.Size(58, 3)
        Me.Line39.TabIndex = 15
        Me.Line38.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line38.Location = New System.Drawing.Point(600, 107)
        Me.Line38.Name = "Line38"
        Me.Line38.Size = New System.Drawing.Size(1, 223)
        Me.Line38.TabIndex = 16
        Me.Line37.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line37.Location = New System.Drawing.Point(542, 330)
        Me.Line37.Name = "Line37"
        Me.Line37.Size = New System.Drawing.Size(58, 1)
        Me.Line37.TabIndex = 17
        Me.Line36.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line36.Location = New System.Drawing.Point(484, 227)
        Me.Line36.Name = "Line36"
        Me.Line36.Size = New System.Drawing.Size(58, 3)
        Me.Line36.TabIndex = 18
        Me.Line35.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line35.Location = New System.Drawing.Point(571, 81)
        Me.Line35.Name = "Line35"
        Me.Line35.Size = New System.Drawing.Size(1, 26)
        Me.Line35.TabIndex = 19
        Me.Line34.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line34.Location = New System.Drawing.Point(571, 81)
        Me.Line34.Name = "Line34"
        Me.Line34.Size = New System.Drawing.Size(87, 1)
        Me.Line34.TabIndex = 20
        Me.Line33.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line33.Location = New System.Drawing.Point(571, 330)
        Me.Line33.Name = "Line33"
        Me.Line33.Size = New System.Drawing.Size(1, 65)
        Me.Line33.TabIndex = 21
        Me.Line32.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line32.Location = New System.Drawing.Point(571, 358)
        Me.Line32.Name = "Line32"
        Me.Line32.Size = New System.Drawing.Size(87, 1)
        Me.Line32.TabIndex = 22
        Me.Line31.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line31.Location = New System.Drawing.Point(600, 164)
        Me.Line31.Name = "Line31"
        Me.Line31.Size = New System.Drawing.Size(134, 1)
        Me.Line31.TabIndex = 23
        Me.Line30.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line30.Location = New System.Drawing.Point(658, 81)
        Me.Line30.Name = "Line30"
        Me.Line30.Size = New System.Drawing.Size(3, 83)
        Me.Line30.TabIndex = 25
        Me.Line29.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line29.Location = New System.Drawing.Point(658, 146)
        Me.Line29.Name = "Line29"
        Me.Line29.Size = New System.Drawing.Size(0, 18)
        Me.Line29.TabIndex = 26
        Me.Line28.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line28.Location = New System.Drawing.Point(658, 296)
        Me.Line28.Name = "Line28"
        Me.Line28.Size = New System.Drawing.Size(0, 62)
        Me.Line28.TabIndex = 28
        Me.Line27.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line27.Location = New System.Drawing.Point(600, 293)
        Me.Line27.Name = "Line27"
        Me.Line27.Size = New System.Drawing.Size(58, 1)
        Me.Line27.TabIndex = 29
        Me.Label60.BackColor = System.Drawing.SystemColors.Window
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(374, 192)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(148, 25)
        Me.Label60.TabIndex = 154
        Me.Label60.Text = "Feed Mol. Fraction ="
        Me.Label61.BackColor = System.Drawing.SystemColors.Window
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(607, 170)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(150, 27)
        Me.Label61.TabIndex = 153
        Me.Label61.Text = "Tops mol. Fraction ="
        Me.Label62.BackColor = System.Drawing.SystemColors.Window
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(11, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(240, 38)
        Me.Label62.TabIndex = 152
        Me.Label62.Text = "Reflux Ratio  = "
        Me.Label63.BackColor = System.Drawing.SystemColors.Window
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(578, 367)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(174, 29)
        Me.Label63.TabIndex = 151
        Me.Label63.Text = "Bottoms Mol. Fraction ="
        Me._Label8_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_2.ForeColor = System.Drawing.Color.Blue
        Me._Label8_2.Location = New System.Drawing.Point(11, 131)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(284, 39)
        Me._Label8_2.TabIndex = 150
        Me._Label8_2.Text = "Relative Volativity, Rectifying Section ="
        Me.Label64.BackColor = System.Drawing.SystemColors.Window
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(9, 325)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(191, 34)
        Me.Label64.TabIndex = 149
        Me.Label64.Text = "Rectifying Section"
        Me.Label65.BackColor = System.Drawing.SystemColors.Window
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(9, 370)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(194, 36)
        Me.Label65.TabIndex = 148
        Me.Label65.Text = "Stripping Section"
        Me.Rect_num.BackColor = System.Drawing.SystemColors.Window
        Me.Rect_num.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rect_num.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rect_num.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rect_num.Location = New System.Drawing.Point(212, 334)
        Me.Rect_num.Name = "Rect_num"
        Me.Rect_num.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rect_num.Size = New System.Drawing.Size(168, 19)
        Me.Rect_num.TabIndex = 147
        Me.strip_num.BackColor = System.Drawing.SystemColors.Window
        Me.strip_num.Cursor = System.Windows.Forms.Cursors.Default
        Me.strip_num.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strip_num.ForeColor = System.Drawing.SystemColors.ControlText
        Me.strip_num.Location = New System.Drawing.Point(213, 371)
        Me.strip_num.Name = "strip_num"
        Me.strip_num.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.strip_num.Size = New System.Drawing.Size(167, 20)
        Me.strip_num.TabIndex = 146
        Me.txtsmoker.BackColor = System.Drawing.SystemColors.Window
        Me.txtsmoker.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtsmoker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsmoker.ForeColor = System.Drawing.Color.Blue
        Me.txtsmoker.Location = New System.Drawing.Point(11, 19)
        Me.txtsmoker.Name = "txtsmoker"
        Me.txtsmoker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsmoker.Size = New System.Drawing.Size(886, 40)
        Me.txtsmoker.TabIndex = 145
        Me.txtsmoker.Text = "Calculation of stages using Stoker equations/method. Enter all data then press th" & _
    "e Calculate button."
        Me._Label8_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_1.ForeColor = System.Drawing.Color.Blue
        Me._Label8_1.Location = New System.Drawing.Point(9, 180)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(292, 41)
        Me._Label8_1.TabIndex = 144
        Me._Label8_1.Text = "Relative Volativity, Stripping Section ="
        Me.Label67.BackColor = System.Drawing.SystemColors.Window
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Red
        Me.Label67.Location = New System.Drawing.Point(9, 281)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(264, 34)
        Me.Label67.TabIndex = 143
        Me.Label67.Text = "Number of Stages for Section :"
        Me.Frame9.BackColor = System.Drawing.SystemColors.Window
        Me.Frame9.Controls.Add(Me.Label42)
        Me.Frame9.Controls.Add(Me.Frame10)
        Me.Frame9.Controls.Add(Me.amol)
        Me.Frame9.Controls.Add(Me.ch1)
        Me.Frame9.Controls.Add(Me.bmol)
        Me.Frame9.Controls.Add(Me.ch2)
        Me.Frame9.Controls.Add(Me.cmol)
        Me.Frame9.Controls.Add(Me.ch3)
        Me.Frame9.Controls.Add(Me.dmol)
        Me.Frame9.Controls.Add(Me.ch4)
        Me.Frame9.Controls.Add(Me.ch1m)
        Me.Frame9.Controls.Add(Me.ch1mw)
        Me.Frame9.Controls.Add(Me.ch2m)
        Me.Frame9.Controls.Add(Me.ch2mw)
        Me.Frame9.Controls.Add(Me.ch3m)
        Me.Frame9.Controls.Add(Me.ch3mw)
        Me.Frame9.Controls.Add(Me.ch4m)
        Me.Frame9.Controls.Add(Me.ch4mw)
        Me.Frame9.Controls.Add(Me.acon)
        Me.Frame9.Controls.Add(Me.bcon)
        Me.Frame9.Controls.Add(Me.ccon)
        Me.Frame9.Controls.Add(Me.mmswap)
        Me.Frame9.Controls.Add(Me.vch1)
        Me.Frame9.Controls.Add(Me.vch2)
        Me.Frame9.Controls.Add(Me.vch3)
        Me.Frame9.Controls.Add(Me.calch)
        Me.Frame9.Controls.Add(Me._Label9_5)
        Me.Frame9.Controls.Add(Me._Label9_1)
        Me.Frame9.Controls.Add(Me._Label9_2)
        Me.Frame9.Controls.Add(Me._Label9_3)
        Me.Frame9.Controls.Add(Me._Label2_4)
        Me.Frame9.Controls.Add(Me._Label3_4)
        Me.Frame9.Controls.Add(Me._Label2_1)
        Me.Frame9.Controls.Add(Me._Label3_1)
        Me.Frame9.Controls.Add(Me._Label2_2)
        Me.Frame9.Controls.Add(Me._Label3_2)
        Me.Frame9.Controls.Add(Me._Label2_3)
        Me.Frame9.Controls.Add(Me._Label3_3)
        Me.Frame9.Controls.Add(Me._Line1_2)
        Me.Frame9.Controls.Add(Me.Line44)
        Me.Frame9.Controls.Add(Me.Line43)
        Me.Frame9.Controls.Add(Me.Label68)
        Me.Frame9.Controls.Add(Me.Label69)
        Me.Frame9.Controls.Add(Me._Label7_5)
        Me.Frame9.Controls.Add(Me._Label8_7)
        Me.Frame9.Controls.Add(Me._Label10_0)
        Me.Frame9.Controls.Add(Me._Label7_1)
        Me.Frame9.Controls.Add(Me._Label8_6)
        Me.Frame9.Controls.Add(Me._Label7_2)
        Me.Frame9.Controls.Add(Me._Label8_5)
        Me.Frame9.Controls.Add(Me._Label7_3)
        Me.Frame9.Controls.Add(Me._Label8_3)
        Me.Frame9.Controls.Add(Me._Label7_4)
        Me.Frame9.Controls.Add(Me._Label8_4)
        Me.Frame9.Controls.Add(Me._Label9_4)
        Me.Frame9.Controls.Add(Me.Label70)
        Me.Frame9.Controls.Add(Me.Label71)
        Me.Frame9.Controls.Add(Me.Label72)
        Me.Frame9.Controls.Add(Me.Label73)
        Me.Frame9.Controls.Add(Me.Line42)
        Me.Frame9.Controls.Add(Me.Line41)
        Me.Frame9.Controls.Add(Me.Label74)
        Me.Frame9.Controls.Add(Me._Line1_1)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.Red
        Me.Frame9.Location = New System.Drawing.Point(1067, 29)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(83, 48)
        Me.Frame9.TabIndex = 156
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Chemical Reaction Balances"
        Me.Frame9.Visible = False
        Me.Label42.BackColor = System.Drawing.SystemColors.Window
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(5, 233)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(271, 28)
        Me.Label42.TabIndex = 214
        Me.Label42.Text = "Coversion % of component :"
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.Option1)
        Me.Frame10.Controls.Add(Me.Option2)
        Me.Frame10.Controls.Add(Me.Option3)
        Me.Frame10.Controls.Add(Me.Option4)
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(4, 278)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(24, 27)
        Me.Frame10.TabIndex = 161
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "CHOOSE EQUATION TYPE"
        Me.Frame10.Visible = False
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(-1, 14)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(97, 19)
        Me.Option1.TabIndex = 165
        Me.Option1.TabStop = True
        Me.Option1.Text = "Mass-Mass"
        Me.Option1.UseVisualStyleBackColor = False
        Me.Option1.Visible = False
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(134, 20)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(98, 15)
        Me.Option2.TabIndex = 164
        Me.Option2.TabStop = True
        Me.Option2.Text = "Option2"
        Me.Option2.UseVisualStyleBackColor = False
        Me.Option2.Visible = False
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(278, 18)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(78, 20)
        Me.Option3.TabIndex = 163
        Me.Option3.TabStop = True
        Me.Option3.Text = "Option3"
        Me.Option3.UseVisualStyleBackColor = False
        Me.Option3.Visible = False
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(374, 18)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(88, 20)
        Me.Option4.TabIndex = 162
        Me.Option4.TabStop = True
        Me.Option4.Text = "Option4"
        Me.Option4.UseVisualStyleBackColor = False
        Me.Option4.Visible = False
        me.amol.AcceptsReturn = True
        me.amol.BackColor = System.Drawing.SystemColors.Window
        me.amol.Cursor = System.Windows.Forms.Cursors.IBeam
        me.amol.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.amol.ForeColor = System.Drawing.SystemColors.WindowText
        me.amol.Location = New System.Drawing.Point(92, 62)
        me.amol.MaxLength = 0
        me.amol.Name = "amol"
        me.amol.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.amol.Size = New System.Drawing.Size(41, 23)
        me.amol.TabIndex = 14
        me.ch1.AcceptsReturn = True
        me.ch1.BackColor = System.Drawing.SystemColors.Window
        me.ch1.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch1.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch1.Location = New System.Drawing.Point(146, 63)
        me.ch1.MaxLength = 0
        me.ch1.Name = "ch1"
        me.ch1.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch1.Size = New System.Drawing.Size(64, 23)
        me.ch1.TabIndex = 15
        me.bmol.AcceptsReturn = True
        me.bmol.BackColor = System.Drawing.SystemColors.Window
        me.bmol.Cursor = System.Windows.Forms.Cursors.IBeam
        me.bmol.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.bmol.ForeColor = System.Drawing.SystemColors.WindowText
        me.bmol.Location = New System.Drawing.Point(302, 63)
        me.bmol.MaxLength = 0
        me.bmol.Name = "bmol"
        me.bmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.bmol.Size = New System.Drawing.Size(36, 23)
        me.bmol.TabIndex = 16
        me.ch2.AcceptsReturn = True
        me.ch2.BackColor = System.Drawing.SystemColors.Window
        me.ch2.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch2.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch2.Location = New System.Drawing.Point(356, 63)
        me.ch2.MaxLength = 0
        me.ch2.Name = "ch2"
        me.ch2.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch2.Size = New System.Drawing.Size(74, 23)
        me.ch2.TabIndex = 17
        me.cmol.AcceptsReturn = True
        me.cmol.BackColor = System.Drawing.SystemColors.Window
        me.cmol.Cursor = System.Windows.Forms.Cursors.IBeam
        me.cmol.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.cmol.ForeColor = System.Drawing.SystemColors.WindowText
        me.cmol.Location = New System.Drawing.Point(562, 63)
        me.cmol.MaxLength = 0
        me.cmol.Name = "cmol"
        me.cmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.cmol.Size = New System.Drawing.Size(38, 23)
        me.cmol.TabIndex = 18
        me.ch3.AcceptsReturn = True
        me.ch3.BackColor = System.Drawing.SystemColors.Window
        me.ch3.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch3.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch3.Location = New System.Drawing.Point(615, 63)
        me.ch3.MaxLength = 0
        me.ch3.Name = "ch3"
        me.ch3.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch3.Size = New System.Drawing.Size(67, 23)
        me.ch3.TabIndex = 19
        me.dmol.AcceptsReturn = True
        me.dmol.BackColor = System.Drawing.SystemColors.Window
        me.dmol.Cursor = System.Windows.Forms.Cursors.IBeam
        me.dmol.Enabled = False
        me.dmol.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.dmol.ForeColor = System.Drawing.SystemColors.WindowText
        me.dmol.Location = New System.Drawing.Point(533, 168)
        me.dmol.MaxLength = 0
        me.dmol.Name = "dmol"
        me.dmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.dmol.Size = New System.Drawing.Size(58, 23)
        me.dmol.TabIndex = 160
        me.dmol.Visible = False
        me.ch4.AcceptsReturn = True
        me.ch4.BackColor = System.Drawing.SystemColors.Window
        me.ch4.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch4.Enabled = False
        me.ch4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch4.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch4.Location = New System.Drawing.Point(557, 193)
        me.ch4.MaxLength = 0
        me.ch4.Name = "ch4"
        me.ch4.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch4.Size = New System.Drawing.Size(30, 23)
        me.ch4.TabIndex = 159
        me.ch4.Visible = False
        me.ch1m.AcceptsReturn = True
        me.ch1m.BackColor = System.Drawing.SystemColors.Window
        me.ch1m.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch1m.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch1m.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch1m.Location = New System.Drawing.Point(233, 129)
        me.ch1m.MaxLength = 0
        me.ch1m.Name = "ch1m"
        me.ch1m.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch1m.Size = New System.Drawing.Size(104, 23)
        me.ch1m.TabIndex = 20
        me.ch1mw.AcceptsReturn = True
        me.ch1mw.BackColor = System.Drawing.SystemColors.Window
        me.ch1mw.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch1mw.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch1mw.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch1mw.Location = New System.Drawing.Point(262, 168)
        me.ch1mw.MaxLength = 0
        me.ch1mw.Name = "ch1mw"
        me.ch1mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch1mw.Size = New System.Drawing.Size(76, 23)
        me.ch1mw.TabIndex = 23
        me.ch2m.AcceptsReturn = True
        me.ch2m.BackColor = System.Drawing.SystemColors.Window
        me.ch2m.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch2m.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch2m.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch2m.Location = New System.Drawing.Point(378, 129)
        me.ch2m.MaxLength = 0
        me.ch2m.Name = "ch2m"
        me.ch2m.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch2m.Size = New System.Drawing.Size(102, 23)
        me.ch2m.TabIndex = 21
        me.ch2mw.AcceptsReturn = True
        me.ch2mw.BackColor = System.Drawing.SystemColors.Window
        me.ch2mw.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch2mw.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch2mw.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch2mw.Location = New System.Drawing.Point(396, 168)
        me.ch2mw.MaxLength = 0
        me.ch2mw.Name = "ch2mw"
        me.ch2mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch2mw.Size = New System.Drawing.Size(84, 23)
        me.ch2mw.TabIndex = 24
        me.ch3m.AcceptsReturn = True
        me.ch3m.BackColor = System.Drawing.SystemColors.Window
        me.ch3m.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch3m.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch3m.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch3m.Location = New System.Drawing.Point(564, 127)
        me.ch3m.MaxLength = 0
        me.ch3m.Name = "ch3m"
        me.ch3m.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch3m.Size = New System.Drawing.Size(114, 23)
        me.ch3m.TabIndex = 22
        me.ch3mw.AcceptsReturn = True
        me.ch3mw.BackColor = System.Drawing.SystemColors.Window
        me.ch3mw.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch3mw.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch3mw.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch3mw.Location = New System.Drawing.Point(586, 165)
        me.ch3mw.MaxLength = 0
        me.ch3mw.Name = "ch3mw"
        me.ch3mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch3mw.Size = New System.Drawing.Size(92, 23)
        me.ch3mw.TabIndex = 25
        me.ch4m.AcceptsReturn = True
        me.ch4m.BackColor = System.Drawing.SystemColors.Window
        me.ch4m.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch4m.Enabled = False
        me.ch4m.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch4m.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch4m.Location = New System.Drawing.Point(543, 194)
        me.ch4m.MaxLength = 0
        me.ch4m.Name = "ch4m"
        me.ch4m.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch4m.Size = New System.Drawing.Size(36, 23)
        me.ch4m.TabIndex = 158
        me.ch4m.Visible = False
        me.ch4mw.AcceptsReturn = True
        me.ch4mw.BackColor = System.Drawing.SystemColors.Window
        me.ch4mw.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ch4mw.Enabled = False
        me.ch4mw.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ch4mw.ForeColor = System.Drawing.SystemColors.WindowText
        me.ch4mw.Location = New System.Drawing.Point(564, 257)
        me.ch4mw.MaxLength = 0
        me.ch4mw.Name = "ch4mw"
        me.ch4mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ch4mw.Size = New System.Drawing.Size(23, 23)
        me.ch4mw.TabIndex = 157
        me.ch4mw.Visible = False
        me.acon.AcceptsReturn = True
        me.acon.BackColor = System.Drawing.SystemColors.Window
        me.acon.Cursor = System.Windows.Forms.Cursors.IBeam
        me.acon.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.acon.ForeColor = System.Drawing.SystemColors.WindowText
        me.acon.Location = New System.Drawing.Point(300, 234)
        me.acon.MaxLength = 0
        me.acon.Name = "acon"
        me.acon.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.acon.Size = New System.Drawing.Size(38, 23)
        me.acon.TabIndex = 29
        me.bcon.AcceptsReturn = True
        me.bcon.BackColor = System.Drawing.SystemColors.Window
        me.bcon.Cursor = System.Windows.Forms.Cursors.IBeam
        me.bcon.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.bcon.ForeColor = System.Drawing.SystemColors.WindowText
        me.bcon.Location = New System.Drawing.Point(452, 235)
        me.bcon.MaxLength = 0
        me.bcon.Name = "bcon"
        me.bcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.bcon.Size = New System.Drawing.Size(27, 23)
        me.bcon.TabIndex = 30
        me.ccon.AcceptsReturn = True
        me.ccon.BackColor = System.Drawing.SystemColors.Window
        me.ccon.Cursor = System.Windows.Forms.Cursors.IBeam
        me.ccon.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ccon.ForeColor = System.Drawing.SystemColors.WindowText
        me.ccon.Location = New System.Drawing.Point(641, 231)
        me.ccon.MaxLength = 0
        me.ccon.Name = "ccon"
        me.ccon.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.ccon.Size = New System.Drawing.Size(39, 23)
        me.ccon.TabIndex = 31
        me.mmswap.BackColor = System.Drawing.SystemColors.Window
        me.mmswap.Cursor = System.Windows.Forms.Cursors.Default
        me.mmswap.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.mmswap.ForeColor = System.Drawing.SystemColors.ControlText
        me.mmswap.Location = New System.Drawing.Point(534, 219)
        me.mmswap.Name = "mmswap"
        me.mmswap.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.mmswap.Size = New System.Drawing.Size(139, 23)
        me.mmswap.TabIndex = 156
        me.mmswap.Text = "Mass <--> Mole"
        me.mmswap.UseVisualStyleBackColor = False
        me.mmswap.Visible = False
        me.vch1.AcceptsReturn = True
        me.vch1.BackColor = System.Drawing.SystemColors.Window
        me.vch1.Cursor = System.Windows.Forms.Cursors.IBeam
        me.vch1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.vch1.ForeColor = System.Drawing.SystemColors.WindowText
        me.vch1.Location = New System.Drawing.Point(262, 203)
        me.vch1.MaxLength = 0
        me.vch1.Name = "vch1"
        me.vch1.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.vch1.Size = New System.Drawing.Size(76, 23)
        me.vch1.TabIndex = 26
        me.vch1.Visible = False
        me.vch2.AcceptsReturn = True
        me.vch2.BackColor = System.Drawing.SystemColors.Window
        me.vch2.Cursor = System.Windows.Forms.Cursors.IBeam
        me.vch2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.vch2.ForeColor = System.Drawing.SystemColors.WindowText
        me.vch2.Location = New System.Drawing.Point(396, 203)
        me.vch2.MaxLength = 0
        me.vch2.Name = "vch2"
        me.vch2.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.vch2.Size = New System.Drawing.Size(84, 23)
        me.vch2.TabIndex = 27
        me.vch2.Visible = False
        me.vch3.AcceptsReturn = True
        me.vch3.BackColor = System.Drawing.SystemColors.Window
        me.vch3.Cursor = System.Windows.Forms.Cursors.IBeam
        me.vch3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.vch3.ForeColor = System.Drawing.SystemColors.WindowText
        me.vch3.Location = New System.Drawing.Point(585, 197)
        me.vch3.MaxLength = 0
        me.vch3.Name = "vch3"
        me.vch3.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.vch3.Size = New System.Drawing.Size(93, 23)
        me.vch3.TabIndex = 28
        me.vch3.Visible = False
        me.calch.BackColor = System.Drawing.SystemColors.Window
        me.calch.Cursor = System.Windows.Forms.Cursors.Default
        me.calch.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.calch.ForeColor = System.Drawing.SystemColors.ControlText
        me.calch.Location = New System.Drawing.Point(300, 263)
        me.calch.Name = "calch"
        me.calch.RightToLeft = System.Windows.Forms.RightToLeft.No
        me.calch.Size = New System.Drawing.Size(113, 32)
        me.calch.TabIndex = 32
        me.calch.Text = "&Calculate"
        me.calch.UseVisualStyleBackColor = False
        me._Label9_5.BackColor = System.Drawing.SystemColors.Window
        me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
        me._Label9_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me._Label9_5.ForeColor = System.Drawing.SystemColors.ControlText
        me._Label9_5.Location = New System.Drawing.Point(6, 418)
        me._Label9_5.Name = "_Label9_5"
        me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        me._Label9_5.Size = New System.Drawing.Size(126, 24)
        me._Label9_5.TabIndex = 199
        Me._Label9_1.AutoSize = True
        me._Label9_1.BackColor = System.Drawing.SystemColors.Control
        me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        me._Label9_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
        me._Label9_1.Location = New System.Drawing.Point(148, 420)
        me._Label9_1.Name = "_Label9_1"
        me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        me._Label9_1.Size = New System.Drawing.Size(0, 16)
        me._Label9_1.TabIndex = 198
        Me._Label9_2.AutoSize = True
        me._Label9_2.BackColor = System.Drawing.SystemColors.Control
        me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        me._Label9_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
        me._Label9_2.Location = New System.Drawing.Point(322, 418)
        me._Label9_2.Name = "_Label9_2"
        me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        me._Label9_2.Size = New System.Drawing.Size(0, 16)
        me._Label9_2.TabIndex = 197
        Me._Label9_3.AutoSize = True
        me._Label9_3.BackColor = System.Drawing.SystemColors.Control
        me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        me._Label9_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
        me._Label9_3.Location = New System.Drawing.Point(532, 420)
        me._Label9_3.Name = "_Label9_3"
        me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        me._Label9_3.Size = New System.Drawing.Size(0, 16)
        me._Label9_3.TabIndex = 196
        me._Label2_4.BackColor = System.Drawing.SystemColors.Window
        me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        me._Label2_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me._Label2_4.ForeColor = System.Drawing.Color.Blue
        me._Label2_4.Location = New System.Drawing.Point(91, 32)
        me._Label2_4.Name = "_Label2_4"
        me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
End Class
