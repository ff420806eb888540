Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.mnupagecache.Size = New System.Drawing.Size(193, 24)
        Me.mnupagecache.Text = "CachePage"
        Me.mnuUseCachePage.Name = "mnuUseCachePage"
        Me.mnuUseCachePage.Size = New System.Drawing.Size(198, 24)
        Me.mnuUseCachePage.Text = "UseCachePage"
        Me.mnuRegainPageAgain.Name = "mnuRegainPageAgain"
        Me.mnuRegainPageAgain.Size = New System.Drawing.Size(198, 24)
        Me.mnuRegainPageAgain.Text = "ReGetPageAgain"
        Me.mnuRegainIfExpired.Name = "mnuRegainIfExpired"
        Me.mnuRegainIfExpired.Size = New System.Drawing.Size(198, 24)
        Me.mnuRegainIfExpired.Text = "ReGetExpiredOnly"
        Me.ViewSourceToolStripMenuItem.Name = "ViewSourceToolStripMenuItem"
        Me.ViewSourceToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.ViewSourceToolStripMenuItem.Text = "View Source"
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.BackToolStripMenuItem.Text = "Back"
        Me.panvidcontrols.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panvidcontrols.BackColor = System.Drawing.Color.White
        Me.panvidcontrols.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panvidcontrols.Controls.Add(Me.toolstripav)
        Me.panvidcontrols.Controls.Add(Me.labtracktotaltime)
        Me.panvidcontrols.Controls.Add(Me.balupdown)
        Me.panvidcontrols.Controls.Add(Me.labtimeprogress)
        Me.panvidcontrols.Controls.Add(Me.labtrack)
        Me.panvidcontrols.Controls.Add(Me.Lbbalance)
        Me.panvidcontrols.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panvidcontrols.Location = New System.Drawing.Point(0, 504)
        Me.panvidcontrols.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.panvidcontrols.Name = "panvidcontrols"
        Me.panvidcontrols.Size = New System.Drawing.Size(839, 65)
        Me.panvidcontrols.TabIndex = 9
        Me.toolstripav.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.toolstripav.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.toolstripav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripavstop, Me.ToolStripavplay, Me.ToolStripPB1, Me.ToolStripavrr, Me.ToolStripavr, Me.ToolStripavf, Me.ToolStripavff, Me.ToolStripavrandom, Me.ToolStripavcplay, Me.ToolStriparwind, Me.ToolStripavmute, Me.ToolStripavopts, Me.ToolStripPBvolume, Me.ToolStripstatuslb})
        Me.toolstripav.Location = New System.Drawing.Point(0, 31)
        Me.toolstripav.Name = "toolstripav"
        Me.toolstripav.Size = New System.Drawing.Size(835, 30)
        Me.toolstripav.TabIndex = 11
        Me.toolstripav.Text = "ToolStrip1"
        Me.ToolStripavstop.BackColor = System.Drawing.Color.White
        Me.ToolStripavstop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavstop.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripavstop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavstop.Name = "ToolStripavstop"
        Me.ToolStripavstop.Size = New System.Drawing.Size(23, 27)
        Me.ToolStripavstop.Text = "ToolStripButton1"
        Me.ToolStripavstop.ToolTipText = "Stop playing"
        Me.ToolStripavplay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavplay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavplay.Name = "ToolStripavplay"
        Me.ToolStripavplay.Size = New System.Drawing.Size(23, 27)
        Me.ToolStripavplay.ToolTipText = "Play Media"
        Me.ToolStripPB1.ForeColor = System.Drawing.Color.LawnGreen
        Me.ToolStripPB1.MarqueeAnimationSpeed = 1000
        Me.ToolStripPB1.Name = "ToolStripPB1"
        Me.ToolStripPB1.Size = New System.Drawing.Size(160, 27)
        Me.ToolStripPB1.Step = 1
        Me.ToolStripPB1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ToolStripPB1.ToolTipText = "Playing portion."
        Me.ToolStripavrr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavrr.Image = CType(resources.GetObject("ToolStripavrr.Image"), System.Drawing.Image)
        Me.ToolStripavrr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavrr.Name = "ToolStripavrr"
        Me.ToolStripavrr.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavrr.Text = "ToolStripButton3"
        Me.ToolStripavrr.ToolTipText = "Fast Reverse"
        Me.ToolStripavr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavr.Image = CType(resources.GetObject("ToolStripavr.Image"), System.Drawing.Image)
        Me.ToolStripavr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavr.Name = "ToolStripavr"
        Me.ToolStripavr.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavr.Text = "ToolStripButton4"
        Me.ToolStripavr.ToolTipText = "Previous Track"
        Me.ToolStripavf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavf.Image = CType(resources.GetObject("ToolStripavf.Image"), System.Drawing.Image)
        Me.ToolStripavf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavf.Name = "ToolStripavf"
        Me.ToolStripavf.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavf.Text = "ToolStripButton5"
        Me.ToolStripavf.ToolTipText = "Next Track"
        Me.ToolStripavff.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavff.Image = CType(resources.GetObject("ToolStripavff.Image"), System.Drawing.Image)
        Me.ToolStripavff.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavff.Name = "ToolStripavff"
        Me.ToolStripavff.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavff.Text = "ToolStripButton6"
        Me.ToolStripavff.ToolTipText = "Reverse Track"
        Me.ToolStripavrandom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavrandom.Image = CType(resources.GetObject("ToolStripavrandom.Image"), System.Drawing.Image)
        Me.ToolStripavrandom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavrandom.Name = "ToolStripavrandom"
        Me.ToolStripavrandom.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavrandom.Text = "ToolStripButton7"
        Me.ToolStripavrandom.ToolTipText = "Random play"
        Me.ToolStripavcplay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavcplay.Image = CType(resources.GetObject("ToolStripavcplay.Image"), System.Drawing.Image)
        Me.ToolStripavcplay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavcplay.Name = "ToolStripavcplay"
        Me.ToolStripavcplay.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavcplay.Text = "ToolStripButton8"
        Me.ToolStripavcplay.ToolTipText = "Continuous play"
        Me.ToolStriparwind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStriparwind.Image = CType(resources.GetObject("ToolStriparwind.Image"), System.Drawing.Image)
        Me.ToolStriparwind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStriparwind.Name = "ToolStriparwind"
        Me.ToolStriparwind.Size = New System.Drawing.Size(24, 27)
        Me.ToolStriparwind.Text = "ToolStripButton9"
        Me.ToolStriparwind.ToolTipText = "Rewind to start"
        Me.ToolStripavmute.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavmute.Image = CType(resources.GetObject("ToolStripavmute.Image"), System.Drawing.Image)
        Me.ToolStripavmute.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavmute.Name = "ToolStripavmute"
        Me.ToolStripavmute.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavmute.Text = "ToolStripButton10"
        Me.ToolStripavmute.ToolTipText = "Mute Volume"
        Me.ToolStripavopts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavopts.Image = CType(resources.GetObject("ToolStripavopts.Image"), System.Drawing.Image)
        Me.ToolStripavopts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavopts.Name = "ToolStripavopts"
        Me.ToolStripavopts.Size = New System.Drawing.Size(24, 27)
        Me.ToolStripavopts.Text = "Options"
        Me.ToolStripPBvolume.AutoToolTip = True
        Me.ToolStripPBvolume.ForeColor = System.Drawing.Color.Aquamarine
        Me.ToolStripPBvolume.Name = "ToolStripPBvolume"
        Me.ToolStripPBvolume.Size = New System.Drawing.Size(60, 27)
        Me.ToolStripPBvolume.Step = 2
        Me.ToolStripPBvolume.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ToolStripPBvolume.ToolTipText = "Volume"
        Me.ToolStripstatuslb.Name = "ToolStripstatuslb"
        Me.ToolStripstatuslb.Size = New System.Drawing.Size(107, 27)
        Me.ToolStripstatuslb.Text = "Player Status .. "
        Me.labtracktotaltime.AutoSize = True
        Me.labtracktotaltime.BackColor = System.Drawing.Color.White
        Me.labtracktotaltime.Location = New System.Drawing.Point(127, 12)
        Me.labtracktotaltime.Name = "labtracktotaltime"
        Me.labtracktotaltime.Size = New System.Drawing.Size(0, 17)
        Me.labtracktotaltime.TabIndex = 8
        Me.balupdown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.balupdown.BackColor = System.Drawing.Color.White
        Me.balupdown.Location = New System.Drawing.Point(789, 7)
        Me.balupdown.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.balupdown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.balupdown.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.balupdown.Name = "balupdown"
        Me.balupdown.Size = New System.Drawing.Size(46, 22)
        Me.balupdown.TabIndex = 22
        Me.labtimeprogress.AutoSize = True
        Me.labtimeprogress.BackColor = System.Drawing.Color.White
        Me.labtimeprogress.Location = New System.Drawing.Point(2, 12)
        Me.labtimeprogress.Name = "labtimeprogress"
        Me.labtimeprogress.Size = New System.Drawing.Size(0, 17)
        Me.labtimeprogress.TabIndex = 7
        Me.labtrack.AutoSize = True
        Me.labtrack.BackColor = System.Drawing.Color.White
        Me.labtrack.Location = New System.Drawing.Point(215, 12)
        Me.labtrack.Name = "labtrack"
        Me.labtrack.Size = New System.Drawing.Size(0, 17)
        Me.labtrack.TabIndex = 6
        Me.Lbbalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbbalance.AutoSize = True
        Me.Lbbalance.BackColor = System.Drawing.Color.White
        Me.Lbbalance.Location = New System.Drawing.Point(749, 7)
        Me.Lbbalance.Name = "Lbbalance"
        Me.Lbbalance.Size = New System.Drawing.Size(34, 17)
        Me.Lbbalance.TabIndex = 20
        Me.Lbbalance.Text = "L+R"
        Me.AxWindowsMediaPlayer1.AllowDrop = True
        Me.AxWindowsMediaPlayer1.ContextMenuStrip = Me.mnumediaplayer
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(179, 90)
        Me.AxWindowsMediaPlayer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        Me.mnumediaplayer.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnumediaplayer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayToolStripMenuItem1, Me.StopToolStripMenuItem, Me.ToolStripSeparator3, Me.pcontrolsStripMenuItem7, Me.frevStripMenuItem7, Me.forwStripMenuItem7, Me.ToolStripMenuItem7, Me.ToolStripMenuItem9, Me.ToolStripSeparator4, Me.ZoomToolStripMenuItem, Me.ToolStripSeparator5, Me.ToolStripMenuItem8, Me.ToolStripSeparator17, Me.ToolStripMnuItemswitchwebmedia})
        Me.mnumediaplayer.Name = "mnumediaplayer"
        Me.mnumediaplayer.Size = New System.Drawing.Size(205, 268)
        Me.PlayToolStripMenuItem1.Name = "PlayToolStripMenuItem1"
        Me.PlayToolStripMenuItem1.Size = New System.Drawing.Size(204, 24)
        Me.PlayToolStripMenuItem1.Text = "Play"
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.StopToolStripMenuItem.Text = "Stop"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(201, 6)
        Me.pcontrolsStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.nextStripMenuItem7, Me.prevStripMenuItem7, Me.cplayStripMenuItem7, Me.rwindStripMenuItem7, Me.randStripMenuItem7})
        Me.pcontrolsStripMenuItem7.Name = "pcontrolsStripMenuItem7"
        Me.pcontrolsStripMenuItem7.Size = New System.Drawing.Size(204, 24)
        Me.pcontrolsStripMenuItem7.Text = "Controls"
        Me.nextStripMenuItem7.Name = "nextStripMenuItem7"
        Me.nextStripMenuItem7.Size = New System.Drawing.Size(133, 24)
        Me.nextStripMenuItem7.Text = "next"
        Me.prevStripMenuItem7.Name = "prevStripMenuItem7"
        Me.prevStripMenuItem7.Size = New System.Drawing.Size(133, 24)
        Me.prevStripMenuItem7.Text = "Previous"
        Me.cplayStripMenuItem7.Name = "cplayStripMenuItem7"
        Me.cplayStripMenuItem7.Size = New System.Drawing.Size(133, 24)
        Me.cplayStripMenuItem7.Text = "Cplay"
        Me.rwindStripMenuItem7.Name = "rwindStripMenuItem7"
        Me.rwindStripMenuItem7.Size = New System.Drawing.Size(133, 24)
        Me.rwindStripMenuItem7.Text = "rewind"
        Me.randStripMenuItem7.Name = "randStripMenuItem7"
        Me.randStripMenuItem7.Size = New System.Drawing.Size(133, 24)
        Me.randStripMenuItem7.Text = "random"
        Me.frevStripMenuItem7.Name = "frevStripMenuItem7"
        Me.frevStripMenuItem7.Size = New System.Drawing.Size(204, 24)
        Me.frevStripMenuItem7.Text = "<<"
        Me.forwStripMenuItem7.Name = "forwStripMenuItem7"
        Me.forwStripMenuItem7.Size = New System.Drawing.Size(204, 24)
        Me.forwStripMenuItem7.Text = ">>"
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(204, 24)
        Me.ToolStripMenuItem7.Text = "mute"
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(204, 24)
        Me.ToolStripMenuItem9.Text = "settings"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(201, 6)
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.ZoomToolStripMenuItem.Text = "Full Screen"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(201, 6)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(204, 24)
        Me.ToolStripMenuItem8.Text = "stats"
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(201, 6)
        Me.ToolStripMnuItemswitchwebmedia.Name = "ToolStripMnuItemswitchwebmedia"
        Me.ToolStripMnuItemswitchwebmedia.Size = New System.Drawing.Size(204, 24)
        Me.ToolStripMnuItemswitchwebmedia.Text = "Switch Web/Media"
        Me.tabrip.AutoScroll = True
        Me.tabrip.Controls.Add(Me.ToolStriprip)
        Me.tabrip.Controls.Add(Me.lboverallprog)
        Me.tabrip.Controls.Add(Me.txtripprogress)
        Me.tabrip.Controls.Add(Me.chkvbr)
        Me.tabrip.Controls.Add(Me.tbquality)
        Me.tabrip.Controls.Add(Me.tbbitrate)
        Me.tabrip.Controls.Add(Me.gpbxencoder)
        Me.tabrip.Controls.Add(Me.treedrives)
        Me.tabrip.Controls.Add(Me.txtQuality)
        Me.tabrip.Controls.Add(Me.cmdqualityrate)
        Me.tabrip.Controls.Add(Me.Label40)
        Me.tabrip.Controls.Add(Me.cmdbitrate)
        Me.tabrip.Controls.Add(Me.Label41)
        Me.tabrip.Controls.Add(Me.Label50)
        Me.tabrip.Controls.Add(Me.Label100)
        Me.tabrip.Controls.Add(Me.cmdmusformat)
        Me.tabrip.Controls.Add(Me.cmdcodec)
        Me.tabrip.Controls.Add(Me.cmdencoder)
        Me.tabrip.Controls.Add(Me.Button10)
        Me.tabrip.Controls.Add(Me.Label101)
        Me.tabrip.Controls.Add(Me.Button11)
        Me.tabrip.Controls.Add(Me.pbtrackrip)
        Me.tabrip.Controls.Add(Me.lbrip1)
        Me.tabrip.Controls.Add(Me.lbpro1)
        Me.tabrip.Controls.Add(Me.lbrip011)
        Me.tabrip.Controls.Add(Me.progriping)
        Me.tabrip.Controls.Add(Me.btnselfolder)
        Me.tabrip.Controls.Add(Me.txtsavelocation)
        Me.tabrip.Controls.Add(Me.labriplocation)
        Me.tabrip.Controls.Add(Me.vwriptrackslist)
        Me.tabrip.Location = New System.Drawing.Point(4, 28)
        Me.tabrip.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabrip.Name = "tabrip"
        Me.tabrip.Size = New System.Drawing.Size(1279, 573)
        Me.tabrip.TabIndex = 3
        Me.tabrip.Text = "Rip CD"
        Me.tabrip.UseVisualStyleBackColor = True
        Me.ToolStriprip.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ToolStriprip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStriprip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabellbdrive, Me.ToolStripcmdcdrom, Me.ToolStripBtngetfiles, Me.ToolStripBtnselectallfiles, Me.ToolStripBtnclearallselected, Me.ToolStripBtnclearlistfiles, Me.ToolStripBtnripfiles, Me.ToolStripSeparator14, Me.ToolStripBtnstopripping, Me.lbstatusrip})
        Me.ToolStriprip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStriprip.Name = "ToolStriprip"
        Me.ToolStriprip.Size = New System.Drawing.Size(1258, 28)
        Me.ToolStriprip.TabIndex = 44
        Me.ToolStriprip.Text = "ToolStrip2"
        Me.ToolStripLabellbdrive.Name = "ToolStripLabellbdrive"
        Me.ToolStripLabellbdrive.Size = New System.Drawing.Size(111, 25)
        Me.ToolStripLabellbdrive.Text = "Select a Drive : "
        Me.ToolStripLabellbdrive.ToolTipText = "Select a Drive to rip CD files from...."
        Me.ToolStripcmdcdrom.Name = "ToolStripcmdcdrom"
        Me.ToolStripcmdcdrom.Size = New System.Drawing.Size(160, 28)
        Me.ToolStripBtngetfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtngetfiles.Image = CType(resources.GetObject("ToolStripBtngetfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtngetfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtngetfiles.Name = "ToolStripBtngetfiles"
        Me.ToolStripBtngetfiles.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtngetfiles.Text = "ToolStripButton1"
        Me.ToolStripBtngetfiles.ToolTipText = "Load files from CDRom"
        Me.ToolStripBtnselectallfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnselectallfiles.Image = CType(resources.GetObject("ToolStripBtnselectallfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnselectallfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnselectallfiles.Name = "ToolStripBtnselectallfiles"
        Me.ToolStripBtnselectallfiles.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnselectallfiles.Text = "ToolStripButton1"
        Me.ToolStripBtnselectallfiles.ToolTipText = "Select all files to RIP."
        Me.ToolStripBtnclearallselected.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnclearallselected.Image = CType(resources.GetObject("ToolStripBtnclearallselected.Image"), System.Drawing.Image)
        Me.ToolStripBtnclearallselected.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnclearallselected.Name = "ToolStripBtnclearallselected"
        Me.ToolStripBtnclearallselected.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnclearallselected.Text = "ToolStripButton1"
        Me.ToolStripBtnclearallselected.ToolTipText = "Unselected all selected files frombeing RIP."
        Me.ToolStripBtnclearlistfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnclearlistfiles.Image = CType(resources.GetObject("ToolStripBtnclearlistfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnclearlistfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnclearlistfiles.Name = "ToolStripBtnclearlistfiles"
        Me.ToolStripBtnclearlistfiles.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnclearlistfiles.Text = "ToolStripButton1"
        Me.ToolStripBtnclearlistfiles.ToolTipText = "Clear the list of all files to be RIPPED."
        Me.ToolStripBtnripfiles.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripBtnripfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnripfiles.Image = CType(resources.GetObject("ToolStripBtnripfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnripfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnripfiles.Name = "ToolStripBtnripfiles"
        Me.ToolStripBtnripfiles.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnripfiles.Text = "ToolStripButton1"
        Me.ToolStripBtnripfiles.ToolTipText = "Proceed to Rip files ...."
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 28)
        Me.ToolStripBtnstopripping.BackColor = System.Drawing.Color.Red
        Me.ToolStripBtnstopripping.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnstopripping.Image = CType(resources.GetObject("ToolStripBtnstopripping.Image"), System.Drawing.Image)
        Me.ToolStripBtnstopripping.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnstopripping.Name = "ToolStripBtnstopripping"
        Me.ToolStripBtnstopripping.Size = New System.Drawing.Size(24, 25)
        Me.ToolStripBtnstopripping.Text = "ToolStripButton1"
        Me.ToolStripBtnstopripping.ToolTipText = "Stop the ripping process .... "
        Me.lbstatusrip.Name = "lbstatusrip"
        Me.lbstatusrip.Size = New System.Drawing.Size(0, 25)
        Me.lbstatusrip.ToolTipText = "Displays status of ripping .... "
        Me.lboverallprog.AutoSize = True
        Me.lboverallprog.Location = New System.Drawing.Point(826, 231)
        Me.lboverallprog.Name = "lboverallprog"
        Me.lboverallprog.Size = New System.Drawing.Size(16, 17)
        Me.lboverallprog.TabIndex = 41
        Me.lboverallprog.Text = "0"
        Me.txtripprogress.AutoSize = True
        Me.txtripprogress.Location = New System.Drawing.Point(923, 121)
        Me.txtripprogress.Name = "txtripprogress"
        Me.txtripprogress.Size = New System.Drawing.Size(16, 17)
        Me.txtripprogress.TabIndex = 40
        Me.txtripprogress.Text = "0"
        Me.chkvbr.AutoSize = True
        Me.chkvbr.Enabled = False
        Me.chkvbr.Location = New System.Drawing.Point(641, 345)
        Me.chkvbr.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkvbr.Name = "chkvbr"
        Me.chkvbr.Size = New System.Drawing.Size(58, 21)
        Me.chkvbr.TabIndex = 39
        Me.chkvbr.Text = "VBR"
        Me.chkvbr.UseVisualStyleBackColor = True
        Me.chkvbr.Visible = False
        Me.tbquality.AutoSize = False
        Me.tbquality.Enabled = False
        Me.tbquality.Location = New System.Drawing.Point(524, 422)
        Me.tbquality.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbquality.Name = "tbquality"
        Me.tbquality.Size = New System.Drawing.Size(56, 33)
        Me.tbquality.TabIndex = 38
        Me.tbquality.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbquality.Visible = False
        Me.tbbitrate.AutoSize = False
        Me.tbbitrate.Enabled = False
        Me.tbbitrate.Location = New System.Drawing.Point(605, 310)
        Me.tbbitrate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbbitrate.Name = "tbbitrate"
        Me.tbbitrate.Size = New System.Drawing.Size(57, 33)
        Me.tbbitrate.TabIndex = 37
        Me.tbbitrate.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbbitrate.Visible = False
        Me.gpbxencoder.Controls.Add(Me.radoptmed)
        Me.gpbxencoder.Controls.Add(Me.radoptwav)
        Me.gpbxencoder.Controls.Add(Me.radoptlame)
        Me.gpbxencoder.Enabled = False
        Me.gpbxencoder.Location = New System.Drawing.Point(893, 349)
        Me.gpbxencoder.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gpbxencoder.Name = "gpbxencoder"
        Me.gpbxencoder.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gpbxencoder.Size = New System.Drawing.Size(48, 64)
        Me.gpbxencoder.TabIndex = 36
        Me.gpbxencoder.TabStop = False
        Me.gpbxencoder.Text = "Select Encoder"
        Me.gpbxencoder.Visible = False
        Me.radoptmed.AutoSize = True
        Me.radoptmed.Location = New System.Drawing.Point(307, 23)
        Me.radoptmed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.radoptmed.Name = "radoptmed"
        Me.radoptmed.Size = New System.Drawing.Size(67, 21)
        Me.radoptmed.TabIndex = 2
        Me.radoptmed.TabStop = True
        Me.radoptmed.Text = "Media"
        Me.radoptmed.UseVisualStyleBackColor = False
        Me.radoptwav.AutoSize = True
        Me.radoptwav.Location = New System.Drawing.Point(140, 22)
        Me.radoptwav.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.radoptwav.Name = "radoptwav"
        Me.radoptwav.Size = New System.Drawing.Size(60, 21)
        Me.radoptwav.TabIndex = 1
        Me.radoptwav.TabStop = True
        Me.radoptwav.Text = "WAV"
        Me.radoptwav.UseVisualStyleBackColor = True
        Me.radoptlame.AutoSize = True
        Me.radoptlame.Location = New System.Drawing.Point(7, 22)
        Me.radoptlame.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.radoptlame.Name = "radoptlame"
        Me.radoptlame.Size = New System.Drawing.Size(96, 21)
        Me.radoptlame.TabIndex = 0
        Me.radoptlame.TabStop = True
        Me.radoptlame.Text = "Lame MP3"
        Me.radoptlame.UseVisualStyleBackColor = True
        Me.treedrives.Enabled = False
        Me.treedrives.Location = New System.Drawing.Point(609, 466)
        Me.treedrives.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.treedrives.Name = "treedrives"
        Me.treedrives.Size = New System.Drawing.Size(307, 22)
        Me.treedrives.TabIndex = 35
        Me.treedrives.Visible = False
        Me.txtQuality.AutoSize = True
        Me.txtQuality.Enabled = False
        Me.txtQuality.Location = New System.Drawing.Point(1055, 573)
        Me.txtQuality.Name = "txtQuality"
        Me.txtQuality.Size = New System.Drawing.Size(52, 17)
        Me.txtQuality.TabIndex = 34
        Me.txtQuality.Text = "Quality"
        Me.txtQuality.Visible = False
        Me.cmdqualityrate.Enabled = False
        Me.cmdqualityrate.FormattingEnabled = True
        Me.cmdqualityrate.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmdqualityrate.Location = New System.Drawing.Point(947, 431)
        Me.cmdqualityrate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdqualityrate.Name = "cmdqualityrate"
        Me.cmdqualityrate.Size = New System.Drawing.Size(47, 24)
        Me.cmdqualityrate.TabIndex = 33
        Me.cmdqualityrate.Visible = False
        Me.Label40.AutoSize = True
        Me.Label40.Enabled = False
        Me.Label40.Location = New System.Drawing.Point(541, 313)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(58, 17)
        Me.Label40.TabIndex = 32
        Me.Label40.Text = "Bit Rate"
        Me.Label40.Visible = False
        Me.cmdbitrate.Enabled = False
        Me.cmdbitrate.FormattingEnabled = True
        Me.cmdbitrate.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cmdbitrate.Location = New System.Drawing.Point(688, 310)
        Me.cmdbitrate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdbitrate.Name = "cmdbitrate"
        Me.cmdbitrate.Size = New System.Drawing.Size(47, 24)
        Me.cmdbitrate.TabIndex = 31
        Me.cmdbitrate.Visible = False
        Me.Label41.AutoSize = True
        Me.Label41.Enabled = False
        Me.Label41.Location = New System.Drawing.Point(565, 383)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 17)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Format"
        Me.Label41.Visible = False
        Me.Label50.AutoSize = True
        Me.Label50.Enabled = False
        Me.Label50.Location = New System.Drawing.Point(550, 349)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 17)
        Me.Label50.TabIndex = 29
        Me.Label50.Text = "Codec"
        Me.Label50.Visible = False
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(800, 349)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(87, 17)
        Me.Label100.TabIndex = 28
        Me.Label100.Text = "File Encoder"
        Me.Label100.Visible = False
        Me.cmdmusformat.Enabled = False
        Me.cmdmusformat.FormattingEnabled = True
        Me.cmdmusformat.Location = New System.Drawing.Point(712, 379)
        Me.cmdmusformat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdmusformat.Name = "cmdmusformat"
        Me.cmdmusformat.Size = New System.Drawing.Size(51, 24)
        Me.cmdmusformat.TabIndex = 21
        Me.cmdmusformat.Visible = False
        Me.cmdcodec.FormattingEnabled = True
        Me.cmdcodec.Location = New System.Drawing.Point(712, 340)
        Me.cmdcodec.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdcodec.Name = "cmdcodec"
        Me.cmdcodec.Size = New System.Drawing.Size(51, 24)
        Me.cmdcodec.TabIndex = 20
        Me.cmdcodec.Visible = False
        Me.cmdencoder.Enabled = False
        Me.cmdencoder.FormattingEnabled = True
        Me.cmdencoder.Items.AddRange(New Object() {"PCM WAV", "Lame MP3", "Windows Media Audio", "Ogg Vorbis"})
        Me.cmdencoder.Location = New System.Drawing.Point(849, 371)
        Me.cmdencoder.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdencoder.Name = "cmdencoder"
        Me.cmdencoder.Size = New System.Drawing.Size(37, 24)
        Me.cmdencoder.TabIndex = 19
        Me.cmdencoder.Visible = False
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(813, 437)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(87, 24)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "Explorer"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        Me.Label101.AutoSize = True
        Me.Label101.Enabled = False
        Me.Label101.Location = New System.Drawing.Point(618, 440)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(105, 17)
        Me.Label101.TabIndex = 17
        Me.Label101.Text = "Select Location"
        Me.Label101.Visible = False
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(767, 437)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(39, 24)
        Me.Button11.TabIndex = 16
        Me.Button11.Text = "...."
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        Me.pbtrackrip.Location = New System.Drawing.Point(524, 151)
        Me.pbtrackrip.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pbtrackrip.Name = "pbtrackrip"
        Me.pbtrackrip.Size = New System.Drawing.Size(471, 23)
        Me.pbtrackrip.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbtrackrip.TabIndex = 15
        Me.lbrip1.AutoSize = True
        Me.lbrip1.Location = New System.Drawing.Point(520, 121)
        Me.lbrip1.Name = "lbrip1"
        Me.lbrip1.Size = New System.Drawing.Size(39, 17)
        Me.lbrip1.TabIndex = 14
        Me.lbrip1.Text = "Time"
        Me.lbpro1.AutoSize = True
        Me.lbpro1.Location = New System.Drawing.Point(560, 231)
        Me.lbpro1.Name = "lbpro1"
        Me.lbpro1.Size = New System.Drawing.Size(166, 17)
        Me.lbpro1.TabIndex = 12
        Me.lbpro1.Text = "Overall Ripping Progress"
        Me.lbrip011.AutoSize = True
        Me.lbrip011.Location = New System.Drawing.Point(502, 76)
        Me.lbrip011.Name = "lbrip011"
        Me.lbrip011.Size = New System.Drawing.Size(165, 17)
        Me.lbrip011.TabIndex = 11
        Me.lbrip011.Text = "Track Ripping Progress :"
        Me.progriping.Location = New System.Drawing.Point(524, 192)
        Me.progriping.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.progriping.Name = "progriping"
        Me.progriping.Size = New System.Drawing.Size(471, 23)
        Me.progriping.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progriping.TabIndex = 10
        Me.btnselfolder.Enabled = False
        Me.btnselfolder.Location = New System.Drawing.Point(925, 310)
        Me.btnselfolder.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnselfolder.Name = "btnselfolder"
        Me.btnselfolder.Size = New System.Drawing.Size(27, 23)
        Me.btnselfolder.TabIndex = 8
        Me.btnselfolder.Text = "...."
        Me.btnselfolder.UseVisualStyleBackColor = True
        Me.btnselfolder.Visible = False
        Me.txtsavelocation.Enabled = False
        Me.txtsavelocation.Location = New System.Drawing.Point(857, 310)
        Me.txtsavelocation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtsavelocation.Name = "txtsavelocation"
        Me.txtsavelocation.Size = New System.Drawing.Size(60, 22)
        Me.txtsavelocation.TabIndex = 7
        Me.txtsavelocation.Visible = False
        Me.labriplocation.AutoSize = True
        Me.labriplocation.Enabled = False
        Me.labriplocation.Location = New System.Drawing.Point(742, 313)
        Me.labriplocation.Name = "labriplocation"
        Me.labriplocation.Size = New System.Drawing.Size(98, 17)
        Me.labriplocation.TabIndex = 6
        Me.labriplocation.Text = "Save Location"
        Me.labriplocation.Visible = False
        Me.vwriptrackslist.AllowDrop = True
        Me.vwriptrackslist.CheckBoxes = True
        Me.vwriptrackslist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colchkrip, Me.coltrackname, Me.coltpye, Me.colfext, Me.coltag, Me.colgood, Me.colstyle})
        Me.vwriptrackslist.Location = New System.Drawing.Point(13, 76)
        Me.vwriptrackslist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.vwriptrackslist.Name = "vwriptrackslist"
        Me.vwriptrackslist.Size = New System.Drawing.Size(473, 381)
        Me.vwriptrackslist.TabIndex = 3
        Me.vwriptrackslist.UseCompatibleStateImageBehavior = False
        Me.colchkrip.Text = "Rip"
        Me.coltrackname.Text = "Track Name"
        Me.coltpye.Text = "Duration"
        Me.colfext.Text = "Artist"
        Me.coltag.Text = "Genre"
        Me.colgood.Text = "Rating"
        Me.colstyle.Text = "Style"
        Me.tabburn.AutoScroll = True
        Me.tabburn.Controls.Add(Me.lbdiscspacewarning)
        Me.tabburn.Controls.Add(Me.Label103)
        Me.tabburn.Controls.Add(Me.Label102)
        Me.tabburn.Controls.Add(Me.Label104)
        Me.tabburn.Controls.Add(Me.treeburn)
        Me.tabburn.Controls.Add(Me.lbfilesize)
        Me.tabburn.Controls.Add(Me.ToolStripburn)
        Me.tabburn.Controls.Add(Me.lstvwburn)
        Me.tabburn.Controls.Add(Me.grpcdtypeburn)
        Me.tabburn.Controls.Add(Me.txtcdvolume)
        Me.tabburn.Controls.Add(Me.ProgressBarfilespercentage)
        Me.tabburn.Controls.Add(Me.lbcdromname)
        Me.tabburn.Controls.Add(Me.lbfilesburnpercentage)
        Me.tabburn.Controls.Add(Me.lbtotalspace)
        Me.tabburn.Controls.Add(Me.lbfreespace)
        Me.tabburn.Controls.Add(Me.progburnbar)
        Me.tabburn.Controls.Add(Me.lbsizeblank)
        Me.tabburn.Controls.Add(Me.lbspacerqd)
        Me.tabburn.Controls.Add(Me.lbdrivetime)
        Me.tabburn.Location = New System.Drawing.Point(4, 28)
        Me.tabburn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabburn.Name = "tabburn"
        Me.tabburn.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabburn.Size = New System.Drawing.Size(1279, 573)
        Me.tabburn.TabIndex = 1
        Me.tabburn.Text = "Burn"
        Me.tabburn.UseVisualStyleBackColor = True
        Me.lbdiscspacewarning.AutoSize = True
        Me.lbdiscspacewarning.Location = New System.Drawing.Point(127, 453)
        Me.lbdiscspacewarning.Name = "lbdiscspacewarning"
        Me.lbdiscspacewarning.Size = New System.Drawing.Size(0, 17)
        Me.lbdiscspacewarning.TabIndex = 52
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 99)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(108, 17)
        Me.Label103.TabIndex = 49
        Me.Label103.Text = "Explore Window"
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(391, 99)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(91, 17)
        Me.Label102.TabIndex = 50
        Me.Label102.Text = "Burn Window"
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(13, 48)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(535, 17)
        Me.Label104.TabIndex = 48
        Me.Label104.Text = "Drag files from the explore window to the burn window or use separate file manage" & _
            "r."
        Me.treeburn.ContextMenuStrip = Me.ContextMenuStripburn
        Me.treeburn.ImageIndex = 0
        Me.treeburn.ImageList = Me.imageList1
        Me.treeburn.Location = New System.Drawing.Point(8, 124)
        Me.treeburn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.treeburn.Name = "treeburn"
        Me.treeburn.SelectedImageIndex = 0
        Me.treeburn.Size = New System.Drawing.Size(379, 229)
        Me.treeburn.TabIndex = 36
        Me.ContextMenuStripburn.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStripburn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveToBurnViewToolStripMenuItem, Me.FilesizeToolStripMenuItem, Me.FileExplorerToolStripMenuItem})
        Me.ContextMenuStripburn.Name = "ContextMenuStripburn"
        Me.ContextMenuStripburn.Size = New System.Drawing.Size(202, 76)
        Me.MoveToBurnViewToolStripMenuItem.Name = "MoveToBurnViewToolStripMenuItem"
        Me.MoveToBurnViewToolStripMenuItem.Size = New System.Drawing.Size(201, 24)
        Me.MoveToBurnViewToolStripMenuItem.Text = "Move to burn view"
        Me.FilesizeToolStripMenuItem.Name = "FilesizeToolStripMenuItem"
        Me.FilesizeToolStripMenuItem.Size = New System.Drawing.Size(201, 24)
        Me.FilesizeToolStripMenuItem.Text = "Filesize"
        Me.FileExplorerToolStripMenuItem.Name = "FileExplorerToolStripMenuItem"
        Me.FileExplorerToolStripMenuItem.Size = New System.Drawing.Size(201, 24)
        Me.FileExplorerToolStripMenuItem.Text = "File Explorer"
        Me.lbfilesize.AutoSize = True
        Me.lbfilesize.Location = New System.Drawing.Point(12, 412)
        Me.lbfilesize.Name = "lbfilesize"
        Me.lbfilesize.Size = New System.Drawing.Size(105, 17)
        Me.lbfilesize.TabIndex = 51
        Me.lbfilesize.Text = "Total File Size :"
        Me.ToolStripburn.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripburn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStriplbDrive, Me.ToolStripcmdburncd, Me.btnejectcd, Me.ToolStripBtnfileexplorer, Me.ToolStripBtnselectallfilestburn, Me.ToolStripBtnremovefiles, Me.ToolStripBtnclearfilelist, Me.lbfilesizes, Me.ToolStripBtnchkfilesize, Me.ToolStripbtnburnselectedburn, Me.ToolStripSeparator18, Me.ToolStripBtnstopburn, Me.ToolStripSeparator15, Me.ToolStripSeparator19, Me.ToolStripSeparator20, Me.ToolStripSeparator21, Me.btnerasecd, Me.lbstatusburn, Me.ToolStripbtnrefresh})
        Me.ToolStripburn.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripburn.Location = New System.Drawing.Point(3, 2)
        Me.ToolStripburn.Name = "ToolStripburn"
        Me.ToolStripburn.Size = New System.Drawing.Size(1273, 28)
        Me.ToolStripburn.TabIndex = 40
        Me.ToolStripburn.Text = "ToolStrip1"
        Me.ToolStriplbDrive.Name = "ToolStriplbDrive"
        Me.ToolStriplbDrive.Size = New System.Drawing.Size(95, 25)
        Me.ToolStriplbDrive.Text = "Select Drive :"
        Me.ToolStripcmdburncd.Name = "ToolStripcmdburncd"
        Me.ToolStripcmdburncd.Size = New System.Drawing.Size(121, 28)
        Me.btnejectcd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnejectcd.Image = CType(resources.GetObject("btnejectcd.Image"), System.Drawing.Image)
        Me.btnejectcd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnejectcd.Name = "btnejectcd"
        Me.btnejectcd.Size = New System.Drawing.Size(24, 25)
        Me.btnejectcd.Text = "ToolStripButton1"
        Me.btnejectcd.ToolTipText = "Open/Close CDrom Drive"
    End Sub

End Class
