Partial Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.chem_lab_10.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_10.Location = New System.Drawing.Point(8, 446)
        Me.chem_lab_10.Name = "chem_lab_10"
        Me.chem_lab_10.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_10.TabIndex = 67
        Me.chem_lab_10.Text = "Label17"
        Me.chem_lab_11.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_11.Location = New System.Drawing.Point(539, 81)
        Me.chem_lab_11.Name = "chem_lab_11"
        Me.chem_lab_11.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_11.TabIndex = 66
        Me.chem_lab_11.Text = "Label18"
        Me.chem_lab_12.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_12.Location = New System.Drawing.Point(541, 128)
        Me.chem_lab_12.Name = "chem_lab_12"
        Me.chem_lab_12.Size = New System.Drawing.Size(348, 23)
        Me.chem_lab_12.TabIndex = 65
        Me.chem_lab_12.Text = "Label19"
        Me.chem_lab_13.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_13.Location = New System.Drawing.Point(539, 166)
        Me.chem_lab_13.Name = "chem_lab_13"
        Me.chem_lab_13.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_13.TabIndex = 64
        Me.chem_lab_13.Text = "Label20"
        Me.chem_lab_14.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_14.Location = New System.Drawing.Point(539, 209)
        Me.chem_lab_14.Name = "chem_lab_14"
        Me.chem_lab_14.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_14.TabIndex = 63
        Me.chem_lab_14.Text = "Label21"
        Me.chem_lab_15.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_15.Location = New System.Drawing.Point(536, 253)
        Me.chem_lab_15.Name = "chem_lab_15"
        Me.chem_lab_15.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_15.TabIndex = 62
        Me.chem_lab_15.Text = "Label22"
        Me.chem_lab_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_5.Location = New System.Drawing.Point(9, 238)
        Me.chem_lab_5.Name = "chem_lab_5"
        Me.chem_lab_5.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_5.TabIndex = 61
        Me.chem_lab_5.Text = "Label12"
        Me.chem_lab_6.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_6.Location = New System.Drawing.Point(7, 280)
        Me.chem_lab_6.Name = "chem_lab_6"
        Me.chem_lab_6.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_6.TabIndex = 60
        Me.chem_lab_6.Text = "Label13"
        Me.chem_lab_7.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_7.Location = New System.Drawing.Point(9, 318)
        Me.chem_lab_7.Name = "chem_lab_7"
        Me.chem_lab_7.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_7.TabIndex = 59
        Me.chem_lab_7.Text = "Label14"
        Me.chem_lab_8.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_8.Location = New System.Drawing.Point(6, 359)
        Me.chem_lab_8.Name = "chem_lab_8"
        Me.chem_lab_8.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_8.TabIndex = 58
        Me.chem_lab_8.Text = "Label15"
        Me.chem_lab_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_3.Location = New System.Drawing.Point(10, 157)
        Me.chem_lab_3.Name = "chem_lab_3"
        Me.chem_lab_3.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_3.TabIndex = 57
        Me.chem_lab_3.Text = "Label10"
        Me.chem_lab_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_4.Location = New System.Drawing.Point(9, 196)
        Me.chem_lab_4.Name = "chem_lab_4"
        Me.chem_lab_4.Size = New System.Drawing.Size(348, 25)
        Me.chem_lab_4.TabIndex = 56
        Me.chem_lab_4.Text = "Label11"
        Me.chem_lab_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_2.Location = New System.Drawing.Point(9, 118)
        Me.chem_lab_2.Name = "chem_lab_2"
        Me.chem_lab_2.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_2.TabIndex = 55
        Me.chem_lab_2.Text = "Label9"
        Me.chem_lab_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_1.Location = New System.Drawing.Point(9, 81)
        Me.chem_lab_1.Name = "chem_lab_1"
        Me.chem_lab_1.Size = New System.Drawing.Size(348, 24)
        Me.chem_lab_1.TabIndex = 54
        Me.chem_lab_1.Text = "Label8"
        Me.chem_lab_name.Location = New System.Drawing.Point(13, 13)
        Me.chem_lab_name.Name = "chem_lab_name"
        Me.chem_lab_name.Size = New System.Drawing.Size(398, 22)
        Me.chem_lab_name.TabIndex = 53
        Me.chem_lab_name.Text = "Label7"
        Me.Combox_dataload.Location = New System.Drawing.Point(469, 18)
        Me.Combox_dataload.Name = "Combox_dataload"
        Me.Combox_dataload.Size = New System.Drawing.Size(361, 24)
        Me.Combox_dataload.TabIndex = 52
        Me.chem_lab_16.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_16.Location = New System.Drawing.Point(539, 290)
        Me.chem_lab_16.Name = "chem_lab_16"
        Me.chem_lab_16.Size = New System.Drawing.Size(348, 26)
        Me.chem_lab_16.TabIndex = 84
        Me.chem_lab_16.Text = "Label7"
        Me.ComboBox2.AutoCompleteCustomSource.AddRange(New String() {"#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        Me.ComboBox2.Items.AddRange(New Object() {"#12378654", "9876y3423", "testing", "ok", "next item", "good", "234rthok", "GOOD", "9876PO09I", "OKTOGO", "FORGET IT", "NO GOD", "653345ERERFDFGGHH", "NOGOD23", "987612##$", "&HJKGR123455", "IUJ##CHLOR", "YH#$12GH", "908765342", "AMMONUIM", "STRUCTURE", "PLASTIC1234", "ADMSDF123", "##FGHTRE$$", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        Me.ComboBox2.Location = New System.Drawing.Point(583, 102)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(63, 24)
        Me.ComboBox2.TabIndex = 44
        Me.ComboBox2.Text = "ComboBox2"
        Me.ComboBox2.Visible = False

        impan.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        impan.AutoScroll = True

        Me.impan.Controls.Add(Me.pb1)
        Me.impan.Location = New System.Drawing.Point(20, 27)
        Me.impan.Name = "impan"
        Me.impan.Size = New System.Drawing.Size(1224, 535)
        Me.impan.TabIndex = 45
        Me.impan.Visible = False
        Me.pb1.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.pb1.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.pb1.Location = New System.Drawing.Point(16, 22)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(817, 500)
        Me.pb1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb1.TabIndex = 0
        Me.pb1.TabStop = False
        Me.cmbdatalist.Enabled = False


        Me.cmbdatalist.Items.AddRange(New Object() {"xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        Me.cmbdatalist.Location = New System.Drawing.Point(595, 72)
        Me.cmbdatalist.Name = "cmbdatalist"
        Me.cmbdatalist.Size = New System.Drawing.Size(66, 24)
        Me.cmbdatalist.TabIndex = 49
        Me.cmbdatalist.Text = "datalist"
        Me.cmbdatalist.Visible = False
        Processapps.StartInfo.Domain = ""
        Processapps.StartInfo.LoadUserProfile = False
        Processapps.StartInfo.Password = Nothing
        Processapps.StartInfo.StandardErrorEncoding = Nothing
        Processapps.StartInfo.StandardOutputEncoding = Nothing
        Processapps.StartInfo.UserName = ""
        Processapps.SynchronizingObject = Me
        Processhelp.StartInfo.Domain = ""
        Processhelp.StartInfo.LoadUserProfile = False
        Processhelp.StartInfo.Password = Nothing
        Processhelp.StartInfo.StandardErrorEncoding = Nothing
        Processhelp.StartInfo.StandardOutputEncoding = Nothing
        Processhelp.StartInfo.UserName = ""
        Processhelp.SynchronizingObject = Me
        Me.DataGridViewData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2})
        Me.DataGridViewData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewData.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewData.Name = "DataGridViewData"
        Me.DataGridViewData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridViewData.RowTemplate.Height = 24
        Me.DataGridViewData.Size = New System.Drawing.Size(1188, 416)
        Me.DataGridViewData.TabIndex = 53
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'pan_datafiles
        '
        Me.pan_datafiles.AutoScroll = True
        Me.pan_datafiles.Controls.Add(Me.SplitContainer6)
        Me.pan_datafiles.Location = New System.Drawing.Point(8, 3)
        Me.pan_datafiles.Name = "pan_datafiles"
        Me.pan_datafiles.Size = New System.Drawing.Size(1188, 530)
        Me.pan_datafiles.TabIndex = 54
        Me.pan_datafiles.Visible = False
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.grpdatagrid)
        Me.SplitContainer6.Panel1.Controls.Add(Me.lbFileDescription)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.DataGridViewData)
        Me.SplitContainer6.Size = New System.Drawing.Size(1188, 530)
        Me.SplitContainer6.SplitterDistance = 110
        Me.SplitContainer6.TabIndex = 56
        '
        'grpdatagrid
        '
        Me.grpdatagrid.Controls.Add(Me.Label97)
        Me.grpdatagrid.Controls.Add(Me.Label86)
        Me.grpdatagrid.Controls.Add(Me.btnDataGrid)
        Me.grpdatagrid.Controls.Add(Me.numColumns)
        Me.grpdatagrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpdatagrid.Location = New System.Drawing.Point(0, 0)
        Me.grpdatagrid.Name = "grpdatagrid"
        Me.grpdatagrid.Size = New System.Drawing.Size(1188, 58)
        Me.grpdatagrid.TabIndex = 54
        Me.grpdatagrid.TabStop = False
        Me.grpdatagrid.Text = "Dimensions of New DataGrid"
        Me.grpdatagrid.Visible = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(554, 18)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(294, 17)
        Me.Label97.TabIndex = 4
        Me.Label97.Text = "Note : The first row is the column header row."
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(5, 27)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(142, 17)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "Enter No. of Columns"
        '
        'btnDataGrid
        '
        Me.btnDataGrid.Location = New System.Drawing.Point(380, 18)
        Me.btnDataGrid.Name = "btnDataGrid"
        Me.btnDataGrid.Size = New System.Drawing.Size(138, 34)
        Me.btnDataGrid.TabIndex = 2
        Me.btnDataGrid.Text = "Apply"
        Me.btnDataGrid.UseVisualStyleBackColor = True
        '
        'numColumns
        '
        Me.numColumns.Location = New System.Drawing.Point(203, 25)
        Me.numColumns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numColumns.Name = "numColumns"
        Me.numColumns.Size = New System.Drawing.Size(55, 22)
        Me.numColumns.TabIndex = 0
        Me.numColumns.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbFileDescription
        '
        Me.lbFileDescription.AutoSize = True
        Me.lbFileDescription.Location = New System.Drawing.Point(5, 61)
        Me.lbFileDescription.Name = "lbFileDescription"
        Me.lbFileDescription.Size = New System.Drawing.Size(67, 17)
        Me.lbFileDescription.TabIndex = 55
        Me.lbFileDescription.Text = "Label100"
        Me.lbFileDescription.Visible = False
        Me.tabmain.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tabmain.Controls.Add(Me.Tabunits)
        Me.tabmain.Controls.Add(Me.Tabequations)
        Me.tabmain.Controls.Add(Me.Tabchemical)
        Me.tabmain.Controls.Add(Me.Tabdatafiles)
        Me.tabmain.Controls.Add(Me.Tabinfocharts)
        Me.tabmain.Controls.Add(Me.Tabextprograms)
        Me.tabmain.Controls.Add(Me.tabmediaweb)
        Me.tabmain.Controls.Add(Me.TabWebPage)
        Me.tabmain.Controls.Add(Me.tabcalculator)
        Me.tabmain.Controls.Add(Me.tabprosim)
        Me.tabmain.Controls.Add(Me.tabchemdesigner)
        Me.tabmain.Controls.Add(Me.TabPgraphs)
        Me.tabmain.Controls.Add(Me.tabperiodic)
        Me.tabmain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabmain.Location = New System.Drawing.Point(0, 0)
        Me.tabmain.Name = "tabmain"
        Me.tabmain.SelectedIndex = 0
        Me.tabmain.ShowToolTips = True
        Me.tabmain.Size = New System.Drawing.Size(1295, 637)
        Me.tabmain.TabIndex = 55
        Me.Tabunits.AutoScroll = True
        Me.Tabunits.Controls.Add(Me.panel_units)
        Me.Tabunits.Location = New System.Drawing.Point(4, 28)
        Me.Tabunits.Name = "Tabunits"
        Me.Tabunits.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabunits.Size = New System.Drawing.Size(1287, 605)
        Me.Tabunits.TabIndex = 0
        Me.Tabunits.Text = "Units Conversions"
        Me.Tabunits.ToolTipText = "Allows Units Conversions between various predefined Unitss."
        Me.Tabunits.UseVisualStyleBackColor = True
        Me.Tabequations.AutoScroll = True
        Me.Tabequations.Controls.Add(Me.pan_heat)
        Me.Tabequations.Controls.Add(Me.panel_equations)
        Me.Tabequations.Location = New System.Drawing.Point(4, 28)
        Me.Tabequations.Name = "Tabequations"
        Me.Tabequations.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabequations.Size = New System.Drawing.Size(1287, 605)
        Me.Tabequations.TabIndex = 1
        Me.Tabequations.Text = "Equations"
        Me.Tabequations.ToolTipText = "Solve equations for numerous subjects."
        Me.Tabequations.UseVisualStyleBackColor = True
        Me.pan_heat.AutoScroll = True
        Me.pan_heat.BackColor = System.Drawing.SystemColors.Window
        Me.pan_heat.Controls.Add(Me.Frame3)
        Me.pan_heat.Controls.Add(Me.Frame1)
        Me.pan_heat.Controls.Add(Me.Frame2)
        Me.pan_heat.Controls.Add(Me.Frame8)
        Me.pan_heat.Controls.Add(Me.Frame9)
        Me.pan_heat.Location = New System.Drawing.Point(867, 512)
        Me.pan_heat.Name = "pan_heat"
        Me.pan_heat.Size = New System.Drawing.Size(63, 87)
        Me.pan_heat.TabIndex = 48
        Me.pan_heat.Visible = False
        Me.Frame3.BackColor = System.Drawing.SystemColors.Window
        Me.Frame3.Controls.Add(Me.pbStreams)
        Me.Frame3.Controls.Add(Me.DataGridView2)
        Me.Frame3.Controls.Add(Me.Button1)
        Me.Frame3.Controls.Add(Me.cdilution)
        Me.Frame3.Controls.Add(Me.redilutionf)
        Me.Frame3.Controls.Add(Me.Frame7)
        Me.Frame3.Controls.Add(Me.dresults)
        Me.Frame3.Controls.Add(Me.massoutf)
        Me.Frame3.Controls.Add(Me.Frame6)
        Me.Frame3.Controls.Add(Me.Frame5)
        Me.Frame3.Controls.Add(Me.Frame4)
        Me.Frame3.Controls.Add(Me.Label51)
        Me.Frame3.Controls.Add(Me.Label52)
        Me.Frame3.Controls.Add(Me.Label53)
        Me.Frame3.Controls.Add(Me.Label54)
        Me.Frame3.Controls.Add(Me.Label55)
        Me.Frame3.Controls.Add(Me.Label56)
        Me.Frame3.Controls.Add(Me.Label57)
        Me.Frame3.Controls.Add(Me.Label58)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.Red
        Me.Frame3.Location = New System.Drawing.Point(1081, 282)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(69, 49)
        Me.Frame3.TabIndex = 161
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Stream Calculations"
        Me.Frame3.Visible = False
        Me.pbStreams.Image = CType(resources.GetObject("pbStreams.Image"), System.Drawing.Image)
        Me.pbStreams.Location = New System.Drawing.Point(361, 86)
        Me.pbStreams.Name = "pbStreams"
        Me.pbStreams.Size = New System.Drawing.Size(389, 203)
        Me.pbStreams.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbStreams.TabIndex = 157
        Me.pbStreams.TabStop = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column0, Me.Column4, Me.Column5})
        Me.DataGridView2.Location = New System.Drawing.Point(6, 231)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(349, 72)
        Me.DataGridView2.TabIndex = 156
        Me.Column0.HeaderText = ""
        Me.Column0.Name = "Column0"
        Me.Column0.ReadOnly = True
        Me.Column4.HeaderText = ""
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column5.HeaderText = ""
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(123, 204)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 22)
        Me.Button1.TabIndex = 155
        Me.Button1.Text = "&Save"
        Me.cdilution.BackColor = System.Drawing.SystemColors.Window
        Me.cdilution.Controls.Add(Me._stream_info_1)
        Me.cdilution.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdilution.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cdilution.Location = New System.Drawing.Point(6, 139)
        Me.cdilution.Name = "cdilution"
        Me.cdilution.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cdilution.Size = New System.Drawing.Size(225, 55)
        Me.cdilution.TabIndex = 131
        Me.cdilution.TabStop = False
        Me.cdilution.Text = "% of substance 1 in stream 1"
        Me._stream_info_1.AcceptsReturn = True
        Me._stream_info_1.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_1.Location = New System.Drawing.Point(10, 25)
        Me._stream_info_1.MaxLength = 0
        Me._stream_info_1.Name = "_stream_info_1"
        Me._stream_info_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_1.Size = New System.Drawing.Size(87, 23)
        Me._stream_info_1.TabIndex = 1
        Me.redilutionf.BackColor = System.Drawing.SystemColors.Window
        Me.redilutionf.Controls.Add(Me._stream_info_5)
        Me.redilutionf.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.redilutionf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.redilutionf.Location = New System.Drawing.Point(756, 192)
        Me.redilutionf.Name = "redilutionf"
        Me.redilutionf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.redilutionf.Size = New System.Drawing.Size(222, 60)
        Me.redilutionf.TabIndex = 130
        Me.redilutionf.TabStop = False
        Me.redilutionf.Text = "% of substance 1 in stream 3"
        Me._stream_info_5.AcceptsReturn = True
        Me._stream_info_5.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_5.Location = New System.Drawing.Point(13, 24)
        Me._stream_info_5.MaxLength = 0
        Me._stream_info_5.Name = "_stream_info_5"
        Me._stream_info_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_5.Size = New System.Drawing.Size(88, 23)
        Me._stream_info_5.TabIndex = 5
        Me.Frame7.BackColor = System.Drawing.SystemColors.Window
        Me.Frame7.Controls.Add(Me._stream_info_0)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(6, 79)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(230, 55)
        Me.Frame7.TabIndex = 129
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Total mass of stream 1"
        Me._stream_info_0.AcceptsReturn = True
        Me._stream_info_0.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_0.Location = New System.Drawing.Point(15, 22)
        Me._stream_info_0.MaxLength = 0
        Me._stream_info_0.Name = "_stream_info_0"
        Me._stream_info_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_0.Size = New System.Drawing.Size(87, 23)
        Me._stream_info_0.TabIndex = 0
        Me.dresults.BackColor = System.Drawing.SystemColors.Window
        Me.dresults.Cursor = System.Windows.Forms.Cursors.Default
        Me.dresults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dresults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dresults.Location = New System.Drawing.Point(9, 203)
        Me.dresults.Name = "dresults"
        Me.dresults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dresults.Size = New System.Drawing.Size(92, 23)
        Me.dresults.TabIndex = 6
        Me.dresults.Text = "&Calculate"
        Me.dresults.UseVisualStyleBackColor = False
        Me.massoutf.BackColor = System.Drawing.SystemColors.Window
        Me.massoutf.Controls.Add(Me._stream_info_4)
        Me.massoutf.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massoutf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massoutf.Location = New System.Drawing.Point(756, 120)
        Me.massoutf.Name = "massoutf"
        Me.massoutf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massoutf.Size = New System.Drawing.Size(193, 58)
        Me.massoutf.TabIndex = 128
        Me.massoutf.TabStop = False
        Me.massoutf.Text = "Total mass of stream 3"
        Me._stream_info_4.AcceptsReturn = True
        Me._stream_info_4.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_4.Location = New System.Drawing.Point(67, 23)
        Me._stream_info_4.MaxLength = 0
        Me._stream_info_4.Name = "_stream_info_4"
        Me._stream_info_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_4.Size = New System.Drawing.Size(87, 23)
        Me._stream_info_4.TabIndex = 4
        Me.Frame6.BackColor = System.Drawing.SystemColors.Window
        Me.Frame6.Controls.Add(Me._stream_info_2)
        Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(452, 22)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(168, 53)
        Me.Frame6.TabIndex = 127
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Total Mass Stream 2"
        Me._stream_info_2.AcceptsReturn = True
        Me._stream_info_2.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_2.Location = New System.Drawing.Point(36, 24)
        Me._stream_info_2.MaxLength = 0
        Me._stream_info_2.Name = "_stream_info_2"
        Me._stream_info_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_2.Size = New System.Drawing.Size(88, 23)
        Me._stream_info_2.TabIndex = 2
        Me.Frame5.BackColor = System.Drawing.SystemColors.Window
        Me.Frame5.Controls.Add(Me._stream_info_3)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(639, 22)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(231, 53)
        Me.Frame5.TabIndex = 126
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "% of substance 1 in stream 2"
        Me._stream_info_3.AcceptsReturn = True
        Me._stream_info_3.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_3.Location = New System.Drawing.Point(63, 24)
        Me._stream_info_3.MaxLength = 0
        Me._stream_info_3.Name = "_stream_info_3"
        Me._stream_info_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_3.Size = New System.Drawing.Size(87, 23)
        Me._stream_info_3.TabIndex = 3
        Me.Frame4.BackColor = System.Drawing.SystemColors.Window
        Me.Frame4.Controls.Add(Me.per_sub_2_str1)
        Me.Frame4.Controls.Add(Me.per_sub2_str2)
        Me.Frame4.Controls.Add(Me.per_sub2_str3)
        Me.Frame4.Controls.Add(Me.Check1)
        Me.Frame4.Controls.Add(Me.Label47)
        Me.Frame4.Controls.Add(Me.Label48)
        Me.Frame4.Controls.Add(Me.Label49)
        Me.Frame4.Enabled = False
        Me.Frame4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(756, 259)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(86, 34)
        Me.Frame4.TabIndex = 118
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Percentage of Substance 2"
        Me.Frame4.Visible = False
        Me.per_sub_2_str1.AcceptsReturn = True
        Me.per_sub_2_str1.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub_2_str1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub_2_str1.Enabled = False
        Me.per_sub_2_str1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub_2_str1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub_2_str1.Location = New System.Drawing.Point(134, 74)
        Me.per_sub_2_str1.MaxLength = 0
        Me.per_sub_2_str1.Name = "per_sub_2_str1"
        Me.per_sub_2_str1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub_2_str1.Size = New System.Drawing.Size(40, 23)
        Me.per_sub_2_str1.TabIndex = 122
        Me.per_sub_2_str1.Text = "50"
        Me.per_sub2_str2.AcceptsReturn = True
        Me.per_sub2_str2.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub2_str2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub2_str2.Enabled = False
        Me.per_sub2_str2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub2_str2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub2_str2.Location = New System.Drawing.Point(134, 120)
        Me.per_sub2_str2.MaxLength = 0
        Me.per_sub2_str2.Name = "per_sub2_str2"
        Me.per_sub2_str2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub2_str2.Size = New System.Drawing.Size(40, 23)
        Me.per_sub2_str2.TabIndex = 121
        Me.per_sub2_str2.Text = "50"
        Me.per_sub2_str3.AcceptsReturn = True
        Me.per_sub2_str3.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub2_str3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub2_str3.Enabled = False
        Me.per_sub2_str3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub2_str3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub2_str3.Location = New System.Drawing.Point(134, 157)
        Me.per_sub2_str3.MaxLength = 0
        Me.per_sub2_str3.Name = "per_sub2_str3"
        Me.per_sub2_str3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub2_str3.Size = New System.Drawing.Size(40, 23)
        Me.per_sub2_str3.TabIndex = 120
        Me.per_sub2_str3.Text = "50"
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1.Checked = True
        Me.Check1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(10, 28)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(183, 29)
        Me.Check1.TabIndex = 119
        Me.Check1.Text = "InFlow = OutFlow"
        Me.Check1.UseVisualStyleBackColor = False
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(10, 74)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(97, 19)
        Me.Label47.TabIndex = 125
        Me.Label47.Text = "Stream 1"
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(10, 120)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(87, 29)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "Stream 2"
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(10, 157)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(87, 29)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "Stream 3"
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(518, 471)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(0, 16)
        Me.Label51.TabIndex = 140
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(662, 517)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(0, 16)
        Me.Label52.TabIndex = 139
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(662, 480)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(0, 16)
        Me.Label53.TabIndex = 138
        Me.Label54.BackColor = System.Drawing.SystemColors.Window
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Enabled = False
        Me.Label54.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(18, 49)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(134, 19)
        Me.Label54.TabIndex = 137
        Me.Label54.Text = "Total mass stream 1 required"
        Me.Label54.Visible = False
        Me.Label55.BackColor = System.Drawing.SystemColors.Window
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(11, 22)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(121, 27)
        Me.Label55.TabIndex = 136
        Me.Label55.Text = "Stream 1"
        Me.Label56.BackColor = System.Drawing.SystemColors.Window
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(339, 54)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(87, 27)
        Me.Label56.TabIndex = 135
        Me.Label56.Text = "Stream 2"
        Me.Label57.BackColor = System.Drawing.SystemColors.Window
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Enabled = False
        Me.Label57.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(300, 19)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(135, 17)
        Me.Label57.TabIndex = 134
        Me.Label57.Text = "Total mass stream 2 required"
        Me.Label57.Visible = False
        Me.Label58.BackColor = System.Drawing.SystemColors.Window
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(753, 87)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(117, 30)
        Me.Label58.TabIndex = 133
        Me.Label58.Text = "Stream 3"
        Me.Frame1.BackColor = System.Drawing.SystemColors.Window
        Me.Frame1.Controls.Add(Me.SplitContainer11)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.Red
        Me.Frame1.Location = New System.Drawing.Point(13, 12)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(1048, 509)
        Me.Frame1.TabIndex = 160
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Heat Balance"
        Me.Frame1.Visible = False
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(3, 19)
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer11.Panel1
        '
        Me.SplitContainer11.Panel1.AutoScroll = True
        Me.SplitContainer11.Panel1.Controls.Add(Me.Temp_change)
        Me.SplitContainer11.Panel1.Controls.Add(Me.fstreams)
        Me.SplitContainer11.Panel1.Controls.Add(Me.PBHBal1)
        Me.SplitContainer11.Panel1.Controls.Add(Me.pchange)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label43)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_3)
        Me.SplitContainer11.Panel1.Controls.Add(Me.ncomp)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_4)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Text4)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_5)
        Me.SplitContainer11.Panel1.Controls.Add(Me.h_change)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_6)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_2)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_7)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label8_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_8)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_1)
    End Sub
End Class
