' Declares the controls that MainForm works with: toolbar and split buttons, menu items for line
' style, caps, width and text, status-bar labels, a timer, a tab page, a text box, a chart and a
' font dialog. Every field is declared WithEvents, so any method of the class can bind to that
' control's events with a Handles clause. Because System.Math is imported, its functions can be
' called without the Math prefix.
Imports System
Imports System.IO.Ports
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.Xml.Serialization.XmlSerializer


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A WithEvents field is Nothing until a control is assigned to it. Assigning a new control
    ''' moves every Handles binding from the old object to the new one, so replacing a control at
    ''' run time keeps its handlers wired.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DeleteToolStripMenuItems1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearScreenToolStripMenuItems1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectToolToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton3cheminsert As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents StructuresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymbolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrawToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' TabPgraphs, txttyping and Tprosim are Public, unlike the Friend fields around them. Any code
    ''' holding a MainForm reference can reach these three even from another assembly, while the
    ''' Friend fields are visible only inside this assembly.
    ''' </summary>
    Public WithEvents TabPgraphs As System.Windows.Forms.TabPage
    Public WithEvents txttyping As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly without Invoke. It raises nothing until Enabled is set to True or Start is called.
    ''' </summary>
    Public WithEvents Tprosim As System.Windows.Forms.Timer
    ''' <summary>
    ''' The ToolStripStatusLabel fields below are items hosted in a status strip. They show only
    ''' their Text, so any value meant for them must first be formatted as a string.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ldstarttime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbendtime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbcurrenttime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AddTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextFontColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashDotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashDotDotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SolidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartCapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundAnchorSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowAnchorSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndCapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundAnchorENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowAnchorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripComboBox exposes its choice through Text or SelectedItem. Code reading a numeric
    ''' setting from it has to convert that value and cope with an empty or non-numeric entry.
    ''' </summary>
    Friend WithEvents ToolStriplinewidthprosim As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStrip3graphs As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2newgraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3savegraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2copygraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2pastegraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2printgraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton3toolsgraph As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeriesdataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2opengraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2Settingsgraph As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The Chart type comes from System.Windows.Forms.DataVisualization.Charting. Because that
    ''' namespace is imported, types such as Series and ChartArea can be named without
    ''' qualification.
    ''' </summary>
    Friend WithEvents PChart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    ''' <summary>
    ''' FontDialog.ShowDialog returns DialogResult.OK only when the user confirms. Its Font property
    ''' should be read only after that result, because a cancelled dialog leaves Font unchanged.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents AddTextToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
