Option Strict Off
Option Explicit On

Imports System.Linq
Imports System.Collections.Generic
Imports System.Data
Imports System.Management

Imports Microsoft.Win32
Imports ZedGraph
Imports System.ComponentModel
Imports System.Threading
Imports System.Math
Imports WMPLib
Imports System.Data.OleDb
Imports System.Text
Imports System.Media
Imports System.Windows.Media
Imports System.Windows
Imports System.Security.Cryptography
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop


Imports System.ComponentModel.Design
Imports System.Xml.XPath
Imports System.IO.Path
Imports WindowsApplication4.Equations
Imports system.Resources


Imports System.Drawing.Printing
Imports System.Drawing.Text


Imports System.Text.RegularExpressions.Regex
Imports System.Threading.Thread
Imports Tao.Glfw


Imports System.Linq.Expressions
Imports System.Runtime

Imports System.Environment
Imports System.Console
Imports System.Windows.Forms.DataVisualization.Charting
Imports Extreme.Mathematics.Calculus
Imports System.Runtime.InteropServices.ComTypes


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'colpervolume
        '
        Me.colpervolume = New System.Windows.Forms.DataGridViewTextBoxColumn
        '
        'StatusStrip1
        '
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        '
        'lbcurrenttime
        '
        Me.lbcurrenttime = New System.Windows.Forms.ToolStripStatusLabel
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        '
        'lbendtime
        '
        Me.lbendtime = New System.Windows.Forms.ToolStripStatusLabel
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        '
        'ldstarttime
        '
        Me.ldstarttime = New System.Windows.Forms.ToolStripStatusLabel
        '
        'txttyping
        '
        Me.txttyping = New System.Windows.Forms.TextBox
        '
        'ToolStrip1
        '
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        '
        'ToolStripButton1savedesign
        '
        Me.ToolStripButton1savedesign = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton2OpenDesign
        '
        Me.ToolStripButton2OpenDesign = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton1NewDesign
        '
        Me.ToolStripButton1NewDesign = New System.Windows.Forms.ToolStripButton
        '
        'btnstartgo
        '
        Me.btnstartgo = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton1stop
        '
        Me.ToolStripButton1stop = New System.Windows.Forms.ToolStripButton
        '
        'btnsettingsgo
        '
        Me.btnsettingsgo = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        '
        'LineToolStripMenuItem
        '
        Me.LineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'SquareToolStripMenuItem
        '
        Me.SquareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'CircleToolStripMenuItem
        '
        Me.CircleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'TextToolStripMenuItem
        '
        Me.TextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'AddTextToolStripMenuItem
        '
        Me.AddTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'TextFontColourToolStripMenuItem
        '
        Me.TextFontColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'DeleteToolStripMenuItemprosim
        '
        Me.DeleteToolStripMenuItemprosim = New System.Windows.Forms.ToolStripMenuItem
        '
        'SelectToolToolStripMenuItem
        '
        Me.SelectToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'LineStyleToolStripMenuItem
        '
        Me.LineStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'PatternToolStripMenuItem
        '
        Me.PatternToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'DashToolStripMenuItem
        '
        Me.DashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'DashDotToolStripMenuItem
        '
        Me.DashDotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'DashDotDotToolStripMenuItem
        '
        Me.DashDotDotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'DotToolStripMenuItem
        '
        Me.DotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'SolidToolStripMenuItem
        '
        Me.SolidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'StartCapToolStripMenuItem
        '
        Me.StartCapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'RoundAnchorSTToolStripMenuItem
        '
        Me.RoundAnchorSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ArrowAnchorSTToolStripMenuItem
        '
        Me.ArrowAnchorSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'EndCapToolStripMenuItem
        '
        Me.EndCapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'RoundAnchorENToolStripMenuItem
        '
        Me.RoundAnchorENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ArrowAnchorToolStripMenuItem
        '
        Me.ArrowAnchorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'NoneToolStripMenuItem1
        '
        Me.NoneToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'WidthToolStripMenuItem
        '
        Me.WidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStriplinewidthprosim
        '
        Me.ToolStriplinewidthprosim = New System.Windows.Forms.ToolStripComboBox
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        '
        'ToolStripTextBox1processtime
        '
        Me.ToolStripTextBox1processtime = New System.Windows.Forms.ToolStripTextBox
        '
        'ToolStripButton2cleareverything
        '
        Me.ToolStripButton2cleareverything = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        '
        'ToolStripButton1print
        '
        Me.ToolStripButton1print = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton1printpreview
        '
        Me.ToolStripButton1printpreview = New System.Windows.Forms.ToolStripButton
        '
        'btnclearprosimselbox
        '
        Me.btnclearprosimselbox = New System.Windows.Forms.ToolStripButton
        '
        'tabchemdesigner
        '
        Me.tabchemdesigner = New System.Windows.Forms.TabPage
        '
        'txchemtyping
        '
        Me.txchemtyping = New System.Windows.Forms.TextBox
        '
        'ToolStrip2
        '
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        '
        'ToolStripButton2chemnew
        '
        Me.ToolStripButton2chemnew = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton3chemopen
        '
        Me.ToolStripButton3chemopen = New System.Windows.Forms.ToolStripButton
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton
        '
        'DeleteToolStripMenuItems1
        '
        Me.DeleteToolStripMenuItems1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ClearScreenToolStripMenuItems1
        '
        Me.ClearScreenToolStripMenuItems1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'SelectToolToolStripMenuItem1
        '
        Me.SelectToolToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripSplitButton3cheminsert
        '
        Me.ToolStripSplitButton3cheminsert = New System.Windows.Forms.ToolStripSplitButton
        '
        'StructuresToolStripMenuItem
        '
        Me.StructuresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'CompoundsToolStripMenuItem
        '
        Me.CompoundsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'SymbolsToolStripMenuItem
        '
        Me.SymbolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'TextToolStripMenuItem1
        '
        Me.TextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'AddTextToolStripMenuItem1
        '
        Me.AddTextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'FontToolStripMenuItem1
        '
        Me.FontToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'DrawToolStripMenuItem
        '
        Me.DrawToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'LineToolStripMenuItem1
        '
        Me.LineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'SquareToolStripMenuItem1
        '
        Me.SquareToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'CircleToolStripMenuItem1
        '
        Me.CircleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ColourToolStripMenuItemchem1
        '
        Me.ColourToolStripMenuItemchem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39linestyle
        '
        Me.ToolStripMenuItem39linestyle = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39Patternchem
        '
        Me.ToolStripMenuItem39Patternchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39dashchem
        '
        Me.ToolStripMenuItem39dashchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39dashdotchem
        '
        Me.ToolStripMenuItem39dashdotchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39dashdotdotchem
        '
        Me.ToolStripMenuItem39dashdotdotchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39dotchem
        '
        Me.ToolStripMenuItem39dotchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39solidchem
        '
        Me.ToolStripMenuItem39solidchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39startcapchem
        '
        Me.ToolStripMenuItem39startcapchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'RoundAnchorStartchem
        '
        Me.RoundAnchorStartchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ArrowAnchorStartchem
        '
        Me.ArrowAnchorStartchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'nonechem
        '
        Me.nonechem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39endcapchem
        '
        Me.ToolStripMenuItem39endcapchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'RoundAnchorEndchem
        '
        Me.RoundAnchorEndchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ArrowAnchorEndchem
        '
        Me.ArrowAnchorEndchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'noneendchem
        '
        Me.noneendchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem39withchem
        '
        Me.ToolStripMenuItem39withchem = New System.Windows.Forms.ToolStripMenuItem
        '
        'widthlinechem
        '
        Me.widthlinechem = New System.Windows.Forms.ToolStripComboBox
        '
        'Printchemdes
        '
        Me.Printchemdes = New System.Windows.Forms.ToolStripButton
        '
        'Printpreviewchemdes
        '
        Me.Printpreviewchemdes = New System.Windows.Forms.ToolStripButton
        '
        'btnclearselectionchem
        '
        Me.btnclearselectionchem = New System.Windows.Forms.ToolStripButton
        '
        'TabPgraphs
        '
        Me.TabPgraphs = New System.Windows.Forms.TabPage
        '
        'PChart1
        '
        Me.PChart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        '
        'ToolStrip3graphs
        '
        Me.ToolStrip3graphs = New System.Windows.Forms.ToolStrip
        '
        'ToolStripButton3savegraph
        '
        Me.ToolStripButton3savegraph = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton2opengraph
        '
        Me.ToolStripButton2opengraph = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton2copygraph
        '
        Me.ToolStripButton2copygraph = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton2pastegraph
        '
        Me.ToolStripButton2pastegraph = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripSplitButton3toolsgraph
        '
        Me.ToolStripSplitButton3toolsgraph = New System.Windows.Forms.ToolStripSplitButton
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'SeriesdataToolStripMenuItem
        '
        Me.SeriesdataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripButton2printgraph
        '
        Me.ToolStripButton2printgraph = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton1graphprintpreview
        '
        Me.ToolStripButton1graphprintpreview = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton2Settingsgraph
        '
        Me.ToolStripButton2Settingsgraph = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton2graphprintpage
        '
        Me.ToolStripButton2graphprintpage = New System.Windows.Forms.ToolStripButton
        '
        'ToolStripButton2newgraph
        '
        Me.ToolStripButton2newgraph = New System.Windows.Forms.ToolStripButton
        '
        'tabperiodic
        '
        Me.tabperiodic = New System.Windows.Forms.TabPage
        '
        'Label111
        '
        Me.Label111 = New System.Windows.Forms.Label
        '
        'lbuuo
        '
        Me.lbuuo = New System.Windows.Forms.Label
        '
        'lbuus
        '
        Me.lbuus = New System.Windows.Forms.Label
        '
        'lblv
        '
        Me.lblv = New System.Windows.Forms.Label
        '
        'lbuup
        '
        Me.lbuup = New System.Windows.Forms.Label
        '
        'lbfl
        '
        Me.lbfl = New System.Windows.Forms.Label
        '
        'lbuut
        '
        Me.lbuut = New System.Windows.Forms.Label
        '
        'lbw
        '
        Me.lbw = New System.Windows.Forms.Label
        '
        'lbsb
        '
        Me.lbsb = New System.Windows.Forms.Label
        '
        'lbpsi
        '
        Me.lbpsi = New System.Windows.Forms.Label
        '
        'uub
        '
        Me.uub = New System.Windows.Forms.Label
        '
        'unn
        '
        Me.unn = New System.Windows.Forms.Label
        '
        'uun
        '
        Me.uun = New System.Windows.Forms.Label
        '
        'Label66
        '
        Me.Label66 = New System.Windows.Forms.Label
        '
        'Label75
        '
        Me.Label75 = New System.Windows.Forms.Label
        '
        'Label76
        '
        Me.Label76 = New System.Windows.Forms.Label
        '
        'Label82
        '
        Me.Label82 = New System.Windows.Forms.Label
        '
        'Label83
        '
        Me.Label83 = New System.Windows.Forms.Label
        '
        'Label84
        '
        Me.Label84 = New System.Windows.Forms.Label
        '
        'Line15
        '
        Me.Line15 = New System.Windows.Forms.Label
        '
        'Label85
        '
        Me.Label85 = New System.Windows.Forms.Label
        '
        'Label87
        '
        Me.Label87 = New System.Windows.Forms.Label
        '
        'Label88
        '
        Me.Label88 = New System.Windows.Forms.Label
        '
        'Label89
        '
        Me.Label89 = New System.Windows.Forms.Label
        '
        'Label90
        '
        Me.Label90 = New System.Windows.Forms.Label
        '
        'Label91
        '
        Me.Label91 = New System.Windows.Forms.Label
        '
        'Label92
        '
        Me.Label92 = New System.Windows.Forms.Label
        '
        'Label93
        '
        Me.Label93 = New System.Windows.Forms.Label
        '
        'Line13
        '
        Me.Line13 = New System.Windows.Forms.Label
        '
        'Line12
        '
        Me.Line12 = New System.Windows.Forms.Label
        '
        'Line11
        '
        Me.Line11 = New System.Windows.Forms.Label
        '
        'Line10
        '
        Me.Line10 = New System.Windows.Forms.Label
        '
        'Line9
        '
        Me.Line9 = New System.Windows.Forms.Label
        '
        'Line8
        '
        Me.Line8 = New System.Windows.Forms.Label
        '
        'Line7
        '
        Me.Line7 = New System.Windows.Forms.Label
        '
        'Line6
        '
        Me.Line6 = New System.Windows.Forms.Label
        '
        'Line5
        '
        Me.Line5 = New System.Windows.Forms.Label
        '
        'Line4
        '
        Me.Line4 = New System.Windows.Forms.Label
        '
        'Line3
        '
        Me.Line3 = New System.Windows.Forms.Label
        '
        'Label94
        '
        Me.Label94 = New System.Windows.Forms.Label
        '
        'Label95
        '
        Me.Label95 = New System.Windows.Forms.Label
        '
        '_Label121_13
        '
        Me._Label121_13 = New System.Windows.Forms.Label
        '
        '_Label121_12
        '
        Me._Label121_12 = New System.Windows.Forms.Label
        '
        '_Label121_11
        '
        Me._Label121_11 = New System.Windows.Forms.Label
        '
        '_Label121_10
        '
        Me._Label121_10 = New System.Windows.Forms.Label
        '
        '_Label121_9
        '
        Me._Label121_9 = New System.Windows.Forms.Label
        '
        '_Label121_8
        '
        Me._Label121_8 = New System.Windows.Forms.Label
        '
        '_Label121_7
        '
        Me._Label121_7 = New System.Windows.Forms.Label
        '
        '_Label121_6
        '
        Me._Label121_6 = New System.Windows.Forms.Label
        '
        '_Label121_5
        '
        Me._Label121_5 = New System.Windows.Forms.Label
        '
        '_Label121_4
        '
        Me._Label121_4 = New System.Windows.Forms.Label
        '
        '_Label121_3
        '
        Me._Label121_3 = New System.Windows.Forms.Label
        '
        '_Label121_2
        '
        Me._Label121_2 = New System.Windows.Forms.Label
        '
        '_Label121_1
        '
        Me._Label121_1 = New System.Windows.Forms.Label
        '
        'Label129
        '
        Me.Label129 = New System.Windows.Forms.Label
        '
        'Label128
        '
        Me.Label128 = New System.Windows.Forms.Label
        '
        'Label127
        '
        Me.Label127 = New System.Windows.Forms.Label
        '
        'Label126
        '
        Me.Label126 = New System.Windows.Forms.Label
        '
        'Label125
        '
        Me.Label125 = New System.Windows.Forms.Label
        '
        'Label124
        '
        Me.Label124 = New System.Windows.Forms.Label
        '
        'Label123
        '
        Me.Label123 = New System.Windows.Forms.Label
        '
        'Label122
        '
        Me.Label122 = New System.Windows.Forms.Label
        '
        '_Label121_0
        '
        Me._Label121_0 = New System.Windows.Forms.Label
        '
        'he
        '
        Me.he = New System.Windows.Forms.Label
        '
        'H
        '
        Me.H = New System.Windows.Forms.Label
        '
        'lr
        '
        Me.lr = New System.Windows.Forms.Label
        '
        'lu
        '
        Me.lu = New System.Windows.Forms.Label
        '
        'no
        '
        Me.no = New System.Windows.Forms.Label
        '
        'md
        '
        Me.md = New System.Windows.Forms.Label
        '
        'yb
        '
        Me.yb = New System.Windows.Forms.Label
        '
        'tm
        '
        Me.tm = New System.Windows.Forms.Label
        '
        'ac
        '
        Me.ac = New System.Windows.Forms.Label
        '
        'fm
        '
        Me.fm = New System.Windows.Forms.Label
        '
        'es1
        '
        Me.es1 = New System.Windows.Forms.Label
        '
        'er
        '
        Me.er = New System.Windows.Forms.Label
        '
        'ho
        '
        Me.ho = New System.Windows.Forms.Label
        '
        'cf
        '
        Me.cf = New System.Windows.Forms.Label
        '
        'bk
        '
        Me.bk = New System.Windows.Forms.Label
        '
        'dy
        '
        Me.dy = New System.Windows.Forms.Label
        '
        'tb
        '
        Me.tb = New System.Windows.Forms.Label
        '
        'cm
        '
        Me.cm = New System.Windows.Forms.Label
        '
        'am
        '
        Me.am = New System.Windows.Forms.Label
        '
        'gd
        '
        Me.gd = New System.Windows.Forms.Label
        '
        'eu
        '
        Me.eu = New System.Windows.Forms.Label
        '
        'pu
        '
        Me.pu = New System.Windows.Forms.Label
        '
        'np
        '
        Me.np = New System.Windows.Forms.Label
        '
        'sm
        '
        Me.sm = New System.Windows.Forms.Label
        '
        'pm
        '
        Me.pm = New System.Windows.Forms.Label
        '
        'u
        '
        Me.u = New System.Windows.Forms.Label
        '
        'pa
        '
        Me.pa = New System.Windows.Forms.Label
        '
        'Nd
        '
        Me.Nd = New System.Windows.Forms.Label
        '
        'pr
        '
        Me.pr = New System.Windows.Forms.Label
        '
        'th
        '
        Me.th = New System.Windows.Forms.Label
        '
        'ce
        '
        Me.ce = New System.Windows.Forms.Label
        '
        'la
        '
        Me.la = New System.Windows.Forms.Label
        '
        'rn
        '
        Me.rn = New System.Windows.Forms.Label
        '
        'at
        '
        Me.at = New System.Windows.Forms.Label
        '
        'xe
        '
        Me.xe = New System.Windows.Forms.Label
        '
        'l
        '
        Me.l = New System.Windows.Forms.Label
        '
        'kr
        '
        Me.kr = New System.Windows.Forms.Label
        '
        'br
        '
        Me.br = New System.Windows.Forms.Label
        '
        'ar
        '
        Me.ar = New System.Windows.Forms.Label
        '
        'cl
        '
        Me.cl = New System.Windows.Forms.Label
        '
        'ne
        '
        Me.ne = New System.Windows.Forms.Label
        '
        'f
        '
        Me.f = New System.Windows.Forms.Label
        '
        'po
        '
        Me.po = New System.Windows.Forms.Label
        '
        'bi
        '
        Me.bi = New System.Windows.Forms.Label
        '
        'te
        '
        Me.te = New System.Windows.Forms.Label
        '
        'se
        '
        Me.se = New System.Windows.Forms.Label
        '
        'as_Renamed
        '
        Me.as_Renamed = New System.Windows.Forms.Label
        '
        'lbs
        '
        Me.lbs = New System.Windows.Forms.Label
        '
        'p
        '
        Me.p = New System.Windows.Forms.Label
        '
        'o
        '
        Me.o = New System.Windows.Forms.Label
        '
        'n
        '
        Me.n = New System.Windows.Forms.Label
        '
        'pb
        '
        Me.pb = New System.Windows.Forms.Label
        '
        'sn
        '
        Me.sn = New System.Windows.Forms.Label
        '
        'tI
        '
        Me.tI = New System.Windows.Forms.Label
        '
        'ge
        '
        Me.ge = New System.Windows.Forms.Label
        '
        'In_Renamed
        '
        Me.In_Renamed = New System.Windows.Forms.Label
        '
        'ga
        '
        Me.ga = New System.Windows.Forms.Label
        '
        'c
        '
        Me.c = New System.Windows.Forms.Label
        '
        'aI
        '
        Me.aI = New System.Windows.Forms.Label
        '
        'fr
        '
        Me.fr = New System.Windows.Forms.Label
        '
        'une
        '
        Me.une = New System.Windows.Forms.Label
        '
        'uno
        '
        Me.uno = New System.Windows.Forms.Label
        '
        'hg
        '
        Me.hg = New System.Windows.Forms.Label
        '
        'au
        '
        Me.au = New System.Windows.Forms.Label
        '
        'cd
        '
        Me.cd = New System.Windows.Forms.Label
        '
        'ag
        '
        Me.ag = New System.Windows.Forms.Label
        '
        'zn
        '
        Me.zn = New System.Windows.Forms.Label
        '
        'cu
        '
        Me.cu = New System.Windows.Forms.Label
        '
        'uns
        '
        Me.uns = New System.Windows.Forms.Label
        '
        'unh
        '
        Me.unh = New System.Windows.Forms.Label
        '
        'pt
        '
        Me.pt = New System.Windows.Forms.Label
        '
        'ir
        '
        Me.ir = New System.Windows.Forms.Label
        '
        'pd
        '
        Me.pd = New System.Windows.Forms.Label
        '
        'rh
        '
        Me.rh = New System.Windows.Forms.Label
        '
        'ni
        '
        Me.ni = New System.Windows.Forms.Label
        '
        'co
        '
        Me.co = New System.Windows.Forms.Label
        '
        'unp
        '
        Me.unp = New System.Windows.Forms.Label
        '
        'os
        '
        Me.os = New System.Windows.Forms.Label
        '
        're
        '
        Me.re = New System.Windows.Forms.Label
        '
        'ru
        '
        Me.ru = New System.Windows.Forms.Label
        '
        'tc
        '
        Me.tc = New System.Windows.Forms.Label
        '
        'fe
        '
        Me.fe = New System.Windows.Forms.Label
        '
        'mn
        '
        Me.mn = New System.Windows.Forms.Label
        '
        'ta
        '
        Me.ta = New System.Windows.Forms.Label
        '
        'mo
        '
        Me.mo = New System.Windows.Forms.Label
        '
        'nb
        '
        Me.nb = New System.Windows.Forms.Label
        '
        'cr
        '
        Me.cr = New System.Windows.Forms.Label
        '
        'v
        '
        Me.v = New System.Windows.Forms.Label
        '
        'unq
        '
        Me.unq = New System.Windows.Forms.Label
        '
        'act
        '
        Me.act = New System.Windows.Forms.Label
        '
        'hf
        '
        Me.hf = New System.Windows.Forms.Label
        '
        'lan
        '
        Me.lan = New System.Windows.Forms.Label
        '
        'zr
        '
        Me.zr = New System.Windows.Forms.Label
        '
        'y
        '
        Me.y = New System.Windows.Forms.Label
        '
        'ti1
        '
        Me.ti1 = New System.Windows.Forms.Label
        '
        'sc
        '
        Me.sc = New System.Windows.Forms.Label
        '
        'ra
        '
        Me.ra = New System.Windows.Forms.Label
        '
        'lbb
        '
        Me.lbb = New System.Windows.Forms.Label
        '
        'ba
        '
        Me.ba = New System.Windows.Forms.Label
        '
        'cs
        '
        Me.cs = New System.Windows.Forms.Label
        '
        'sr
        '
        Me.sr = New System.Windows.Forms.Label
        '
        'rb
        '
        Me.rb = New System.Windows.Forms.Label
        '
        'ca
        '
        Me.ca = New System.Windows.Forms.Label
        '
        'lbk
        '
        Me.lbk = New System.Windows.Forms.Label
        '
        'mg
        '
        Me.mg = New System.Windows.Forms.Label
        '
        'na
        '
        Me.na = New System.Windows.Forms.Label
        '
        'be
        '
        Me.be = New System.Windows.Forms.Label
        '
        'li
        '
        Me.li = New System.Windows.Forms.Label
        '
        'ComboBox1
        '
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        '
        'SplitContainermain
        '
        Me.SplitContainermain = New System.Windows.Forms.SplitContainer
        '
        'SplitContainertreeviewinstru
        '
        Me.SplitContainertreeviewinstru = New System.Windows.Forms.SplitContainer
        '
        'timburning
        '
        Me.timburning = New System.Windows.Forms.Timer(Me.components)
        '
        'ImageList2
        '
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        '
        'MenuStrip1
        '
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'QuitProgramToolStripMenuItem
        '
        Me.QuitProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        '
        'SymbolsUsedToolStripMenuItem
        '
        Me.SymbolsUsedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        '
        'AudioToolsToolStripMenuItem
        '
        Me.AudioToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'cmdmlists
        '
        Me.cmdmlists = New System.Windows.Forms.ToolStripComboBox
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'HelpFilesToolStripMenuItem
        '
        Me.HelpFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        '
        'webmenugoforward
        '
        Me.webmenugoforward = New System.Windows.Forms.ToolStripMenuItem
        '
        'menuwebsearch
        '
        Me.menuwebsearch = New System.Windows.Forms.ToolStripTextBox
        '
        'menuwebgo
        '
        Me.menuwebgo = New System.Windows.Forms.ToolStripMenuItem
        '
        'menuwebrefresh
        '
        Me.menuwebrefresh = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuhome
        '
        Me.ToolStripMenuhome = New System.Windows.Forms.ToolStripMenuItem
        '
        'menuwebstop
        '
        Me.menuwebstop = New System.Windows.Forms.ToolStripMenuItem
        '
        'WebPageToolStripMenuItem
        '
        Me.WebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'LbsurcitystatToolStripMenuItem
        '
        Me.LbsurcitystatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        '
        'mnuencrptstatus
        '
        Me.mnuencrptstatus = New System.Windows.Forms.ToolStripMenuItem
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        '
        'timeripping
        '
        Me.timeripping = New System.Windows.Forms.Timer(Me.components)
        '
        'Timer1
        '
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        '
        'timermenu
        '
        Me.timermenu = New System.Windows.Forms.Timer(Me.components)
        '
        'timmusic
        '
        Me.timmusic = New System.Windows.Forms.Timer(Me.components)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        '
        'ContMStripmusiclist
        '
        Me.ContMStripmusiclist = New System.Windows.Forms.ContextMenuStrip(Me.components)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        '
        'PrintDialog2
        '
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog
        '
        'PrintForm1
        '
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        '
        'Tprosim
        '
        Me.Tprosim = New System.Windows.Forms.Timer(Me.components)
        '
        'FontDialog1
        '
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.panel_units.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.panel_equations.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.Frame2_truss.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.picbox_equations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1_grpbx2.SuspendLayout()
        Me.grpbox_chemical.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.impan.SuspendLayout()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan_datafiles.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.grpdatagrid.SuspendLayout()
        CType(Me.numColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabmain.SuspendLayout()
        Me.Tabunits.SuspendLayout()
        Me.Tabequations.SuspendLayout()
        Me.pan_heat.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.pbStreams, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cdilution.SuspendLayout()
        Me.redilutionf.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.massoutf.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer11.Panel1.SuspendLayout()
        Me.SplitContainer11.Panel2.SuspendLayout()
        Me.SplitContainer11.SuspendLayout()
        CType(Me.PBHBal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        CType(Me.molgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.unitf.SuspendLayout()
        Me.Frammol.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Tabchemical.SuspendLayout()
        Me.Tabdatafiles.SuspendLayout()
        Me.Tabinfocharts.SuspendLayout()
        Me.Tabextprograms.SuspendLayout()
        Me.panel_programs.SuspendLayout()
        Me.tabmediaweb.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabmedia.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.mnuaudiovideoopts.SuspendLayout()
        Me.mnudiskfolder.SuspendLayout()
        Me.mnuplaylistview.SuspendLayout()
        Me.webbrowsercontmenu.SuspendLayout()
        Me.panvidcontrols.SuspendLayout()
        Me.toolstripav.SuspendLayout()
        CType(Me.balupdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnumediaplayer.SuspendLayout()
        Me.tabrip.SuspendLayout()
        Me.ToolStriprip.SuspendLayout()
        CType(Me.tbquality, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbbitrate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbxencoder.SuspendLayout()
        Me.tabburn.SuspendLayout()
        Me.ContextMenuStripburn.SuspendLayout()
        Me.ToolStripburn.SuspendLayout()
        Me.grpcdtypeburn.SuspendLayout()
        Me.TabWebPage.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.webcontmenu.SuspendLayout()
        Me.tabcalculator.SuspendLayout()
        Me.pancalculator.SuspendLayout()
        Me.ToolStripcalculator.SuspendLayout()
        CType(Me.degms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.drtan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabprosim.SuspendLayout()
        CType(Me.Splitprosim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Splitprosim.Panel1.SuspendLayout()
        Me.Splitprosim.Panel2.SuspendLayout()
        Me.Splitprosim.SuspendLayout()
        CType(Me.grddata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.tabchemdesigner.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPgraphs.SuspendLayout()
        CType(Me.PChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3graphs.SuspendLayout()
        Me.tabperiodic.SuspendLayout()
        CType(Me.SplitContainermain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainermain.Panel1.SuspendLayout()
        Me.SplitContainermain.Panel2.SuspendLayout()
        Me.SplitContainermain.SuspendLayout()
        CType(Me.SplitContainertreeviewinstru, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainertreeviewinstru.Panel1.SuspendLayout()
        Me.SplitContainertreeviewinstru.Panel2.SuspendLayout()
        Me.SplitContainertreeviewinstru.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContMStripmusiclist.SuspendLayout()
        Me.SuspendLayout()
        '
        'treeView1
        '
        Me.treeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeView1.Location = New System.Drawing.Point(0, 0)
        Me.treeView1.Name = "treeView1"
        Me.treeView1.Size = New System.Drawing.Size(761, 114)
        Me.treeView1.TabIndex = 0
        Me.treeView1.Visible = False
        '
        'radioButton15
        '
        Me.radioButton15.Location = New System.Drawing.Point(4, 117)
        Me.radioButton15.Name = "radioButton15"
        Me.radioButton15.Size = New System.Drawing.Size(151, 28)
        Me.radioButton15.TabIndex = 14
        Me.radioButton15.Text = "radioButton15"
        '
        'radioButton16
        '
        Me.radioButton16.Location = New System.Drawing.Point(166, 117)
        Me.radioButton16.Name = "radioButton16"
        Me.radioButton16.Size = New System.Drawing.Size(151, 28)
        Me.radioButton16.TabIndex = 15
        Me.radioButton16.Text = "radioButton16"
        '
        'radioButton17
        '
        Me.radioButton17.Location = New System.Drawing.Point(334, 117)
        Me.radioButton17.Name = "radioButton17"
        Me.radioButton17.Size = New System.Drawing.Size(151, 28)
        Me.radioButton17.TabIndex = 16
        Me.radioButton17.Text = "radioButton17"
        '
        'radioButton10
        '
        Me.radioButton10.Location = New System.Drawing.Point(674, 75)
        Me.radioButton10.Name = "radioButton10"
        Me.radioButton10.Size = New System.Drawing.Size(141, 29)
        Me.radioButton10.TabIndex = 9
        Me.radioButton10.Text = "radioButton10"
        '
        'radioButton11
        '
        Me.radioButton11.Location = New System.Drawing.Point(821, 38)
        Me.radioButton11.Name = "radioButton11"
        Me.radioButton11.Size = New System.Drawing.Size(135, 31)
        Me.radioButton11.TabIndex = 10
        Me.radioButton11.Text = "radioButton11"
        '
        'radioButton12
        '
        Me.radioButton12.Location = New System.Drawing.Point(821, 75)
        Me.radioButton12.Name = "radioButton12"
        Me.radioButton12.Size = New System.Drawing.Size(135, 32)
        Me.radioButton12.TabIndex = 11
        Me.radioButton12.Text = "radioButton12"
        '
        'radioButton13
        '
        Me.radioButton13.Location = New System.Drawing.Point(962, 39)
        Me.radioButton13.Name = "radioButton13"
        Me.radioButton13.Size = New System.Drawing.Size(138, 29)
        Me.radioButton13.TabIndex = 12
        Me.radioButton13.Text = "radioButton13"
        '
        'txtunitinput
        '
        Me.txtunitinput.Location = New System.Drawing.Point(217, 57)
        Me.txtunitinput.Name = "txtunitinput"
        Me.txtunitinput.Size = New System.Drawing.Size(78, 22)
        Me.txtunitinput.TabIndex = 1
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(8, 48)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(201, 40)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Enter unit value to Convert ="
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'radioButton8
        '
        Me.radioButton8.Location = New System.Drawing.Point(506, 75)
        Me.radioButton8.Name = "radioButton8"
        Me.radioButton8.Size = New System.Drawing.Size(150, 29)
        Me.radioButton8.TabIndex = 7
        Me.radioButton8.Text = "radioButton8"
        '
        'radioButton5
        '
        Me.radioButton5.Location = New System.Drawing.Point(334, 38)
        Me.radioButton5.Name = "radioButton5"
        Me.radioButton5.Size = New System.Drawing.Size(151, 29)
        Me.radioButton5.TabIndex = 4
        Me.radioButton5.Text = "radioButton5"
        '
        'radioButton4
        '
        Me.radioButton4.Location = New System.Drawing.Point(166, 72)
        Me.radioButton4.Name = "radioButton4"
        Me.radioButton4.Size = New System.Drawing.Size(151, 28)
        Me.radioButton4.TabIndex = 3
        Me.radioButton4.Text = "radioButton4"
        '
        'radioButton6
        '
        Me.radioButton6.Location = New System.Drawing.Point(334, 72)
        Me.radioButton6.Name = "radioButton6"
        Me.radioButton6.Size = New System.Drawing.Size(151, 28)
        Me.radioButton6.TabIndex = 5
        Me.radioButton6.Text = "radioButton6"
        '
        'radioButton1
        '
        Me.radioButton1.Location = New System.Drawing.Point(5, 33)
        Me.radioButton1.Name = "radioButton1"
        Me.radioButton1.Size = New System.Drawing.Size(151, 29)
        Me.radioButton1.TabIndex = 0
        Me.radioButton1.Text = "radioButton1"
        '
        'panel_units
        '
        Me.panel_units.AutoScroll = True
        Me.panel_units.BackColor = System.Drawing.SystemColors.Window
        Me.panel_units.Controls.Add(Me.DomainUpDown1)
        Me.panel_units.Controls.Add(Me.Label6)
        Me.panel_units.Controls.Add(Me.Label4)
        Me.panel_units.Controls.Add(Me.label3)
        Me.panel_units.Controls.Add(Me.label2)
        Me.panel_units.Controls.Add(Me.Label78)
        Me.panel_units.Controls.Add(Me.lab_siunit)
        Me.panel_units.Controls.Add(Me.labunitresult)
        Me.panel_units.Controls.Add(Me.checkBox1)
        Me.panel_units.Controls.Add(Me.lab_timetemp)
        Me.panel_units.Controls.Add(Me.Label77)
        Me.panel_units.Controls.Add(Me.lbinstru_units)
        Me.panel_units.Controls.Add(Me.ComboBox_units)
        Me.panel_units.Controls.Add(Me.Label5)
        Me.panel_units.Controls.Add(Me.groupBox1)
        Me.panel_units.Controls.Add(Me.txtunitinput)
        Me.panel_units.Controls.Add(Me.label1)
        Me.panel_units.Location = New System.Drawing.Point(0, 0)
        Me.panel_units.Name = "panel_units"
        Me.panel_units.Size = New System.Drawing.Size(1184, 517)
        Me.panel_units.TabIndex = 1
        Me.panel_units.Visible = False
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.Enabled = False
        Me.DomainUpDown1.Location = New System.Drawing.Point(972, 111)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.Size = New System.Drawing.Size(95, 22)
        Me.DomainUpDown1.TabIndex = 27
        Me.DomainUpDown1.Text = "DomainUpDown1"
        Me.DomainUpDown1.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(475, 408)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(277, 35)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Location = New System.Drawing.Point(224, 408)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 22)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "1.0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(197, 444)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(240, 37)
        Me.label3.TabIndex = 24
        Me.label3.Text = "1"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(8, 440)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(170, 41)
        Me.label2.TabIndex = 23
        Me.label2.Text = "Conversion result ="
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label78.Location = New System.Drawing.Point(6, 82)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(1164, 56)
        Me.Label78.TabIndex = 22
        Me.Label78.Text = resources.GetString("Label78.Text")
        '
        'lab_siunit
        '
        Me.lab_siunit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lab_siunit.Location = New System.Drawing.Point(475, 456)
        Me.lab_siunit.Name = "lab_siunit"
        Me.lab_siunit.Size = New System.Drawing.Size(85, 19)
        Me.lab_siunit.TabIndex = 21
        Me.lab_siunit.Text = "Label79"
        Me.lab_siunit.Visible = False
        '
        'labunitresult
        '
        Me.labunitresult.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.labunitresult.Location = New System.Drawing.Point(8, 407)
        Me.labunitresult.Name = "labunitresult"
        Me.labunitresult.Size = New System.Drawing.Size(198, 23)
        Me.labunitresult.TabIndex = 20
        Me.labunitresult.Text = "Conversion value used ="
        Me.labunitresult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'checkBox1
        '
        Me.checkBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.checkBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox1.Location = New System.Drawing.Point(6, 358)
        Me.checkBox1.Name = "checkBox1"
        Me.checkBox1.Size = New System.Drawing.Size(257, 33)
        Me.checkBox1.TabIndex = 18
        Me.checkBox1.Text = "Reverse Direction"
        '
        'lab_timetemp
        '
        Me.lab_timetemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_timetemp.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lab_timetemp.Location = New System.Drawing.Point(641, 43)
        Me.lab_timetemp.Name = "lab_timetemp"
        Me.lab_timetemp.Size = New System.Drawing.Size(531, 45)
        Me.lab_timetemp.TabIndex = 17
        Me.lab_timetemp.Text = "Select the current unit measurment from the drop down list box."
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label77.Location = New System.Drawing.Point(20, 299)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(1112, 45)
        Me.Label77.TabIndex = 14
        Me.Label77.Text = "Step 2. Select the units current unit of measure. from 1 of the options below. On" & _
            "ce selected the units SI equilvant will be displayed below."
        '
        'lbinstru_units
        '
        Me.lbinstru_units.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinstru_units.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbinstru_units.Location = New System.Drawing.Point(8, 16)
        Me.lbinstru_units.Name = "lbinstru_units"
        Me.lbinstru_units.Size = New System.Drawing.Size(779, 27)
        Me.lbinstru_units.TabIndex = 13
        Me.lbinstru_units.Text = "METHOD of USE : Step  1.  Enter a numeric number into the ""Enter Unit Value to Co" & _
            "nvert"" box."
        '
        'ComboBox_units
        '
        Me.ComboBox_units.Location = New System.Drawing.Point(490, 55)
        Me.ComboBox_units.Name = "ComboBox_units"
        Me.ComboBox_units.Size = New System.Drawing.Size(126, 24)
        Me.ComboBox_units.TabIndex = 12
        Me.ComboBox_units.Text = "ComboBox1"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(308, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 36)
        Me.Label5.TabIndex = 10
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.radioButton7)
        Me.groupBox1.Controls.Add(Me.radioButton14)
        Me.groupBox1.Controls.Add(Me.radioButton21)
        Me.groupBox1.Controls.Add(Me.radioButton20)
        Me.groupBox1.Controls.Add(Me.radioButton19)
        Me.groupBox1.Controls.Add(Me.radioButton18)
        Me.groupBox1.Controls.Add(Me.radioButton17)
        Me.groupBox1.Controls.Add(Me.radioButton16)
        Me.groupBox1.Controls.Add(Me.radioButton15)
        Me.groupBox1.Controls.Add(Me.radioButton13)
        Me.groupBox1.Controls.Add(Me.radioButton12)
        Me.groupBox1.Controls.Add(Me.radioButton11)
        Me.groupBox1.Controls.Add(Me.radioButton10)
        Me.groupBox1.Controls.Add(Me.radioButton9)
        Me.groupBox1.Controls.Add(Me.radioButton8)
        Me.groupBox1.Controls.Add(Me.radioButton6)
        Me.groupBox1.Controls.Add(Me.radioButton5)
        Me.groupBox1.Controls.Add(Me.radioButton4)
        Me.groupBox1.Controls.Add(Me.radioButton3)
        Me.groupBox1.Controls.Add(Me.radioButton2)
        Me.groupBox1.Controls.Add(Me.radioButton1)
        Me.groupBox1.Location = New System.Drawing.Point(12, 136)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(1120, 161)
        Me.groupBox1.TabIndex = 2
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Select Unit to convert "
        '
        'radioButton7
        '
        Me.radioButton7.Location = New System.Drawing.Point(506, 38)
        Me.radioButton7.Name = "radioButton7"
        Me.radioButton7.Size = New System.Drawing.Size(150, 29)
        Me.radioButton7.TabIndex = 22
        Me.radioButton7.Text = "radioButton7"
        '
        'radioButton14
        '
        Me.radioButton14.Location = New System.Drawing.Point(962, 76)
        Me.radioButton14.Name = "radioButton14"
        Me.radioButton14.Size = New System.Drawing.Size(138, 29)
        Me.radioButton14.TabIndex = 21
        Me.radioButton14.Text = "radioButton14"
        '
        'radioButton21
        '
        Me.radioButton21.Location = New System.Drawing.Point(962, 117)
        Me.radioButton21.Name = "radioButton21"
        Me.radioButton21.Size = New System.Drawing.Size(164, 35)
        Me.radioButton21.TabIndex = 20
        Me.radioButton21.Text = "radioButton21"
        '
        'radioButton20
        '
        Me.radioButton20.Location = New System.Drawing.Point(821, 117)
        Me.radioButton20.Name = "radioButton20"
        Me.radioButton20.Size = New System.Drawing.Size(135, 28)
        Me.radioButton20.TabIndex = 19
        Me.radioButton20.Text = "radioButton20"
        '
        'radioButton19
        '
        Me.radioButton19.Location = New System.Drawing.Point(674, 117)
        Me.radioButton19.Name = "radioButton19"
        Me.radioButton19.Size = New System.Drawing.Size(141, 28)
        Me.radioButton19.TabIndex = 18
        Me.radioButton19.Text = "radioButton19"
        '
        'radioButton18
        '
        Me.radioButton18.Location = New System.Drawing.Point(506, 117)
        Me.radioButton18.Name = "radioButton18"
        Me.radioButton18.Size = New System.Drawing.Size(150, 28)
        Me.radioButton18.TabIndex = 17
        Me.radioButton18.Text = "radioButton18"
        '
        'radioButton9
        '
        Me.radioButton9.Location = New System.Drawing.Point(674, 38)
        Me.radioButton9.Name = "radioButton9"
        Me.radioButton9.Size = New System.Drawing.Size(141, 29)
        Me.radioButton9.TabIndex = 8
        Me.radioButton9.Text = "radioButton9"
        '
        'radioButton3
        '
        Me.radioButton3.Location = New System.Drawing.Point(166, 38)
        Me.radioButton3.Name = "radioButton3"
        Me.radioButton3.Size = New System.Drawing.Size(151, 29)
        Me.radioButton3.TabIndex = 2
        Me.radioButton3.Text = "radioButton3"
        '
        'radioButton2
        '
        Me.radioButton2.Location = New System.Drawing.Point(4, 68)
        Me.radioButton2.Name = "radioButton2"
        Me.radioButton2.Size = New System.Drawing.Size(151, 31)
        Me.radioButton2.TabIndex = 1
        Me.radioButton2.Text = "radioButton2"
        '
        'panel_equations
        '
        Me.panel_equations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_equations.AutoScroll = True
        Me.panel_equations.BackColor = System.Drawing.SystemColors.Window
        Me.panel_equations.Controls.Add(Me.SplitContainer9)
        Me.panel_equations.Location = New System.Drawing.Point(8, 6)
        Me.panel_equations.Name = "panel_equations"
        Me.panel_equations.Size = New System.Drawing.Size(1271, 489)
        Me.panel_equations.TabIndex = 13
        Me.panel_equations.Visible = False
        '
        'SplitContainer9
        '
        Me.SplitContainer9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.AutoScroll = True
        Me.SplitContainer9.Panel1.Controls.Add(Me.Frame2_truss)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs10)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs9)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs8)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs7)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs6)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs5)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs4)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs3)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs2)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Chk_Lab_equs1)
        Me.SplitContainer9.Panel1.Controls.Add(Me.P_cal)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ10)
        Me.SplitContainer9.Panel1.Controls.Add(Me.lab_equname)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ9)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ4)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ8)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ5)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ7)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ1)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ6)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ2)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ3)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.AutoScroll = True
        Me.SplitContainer9.Panel2.Controls.Add(Me.SplitContainer7)
        Me.SplitContainer9.Size = New System.Drawing.Size(1271, 489)
        Me.SplitContainer9.SplitterDistance = 274
        Me.SplitContainer9.TabIndex = 24
        '
        'Frame2_truss
        '
        Me.Frame2_truss.BackColor = System.Drawing.SystemColors.Window
        Me.Frame2_truss.Controls.Add(Me._dis_x_2_chk_2)
        Me.Frame2_truss.Controls.Add(Me._dis_x_1_chk_1)
        Me.Frame2_truss.Controls.Add(Me._dis_x_0_chk_0)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_5_chk_5)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_4_chk_4)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_3_chk_3)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_2_chk_2)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_1_chk_1)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_0_chk_0)
        Me.Frame2_truss.Controls.Add(Me._L7_5_chk_5)
        Me.Frame2_truss.Controls.Add(Me._L7_4_chk_4)
        Me.Frame2_truss.Controls.Add(Me._L7_3_chk_3)
        Me.Frame2_truss.Controls.Add(Me._L7_2_chk_2)
        Me.Frame2_truss.Controls.Add(Me._L7_1_chk_1)
        Me.Frame2_truss.Controls.Add(Me._L7_0_chk_0)
        Me.Frame2_truss.Controls.Add(Me._distr_5)
        Me.Frame2_truss.Controls.Add(Me.txt_x6)
        Me.Frame2_truss.Controls.Add(Me.txt_a6)
        Me.Frame2_truss.Controls.Add(Me.txt_f6)
        Me.Frame2_truss.Controls.Add(Me.y1d)
        Me.Frame2_truss.Controls.Add(Me.yd)
        Me.Frame2_truss.Controls.Add(Me.tcal)
        Me.Frame2_truss.Controls.Add(Me._distr_4)
        Me.Frame2_truss.Controls.Add(Me._distr_3)
        Me.Frame2_truss.Controls.Add(Me.txt_x5)
        Me.Frame2_truss.Controls.Add(Me.txt_a5)
        Me.Frame2_truss.Controls.Add(Me.txt_f5)
        Me.Frame2_truss.Controls.Add(Me.txt_x4)
        Me.Frame2_truss.Controls.Add(Me.txt_a4)
        Me.Frame2_truss.Controls.Add(Me.txt_f4)
        Me.Frame2_truss.Controls.Add(Me.txt_x3)
        Me.Frame2_truss.Controls.Add(Me.txt_a3)
        Me.Frame2_truss.Controls.Add(Me.txt_f3)
        Me.Frame2_truss.Controls.Add(Me.txt_x2)
        Me.Frame2_truss.Controls.Add(Me.txt_a2)
        Me.Frame2_truss.Controls.Add(Me.txt_f2)
        Me.Frame2_truss.Controls.Add(Me.txt_x1)
        Me.Frame2_truss.Controls.Add(Me.txt_a1)
        Me.Frame2_truss.Controls.Add(Me.txt_f1)
        Me.Frame2_truss.Controls.Add(Me._dis_x_5)
        Me.Frame2_truss.Controls.Add(Me._dis_x_4)
        Me.Frame2_truss.Controls.Add(Me._dis_x_3)
        Me.Frame2_truss.Controls.Add(Me.Label12)
        Me.Frame2_truss.Controls.Add(Me.Label13)
        Me.Frame2_truss.Controls.Add(Me.Label14)
        Me.Frame2_truss.Controls.Add(Me.Label15)
        Me.Frame2_truss.Controls.Add(Me.Label17)
        Me.Frame2_truss.Controls.Add(Me.Label18)
        Me.Frame2_truss.Controls.Add(Me.Label19)
        Me.Frame2_truss.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_truss.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_truss.Location = New System.Drawing.Point(1192, 161)
        Me.Frame2_truss.Name = "Frame2_truss"
        Me.Frame2_truss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_truss.Size = New System.Drawing.Size(56, 57)
        Me.Frame2_truss.TabIndex = 33
        Me.Frame2_truss.TabStop = False
        Me.Frame2_truss.Text = "Input Forces"
        '
        '_dis_x_2_chk_2
        '
        Me._dis_x_2_chk_2.AutoSize = True
        Me._dis_x_2_chk_2.Location = New System.Drawing.Point(530, 115)
        Me._dis_x_2_chk_2.Name = "_dis_x_2_chk_2"
        Me._dis_x_2_chk_2.Size = New System.Drawing.Size(101, 20)
        Me._dis_x_2_chk_2.TabIndex = 75
        Me._dis_x_2_chk_2.Text = "CheckBox2"
        Me._dis_x_2_chk_2.UseVisualStyleBackColor = True
        '
        '_dis_x_1_chk_1
        '
        Me._dis_x_1_chk_1.AutoSize = True
        Me._dis_x_1_chk_1.Location = New System.Drawing.Point(530, 89)
        Me._dis_x_1_chk_1.Name = "_dis_x_1_chk_1"
        Me._dis_x_1_chk_1.Size = New System.Drawing.Size(101, 20)
        Me._dis_x_1_chk_1.TabIndex = 74
        Me._dis_x_1_chk_1.Text = "CheckBox2"
        Me._dis_x_1_chk_1.UseVisualStyleBackColor = True
        '
        '_dis_x_0_chk_0
        '
        Me._dis_x_0_chk_0.AutoSize = True
        Me._dis_x_0_chk_0.Location = New System.Drawing.Point(530, 64)
        Me._dis_x_0_chk_0.Name = "_dis_x_0_chk_0"
        Me._dis_x_0_chk_0.Size = New System.Drawing.Size(101, 20)
        Me._dis_x_0_chk_0.TabIndex = 73
        Me._dis_x_0_chk_0.Text = "CheckBox2"
        Me._dis_x_0_chk_0.UseVisualStyleBackColor = True
        '
        '_Lab_an_5_chk_5
        '
        Me._Lab_an_5_chk_5.AutoSize = True
        Me._Lab_an_5_chk_5.Location = New System.Drawing.Point(301, 182)
        Me._Lab_an_5_chk_5.Name = "_Lab_an_5_chk_5"
        Me._Lab_an_5_chk_5.Size = New System.Drawing.Size(101, 20)
        Me._Lab_an_5_chk_5.TabIndex = 72
        Me._Lab_an_5_chk_5.Text = "CheckBox2"
        Me._Lab_an_5_chk_5.UseVisualStyleBackColor = True
        '
        '_Lab_an_4_chk_4
        '
        Me._Lab_an_4_chk_4.AutoSize = True
        Me._Lab_an_4_chk_4.Location = New System.Drawing.Point(301, 159)
        Me._Lab_an_4_chk_4.Name = "_Lab_an_4_chk_4"
        Me._Lab_an_4_chk_4.Size = New System.Drawing.Size(101, 20)
        Me._Lab_an_4_chk_4.TabIndex = 71
        Me._Lab_an_4_chk_4.Text = "CheckBox2"
        Me._Lab_an_4_chk_4.UseVisualStyleBackColor = True
        '
        '_Lab_an_3_chk_3
        '
        Me._Lab_an_3_chk_3.AutoSize = True
        Me._Lab_an_3_chk_3.Location = New System.Drawing.Point(301, 132)
        Me._Lab_an_3_chk_3.Name = "_Lab_an_3_chk_3"
        Me._Lab_an_3_chk_3.Size = New System.Drawing.Size(101, 20)
        Me._Lab_an_3_chk_3.TabIndex = 70
        Me._Lab_an_3_chk_3.Text = "CheckBox2"
    End Sub

#End Region

End Class
