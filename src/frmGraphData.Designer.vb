Partial Class frmGraphData
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphData))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripcleardata = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrippastedata = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripbtnplotdata = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1insertrow = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2insertcolumn = New System.Windows.Forms.ToolStripButton()
        Me.graphdataview = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBoxlegenddata = New System.Windows.Forms.CheckBox()
        Me.tabgraphsettings = New System.Windows.Forms.TabControl()
        Me.TabPagegraphdata = New System.Windows.Forms.TabPage()
        Me.CheckBox1graphxvalues = New System.Windows.Forms.CheckBox()
        Me.TabPage1titles = New System.Windows.Forms.TabPage()
        Me.LinkLabel5bottomfont = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6rightfont = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7leftfont = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8topfont = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1bottomcolour = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2rightcolour = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3leftcolor = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4topcolour = New System.Windows.Forms.LinkLabel()
        Me.txtboxgraphtitlebottom = New System.Windows.Forms.TextBox()
        Me.Label5bottom = New System.Windows.Forms.Label()
        Me.txtboxgraphtitleright = New System.Windows.Forms.TextBox()
        Me.Label4right = New System.Windows.Forms.Label()
        Me.txtboxgraphtitleleft = New System.Windows.Forms.TextBox()
        Me.Label3grsideleft = New System.Windows.Forms.Label()
        Me.txtboxgraphtitle = New System.Windows.Forms.TextBox()
        Me.lbgraphtitle = New System.Windows.Forms.Label()
        Me.TabPagegraphsettings = New System.Windows.Forms.TabPage()
        Me.chknewchartarea = New System.Windows.Forms.CheckBox()
        Me.chkgraph3d = New System.Windows.Forms.CheckBox()
        Me.nummarkersize = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.llmarkerpointcolour = New System.Windows.Forms.LinkLabel()
        Me.lbmarkerpointcolour = New System.Windows.Forms.Label()
        Me.llmarkerbordercolor = New System.Windows.Forms.LinkLabel()
        Me.llpointfont = New System.Windows.Forms.LinkLabel()
        Me.llpointcolor = New System.Windows.Forms.LinkLabel()
        Me.Label2MarkerStyle = New System.Windows.Forms.Label()
        Me.nummarkerstep = New System.Windows.Forms.NumericUpDown()
        Me.nummarkerborderwidth = New System.Windows.Forms.NumericUpDown()
        Me.numborderwidth = New System.Windows.Forms.NumericUpDown()
        Me.Label7MarkerStep = New System.Windows.Forms.Label()
        Me.Label6MarkerBorderWidth = New System.Windows.Forms.Label()
        Me.lbMarkerBorderColor = New System.Windows.Forms.Label()
        Me.Label4Font = New System.Windows.Forms.Label()
        Me.Label3Color = New System.Windows.Forms.Label()
        Me.Label2BorderWidth = New System.Windows.Forms.Label()
        Me.cmdmarkerstyle = New System.Windows.Forms.ComboBox()
        Me.TextBox1xaxistb = New System.Windows.Forms.TextBox()
        Me.Label2xaxislb = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1series = New System.Windows.Forms.ComboBox()
        Me.TabPage1pregraphs = New System.Windows.Forms.TabPage()
        Me.chkcleargraphdata = New System.Windows.Forms.CheckBox()
        Me.btnaddgraph = New System.Windows.Forms.Button()
        Me.labgr4 = New System.Windows.Forms.Label()
        Me.labgr3 = New System.Windows.Forms.Label()
        Me.labgr2 = New System.Windows.Forms.Label()
        Me.labgr1 = New System.Windows.Forms.Label()
        Me.boxGraphOptions = New System.Windows.Forms.ComboBox()
        Me.lbgrapheq = New System.Windows.Forms.Label()
        Me.Labgraphtype = New System.Windows.Forms.Label()
        Me.nNum4 = New System.Windows.Forms.NumericUpDown()
        Me.nNum6 = New System.Windows.Forms.NumericUpDown()
        Me.nNum3 = New System.Windows.Forms.NumericUpDown()
        Me.minxaxis = New System.Windows.Forms.NumericUpDown()
        Me.nNum2 = New System.Windows.Forms.NumericUpDown()
        Me.nNum5 = New System.Windows.Forms.NumericUpDown()
        Me.nNum1 = New System.Windows.Forms.NumericUpDown()
        Me.labminx = New System.Windows.Forms.Label()
        Me.labmaxx = New System.Windows.Forms.Label()
        Me.labstep = New System.Windows.Forms.Label()
        Me.labgr6 = New System.Windows.Forms.Label()
        Me.maxxaxis = New System.Windows.Forms.NumericUpDown()
        Me.labgr5 = New System.Windows.Forms.Label()
        Me.numstep = New System.Windows.Forms.NumericUpDown()
        Me.ContextMenuStrip1graphs = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1plotgraph = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteClipboardDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1cleardata = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1deleterow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1deletecolumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewColumnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.graphdataview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabgraphsettings.SuspendLayout()
        Me.TabPagegraphdata.SuspendLayout()
        Me.TabPage1titles.SuspendLayout()
        Me.TabPagegraphsettings.SuspendLayout()
        CType(Me.nummarkersize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nummarkerstep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nummarkerborderwidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numborderwidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1pregraphs.SuspendLayout()
        CType(Me.nNum4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nNum6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nNum3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minxaxis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nNum2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nNum5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nNum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxxaxis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numstep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1graphs.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripcleardata, Me.ToolStrippastedata, Me.ToolStripbtnplotdata, Me.ToolStripButton1insertrow, Me.ToolStripButton2insertcolumn})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(927, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripcleardata
        '
        Me.ToolStripcleardata.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripcleardata.Image = CType(resources.GetObject("ToolStripcleardata.Image"), System.Drawing.Image)
        Me.ToolStripcleardata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripcleardata.Name = "ToolStripcleardata"
        Me.ToolStripcleardata.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripcleardata.Text = "Clear Data from grid"
        '
        'ToolStrippastedata
        '
        Me.ToolStrippastedata.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStrippastedata.Image = CType(resources.GetObject("ToolStrippastedata.Image"), System.Drawing.Image)
        Me.ToolStrippastedata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrippastedata.Name = "ToolStrippastedata"
        Me.ToolStrippastedata.Size = New System.Drawing.Size(23, 22)
        Me.ToolStrippastedata.Text = "Paste Data into Grid"
        '
        'ToolStripbtnplotdata
        '
        Me.ToolStripbtnplotdata.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnplotdata.Image = CType(resources.GetObject("ToolStripbtnplotdata.Image"), System.Drawing.Image)
        Me.ToolStripbtnplotdata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnplotdata.Name = "ToolStripbtnplotdata"
        Me.ToolStripbtnplotdata.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripbtnplotdata.Text = "Plot Data to Graph"
        '
        'ToolStripButton1insertrow
        '
        Me.ToolStripButton1insertrow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1insertrow.Image = CType(resources.GetObject("ToolStripButton1insertrow.Image"), System.Drawing.Image)
        Me.ToolStripButton1insertrow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1insertrow.Name = "ToolStripButton1insertrow"
        Me.ToolStripButton1insertrow.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1insertrow.Text = "Insert Row"
        Me.ToolStripButton1insertrow.ToolTipText = "Insert Row"
        '
        'ToolStripButton2insertcolumn
        '
        Me.ToolStripButton2insertcolumn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2insertcolumn.Image = CType(resources.GetObject("ToolStripButton2insertcolumn.Image"), System.Drawing.Image)
        Me.ToolStripButton2insertcolumn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2insertcolumn.Name = "ToolStripButton2insertcolumn"
        Me.ToolStripButton2insertcolumn.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2insertcolumn.Text = "Insert Column"
        Me.ToolStripButton2insertcolumn.ToolTipText = "Insert Column"
        '
        'graphdataview
        '
        Me.graphdataview.AllowDrop = True
        Me.graphdataview.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.graphdataview.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.graphdataview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.graphdataview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.graphdataview.DefaultCellStyle = DataGridViewCellStyle3
        Me.graphdataview.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.graphdataview.Location = New System.Drawing.Point(4, 45)
        Me.graphdataview.Margin = New System.Windows.Forms.Padding(4)
        Me.graphdataview.Name = "graphdataview"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.graphdataview.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.graphdataview.Size = New System.Drawing.Size(911, 370)
        Me.graphdataview.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.HeaderText = "Series1"
        Me.Column1.Name = "Column1"
        '
        'CheckBoxlegenddata
        '
        Me.CheckBoxlegenddata.AutoSize = True
        Me.CheckBoxlegenddata.Checked = True
        Me.CheckBoxlegenddata.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxlegenddata.Location = New System.Drawing.Point(8, 7)
        Me.CheckBoxlegenddata.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxlegenddata.Name = "CheckBoxlegenddata"
        Me.CheckBoxlegenddata.Size = New System.Drawing.Size(229, 21)
        Me.CheckBoxlegenddata.TabIndex = 2
        Me.CheckBoxlegenddata.Text = "First row contains Legend titles."
        Me.CheckBoxlegenddata.UseVisualStyleBackColor = True
        '
        'tabgraphsettings
        '
        Me.tabgraphsettings.Controls.Add(Me.TabPagegraphdata)
        Me.tabgraphsettings.Controls.Add(Me.TabPage1titles)
        Me.tabgraphsettings.Controls.Add(Me.TabPagegraphsettings)
        Me.tabgraphsettings.Controls.Add(Me.TabPage1pregraphs)
        Me.tabgraphsettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabgraphsettings.Location = New System.Drawing.Point(0, 25)
        Me.tabgraphsettings.Margin = New System.Windows.Forms.Padding(4)
        Me.tabgraphsettings.Name = "tabgraphsettings"
        Me.tabgraphsettings.SelectedIndex = 0
        Me.tabgraphsettings.Size = New System.Drawing.Size(927, 448)
        Me.tabgraphsettings.TabIndex = 3
        '
        'TabPagegraphdata
        '
        Me.TabPagegraphdata.BackColor = System.Drawing.SystemColors.Window
        Me.TabPagegraphdata.Controls.Add(Me.CheckBox1graphxvalues)
        Me.TabPagegraphdata.Controls.Add(Me.graphdataview)
        Me.TabPagegraphdata.Controls.Add(Me.CheckBoxlegenddata)
        Me.TabPagegraphdata.Location = New System.Drawing.Point(4, 25)
        Me.TabPagegraphdata.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPagegraphdata.Name = "TabPagegraphdata"
        Me.TabPagegraphdata.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPagegraphdata.Size = New System.Drawing.Size(919, 419)
        Me.TabPagegraphdata.TabIndex = 0
        Me.TabPagegraphdata.Text = "Graph Data"
        '
        'CheckBox1graphxvalues
        '
        Me.CheckBox1graphxvalues.AutoSize = True
        Me.CheckBox1graphxvalues.Location = New System.Drawing.Point(350, 8)
        Me.CheckBox1graphxvalues.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1graphxvalues.Name = "CheckBox1graphxvalues"
        Me.CheckBox1graphxvalues.Size = New System.Drawing.Size(230, 21)
        Me.CheckBox1graphxvalues.TabIndex = 3
        Me.CheckBox1graphxvalues.Text = "First Column contains X-Values."
        Me.CheckBox1graphxvalues.UseVisualStyleBackColor = True
        '
        'TabPage1titles
        '
        Me.TabPage1titles.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage1titles.Controls.Add(Me.LinkLabel5bottomfont)
        Me.TabPage1titles.Controls.Add(Me.LinkLabel6rightfont)
        Me.TabPage1titles.Controls.Add(Me.LinkLabel7leftfont)
        Me.TabPage1titles.Controls.Add(Me.LinkLabel8topfont)
        Me.TabPage1titles.Controls.Add(Me.LinkLabel1bottomcolour)
        Me.TabPage1titles.Controls.Add(Me.LinkLabel2rightcolour)
        Me.TabPage1titles.Controls.Add(Me.LinkLabel3leftcolor)
        Me.TabPage1titles.Controls.Add(Me.LinkLabel4topcolour)
        Me.TabPage1titles.Controls.Add(Me.txtboxgraphtitlebottom)
        Me.TabPage1titles.Controls.Add(Me.Label5bottom)
        Me.TabPage1titles.Controls.Add(Me.txtboxgraphtitleright)
        Me.TabPage1titles.Controls.Add(Me.Label4right)
        Me.TabPage1titles.Controls.Add(Me.txtboxgraphtitleleft)
        Me.TabPage1titles.Controls.Add(Me.Label3grsideleft)
        Me.TabPage1titles.Controls.Add(Me.txtboxgraphtitle)
        Me.TabPage1titles.Controls.Add(Me.lbgraphtitle)
        Me.TabPage1titles.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1titles.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1titles.Name = "TabPage1titles"
        Me.TabPage1titles.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1titles.Size = New System.Drawing.Size(919, 419)
        Me.TabPage1titles.TabIndex = 2
        Me.TabPage1titles.Text = "Graph Titles"
        '
        'LinkLabel5bottomfont
        '
        Me.LinkLabel5bottomfont.AutoSize = True
        Me.LinkLabel5bottomfont.Location = New System.Drawing.Point(761, 111)
        Me.LinkLabel5bottomfont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel5bottomfont.Name = "LinkLabel5bottomfont"
        Me.LinkLabel5bottomfont.Size = New System.Drawing.Size(36, 17)
        Me.LinkLabel5bottomfont.TabIndex = 32
        Me.LinkLabel5bottomfont.TabStop = True
        Me.LinkLabel5bottomfont.Text = "Font"
        '
        'LinkLabel6rightfont
        '
        Me.LinkLabel6rightfont.AutoSize = True
        Me.LinkLabel6rightfont.Location = New System.Drawing.Point(761, 79)
        Me.LinkLabel6rightfont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel6rightfont.Name = "LinkLabel6rightfont"
        Me.LinkLabel6rightfont.Size = New System.Drawing.Size(36, 17)
        Me.LinkLabel6rightfont.TabIndex = 31
        Me.LinkLabel6rightfont.TabStop = True
        Me.LinkLabel6rightfont.Text = "Font"
        '
        'LinkLabel7leftfont
        '
        Me.LinkLabel7leftfont.AutoSize = True
        Me.LinkLabel7leftfont.Location = New System.Drawing.Point(761, 49)
        Me.LinkLabel7leftfont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel7leftfont.Name = "LinkLabel7leftfont"
        Me.LinkLabel7leftfont.Size = New System.Drawing.Size(36, 17)
        Me.LinkLabel7leftfont.TabIndex = 30
        Me.LinkLabel7leftfont.TabStop = True
        Me.LinkLabel7leftfont.Text = "Font"
        '
        'LinkLabel8topfont
        '
        Me.LinkLabel8topfont.AutoSize = True
        Me.LinkLabel8topfont.Location = New System.Drawing.Point(761, 18)
        Me.LinkLabel8topfont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel8topfont.Name = "LinkLabel8topfont"
        Me.LinkLabel8topfont.Size = New System.Drawing.Size(36, 17)
        Me.LinkLabel8topfont.TabIndex = 29
        Me.LinkLabel8topfont.TabStop = True
        Me.LinkLabel8topfont.Text = "Font"
        '
        'LinkLabel1bottomcolour
        '
        Me.LinkLabel1bottomcolour.AutoSize = True
        Me.LinkLabel1bottomcolour.Location = New System.Drawing.Point(604, 111)
        Me.LinkLabel1bottomcolour.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1bottomcolour.Name = "LinkLabel1bottomcolour"
        Me.LinkLabel1bottomcolour.Size = New System.Drawing.Size(49, 17)
        Me.LinkLabel1bottomcolour.TabIndex = 28
        Me.LinkLabel1bottomcolour.TabStop = True
        Me.LinkLabel1bottomcolour.Text = "Colour"
        '
        'LinkLabel2rightcolour
        '
        Me.LinkLabel2rightcolour.AutoSize = True
        Me.LinkLabel2rightcolour.Location = New System.Drawing.Point(604, 79)
        Me.LinkLabel2rightcolour.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2rightcolour.Name = "LinkLabel2rightcolour"
        Me.LinkLabel2rightcolour.Size = New System.Drawing.Size(49, 17)
        Me.LinkLabel2rightcolour.TabIndex = 27
        Me.LinkLabel2rightcolour.TabStop = True
        Me.LinkLabel2rightcolour.Text = "Colour"
        '
        'LinkLabel3leftcolor
        '
        Me.LinkLabel3leftcolor.AutoSize = True
        Me.LinkLabel3leftcolor.Location = New System.Drawing.Point(604, 49)
        Me.LinkLabel3leftcolor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel3leftcolor.Name = "LinkLabel3leftcolor"
        Me.LinkLabel3leftcolor.Size = New System.Drawing.Size(49, 17)
        Me.LinkLabel3leftcolor.TabIndex = 26
        Me.LinkLabel3leftcolor.TabStop = True
        Me.LinkLabel3leftcolor.Text = "Colour"
        '
        'LinkLabel4topcolour
        '
        Me.LinkLabel4topcolour.AutoSize = True
        Me.LinkLabel4topcolour.Location = New System.Drawing.Point(604, 18)
        Me.LinkLabel4topcolour.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel4topcolour.Name = "LinkLabel4topcolour"
        Me.LinkLabel4topcolour.Size = New System.Drawing.Size(49, 17)
        Me.LinkLabel4topcolour.TabIndex = 25
        Me.LinkLabel4topcolour.TabStop = True
        Me.LinkLabel4topcolour.Text = "Colour"
        '
        'txtboxgraphtitlebottom
        '
        Me.txtboxgraphtitlebottom.Location = New System.Drawing.Point(277, 111)
        Me.txtboxgraphtitlebottom.Margin = New System.Windows.Forms.Padding(4)
        Me.txtboxgraphtitlebottom.Name = "txtboxgraphtitlebottom"
        Me.txtboxgraphtitlebottom.Size = New System.Drawing.Size(317, 22)
        Me.txtboxgraphtitlebottom.TabIndex = 11
        '
        'Label5bottom
        '
        Me.Label5bottom.AutoSize = True
        Me.Label5bottom.Location = New System.Drawing.Point(11, 111)
        Me.Label5bottom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5bottom.Name = "Label5bottom"
        Me.Label5bottom.Size = New System.Drawing.Size(144, 17)
        Me.Label5bottom.TabIndex = 10
        Me.Label5bottom.Text = "Graph Title (bottom) :"
        '
        'txtboxgraphtitleright
        '
        Me.txtboxgraphtitleright.Location = New System.Drawing.Point(277, 79)
        Me.txtboxgraphtitleright.Margin = New System.Windows.Forms.Padding(4)
        Me.txtboxgraphtitleright.Name = "txtboxgraphtitleright"
        Me.txtboxgraphtitleright.Size = New System.Drawing.Size(317, 22)
        Me.txtboxgraphtitleright.TabIndex = 9
        '
        'Label4right
        '
        Me.Label4right.AutoSize = True
        Me.Label4right.Location = New System.Drawing.Point(11, 79)
        Me.Label4right.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4right.Name = "Label4right"
        Me.Label4right.Size = New System.Drawing.Size(129, 17)
        Me.Label4right.TabIndex = 8
        Me.Label4right.Text = "Graph Title (right) :"
        '
        'txtboxgraphtitleleft
        '
        Me.txtboxgraphtitleleft.Location = New System.Drawing.Point(277, 47)
        Me.txtboxgraphtitleleft.Margin = New System.Windows.Forms.Padding(4)
        Me.txtboxgraphtitleleft.Name = "txtboxgraphtitleleft"
        Me.txtboxgraphtitleleft.Size = New System.Drawing.Size(317, 22)
        Me.txtboxgraphtitleleft.TabIndex = 7
        '
        'Label3grsideleft
        '
        Me.Label3grsideleft.AutoSize = True
        Me.Label3grsideleft.Location = New System.Drawing.Point(11, 47)
        Me.Label3grsideleft.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3grsideleft.Name = "Label3grsideleft"
        Me.Label3grsideleft.Size = New System.Drawing.Size(125, 17)
        Me.Label3grsideleft.TabIndex = 6
        Me.Label3grsideleft.Text = "Graph Title (Left) :"
        '
        'txtboxgraphtitle
        '
        Me.txtboxgraphtitle.Location = New System.Drawing.Point(277, 15)
        Me.txtboxgraphtitle.Margin = New System.Windows.Forms.Padding(4)
        Me.txtboxgraphtitle.Name = "txtboxgraphtitle"
        Me.txtboxgraphtitle.Size = New System.Drawing.Size(317, 22)
        Me.txtboxgraphtitle.TabIndex = 5
        '
        'lbgraphtitle
        '
        Me.lbgraphtitle.AutoSize = True
        Me.lbgraphtitle.Location = New System.Drawing.Point(11, 15)
        Me.lbgraphtitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbgraphtitle.Name = "lbgraphtitle"
        Me.lbgraphtitle.Size = New System.Drawing.Size(121, 17)
        Me.lbgraphtitle.TabIndex = 4
        Me.lbgraphtitle.Text = "Graph Title (top) :"
        '
        'TabPagegraphsettings
        '
        Me.TabPagegraphsettings.BackColor = System.Drawing.SystemColors.Window
        Me.TabPagegraphsettings.Controls.Add(Me.chknewchartarea)
        Me.TabPagegraphsettings.Controls.Add(Me.chkgraph3d)
        Me.TabPagegraphsettings.Controls.Add(Me.nummarkersize)
        Me.TabPagegraphsettings.Controls.Add(Me.Label2)
        Me.TabPagegraphsettings.Controls.Add(Me.llmarkerpointcolour)
        Me.TabPagegraphsettings.Controls.Add(Me.lbmarkerpointcolour)
        Me.TabPagegraphsettings.Controls.Add(Me.llmarkerbordercolor)
        Me.TabPagegraphsettings.Controls.Add(Me.llpointfont)
        Me.TabPagegraphsettings.Controls.Add(Me.llpointcolor)
        Me.TabPagegraphsettings.Controls.Add(Me.Label2MarkerStyle)
        Me.TabPagegraphsettings.Controls.Add(Me.nummarkerstep)
        Me.TabPagegraphsettings.Controls.Add(Me.nummarkerborderwidth)
        Me.TabPagegraphsettings.Controls.Add(Me.numborderwidth)
        Me.TabPagegraphsettings.Controls.Add(Me.Label7MarkerStep)
        Me.TabPagegraphsettings.Controls.Add(Me.Label6MarkerBorderWidth)
        Me.TabPagegraphsettings.Controls.Add(Me.lbMarkerBorderColor)
        Me.TabPagegraphsettings.Controls.Add(Me.Label4Font)
        Me.TabPagegraphsettings.Controls.Add(Me.Label3Color)
        Me.TabPagegraphsettings.Controls.Add(Me.Label2BorderWidth)
        Me.TabPagegraphsettings.Controls.Add(Me.cmdmarkerstyle)
        Me.TabPagegraphsettings.Controls.Add(Me.TextBox1xaxistb)
        Me.TabPagegraphsettings.Controls.Add(Me.Label2xaxislb)
        Me.TabPagegraphsettings.Controls.Add(Me.Label1)
        Me.TabPagegraphsettings.Controls.Add(Me.ComboBox1series)
        Me.TabPagegraphsettings.Location = New System.Drawing.Point(4, 25)
        Me.TabPagegraphsettings.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPagegraphsettings.Name = "TabPagegraphsettings"
        Me.TabPagegraphsettings.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPagegraphsettings.Size = New System.Drawing.Size(919, 419)
        Me.TabPagegraphsettings.TabIndex = 1
        Me.TabPagegraphsettings.Text = "Settings"
        '
        'chknewchartarea
        '
        Me.chknewchartarea.AutoSize = True
        Me.chknewchartarea.Location = New System.Drawing.Point(538, 184)
        Me.chknewchartarea.Name = "chknewchartarea"
        Me.chknewchartarea.Size = New System.Drawing.Size(171, 21)
        Me.chknewchartarea.TabIndex = 28
        Me.chknewchartarea.Text = "Plot on new ChartArea"
        Me.chknewchartarea.UseVisualStyleBackColor = True
        '
        'chkgraph3d
        '
        Me.chkgraph3d.AutoSize = True
        Me.chkgraph3d.Location = New System.Drawing.Point(538, 139)
        Me.chkgraph3d.Name = "chkgraph3d"
        Me.chkgraph3d.Size = New System.Drawing.Size(113, 21)
        Me.chkgraph3d.TabIndex = 27
        Me.chkgraph3d.Text = "Display in 3D"
        Me.chkgraph3d.UseVisualStyleBackColor = True
        '
        'nummarkersize
        '
        Me.nummarkersize.Location = New System.Drawing.Point(664, 312)
        Me.nummarkersize.Margin = New System.Windows.Forms.Padding(4)
        Me.nummarkersize.Name = "nummarkersize"
        Me.nummarkersize.Size = New System.Drawing.Size(116, 22)
        Me.nummarkersize.TabIndex = 26
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(408, 315)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 17)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Marker Size :"
        '
        'llmarkerpointcolour
        '
        Me.llmarkerpointcolour.AutoSize = True
        Me.llmarkerpointcolour.Location = New System.Drawing.Point(279, 285)
        Me.llmarkerpointcolour.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.llmarkerpointcolour.Name = "llmarkerpointcolour"
        Me.llmarkerpointcolour.Size = New System.Drawing.Size(117, 17)
        Me.llmarkerpointcolour.TabIndex = 24
        Me.llmarkerpointcolour.TabStop = True
        Me.llmarkerpointcolour.Text = "MarkerPointColor"
        '
        'lbmarkerpointcolour
        '
        Me.lbmarkerpointcolour.AutoSize = True
        Me.lbmarkerpointcolour.Location = New System.Drawing.Point(11, 285)
        Me.lbmarkerpointcolour.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbmarkerpointcolour.Name = "lbmarkerpointcolour"
        Me.lbmarkerpointcolour.Size = New System.Drawing.Size(133, 17)
        Me.lbmarkerpointcolour.TabIndex = 23
        Me.lbmarkerpointcolour.Text = "Marker Point Color :"
        '
        'llmarkerbordercolor
        '
        Me.llmarkerbordercolor.AutoSize = True
        Me.llmarkerbordercolor.Location = New System.Drawing.Point(279, 253)
        Me.llmarkerbordercolor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.llmarkerbordercolor.Name = "llmarkerbordercolor"
        Me.llmarkerbordercolor.Size = New System.Drawing.Size(128, 17)
        Me.llmarkerbordercolor.TabIndex = 22
        Me.llmarkerbordercolor.TabStop = True
        Me.llmarkerbordercolor.Text = "MarkerBorderColor"
        '
        'llpointfont
        '
        Me.llpointfont.AutoSize = True
        Me.llpointfont.Location = New System.Drawing.Point(279, 174)
        Me.llpointfont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.llpointfont.Name = "llpointfont"
        Me.llpointfont.Size = New System.Drawing.Size(68, 17)
        Me.llpointfont.TabIndex = 21
        Me.llpointfont.TabStop = True
        Me.llpointfont.Text = "PointFont"
        '
        'llpointcolor
        '
        Me.llpointcolor.AutoSize = True
        Me.llpointcolor.Location = New System.Drawing.Point(279, 143)
        Me.llpointcolor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.llpointcolor.Name = "llpointcolor"
        Me.llpointcolor.Size = New System.Drawing.Size(73, 17)
        Me.llpointcolor.TabIndex = 20
        Me.llpointcolor.TabStop = True
        Me.llpointcolor.Text = "PointColor"
        '
        'Label2MarkerStyle
        '
        Me.Label2MarkerStyle.AutoSize = True
        Me.Label2MarkerStyle.Location = New System.Drawing.Point(12, 222)
        Me.Label2MarkerStyle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2MarkerStyle.Name = "Label2MarkerStyle"
        Me.Label2MarkerStyle.Size = New System.Drawing.Size(95, 17)
        Me.Label2MarkerStyle.TabIndex = 16
        Me.Label2MarkerStyle.Text = "Marker Style :"
        '
        'nummarkerstep
        '
        Me.nummarkerstep.Location = New System.Drawing.Point(279, 348)
        Me.nummarkerstep.Margin = New System.Windows.Forms.Padding(4)
        Me.nummarkerstep.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nummarkerstep.Name = "nummarkerstep"
        Me.nummarkerstep.Size = New System.Drawing.Size(116, 22)
        Me.nummarkerstep.TabIndex = 15
        Me.nummarkerstep.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nummarkerborderwidth
        '
        Me.nummarkerborderwidth.Location = New System.Drawing.Point(279, 317)
        Me.nummarkerborderwidth.Margin = New System.Windows.Forms.Padding(4)
        Me.nummarkerborderwidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nummarkerborderwidth.Name = "nummarkerborderwidth"
        Me.nummarkerborderwidth.Size = New System.Drawing.Size(116, 22)
        Me.nummarkerborderwidth.TabIndex = 14
        Me.nummarkerborderwidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numborderwidth
        '
        Me.numborderwidth.Location = New System.Drawing.Point(279, 102)
        Me.numborderwidth.Margin = New System.Windows.Forms.Padding(4)
        Me.numborderwidth.Name = "numborderwidth"
        Me.numborderwidth.Size = New System.Drawing.Size(116, 22)
        Me.numborderwidth.TabIndex = 13
        '
        'Label7MarkerStep
        '
        Me.Label7MarkerStep.AutoSize = True
        Me.Label7MarkerStep.Location = New System.Drawing.Point(12, 356)
        Me.Label7MarkerStep.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7MarkerStep.Name = "Label7MarkerStep"
        Me.Label7MarkerStep.Size = New System.Drawing.Size(93, 17)
        Me.Label7MarkerStep.TabIndex = 12
        Me.Label7MarkerStep.Text = "Marker Step :"
        '
        'Label6MarkerBorderWidth
        '
        Me.Label6MarkerBorderWidth.AutoSize = True
        Me.Label6MarkerBorderWidth.Location = New System.Drawing.Point(12, 326)
        Me.Label6MarkerBorderWidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6MarkerBorderWidth.Name = "Label6MarkerBorderWidth"
        Me.Label6MarkerBorderWidth.Size = New System.Drawing.Size(147, 17)
        Me.Label6MarkerBorderWidth.TabIndex = 11
        Me.Label6MarkerBorderWidth.Text = "Marker Border Width :"
        '
        'lbMarkerBorderColor
        '
        Me.lbMarkerBorderColor.AutoSize = True
        Me.lbMarkerBorderColor.Location = New System.Drawing.Point(11, 253)
        Me.lbMarkerBorderColor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbMarkerBorderColor.Name = "lbMarkerBorderColor"
        Me.lbMarkerBorderColor.Size = New System.Drawing.Size(144, 17)
        Me.lbMarkerBorderColor.TabIndex = 10
        Me.lbMarkerBorderColor.Text = "Marker Border Color :"
        '
        'Label4Font
        '
        Me.Label4Font.AutoSize = True
        Me.Label4Font.Location = New System.Drawing.Point(12, 174)
        Me.Label4Font.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4Font.Name = "Label4Font"
        Me.Label4Font.Size = New System.Drawing.Size(80, 17)
        Me.Label4Font.TabIndex = 9
        Me.Label4Font.Text = "Point Font :"
        '
        'Label3Color
        '
        Me.Label3Color.AutoSize = True
        Me.Label3Color.Location = New System.Drawing.Point(11, 143)
        Me.Label3Color.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3Color.Name = "Label3Color"
        Me.Label3Color.Size = New System.Drawing.Size(85, 17)
        Me.Label3Color.TabIndex = 8
        Me.Label3Color.Text = "Point Color :"
        '
        'Label2BorderWidth
        '
        Me.Label2BorderWidth.AutoSize = True
        Me.Label2BorderWidth.Location = New System.Drawing.Point(12, 102)
        Me.Label2BorderWidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2BorderWidth.Name = "Label2BorderWidth"
        Me.Label2BorderWidth.Size = New System.Drawing.Size(99, 17)
        Me.Label2BorderWidth.TabIndex = 7
        Me.Label2BorderWidth.Text = "Border Width :"
        '
        'cmdmarkerstyle
        '
        Me.cmdmarkerstyle.FormattingEnabled = True
        Me.cmdmarkerstyle.Location = New System.Drawing.Point(279, 212)
        Me.cmdmarkerstyle.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdmarkerstyle.Name = "cmdmarkerstyle"
        Me.cmdmarkerstyle.Size = New System.Drawing.Size(356, 24)
        Me.cmdmarkerstyle.TabIndex = 6
        '
        'TextBox1xaxistb
        '
        Me.TextBox1xaxistb.Location = New System.Drawing.Point(279, 70)
        Me.TextBox1xaxistb.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1xaxistb.Name = "TextBox1xaxistb"
        Me.TextBox1xaxistb.Size = New System.Drawing.Size(196, 22)
        Me.TextBox1xaxistb.TabIndex = 3
        '
        'Label2xaxislb
        '
        Me.Label2xaxislb.AutoSize = True
        Me.Label2xaxislb.Location = New System.Drawing.Point(12, 70)
        Me.Label2xaxislb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2xaxislb.Name = "Label2xaxislb"
        Me.Label2xaxislb.Size = New System.Drawing.Size(89, 17)
        Me.Label2xaxislb.TabIndex = 2
        Me.Label2xaxislb.Text = "XAxis Label :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select a Series :"
        '
        'ComboBox1series
        '
        Me.ComboBox1series.FormattingEnabled = True
        Me.ComboBox1series.Location = New System.Drawing.Point(279, 22)
        Me.ComboBox1series.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1series.Name = "ComboBox1series"
        Me.ComboBox1series.Size = New System.Drawing.Size(356, 24)
        Me.ComboBox1series.TabIndex = 0
        '
        'TabPage1pregraphs
        '
        Me.TabPage1pregraphs.Controls.Add(Me.chkcleargraphdata)
        Me.TabPage1pregraphs.Controls.Add(Me.btnaddgraph)
        Me.TabPage1pregraphs.Controls.Add(Me.labgr4)
        Me.TabPage1pregraphs.Controls.Add(Me.labgr3)
        Me.TabPage1pregraphs.Controls.Add(Me.labgr2)
        Me.TabPage1pregraphs.Controls.Add(Me.labgr1)
        Me.TabPage1pregraphs.Controls.Add(Me.boxGraphOptions)
        Me.TabPage1pregraphs.Controls.Add(Me.lbgrapheq)
        Me.TabPage1pregraphs.Controls.Add(Me.Labgraphtype)
        Me.TabPage1pregraphs.Controls.Add(Me.nNum4)
        Me.TabPage1pregraphs.Controls.Add(Me.nNum6)
        Me.TabPage1pregraphs.Controls.Add(Me.nNum3)
        Me.TabPage1pregraphs.Controls.Add(Me.minxaxis)
        Me.TabPage1pregraphs.Controls.Add(Me.nNum2)
        Me.TabPage1pregraphs.Controls.Add(Me.nNum5)
        Me.TabPage1pregraphs.Controls.Add(Me.nNum1)
        Me.TabPage1pregraphs.Controls.Add(Me.labminx)
        Me.TabPage1pregraphs.Controls.Add(Me.labmaxx)
        Me.TabPage1pregraphs.Controls.Add(Me.labstep)
        Me.TabPage1pregraphs.Controls.Add(Me.labgr6)
        Me.TabPage1pregraphs.Controls.Add(Me.maxxaxis)
        Me.TabPage1pregraphs.Controls.Add(Me.labgr5)
        Me.TabPage1pregraphs.Controls.Add(Me.numstep)
        Me.TabPage1pregraphs.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1pregraphs.Name = "TabPage1pregraphs"
        Me.TabPage1pregraphs.Size = New System.Drawing.Size(919, 419)
        Me.TabPage1pregraphs.TabIndex = 3
        Me.TabPage1pregraphs.Text = "Predefined Graphs"
        Me.TabPage1pregraphs.UseVisualStyleBackColor = True
        '
        'chkcleargraphdata
        '
        Me.chkcleargraphdata.AutoSize = True
        Me.chkcleargraphdata.Location = New System.Drawing.Point(575, 153)
        Me.chkcleargraphdata.Name = "chkcleargraphdata"
        Me.chkcleargraphdata.Size = New System.Drawing.Size(190, 21)
        Me.chkcleargraphdata.TabIndex = 63
        Me.chkcleargraphdata.Text = "Clear current Graph Data"
        Me.chkcleargraphdata.UseVisualStyleBackColor = True
        '
        'btnaddgraph
        '
        Me.btnaddgraph.Location = New System.Drawing.Point(575, 238)
        Me.btnaddgraph.Name = "btnaddgraph"
        Me.btnaddgraph.Size = New System.Drawing.Size(171, 37)
        Me.btnaddgraph.TabIndex = 62
        Me.btnaddgraph.Text = "Add Graph Data"
        Me.btnaddgraph.UseVisualStyleBackColor = True
        '
        'labgr4
        '
        Me.labgr4.AutoSize = True
        Me.labgr4.Location = New System.Drawing.Point(51, 226)
        Me.labgr4.Name = "labgr4"
        Me.labgr4.Size = New System.Drawing.Size(30, 17)
        Me.labgr4.TabIndex = 61
        Me.labgr4.Text = "D ="
        '
        'labgr3
        '
        Me.labgr3.AutoSize = True
        Me.labgr3.Location = New System.Drawing.Point(51, 201)
        Me.labgr3.Name = "labgr3"
        Me.labgr3.Size = New System.Drawing.Size(29, 17)
        Me.labgr3.TabIndex = 60
        Me.labgr3.Text = "C ="
        '
        'labgr2
        '
        Me.labgr2.AutoSize = True
        Me.labgr2.Location = New System.Drawing.Point(51, 173)
        Me.labgr2.Name = "labgr2"
        Me.labgr2.Size = New System.Drawing.Size(29, 17)
        Me.labgr2.TabIndex = 59
        Me.labgr2.Text = "B ="
        '
        'labgr1
        '
        Me.labgr1.AutoSize = True
        Me.labgr1.Location = New System.Drawing.Point(51, 152)
        Me.labgr1.Name = "labgr1"
        Me.labgr1.Size = New System.Drawing.Size(29, 17)
        Me.labgr1.TabIndex = 58
        Me.labgr1.Text = "A ="
        '
        'boxGraphOptions
        '
        Me.boxGraphOptions.FormattingEnabled = True
        Me.boxGraphOptions.Location = New System.Drawing.Point(54, 76)
        Me.boxGraphOptions.Name = "boxGraphOptions"
        Me.boxGraphOptions.Size = New System.Drawing.Size(287, 24)
        Me.boxGraphOptions.TabIndex = 57
        '
        'lbgrapheq
        '
        Me.lbgrapheq.Location = New System.Drawing.Point(52, 116)
        Me.lbgrapheq.Name = "lbgrapheq"
        Me.lbgrapheq.Size = New System.Drawing.Size(333, 17)
        Me.lbgrapheq.TabIndex = 56
        '
        'Labgraphtype
        '
        Me.Labgraphtype.Location = New System.Drawing.Point(8, 10)
        Me.Labgraphtype.Name = "Labgraphtype"
        Me.Labgraphtype.Size = New System.Drawing.Size(840, 50)
        Me.Labgraphtype.TabIndex = 55
        Me.Labgraphtype.Text = "Select graph to draw. Enter equation values and x values. Click the Draw Graph but" & _
    "ton."
        '
        'nNum4
        '
        Me.nNum4.Location = New System.Drawing.Point(118, 221)
        Me.nNum4.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nNum4.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nNum4.Name = "nNum4"
        Me.nNum4.Size = New System.Drawing.Size(58, 22)
        Me.nNum4.TabIndex = 52
        '
        'nNum6
        '
        Me.nNum6.Location = New System.Drawing.Point(117, 271)
        Me.nNum6.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nNum6.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nNum6.Name = "nNum6"
        Me.nNum6.Size = New System.Drawing.Size(59, 22)
        Me.nNum6.TabIndex = 54
        '
        'nNum3
        '
        Me.nNum3.Location = New System.Drawing.Point(119, 196)
        Me.nNum3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nNum3.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nNum3.Name = "nNum3"
        Me.nNum3.Size = New System.Drawing.Size(58, 22)
        Me.nNum3.TabIndex = 51
        '
        'minxaxis
        '
        Me.minxaxis.Location = New System.Drawing.Point(407, 152)
        Me.minxaxis.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.minxaxis.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.minxaxis.Name = "minxaxis"
        Me.minxaxis.Size = New System.Drawing.Size(79, 22)
        Me.minxaxis.TabIndex = 47
        '
        'nNum2
        '
        Me.nNum2.Location = New System.Drawing.Point(119, 171)
        Me.nNum2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nNum2.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nNum2.Name = "nNum2"
        Me.nNum2.Size = New System.Drawing.Size(58, 22)
        Me.nNum2.TabIndex = 50
        '
        'nNum5
        '
        Me.nNum5.Location = New System.Drawing.Point(117, 247)
        Me.nNum5.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nNum5.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nNum5.Name = "nNum5"
        Me.nNum5.Size = New System.Drawing.Size(59, 22)
        Me.nNum5.TabIndex = 53
        '
        'nNum1
        '
        Me.nNum1.Location = New System.Drawing.Point(119, 147)
        Me.nNum1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nNum1.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nNum1.Name = "nNum1"
        Me.nNum1.Size = New System.Drawing.Size(58, 22)
        Me.nNum1.TabIndex = 49
        '
        'labminx
        '
        Me.labminx.AutoSize = True
        Me.labminx.Location = New System.Drawing.Point(286, 152)
        Me.labminx.Name = "labminx"
        Me.labminx.Size = New System.Drawing.Size(71, 17)
        Me.labminx.TabIndex = 41
        Me.labminx.Text = "Min. Xaxis"
        '
        'labmaxx
        '
        Me.labmaxx.AutoSize = True
        Me.labmaxx.Location = New System.Drawing.Point(285, 176)
        Me.labmaxx.Name = "labmaxx"
        Me.labmaxx.Size = New System.Drawing.Size(74, 17)
        Me.labmaxx.TabIndex = 44
        Me.labmaxx.Text = "Max. Xaxis"
        '
        'labstep
        '
        Me.labstep.AutoSize = True
        Me.labstep.Location = New System.Drawing.Point(284, 204)
        Me.labstep.Name = "labstep"
        Me.labstep.Size = New System.Drawing.Size(50, 17)
        Me.labstep.TabIndex = 45
        Me.labstep.Text = "X Step"
        '
        'labgr6
        '
        Me.labgr6.AutoSize = True
        Me.labgr6.Location = New System.Drawing.Point(52, 273)
        Me.labgr6.Name = "labgr6"
        Me.labgr6.Size = New System.Drawing.Size(28, 17)
        Me.labgr6.TabIndex = 43
        Me.labgr6.Text = "F ="
        '
        'maxxaxis
        '
        Me.maxxaxis.Location = New System.Drawing.Point(407, 180)
        Me.maxxaxis.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.maxxaxis.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.maxxaxis.Name = "maxxaxis"
        Me.maxxaxis.Size = New System.Drawing.Size(79, 22)
        Me.maxxaxis.TabIndex = 46
        Me.maxxaxis.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'labgr5
        '
        Me.labgr5.AutoSize = True
        Me.labgr5.Location = New System.Drawing.Point(51, 248)
        Me.labgr5.Name = "labgr5"
        Me.labgr5.Size = New System.Drawing.Size(29, 17)
        Me.labgr5.TabIndex = 42
        Me.labgr5.Text = "E ="
        '
        'numstep
        '
        Me.numstep.DecimalPlaces = 1
        Me.numstep.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numstep.Location = New System.Drawing.Point(407, 206)
        Me.numstep.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numstep.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.numstep.Name = "numstep"
        Me.numstep.Size = New System.Drawing.Size(79, 22)
        Me.numstep.TabIndex = 48
        Me.numstep.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'ContextMenuStrip1graphs
        '
        Me.ContextMenuStrip1graphs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1plotgraph, Me.ToolStripSeparator1, Me.CopyToClipboardToolStripMenuItem, Me.PasteClipboardDataToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripMenuItem1cleardata, Me.ToolStripSeparator3, Me.ToolStripMenuItem1deleterow, Me.ToolStripMenuItem1deletecolumn, Me.InsertRowToolStripMenuItem, Me.AddNewColumnToolStripMenuItem, Me.PasteRowsToolStripMenuItem})
        Me.ContextMenuStrip1graphs.Name = "ContextMenuStrip1graphs"
        Me.ContextMenuStrip1graphs.Size = New System.Drawing.Size(220, 238)
        '
        'ToolStripMenuItem1plotgraph
        '
        Me.ToolStripMenuItem1plotgraph.Name = "ToolStripMenuItem1plotgraph"
        Me.ToolStripMenuItem1plotgraph.Size = New System.Drawing.Size(219, 24)
        Me.ToolStripMenuItem1plotgraph.Text = "Plot Graph"
        Me.ToolStripMenuItem1plotgraph.ToolTipText = "Plot the currebt set of data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(216, 6)
        '
        'CopyToClipboardToolStripMenuItem
        '
        Me.CopyToClipboardToolStripMenuItem.Name = "CopyToClipboardToolStripMenuItem"
        Me.CopyToClipboardToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.CopyToClipboardToolStripMenuItem.Text = "Copy to Clipboard"
        '
        'PasteClipboardDataToolStripMenuItem
        '
        Me.PasteClipboardDataToolStripMenuItem.Name = "PasteClipboardDataToolStripMenuItem"
        Me.PasteClipboardDataToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.PasteClipboardDataToolStripMenuItem.Text = "Paste Clipboard Data"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(216, 6)
        '
        'ToolStripMenuItem1cleardata
        '
        Me.ToolStripMenuItem1cleardata.Name = "ToolStripMenuItem1cleardata"
        Me.ToolStripMenuItem1cleardata.Size = New System.Drawing.Size(219, 24)
        Me.ToolStripMenuItem1cleardata.Text = "Clear Graph"
        Me.ToolStripMenuItem1cleardata.ToolTipText = "Clears the data grid"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(216, 6)
        '
        'ToolStripMenuItem1deleterow
        '
        Me.ToolStripMenuItem1deleterow.Name = "ToolStripMenuItem1deleterow"
        Me.ToolStripMenuItem1deleterow.Size = New System.Drawing.Size(219, 24)
        Me.ToolStripMenuItem1deleterow.Text = "Delete Row"
        Me.ToolStripMenuItem1deleterow.ToolTipText = "Delete the selected grid row"
        '
        'ToolStripMenuItem1deletecolumn
        '
        Me.ToolStripMenuItem1deletecolumn.Name = "ToolStripMenuItem1deletecolumn"
        Me.ToolStripMenuItem1deletecolumn.Size = New System.Drawing.Size(219, 24)
        Me.ToolStripMenuItem1deletecolumn.Text = "Delete Column"
        Me.ToolStripMenuItem1deletecolumn.ToolTipText = "Delete the selected column"
        '
        'InsertRowToolStripMenuItem
        '
        Me.InsertRowToolStripMenuItem.Name = "InsertRowToolStripMenuItem"
        Me.InsertRowToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.InsertRowToolStripMenuItem.Text = "Add new Row"
        '
        'AddNewColumnToolStripMenuItem
        '
        Me.AddNewColumnToolStripMenuItem.Name = "AddNewColumnToolStripMenuItem"
        Me.AddNewColumnToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.AddNewColumnToolStripMenuItem.Text = "Add new Column"
        '
        'PasteRowsToolStripMenuItem
        '
        Me.PasteRowsToolStripMenuItem.Name = "PasteRowsToolStripMenuItem"
        Me.PasteRowsToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.PasteRowsToolStripMenuItem.Text = "Insert Row(s)"
        '
        'frmGraphData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 473)
        Me.ContextMenuStrip = Me.ContextMenuStrip1graphs
        Me.Controls.Add(Me.tabgraphsettings)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGraphData"
        Me.Text = "GraphData/Settings"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.graphdataview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabgraphsettings.ResumeLayout(False)
        Me.TabPagegraphdata.ResumeLayout(False)
        Me.TabPagegraphdata.PerformLayout()
        Me.TabPage1titles.ResumeLayout(False)
        Me.TabPage1titles.PerformLayout()
        Me.TabPagegraphsettings.ResumeLayout(False)
        Me.TabPagegraphsettings.PerformLayout()
        CType(Me.nummarkersize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nummarkerstep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nummarkerborderwidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numborderwidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1pregraphs.ResumeLayout(False)
        Me.TabPage1pregraphs.PerformLayout()
        CType(Me.nNum4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nNum6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nNum3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minxaxis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nNum2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nNum5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nNum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxxaxis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numstep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1graphs.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
