Option Strict Off
Option Explicit On

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolStripBtnfileexplorer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnfileexplorer.Image = CType(resources.GetObject("ToolStripBtnfileexplorer.Image"), System.Drawing.Image)
        Me.ToolStripBtnfileexplorer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnfileexplorer.Name = "ToolStripBtnfileexplorer"
        Me.ToolStripBtnfileexplorer.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnfileexplorer.Text = "ToolStripButton1"
        Me.ToolStripBtnfileexplorer.ToolTipText = "Open File Explorer"
        '
        'ToolStripBtnselectallfilestburn
        '
        Me.ToolStripBtnselectallfilestburn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnselectallfilestburn.Image = CType(resources.GetObject("ToolStripBtnselectallfilestburn.Image"), System.Drawing.Image)
        Me.ToolStripBtnselectallfilestburn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnselectallfilestburn.Name = "ToolStripBtnselectallfilestburn"
        Me.ToolStripBtnselectallfilestburn.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnselectallfilestburn.Text = "Select all files to burn"
        '
        'ToolStripBtnremovefiles
        '
        Me.ToolStripBtnremovefiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnremovefiles.Image = CType(resources.GetObject("ToolStripBtnremovefiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnremovefiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnremovefiles.Name = "ToolStripBtnremovefiles"
        Me.ToolStripBtnremovefiles.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnremovefiles.Text = "Remove selected files from burning."
        '
        'ToolStripBtnclearfilelist
        '
        Me.ToolStripBtnclearfilelist.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnclearfilelist.Image = CType(resources.GetObject("ToolStripBtnclearfilelist.Image"), System.Drawing.Image)
        Me.ToolStripBtnclearfilelist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnclearfilelist.Name = "ToolStripBtnclearfilelist"
        Me.ToolStripBtnclearfilelist.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnclearfilelist.Text = "ToolStripButton4"
        Me.ToolStripBtnclearfilelist.ToolTipText = "Clear files list to be burned."
        '
        'lbfilesizes
        '
        Me.lbfilesizes.Name = "lbfilesizes"
        Me.lbfilesizes.Size = New System.Drawing.Size(118, 25)
        Me.lbfilesizes.Text = "Total File Size :- "
        '
        'ToolStripBtnchkfilesize
        '
        Me.ToolStripBtnchkfilesize.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnchkfilesize.Image = CType(resources.GetObject("ToolStripBtnchkfilesize.Image"), System.Drawing.Image)
        Me.ToolStripBtnchkfilesize.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnchkfilesize.Name = "ToolStripBtnchkfilesize"
        Me.ToolStripBtnchkfilesize.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnchkfilesize.Text = "ToolStripButton5"
        Me.ToolStripBtnchkfilesize.ToolTipText = "Check File size to Burn ...."
        '
        'ToolStripbtnburnselectedburn
        '
        Me.ToolStripbtnburnselectedburn.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripbtnburnselectedburn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnburnselectedburn.Image = CType(resources.GetObject("ToolStripbtnburnselectedburn.Image"), System.Drawing.Image)
        Me.ToolStripbtnburnselectedburn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnburnselectedburn.Name = "ToolStripbtnburnselectedburn"
        Me.ToolStripbtnburnselectedburn.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripbtnburnselectedburn.Text = "ToolStripButton6"
        Me.ToolStripbtnburnselectedburn.ToolTipText = "Start the Burn Process .... "
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripBtnstopburn
        '
        Me.ToolStripBtnstopburn.BackColor = System.Drawing.Color.Red
        Me.ToolStripBtnstopburn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnstopburn.Image = CType(resources.GetObject("ToolStripBtnstopburn.Image"), System.Drawing.Image)
        Me.ToolStripBtnstopburn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnstopburn.Name = "ToolStripBtnstopburn"
        Me.ToolStripBtnstopburn.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnstopburn.Text = "ToolStripButton1"
        Me.ToolStripBtnstopburn.ToolTipText = "Stop the Burn Process !"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 28)
        '
        'btnerasecd
        '
        Me.btnerasecd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnerasecd.Image = CType(resources.GetObject("btnerasecd.Image"), System.Drawing.Image)
        Me.btnerasecd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnerasecd.Name = "btnerasecd"
        Me.btnerasecd.Size = New System.Drawing.Size(24, 25)
        Me.btnerasecd.Text = "ToolStripButton1"
        Me.btnerasecd.ToolTipText = "Erase CDRom"
        '
        'lbstatusburn
        '
        Me.lbstatusburn.Name = "lbstatusburn"
        Me.lbstatusburn.Size = New System.Drawing.Size(49, 25)
        Me.lbstatusburn.Text = "Status"
        Me.lbstatusburn.ToolTipText = "Burning Status"
        '
        'ToolStripbtnrefresh
        '
        Me.ToolStripbtnrefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnrefresh.Enabled = False
        Me.ToolStripbtnrefresh.Image = CType(resources.GetObject("ToolStripbtnrefresh.Image"), System.Drawing.Image)
        Me.ToolStripbtnrefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnrefresh.Name = "ToolStripbtnrefresh"
        Me.ToolStripbtnrefresh.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripbtnrefresh.Text = "ToolStripButton1"
        Me.ToolStripbtnrefresh.Visible = False
        '
        'lstvwburn
        '
        Me.lstvwburn.AllowDrop = True
        Me.lstvwburn.CheckBoxes = True
        Me.lstvwburn.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lstvwburn.FullRowSelect = True
        Me.lstvwburn.Location = New System.Drawing.Point(394, 124)
        Me.lstvwburn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lstvwburn.Name = "lstvwburn"
        Me.lstvwburn.Size = New System.Drawing.Size(375, 229)
        Me.lstvwburn.TabIndex = 37
        Me.lstvwburn.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "File Name"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Location"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "FileType"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Size"
        '
        'grpcdtypeburn
        '
        Me.grpcdtypeburn.AutoSize = True
        Me.grpcdtypeburn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpcdtypeburn.Controls.Add(Me.radaudio)
        Me.grpcdtypeburn.Controls.Add(Me.raddata)
        Me.grpcdtypeburn.Location = New System.Drawing.Point(778, 124)
        Me.grpcdtypeburn.Margin = New System.Windows.Forms.Padding(4)
        Me.grpcdtypeburn.Name = "grpcdtypeburn"
        Me.grpcdtypeburn.Padding = New System.Windows.Forms.Padding(4)
        Me.grpcdtypeburn.Size = New System.Drawing.Size(189, 77)
        Me.grpcdtypeburn.TabIndex = 26
        Me.grpcdtypeburn.TabStop = False
        Me.grpcdtypeburn.Text = "Type of CDRom Format"
        '
        'radaudio
        '
        Me.radaudio.AutoSize = True
        Me.radaudio.Location = New System.Drawing.Point(116, 33)
        Me.radaudio.Margin = New System.Windows.Forms.Padding(4)
        Me.radaudio.Name = "radaudio"
        Me.radaudio.Size = New System.Drawing.Size(65, 21)
        Me.radaudio.TabIndex = 1
        Me.radaudio.Text = "Audio"
        Me.radaudio.UseVisualStyleBackColor = True
        '
        'raddata
        '
        Me.raddata.AutoSize = True
        Me.raddata.Checked = True
        Me.raddata.Location = New System.Drawing.Point(20, 33)
        Me.raddata.Margin = New System.Windows.Forms.Padding(4)
        Me.raddata.Name = "raddata"
        Me.raddata.Size = New System.Drawing.Size(59, 21)
        Me.raddata.TabIndex = 0
        Me.raddata.TabStop = True
        Me.raddata.Text = "Data"
        Me.raddata.UseVisualStyleBackColor = True
        '
        'txtcdvolume
        '
        Me.txtcdvolume.Location = New System.Drawing.Point(778, 256)
        Me.txtcdvolume.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcdvolume.Name = "txtcdvolume"
        Me.txtcdvolume.Size = New System.Drawing.Size(189, 22)
        Me.txtcdvolume.TabIndex = 24
        '
        'ProgressBarfilespercentage
        '
        Me.ProgressBarfilespercentage.Location = New System.Drawing.Point(9, 505)
        Me.ProgressBarfilespercentage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBarfilespercentage.Name = "ProgressBarfilespercentage"
        Me.ProgressBarfilespercentage.Size = New System.Drawing.Size(378, 23)
        Me.ProgressBarfilespercentage.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarfilespercentage.TabIndex = 47
        '
        'lbcdromname
        '
        Me.lbcdromname.AutoSize = True
        Me.lbcdromname.Location = New System.Drawing.Point(775, 221)
        Me.lbcdromname.Name = "lbcdromname"
        Me.lbcdromname.Size = New System.Drawing.Size(198, 17)
        Me.lbcdromname.TabIndex = 25
        Me.lbcdromname.Text = "Enter a Volume Name for CD :"
        '
        'lbfilesburnpercentage
        '
        Me.lbfilesburnpercentage.AutoSize = True
        Me.lbfilesburnpercentage.Location = New System.Drawing.Point(11, 486)
        Me.lbfilesburnpercentage.Name = "lbfilesburnpercentage"
        Me.lbfilesburnpercentage.Size = New System.Drawing.Size(244, 17)
        Me.lbfilesburnpercentage.TabIndex = 44
        Me.lbfilesburnpercentage.Text = "Percentage Disc Used  (max : 100%):"
        '
        'lbtotalspace
        '
        Me.lbtotalspace.AutoSize = True
        Me.lbtotalspace.Location = New System.Drawing.Point(477, 412)
        Me.lbtotalspace.Name = "lbtotalspace"
        Me.lbtotalspace.Size = New System.Drawing.Size(137, 17)
        Me.lbtotalspace.TabIndex = 28
        Me.lbtotalspace.Text = "Total Space (Byes) :"
        '
        'lbfreespace
        '
        Me.lbfreespace.AutoSize = True
        Me.lbfreespace.Location = New System.Drawing.Point(477, 364)
        Me.lbfreespace.Name = "lbfreespace"
        Me.lbfreespace.Size = New System.Drawing.Size(138, 17)
        Me.lbfreespace.TabIndex = 27
        Me.lbfreespace.Text = "Free Space (Bytes) :"
        '
        'progburnbar
        '
        Me.progburnbar.Location = New System.Drawing.Point(484, 505)
        Me.progburnbar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.progburnbar.Name = "progburnbar"
        Me.progburnbar.Size = New System.Drawing.Size(331, 23)
        Me.progburnbar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progburnbar.TabIndex = 16
        '
        'lbsizeblank
        '
        Me.lbsizeblank.AutoSize = True
        Me.lbsizeblank.Location = New System.Drawing.Point(260, 364)
        Me.lbsizeblank.Name = "lbsizeblank"
        Me.lbsizeblank.Size = New System.Drawing.Size(54, 17)
        Me.lbsizeblank.TabIndex = 22
        Me.lbsizeblank.Text = "blank ?"
        '
        'lbspacerqd
        '
        Me.lbspacerqd.AutoSize = True
        Me.lbspacerqd.Location = New System.Drawing.Point(481, 486)
        Me.lbspacerqd.Name = "lbspacerqd"
        Me.lbspacerqd.Size = New System.Drawing.Size(129, 17)
        Me.lbspacerqd.TabIndex = 23
        Me.lbspacerqd.Text = "Burning Progess  : "
        '
        'lbdrivetime
        '
        Me.lbdrivetime.AutoSize = True
        Me.lbdrivetime.Location = New System.Drawing.Point(6, 364)
        Me.lbdrivetime.Name = "lbdrivetime"
        Me.lbdrivetime.Size = New System.Drawing.Size(122, 17)
        Me.lbdrivetime.TabIndex = 21
        Me.lbdrivetime.Text = "Storage Time (s) :"
        '
        'TabWebPage
        '
        Me.TabWebPage.Controls.Add(Me.SplitContainer5)
        Me.TabWebPage.Location = New System.Drawing.Point(4, 28)
        Me.TabWebPage.Name = "TabWebPage"
        Me.TabWebPage.Size = New System.Drawing.Size(1287, 605)
        Me.TabWebPage.TabIndex = 11
        Me.TabWebPage.Text = "Web"
        Me.TabWebPage.UseVisualStyleBackColor = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Treewebview)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.WebBrowser1)
        Me.SplitContainer5.Size = New System.Drawing.Size(1287, 605)
        Me.SplitContainer5.SplitterDistance = 251
        Me.SplitContainer5.TabIndex = 3
        '
        'Treewebview
        '
        Me.Treewebview.AllowDrop = True
        Me.Treewebview.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Treewebview.ContextMenuStrip = Me.webcontmenu
        Me.Treewebview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Treewebview.LabelEdit = True
        Me.Treewebview.Location = New System.Drawing.Point(0, 0)
        Me.Treewebview.Margin = New System.Windows.Forms.Padding(4)
        Me.Treewebview.Name = "Treewebview"
        Me.Treewebview.Size = New System.Drawing.Size(247, 601)
        Me.Treewebview.TabIndex = 2
        '
        'webcontmenu
        '
        Me.webcontmenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.webcontmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemopenctab, Me.ToolStripMenuItemOpenNewtab, Me.ToolStripSeparator10, Me.AddCurrentWebPageToolStripMenuItem, Me.CreateNewMainEntryToolStripMenuItem, Me.AddSubNodeToolStripMenuItem, Me.ToolStripSeparator11, Me.ToolStripMenuItemiefavs, Me.ToolStripSeparator13, Me.ToolStripMenuItemWritetoiefavs, Me.ToolStripSeparator12, Me.DeleteToolStripMenuItem})
        Me.webcontmenu.Name = "webcontmenu"
        Me.webcontmenu.Size = New System.Drawing.Size(231, 220)
        '
        'ToolStripMenuItemopenctab
        '
        Me.ToolStripMenuItemopenctab.Name = "ToolStripMenuItemopenctab"
        Me.ToolStripMenuItemopenctab.Size = New System.Drawing.Size(230, 24)
        Me.ToolStripMenuItemopenctab.Text = "Open Current Tab"
        '
        'ToolStripMenuItemOpenNewtab
        '
        Me.ToolStripMenuItemOpenNewtab.Name = "ToolStripMenuItemOpenNewtab"
        Me.ToolStripMenuItemOpenNewtab.Size = New System.Drawing.Size(230, 24)
        Me.ToolStripMenuItemOpenNewtab.Text = "Open New Tab"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(227, 6)
        '
        'AddCurrentWebPageToolStripMenuItem
        '
        Me.AddCurrentWebPageToolStripMenuItem.Name = "AddCurrentWebPageToolStripMenuItem"
        Me.AddCurrentWebPageToolStripMenuItem.Size = New System.Drawing.Size(230, 24)
        Me.AddCurrentWebPageToolStripMenuItem.Text = "Add Current Web Page"
        '
        'CreateNewMainEntryToolStripMenuItem
        '
        Me.CreateNewMainEntryToolStripMenuItem.Name = "CreateNewMainEntryToolStripMenuItem"
        Me.CreateNewMainEntryToolStripMenuItem.Size = New System.Drawing.Size(230, 24)
        Me.CreateNewMainEntryToolStripMenuItem.Text = "Add New Node"
        '
        'AddSubNodeToolStripMenuItem
        '
        Me.AddSubNodeToolStripMenuItem.Name = "AddSubNodeToolStripMenuItem"
        Me.AddSubNodeToolStripMenuItem.Size = New System.Drawing.Size(230, 24)
        Me.AddSubNodeToolStripMenuItem.Text = "Add Sub Node"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(227, 6)
        '
        'ToolStripMenuItemiefavs
        '
        Me.ToolStripMenuItemiefavs.Name = "ToolStripMenuItemiefavs"
        Me.ToolStripMenuItemiefavs.Size = New System.Drawing.Size(230, 24)
        Me.ToolStripMenuItemiefavs.Text = "Add IE Favorites"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(227, 6)
        '
        'ToolStripMenuItemWritetoiefavs
        '
        Me.ToolStripMenuItemWritetoiefavs.Name = "ToolStripMenuItemWritetoiefavs"
        Me.ToolStripMenuItemWritetoiefavs.Size = New System.Drawing.Size(230, 24)
        Me.ToolStripMenuItemWritetoiefavs.Text = "Write to IE Favs"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(227, 6)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(230, 24)
        Me.DeleteToolStripMenuItem.Text = "Delete Item"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.ContextMenuStrip = Me.webbrowsercontmenu
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1028, 601)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Url = New System.Uri("http://www.homepage.example", System.UriKind.Absolute)
        '
        'tabcalculator
        '
        Me.tabcalculator.Controls.Add(Me.pancalculator)
        Me.tabcalculator.Location = New System.Drawing.Point(4, 28)
        Me.tabcalculator.Name = "tabcalculator"
        Me.tabcalculator.Size = New System.Drawing.Size(1287, 605)
        Me.tabcalculator.TabIndex = 12
        Me.tabcalculator.Text = "Calculator"
        Me.tabcalculator.UseVisualStyleBackColor = True
        '
        'pancalculator
        '
        Me.pancalculator.AutoScroll = True
        Me.pancalculator.BackColor = System.Drawing.Color.White
        Me.pancalculator.Controls.Add(Me.nlabel)
        Me.pancalculator.Controls.Add(Me.ToolStripcalculator)
        Me.pancalculator.Controls.Add(Me._Number_7)
        Me.pancalculator.Controls.Add(Me._Number_8)
        Me.pancalculator.Controls.Add(Me._Number_9)
        Me.pancalculator.Controls.Add(Me.Button26)
        Me.pancalculator.Controls.Add(Me.CancelEntry)
        Me.pancalculator.Controls.Add(Me._Number_4)
        Me.pancalculator.Controls.Add(Me._Number_5)
        Me.pancalculator.Controls.Add(Me._Number_6)
        Me.pancalculator.Controls.Add(Me.Button27)
        Me.pancalculator.Controls.Add(Me.Button28)
        Me.pancalculator.Controls.Add(Me._Number_1)
        Me.pancalculator.Controls.Add(Me._Number_2)
        Me.pancalculator.Controls.Add(Me._Number_3)
        Me.pancalculator.Controls.Add(Me.Button29)
        Me.pancalculator.Controls.Add(Me.Button30)
        Me.pancalculator.Controls.Add(Me._Number_0)
        Me.pancalculator.Controls.Add(Me.Decimal_Renamed)
        Me.pancalculator.Controls.Add(Me.calc_Operator_4)
        Me.pancalculator.Controls.Add(Me.Button13)
        Me.pancalculator.Controls.Add(Me.ccpi)
        Me.pancalculator.Controls.Add(Me.Button14)
        Me.pancalculator.Controls.Add(Me.Button15)
        Me.pancalculator.Controls.Add(Me.Button16)
        Me.pancalculator.Controls.Add(Me.btninv)
        Me.pancalculator.Controls.Add(Me.Button18)
        Me.pancalculator.Controls.Add(Me.Button19)
        Me.pancalculator.Controls.Add(Me.btntanx)
        Me.pancalculator.Controls.Add(Me.dalton)
        Me.pancalculator.Controls.Add(Me.curie_const)
        Me.pancalculator.Controls.Add(Me.btnratio)
        Me.pancalculator.Controls.Add(Me.bohrcon)
        Me.pancalculator.Controls.Add(Me.rybergcon)
        Me.pancalculator.Controls.Add(Me.volmcon)
        Me.pancalculator.Controls.Add(Me.boltcon)
        Me.pancalculator.Controls.Add(Me.pmeacon)
        Me.pancalculator.Controls.Add(Me.mprocon)
        Me.pancalculator.Controls.Add(Me.remecon)
        Me.pancalculator.Controls.Add(Me.facon)
        Me.pancalculator.Controls.Add(Me.mve)
        Me.pancalculator.Controls.Add(Me.gav)
        Me.pancalculator.Controls.Add(Me.kn)
        Me.pancalculator.Controls.Add(Me.rgas)
        Me.pancalculator.Controls.Add(Me.planke)
        Me.pancalculator.Controls.Add(Me.epson)
        Me.pancalculator.Controls.Add(Me.cme)
        Me.pancalculator.Controls.Add(Me.btnce)
        Me.pancalculator.Controls.Add(Me.cav)
        Me.pancalculator.Controls.Add(Me.lght)
        Me.pancalculator.Controls.Add(Me.Button22)
        Me.pancalculator.Controls.Add(Me.Button23)
        Me.pancalculator.Controls.Add(Me.grav)
        Me.pancalculator.Controls.Add(Me.btncosx)
        Me.pancalculator.Controls.Add(Me.btnsinx)
        Me.pancalculator.Controls.Add(Me.Label108)
        Me.pancalculator.Controls.Add(Me.Line2)
        Me.pancalculator.Controls.Add(Me.Line1)
        Me.pancalculator.Controls.Add(Me.richcalcdisplay)
        Me.pancalculator.Controls.Add(Me.Text1)
        Me.pancalculator.Controls.Add(Me.Command3)
        Me.pancalculator.Controls.Add(Me.Button12)
        Me.pancalculator.Controls.Add(Me.degms)
        Me.pancalculator.Controls.Add(Me.drtan)
        Me.pancalculator.Controls.Add(Me.inv)
        Me.pancalculator.Controls.Add(Me._Label1_2)
        Me.pancalculator.Controls.Add(Me.m4lab)
        Me.pancalculator.Controls.Add(Me.m3lab)
        Me.pancalculator.Controls.Add(Me.m2lab)
        Me.pancalculator.Controls.Add(Me.m1lab)
        Me.pancalculator.Controls.Add(Me._Label1_0)
        Me.pancalculator.Controls.Add(Me.hyp)
        Me.pancalculator.Controls.Add(Me.itan)
        Me.pancalculator.Controls.Add(Me.shlight)
        Me.pancalculator.Controls.Add(Me.lrad)
        Me.pancalculator.Controls.Add(Me.ldeg)
        Me.pancalculator.Controls.Add(Me.lmem)
        Me.pancalculator.Controls.Add(Me.Readout)
        Me.pancalculator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pancalculator.Location = New System.Drawing.Point(0, 0)
        Me.pancalculator.Name = "pancalculator"
        Me.pancalculator.Size = New System.Drawing.Size(1287, 605)
        Me.pancalculator.TabIndex = 0
        '
        'nlabel
        '
        Me.nlabel.AutoSize = True
        Me.nlabel.BackColor = System.Drawing.SystemColors.Control
        Me.nlabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.nlabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nlabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nlabel.Location = New System.Drawing.Point(22, 215)
        Me.nlabel.Name = "nlabel"
        Me.nlabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nlabel.Size = New System.Drawing.Size(0, 18)
        Me.nlabel.TabIndex = 175
        '
        'ToolStripcalculator
        '
        Me.ToolStripcalculator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripcalculator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtncopycalc, Me.ToolStripBtnpastecalc, Me.ToolStripSplitbtnops, Me.ToolStripSplitBtncnts})
        Me.ToolStripcalculator.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripcalculator.Name = "ToolStripcalculator"
        Me.ToolStripcalculator.Size = New System.Drawing.Size(1287, 27)
        Me.ToolStripcalculator.TabIndex = 174
        Me.ToolStripcalculator.Text = "ToolStrip1"
        '
        'ToolStripBtncopycalc
        '
        Me.ToolStripBtncopycalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtncopycalc.Image = CType(resources.GetObject("ToolStripBtncopycalc.Image"), System.Drawing.Image)
        Me.ToolStripBtncopycalc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtncopycalc.Name = "ToolStripBtncopycalc"
        Me.ToolStripBtncopycalc.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripBtncopycalc.Text = "Copy"
        '
        'ToolStripBtnpastecalc
        '
        Me.ToolStripBtnpastecalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnpastecalc.Image = CType(resources.GetObject("ToolStripBtnpastecalc.Image"), System.Drawing.Image)
        Me.ToolStripBtnpastecalc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnpastecalc.Name = "ToolStripBtnpastecalc"
        Me.ToolStripBtnpastecalc.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripBtnpastecalc.Text = "Paste"
        '
        'ToolStripSplitbtnops
        '
        Me.ToolStripSplitbtnops.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitbtnops.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DegToolStripMenuItem, Me.HypToolStripMenuItem, Me.RadToolStripMenuItem, Me.OperationsToolStripMenuItem})
        Me.ToolStripSplitbtnops.Image = CType(resources.GetObject("ToolStripSplitbtnops.Image"), System.Drawing.Image)
        Me.ToolStripSplitbtnops.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitbtnops.Name = "ToolStripSplitbtnops"
        Me.ToolStripSplitbtnops.Size = New System.Drawing.Size(36, 24)
        Me.ToolStripSplitbtnops.Text = "Operations/settings"
        '
        'DegToolStripMenuItem
        '
        Me.DegToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DegToolStripMenuItem1, Me.HypToolStripMenuItem1, Me.RadToolStripMenuItem1})
        Me.DegToolStripMenuItem.Name = "DegToolStripMenuItem"
        Me.DegToolStripMenuItem.Size = New System.Drawing.Size(151, 24)
        Me.DegToolStripMenuItem.Text = "Mode"
        '
        'DegToolStripMenuItem1
        '
        Me.DegToolStripMenuItem1.Name = "DegToolStripMenuItem1"
        Me.DegToolStripMenuItem1.Size = New System.Drawing.Size(106, 24)
        Me.DegToolStripMenuItem1.Text = "Deg"
        '
        'HypToolStripMenuItem1
        '
        Me.HypToolStripMenuItem1.Name = "HypToolStripMenuItem1"
        Me.HypToolStripMenuItem1.Size = New System.Drawing.Size(106, 24)
        Me.HypToolStripMenuItem1.Text = "Hyp"
        '
        'RadToolStripMenuItem1
        '
        Me.RadToolStripMenuItem1.Name = "RadToolStripMenuItem1"
        Me.RadToolStripMenuItem1.Size = New System.Drawing.Size(106, 24)
        Me.RadToolStripMenuItem1.Text = "Rad"
        '
        'HypToolStripMenuItem
        '
        Me.HypToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SqrtToolStripMenuItem, Me.SqrToolStripMenuItem, Me.YxToolStripMenuItem})
        Me.HypToolStripMenuItem.Name = "HypToolStripMenuItem"
        Me.HypToolStripMenuItem.Size = New System.Drawing.Size(151, 24)
        Me.HypToolStripMenuItem.Text = "Sci"
        '
        'SqrtToolStripMenuItem
        '
        Me.SqrtToolStripMenuItem.Name = "SqrtToolStripMenuItem"
        Me.SqrtToolStripMenuItem.Size = New System.Drawing.Size(105, 24)
        Me.SqrtToolStripMenuItem.Text = "Sqrt"
        '
        'SqrToolStripMenuItem
        '
        Me.SqrToolStripMenuItem.Name = "SqrToolStripMenuItem"
        Me.SqrToolStripMenuItem.Size = New System.Drawing.Size(105, 24)
        Me.SqrToolStripMenuItem.Text = "Sqr"
        '
        'YxToolStripMenuItem
        '
        Me.YxToolStripMenuItem.Name = "YxToolStripMenuItem"
        Me.YxToolStripMenuItem.Size = New System.Drawing.Size(105, 24)
        Me.YxToolStripMenuItem.Text = "y^x"
        '
        'RadToolStripMenuItem
        '
        Me.RadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem23, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37})
        Me.RadToolStripMenuItem.Name = "RadToolStripMenuItem"
        Me.RadToolStripMenuItem.Size = New System.Drawing.Size(151, 24)
        Me.RadToolStripMenuItem.Text = "Numbers"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem14.Text = "0"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem23.Text = "1"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem28.Text = "2"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem29.Text = "3"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem30.Text = "4"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem33.Text = "5"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem34.Text = "6"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem35.Text = "7"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem36.Text = "8"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(86, 24)
        Me.ToolStripMenuItem37.Text = "9"
        '
        'OperationsToolStripMenuItem
        '
        Me.OperationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem38, Me.ToolStripMenuItem13, Me.ToolStripMenuItem40, Me.XToolStripMenuItem, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42})
        Me.OperationsToolStripMenuItem.Name = "OperationsToolStripMenuItem"
        Me.OperationsToolStripMenuItem.Size = New System.Drawing.Size(151, 24)
        Me.OperationsToolStripMenuItem.Text = "Operations"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(88, 24)
        Me.ToolStripMenuItem38.Text = "+"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(85, 6)
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(88, 24)
        Me.ToolStripMenuItem40.Text = " -"
        '
        'XToolStripMenuItem
        '
        Me.XToolStripMenuItem.Name = "XToolStripMenuItem"
        Me.XToolStripMenuItem.Size = New System.Drawing.Size(88, 24)
        Me.XToolStripMenuItem.Text = "x"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(88, 24)
        Me.ToolStripMenuItem41.Text = "/"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(88, 24)
        Me.ToolStripMenuItem42.Text = "="
        '
        'ToolStripSplitBtncnts
        '
        Me.ToolStripSplitBtncnts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitBtncnts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtomicMassToolStripMenuItem, Me.AVogadrosNumberToolStripMenuItem, Me.BoHrRadiusToolStripMenuItem, Me.BohrMagnetonToolStripMenuItem, Me.BoltzmannConstantToolStripMenuItem, Me.CurieConstantToolStripMenuItem, Me.ElectronComptonWavelengthToolStripMenuItem, Me.EleCtronMagneticMomentToolStripMenuItem, Me.ElementaryChargeToolStripMenuItem, Me.ELectronMassToolStripMenuItem, Me.ElecTronToolStripMenuItem, Me.DeuteriumAtomMassToolStripMenuItem, Me.FaradayConstantToolStripMenuItem, Me.HEliumAtomMassToolStripMenuItem, Me.HydrogenAtomMassToolStripMenuItem, Me.GravitationalConstantToolStripMenuItem, Me.GraVitationToolStripMenuItem, Me.MUronToolStripMenuItem, Me.MoreToolStripMenuItem, Me.More1ToolStripMenuItem})
        Me.ToolStripSplitBtncnts.Image = CType(resources.GetObject("ToolStripSplitBtncnts.Image"), System.Drawing.Image)
        Me.ToolStripSplitBtncnts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitBtncnts.Name = "ToolStripSplitBtncnts"
        Me.ToolStripSplitBtncnts.Size = New System.Drawing.Size(36, 24)
        Me.ToolStripSplitBtncnts.Text = "Further Constants"
        '
        'AtomicMassToolStripMenuItem
        '
        Me.AtomicMassToolStripMenuItem.Name = "AtomicMassToolStripMenuItem"
        Me.AtomicMassToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.AtomicMassToolStripMenuItem.Text = "&Atomic mass"
        '
        'AVogadrosNumberToolStripMenuItem
        '
        Me.AVogadrosNumberToolStripMenuItem.Name = "AVogadrosNumberToolStripMenuItem"
        Me.AVogadrosNumberToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.AVogadrosNumberToolStripMenuItem.Text = "a&Vogadros number"
        '
        'BoHrRadiusToolStripMenuItem
        '
        Me.BoHrRadiusToolStripMenuItem.Name = "BoHrRadiusToolStripMenuItem"
        Me.BoHrRadiusToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.BoHrRadiusToolStripMenuItem.Text = "bo&Hr radius"
        '
        'BohrMagnetonToolStripMenuItem
        '
        Me.BohrMagnetonToolStripMenuItem.Name = "BohrMagnetonToolStripMenuItem"
        Me.BohrMagnetonToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.BohrMagnetonToolStripMenuItem.Text = "&Bohr magneton"
        '
        'BoltzmannConstantToolStripMenuItem
        '
        Me.BoltzmannConstantToolStripMenuItem.Name = "BoltzmannConstantToolStripMenuItem"
        Me.BoltzmannConstantToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.BoltzmannConstantToolStripMenuItem.Text = "&Boltzmann constant"
        '
        'CurieConstantToolStripMenuItem
        '
        Me.CurieConstantToolStripMenuItem.Name = "CurieConstantToolStripMenuItem"
        Me.CurieConstantToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.CurieConstantToolStripMenuItem.Text = "&Curie constant"
        '
        'ElectronComptonWavelengthToolStripMenuItem
        '
        Me.ElectronComptonWavelengthToolStripMenuItem.Name = "ElectronComptonWavelengthToolStripMenuItem"
        Me.ElectronComptonWavelengthToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.ElectronComptonWavelengthToolStripMenuItem.Text = "e&lectron compton wavelength"
        '
        'EleCtronMagneticMomentToolStripMenuItem
        '
        Me.EleCtronMagneticMomentToolStripMenuItem.Name = "EleCtronMagneticMomentToolStripMenuItem"
        Me.EleCtronMagneticMomentToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.EleCtronMagneticMomentToolStripMenuItem.Text = "ele&Ctron magnetic moment"
        '
        'ElementaryChargeToolStripMenuItem
        '
        Me.ElementaryChargeToolStripMenuItem.Name = "ElementaryChargeToolStripMenuItem"
        Me.ElementaryChargeToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.ElementaryChargeToolStripMenuItem.Text = "&Elementary charge"
        '
        'ELectronMassToolStripMenuItem
        '
        Me.ELectronMassToolStripMenuItem.Name = "ELectronMassToolStripMenuItem"
        Me.ELectronMassToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.ELectronMassToolStripMenuItem.Text = "e&Lectron mass"
        '
        'ElecTronToolStripMenuItem
        '
        Me.ElecTronToolStripMenuItem.Name = "ElecTronToolStripMenuItem"
        Me.ElecTronToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.ElecTronToolStripMenuItem.Text = "elec&Tron"
        '
        'DeuteriumAtomMassToolStripMenuItem
        '
        Me.DeuteriumAtomMassToolStripMenuItem.Name = "DeuteriumAtomMassToolStripMenuItem"
        Me.DeuteriumAtomMassToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.DeuteriumAtomMassToolStripMenuItem.Text = "&Deuterium atom mass"
        '
        'FaradayConstantToolStripMenuItem
        '
        Me.FaradayConstantToolStripMenuItem.Name = "FaradayConstantToolStripMenuItem"
        Me.FaradayConstantToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.FaradayConstantToolStripMenuItem.Text = "&Faraday constant"
        '
        'HEliumAtomMassToolStripMenuItem
        '
        Me.HEliumAtomMassToolStripMenuItem.Name = "HEliumAtomMassToolStripMenuItem"
        Me.HEliumAtomMassToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.HEliumAtomMassToolStripMenuItem.Text = "h&Elium atom mass"
        '
        'HydrogenAtomMassToolStripMenuItem
        '
        Me.HydrogenAtomMassToolStripMenuItem.Name = "HydrogenAtomMassToolStripMenuItem"
        Me.HydrogenAtomMassToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.HydrogenAtomMassToolStripMenuItem.Text = "&Hydrogen atom Mass"
        '
        'GravitationalConstantToolStripMenuItem
        '
        Me.GravitationalConstantToolStripMenuItem.Name = "GravitationalConstantToolStripMenuItem"
        Me.GravitationalConstantToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.GravitationalConstantToolStripMenuItem.Text = "&Gravitational constant"
        '
        'GraVitationToolStripMenuItem
        '
        Me.GraVitationToolStripMenuItem.Name = "GraVitationToolStripMenuItem"
        Me.GraVitationToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.GraVitationToolStripMenuItem.Text = "gra&Vitation"
        '
        'MUronToolStripMenuItem
        '
        Me.MUronToolStripMenuItem.Name = "MUronToolStripMenuItem"
        Me.MUronToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.MUronToolStripMenuItem.Text = "m&Uron"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MolarVolumeToolStripMenuItem, Me.NuclearMagnetonToolStripMenuItem, Me.NeutronMassToolStripMenuItem, Me.ProtonMassToolStripMenuItem, Me.PeRmeabilityConstantToolStripMenuItem, Me.RydbergConstantToolStripMenuItem, Me.SpeedOfLightToolStripMenuItem, Me.PermIttivityConstantToolStripMenuItem, Me.UNiversalGasConstantToolStripMenuItem, Me.StefanbotlzmanConstantToolStripMenuItem})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.MoreToolStripMenuItem.Text = "more"
        '
        'MolarVolumeToolStripMenuItem
        '
        Me.MolarVolumeToolStripMenuItem.Name = "MolarVolumeToolStripMenuItem"
        Me.MolarVolumeToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.MolarVolumeToolStripMenuItem.Text = "&Molar volume"
        '
        'NuclearMagnetonToolStripMenuItem
        '
        Me.NuclearMagnetonToolStripMenuItem.Name = "NuclearMagnetonToolStripMenuItem"
        Me.NuclearMagnetonToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.NuclearMagnetonToolStripMenuItem.Text = "&Nuclear magneton"
        '
        'NeutronMassToolStripMenuItem
        '
        Me.NeutronMassToolStripMenuItem.Name = "NeutronMassToolStripMenuItem"
        Me.NeutronMassToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.NeutronMassToolStripMenuItem.Text = "&Neutron mass"
        '
        'ProtonMassToolStripMenuItem
        '
        Me.ProtonMassToolStripMenuItem.Name = "ProtonMassToolStripMenuItem"
        Me.ProtonMassToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.ProtonMassToolStripMenuItem.Text = "&Proton mass"
        '
        'PeRmeabilityConstantToolStripMenuItem
        '
        Me.PeRmeabilityConstantToolStripMenuItem.Name = "PeRmeabilityConstantToolStripMenuItem"
        Me.PeRmeabilityConstantToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.PeRmeabilityConstantToolStripMenuItem.Text = "pe&Rmeability constant"
        '
        'RydbergConstantToolStripMenuItem
        '
        Me.RydbergConstantToolStripMenuItem.Name = "RydbergConstantToolStripMenuItem"
        Me.RydbergConstantToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.RydbergConstantToolStripMenuItem.Text = "&Rydberg constant"
        '
        'SpeedOfLightToolStripMenuItem
        '
        Me.SpeedOfLightToolStripMenuItem.Name = "SpeedOfLightToolStripMenuItem"
        Me.SpeedOfLightToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.SpeedOfLightToolStripMenuItem.Text = "&Speed of light"
        '
        'PermIttivityConstantToolStripMenuItem
        '
        Me.PermIttivityConstantToolStripMenuItem.Name = "PermIttivityConstantToolStripMenuItem"
        Me.PermIttivityConstantToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.PermIttivityConstantToolStripMenuItem.Text = "perm&Ittivity constant"
        '
        'UNiversalGasConstantToolStripMenuItem
        '
        Me.UNiversalGasConstantToolStripMenuItem.Name = "UNiversalGasConstantToolStripMenuItem"
        Me.UNiversalGasConstantToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.UNiversalGasConstantToolStripMenuItem.Text = "u&Niversal gas constant"
        '
        'StefanbotlzmanConstantToolStripMenuItem
        '
        Me.StefanbotlzmanConstantToolStripMenuItem.Name = "StefanbotlzmanConstantToolStripMenuItem"
        Me.StefanbotlzmanConstantToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.StefanbotlzmanConstantToolStripMenuItem.Text = "&Stefan-botlzman constant"
        '
        'More1ToolStripMenuItem
        '
        Me.More1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProtonMagneticMomentToolStripMenuItem, Me.RatiOProtonToElectronMassToolStripMenuItem, Me.PlancKConstantToolStripMenuItem})
        Me.More1ToolStripMenuItem.Name = "More1ToolStripMenuItem"
        Me.More1ToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.More1ToolStripMenuItem.Text = "more1"
        '
        'ProtonMagneticMomentToolStripMenuItem
        '
        Me.ProtonMagneticMomentToolStripMenuItem.Name = "ProtonMagneticMomentToolStripMenuItem"
        Me.ProtonMagneticMomentToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.ProtonMagneticMomentToolStripMenuItem.Text = "&Proton magnetic moment"
        '
        'RatiOProtonToElectronMassToolStripMenuItem
        '
        Me.RatiOProtonToElectronMassToolStripMenuItem.Name = "RatiOProtonToElectronMassToolStripMenuItem"
        Me.RatiOProtonToElectronMassToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.RatiOProtonToElectronMassToolStripMenuItem.Text = "rati&O proton to electron mass"
        '
        'PlancKConstantToolStripMenuItem
        '
        Me.PlancKConstantToolStripMenuItem.Name = "PlancKConstantToolStripMenuItem"
        Me.PlancKConstantToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.PlancKConstantToolStripMenuItem.Text = "planc&K constant"
        '
        '_Number_7
        '
        Me._Number_7.BackColor = System.Drawing.SystemColors.Control
        Me._Number_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_7.Location = New System.Drawing.Point(598, 327)
        Me._Number_7.Name = "_Number_7"
        Me._Number_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_7.Size = New System.Drawing.Size(53, 45)
        Me._Number_7.TabIndex = 162
        Me._Number_7.Text = "7"
        Me._Number_7.UseVisualStyleBackColor = False
        '
        '_Number_8
        '
        Me._Number_8.BackColor = System.Drawing.SystemColors.Control
        Me._Number_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_8.Location = New System.Drawing.Point(653, 327)
        Me._Number_8.Name = "_Number_8"
        Me._Number_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_8.Size = New System.Drawing.Size(54, 45)
        Me._Number_8.TabIndex = 163
        Me._Number_8.Text = "8"
        Me._Number_8.UseVisualStyleBackColor = False
        '
        '_Number_9
        '
        Me._Number_9.BackColor = System.Drawing.SystemColors.Control
        Me._Number_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_9.Location = New System.Drawing.Point(711, 329)
        Me._Number_9.Name = "_Number_9"
        Me._Number_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_9.Size = New System.Drawing.Size(54, 43)
        Me._Number_9.TabIndex = 164
        Me._Number_9.Text = "9"
        Me._Number_9.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button26.Location = New System.Drawing.Point(968, 334)
        Me.Button26.Name = "Button26"
        Me.Button26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button26.Size = New System.Drawing.Size(63, 38)
        Me.Button26.TabIndex = 165
        Me.Button26.Text = "C"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'CancelEntry
        '
        Me.CancelEntry.BackColor = System.Drawing.SystemColors.Control
        Me.CancelEntry.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelEntry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelEntry.Location = New System.Drawing.Point(968, 384)
        Me.CancelEntry.Name = "CancelEntry"
        Me.CancelEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelEntry.Size = New System.Drawing.Size(65, 38)
        Me.CancelEntry.TabIndex = 166
        Me.CancelEntry.Text = "CE"
        Me.CancelEntry.UseVisualStyleBackColor = False
        '
        '_Number_4
        '
        Me._Number_4.BackColor = System.Drawing.SystemColors.Control
        Me._Number_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_4.Location = New System.Drawing.Point(598, 379)
        Me._Number_4.Name = "_Number_4"
        Me._Number_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_4.Size = New System.Drawing.Size(53, 42)
        Me._Number_4.TabIndex = 159
        Me._Number_4.Text = "4"
        Me._Number_4.UseVisualStyleBackColor = False
        '
        '_Number_5
        '
        Me._Number_5.BackColor = System.Drawing.SystemColors.Control
        Me._Number_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_5.Location = New System.Drawing.Point(653, 380)
        Me._Number_5.Name = "_Number_5"
        Me._Number_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_5.Size = New System.Drawing.Size(54, 41)
    End Sub

End Class
