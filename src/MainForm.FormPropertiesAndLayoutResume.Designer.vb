Imports System.Drawing.Printing
Imports System.Resources
Imports WMPLib

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements IWMPCdrom


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        menuwebstop.ToolTipText = "Stop Web page load"
        Me.WebPageToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WebPageToolStripMenuItem.Name = "WebPageToolStripMenuItem"
        Me.WebPageToolStripMenuItem.Size = New System.Drawing.Size(12, 28)
        Me.WebPageToolStripMenuItem.Text = "WebPage"
        Me.WebPageToolStripMenuItem.ToolTipText = "Open New Web Tab Page"
        '
        'LbsurcitystatToolStripMenuItem
        '
        Me.LbsurcitystatToolStripMenuItem.Name = "LbsurcitystatToolStripMenuItem"
        Me.LbsurcitystatToolStripMenuItem.Size = New System.Drawing.Size(12, 28)
        '
        'mnuencrptstatus
        '
        Me.mnuencrptstatus.Name = "mnuencrptstatus"
        Me.mnuencrptstatus.Size = New System.Drawing.Size(12, 28)
        '
        'timeripping
        '
        Me.timeripping.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'timermenu
        '
        Me.timermenu.Interval = 10000
        '
        'timmusic
        '
        Me.timmusic.Interval = 1000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ContMStripmusiclist
        '
        Me.ContMStripmusiclist.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContMStripmusiclist.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.ToolStripSeparator22, Me.ToolStripMenuItem24, Me.ToolStripSeparator23, Me.ToolStripSeparator24, Me.ToolStripMenuItem31, Me.ToolStripSeparator25})
        Me.ContMStripmusiclist.Name = "mnuplaylistview"
        Me.ContMStripmusiclist.Size = New System.Drawing.Size(214, 100)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(213, 24)
        Me.ToolStripMenuItem22.Text = "Play All"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27})
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(213, 24)
        Me.ToolStripMenuItem24.Text = "MusicList"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(169, 24)
        Me.ToolStripMenuItem25.Text = "Play MusicList"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(169, 24)
        Me.ToolStripMenuItem26.Text = "Add To List"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(169, 24)
        Me.ToolStripMenuItem27.Text = "Save List"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem32})
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(213, 24)
        Me.ToolStripMenuItem31.Text = "ClearNowPlayingList"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem32.Text = "Yes Clear"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(210, 6)
        '
        'PrintDialog2
        '
        Me.PrintDialog2.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'MainForm
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1295, 788)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.SplitContainermain)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbdatalist)
        Me.Controls.Add(Me.ComboBox2)
        Me.DoubleBuffered = True
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ChemMaths V11.0 - Unregistered"
        Me.panel_units.ResumeLayout(False)
        Me.panel_units.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.panel_equations.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel1.PerformLayout()
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer9.ResumeLayout(False)
        Me.Frame2_truss.ResumeLayout(False)
        Me.Frame2_truss.PerformLayout()
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.picbox_equations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1_grpbx2.ResumeLayout(False)
        Me.Panel1_grpbx2.PerformLayout()
        Me.grpbox_chemical.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.impan.ResumeLayout(False)
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan_datafiles.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.PerformLayout()
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        Me.grpdatagrid.ResumeLayout(False)
        Me.grpdatagrid.PerformLayout()
        CType(Me.numColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabmain.ResumeLayout(False)
        Me.Tabunits.ResumeLayout(False)
        Me.Tabequations.ResumeLayout(False)
        Me.pan_heat.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        CType(Me.pbStreams, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cdilution.ResumeLayout(False)
        Me.cdilution.PerformLayout()
        Me.redilutionf.ResumeLayout(False)
        Me.redilutionf.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.massoutf.ResumeLayout(False)
        Me.massoutf.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.SplitContainer11.Panel1.ResumeLayout(False)
        Me.SplitContainer11.Panel1.PerformLayout()
        Me.SplitContainer11.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer11.ResumeLayout(False)
        CType(Me.PBHBal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridHeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.molgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.unitf.ResumeLayout(False)
        Me.Frammol.ResumeLayout(False)
        Me.Frammol.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.Tabchemical.ResumeLayout(False)
        Me.Tabdatafiles.ResumeLayout(False)
        Me.Tabinfocharts.ResumeLayout(False)
        Me.Tabextprograms.ResumeLayout(False)
        Me.panel_programs.ResumeLayout(False)
        Me.tabmediaweb.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabmedia.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.mnuaudiovideoopts.ResumeLayout(False)
        Me.mnuaudiovideoopts.PerformLayout()
        Me.mnudiskfolder.ResumeLayout(False)
        Me.mnuplaylistview.ResumeLayout(False)
        Me.webbrowsercontmenu.ResumeLayout(False)
        Me.panvidcontrols.ResumeLayout(False)
        Me.panvidcontrols.PerformLayout()
        Me.toolstripav.ResumeLayout(False)
        Me.toolstripav.PerformLayout()
        CType(Me.balupdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnumediaplayer.ResumeLayout(False)
        Me.tabrip.ResumeLayout(False)
        Me.tabrip.PerformLayout()
        Me.ToolStriprip.ResumeLayout(False)
        Me.ToolStriprip.PerformLayout()
        CType(Me.tbquality, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbbitrate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbxencoder.ResumeLayout(False)
        Me.gpbxencoder.PerformLayout()
        Me.tabburn.ResumeLayout(False)
        Me.tabburn.PerformLayout()
        Me.ContextMenuStripburn.ResumeLayout(False)
        Me.ToolStripburn.ResumeLayout(False)
        Me.ToolStripburn.PerformLayout()
        Me.grpcdtypeburn.ResumeLayout(False)
        Me.grpcdtypeburn.PerformLayout()
        Me.TabWebPage.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.webcontmenu.ResumeLayout(False)
        Me.tabcalculator.ResumeLayout(False)
        Me.pancalculator.ResumeLayout(False)
        Me.pancalculator.PerformLayout()
        Me.ToolStripcalculator.ResumeLayout(False)
        Me.ToolStripcalculator.PerformLayout()
        CType(Me.degms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.drtan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabprosim.ResumeLayout(False)
        Me.tabprosim.PerformLayout()
        Me.Splitprosim.Panel1.ResumeLayout(False)
        Me.Splitprosim.Panel2.ResumeLayout(False)
        Me.Splitprosim.Panel2.PerformLayout()
        CType(Me.Splitprosim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Splitprosim.ResumeLayout(False)
        CType(Me.grddata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tabchemdesigner.ResumeLayout(False)
        Me.tabchemdesigner.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabPgraphs.ResumeLayout(False)
        Me.TabPgraphs.PerformLayout()
        CType(Me.PChart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3graphs.ResumeLayout(False)
        Me.ToolStrip3graphs.PerformLayout()
        Me.tabperiodic.ResumeLayout(False)
        Me.SplitContainermain.Panel1.ResumeLayout(False)
        Me.SplitContainermain.Panel2.ResumeLayout(False)
        CType(Me.SplitContainermain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainermain.ResumeLayout(False)
        Me.SplitContainertreeviewinstru.Panel1.ResumeLayout(False)
        Me.SplitContainertreeviewinstru.Panel2.ResumeLayout(False)
        CType(Me.SplitContainertreeviewinstru, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainertreeviewinstru.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContMStripmusiclist.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


#End Region

End Class
