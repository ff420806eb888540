Partial Class MainForm
Inherits System.Windows.Forms.Form

Friend WithEvents treenetwork As TreeView
Friend WithEvents lstmusicplay As ListView
Public WithEvents colfileName As ColumnHeader
Public WithEvents collength As ColumnHeader
Public WithEvents colLocation As ColumnHeader
Friend WithEvents coltype As ColumnHeader
Friend WithEvents colsize As ColumnHeader
Friend WithEvents colalbum As ColumnHeader
Friend WithEvents colrate As ColumnHeader
Friend WithEvents coldateacc As ColumnHeader
Friend WithEvents coldatemod As ColumnHeader
Friend WithEvents colrating As ColumnHeader
Friend WithEvents WebBrowser2 As WebBrowser
Friend WithEvents panvidcontrols As Panel
Friend WithEvents toolstripav As ToolStrip
Friend WithEvents ToolStripavstop As ToolStripButton
Friend WithEvents ToolStripavplay As ToolStripButton
Friend WithEvents ToolStripPB1 As ToolStripProgressBar
Friend WithEvents ToolStripavrr As ToolStripButton
Friend WithEvents ToolStripavr As ToolStripButton
Friend WithEvents ToolStripavf As ToolStripButton
Friend WithEvents ToolStripavff As ToolStripButton
Friend WithEvents ToolStripavrandom As ToolStripButton
Friend WithEvents ToolStripavcplay As ToolStripButton
Friend WithEvents ToolStriparwind As ToolStripButton
Friend WithEvents ToolStripavmute As ToolStripButton
Friend WithEvents ToolStripavopts As ToolStripButton
Friend WithEvents ToolStripPBvolume As ToolStripProgressBar
Friend WithEvents ToolStripstatuslb As ToolStripLabel
Friend WithEvents labtracktotaltime As Label
Friend WithEvents balupdown As NumericUpDown
Friend WithEvents labtimeprogress As Label
Friend WithEvents labtrack As Label
Friend WithEvents Lbbalance As Label
Public WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
Friend WithEvents tabrip As TabPage
Friend WithEvents ToolStriprip As ToolStrip
Friend WithEvents ToolStripLabellbdrive As ToolStripLabel
Friend WithEvents ToolStripcmdcdrom As ToolStripComboBox
Friend WithEvents ToolStripBtngetfiles As ToolStripButton
Friend WithEvents ToolStripBtnselectallfiles As ToolStripButton
Friend WithEvents ToolStripBtnclearallselected As ToolStripButton
Friend WithEvents ToolStripBtnclearlistfiles As ToolStripButton
Friend WithEvents ToolStripBtnripfiles As ToolStripButton
End Class
