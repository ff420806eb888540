' Declares the designer half of a Windows Forms window for entering tabular data and adjusting
' chart settings. It holds the control fields, a constructor that builds the layout, disposal of
' the component container, and a few per-instance state fields. Construction goes through New,
' which calls InitializeComponent so the WithEvents control fields are assigned before any handler
' bound to them can fire. Disposal releases the components container only on an explicit dispose,
' then hands off to the base Form in every case. The trailing private fields are shared state for
' the form's other members, and each window starts with its own defaults.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGraphData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first. The control fields below have no initializers, so they
    ''' are Nothing until it assigns them, and any code added here that touches a control has to
    ''' come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form still releases its own resources even if
        ' disposing the component container throws.
        Try
            ' disposing is False when the call comes from the finalizer, and managed objects such
            ' as the container must not be touched then. components can also still be Nothing, so
            ' both checks are needed before calling Dispose on it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these fields receive the controls' events,
    ''' and Friend exposes the fields to other code in the same assembly. Assigning a new control to
    ''' one of these fields moves its Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripcleardata As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrippastedata As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripbtnplotdata As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBoxlegenddata As System.Windows.Forms.CheckBox
    Friend WithEvents tabgraphsettings As System.Windows.Forms.TabControl
    Friend WithEvents TabPagegraphdata As System.Windows.Forms.TabPage
    Friend WithEvents TabPagegraphsettings As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1series As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1xaxistb As System.Windows.Forms.TextBox
    Friend WithEvents Label2xaxislb As System.Windows.Forms.Label
    Friend WithEvents cmdmarkerstyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label7MarkerStep As System.Windows.Forms.Label
    Friend WithEvents Label6MarkerBorderWidth As System.Windows.Forms.Label
    Friend WithEvents lbMarkerBorderColor As System.Windows.Forms.Label
    Friend WithEvents Label4Font As System.Windows.Forms.Label
    Friend WithEvents Label3Color As System.Windows.Forms.Label
    Friend WithEvents Label2BorderWidth As System.Windows.Forms.Label
    Friend WithEvents nummarkerstep As System.Windows.Forms.NumericUpDown
    Friend WithEvents nummarkerborderwidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents numborderwidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2MarkerStyle As System.Windows.Forms.Label
    Friend WithEvents llpointcolor As System.Windows.Forms.LinkLabel
    Friend WithEvents llmarkerbordercolor As System.Windows.Forms.LinkLabel
    Friend WithEvents llpointfont As System.Windows.Forms.LinkLabel
    Friend WithEvents llmarkerpointcolour As System.Windows.Forms.LinkLabel
    Friend WithEvents lbmarkerpointcolour As System.Windows.Forms.Label
    Friend WithEvents nummarkersize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage1titles As System.Windows.Forms.TabPage
    Friend WithEvents txtboxgraphtitle As System.Windows.Forms.TextBox
    Friend WithEvents lbgraphtitle As System.Windows.Forms.Label
    Friend WithEvents txtboxgraphtitlebottom As System.Windows.Forms.TextBox
    Friend WithEvents Label5bottom As System.Windows.Forms.Label
    Friend WithEvents txtboxgraphtitleright As System.Windows.Forms.TextBox
    Friend WithEvents Label4right As System.Windows.Forms.Label
    Friend WithEvents txtboxgraphtitleleft As System.Windows.Forms.TextBox
    Friend WithEvents Label3grsideleft As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5bottomfont As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6rightfont As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7leftfont As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8topfont As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1bottomcolour As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2rightcolour As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3leftcolor As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4topcolour As System.Windows.Forms.LinkLabel
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1graphs As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1plotgraph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1deleterow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1deletecolumn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1cleardata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewColumnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteClipboardDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1insertrow As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2insertcolumn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkgraph3d As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1graphxvalues As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1pregraphs As System.Windows.Forms.TabPage
    Friend WithEvents lbgrapheq As System.Windows.Forms.Label
    Friend WithEvents Labgraphtype As System.Windows.Forms.Label
    Friend WithEvents nNum4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nNum6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nNum3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents minxaxis As System.Windows.Forms.NumericUpDown
    Friend WithEvents nNum2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nNum5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nNum1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents labminx As System.Windows.Forms.Label
    Friend WithEvents labmaxx As System.Windows.Forms.Label
    Friend WithEvents labstep As System.Windows.Forms.Label
    Friend WithEvents labgr6 As System.Windows.Forms.Label
    Friend WithEvents maxxaxis As System.Windows.Forms.NumericUpDown
    Friend WithEvents labgr5 As System.Windows.Forms.Label
    Friend WithEvents numstep As System.Windows.Forms.NumericUpDown
    Friend WithEvents labgr4 As System.Windows.Forms.Label
    Friend WithEvents labgr3 As System.Windows.Forms.Label
    Friend WithEvents labgr2 As System.Windows.Forms.Label
    Friend WithEvents labgr1 As System.Windows.Forms.Label
    Friend WithEvents btnaddgraph As System.Windows.Forms.Button
    Friend WithEvents chkcleargraphdata As System.Windows.Forms.CheckBox
    Friend WithEvents PasteRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chknewchartarea As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Dim at class level in a class is Private, so this field and the four after it are visible
    ''' only inside frmGraphData, including its other partial files. Each window gets its own
    ''' copies, starting as False, 0, 0, 0 and an empty list.
    ''' </summary>
    Dim bonload As Boolean = False
    ''' <summary>
    ''' Integer fields default to zero anyway; the explicit 0 only states the starting value.
    ''' </summary>
    Dim iselectedcolumn As Integer = 0

    Dim iinsertcopies As Integer = 0
    Dim iselectedrows As Integer = 0
    ''' <summary>
    ''' The field initializer creates this list when New is entered, before InitializeComponent
    ''' runs, so it already exists during control setup. ArrayList is untyped, so items read back
    ''' come out as Object and need a cast before use.
    ''' </summary>
    Dim arrseriesextra As New ArrayList 'collect the series with different chart areas to the main one is drawn into
End Class
