Imports System.Management
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.Drawing.SystemIcons
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System
Imports System.Net.Sockets
Imports System.Media
Imports System.Drawing
Imports System.Math


Imports System.Drawing.Printing
Imports System.Drawing.Text.TextRenderingHint

Imports System.Security.AccessControl
Imports System.Runtime.InteropServices

Imports System.Security.Cryptography
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms
Imports System.Xml.Serialization

Partial Public Class MainForm
 Inherits Form
    Implements WMPLib.IWMPCdrom


    Private Sub InitializeComponentPart8()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me._Label2_4.Size = New System.Drawing.Size(42, 26)
        Me._Label2_4.TabIndex = 195
        Me._Label2_4.Text = "A"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.Color.Blue
        Me._Label3_4.Location = New System.Drawing.Point(151, 33)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(85, 23)
        Me._Label3_4.TabIndex = 194
        Me._Label3_4.Text = "chem1"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.Color.Blue
        Me._Label2_1.Location = New System.Drawing.Point(301, 32)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(37, 27)
        Me._Label2_1.TabIndex = 193
        Me._Label2_1.Text = "B"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.Color.Blue
        Me._Label3_1.Location = New System.Drawing.Point(361, 32)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(85, 27)
        Me._Label3_1.TabIndex = 192
        Me._Label3_1.Text = "chem2"
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.Color.Blue
        Me._Label2_2.Location = New System.Drawing.Point(563, 29)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(37, 26)
        Me._Label2_2.TabIndex = 191
        Me._Label2_2.Text = "C"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.Color.Blue
        Me._Label3_2.Location = New System.Drawing.Point(618, 32)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(87, 31)
        Me._Label3_2.TabIndex = 190
        Me._Label3_2.Text = "chem3"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.SystemColors.Window
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Enabled = False
        Me._Label2_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.Color.Blue
        Me._Label2_3.Location = New System.Drawing.Point(452, 32)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(30, 19)
        Me._Label2_3.TabIndex = 189
        Me._Label2_3.Text = "D"
        Me._Label2_3.Visible = False
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Enabled = False
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_3.Location = New System.Drawing.Point(524, 179)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(69, 19)
        Me._Label3_3.TabIndex = 188
        Me._Label3_3.Text = "chem4"
        Me._Label3_3.Visible = False
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_2.Location = New System.Drawing.Point(488, 44)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(48, 1)
        Me._Line1_2.TabIndex = 200
        '
        'Line44
        '
        Me.Line44.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line44.Location = New System.Drawing.Point(260, 35)
        Me.Line44.Name = "Line44"
        Me.Line44.Size = New System.Drawing.Size(0, 18)
        Me.Line44.TabIndex = 203
        '
        'Line43
        '
        Me.Line43.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line43.Location = New System.Drawing.Point(251, 44)
        Me.Line43.Name = "Line43"
        Me.Line43.Size = New System.Drawing.Size(19, 1)
        Me.Line43.TabIndex = 204
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.SystemColors.Window
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(6, 129)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(150, 23)
        Me.Label68.TabIndex = 187
        Me.Label68.Text = "MASS :"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.SystemColors.Window
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(7, 166)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(113, 24)
        Me.Label69.TabIndex = 186
        Me.Label69.Text = "MOL - WT :"
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.SystemColors.Window
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_5.Location = New System.Drawing.Point(4, 357)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_5.Size = New System.Drawing.Size(118, 21)
        Me._Label7_5.TabIndex = 185
        '
        '_Label8_7
        '
        Me._Label8_7.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_7.Location = New System.Drawing.Point(4, 387)
        Me._Label8_7.Name = "_Label8_7"
        Me._Label8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_7.Size = New System.Drawing.Size(120, 19)
        Me._Label8_7.TabIndex = 184
        '
        '_Label10_0
        '
        Me._Label10_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label10_0.Location = New System.Drawing.Point(689, 162)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_0.Size = New System.Drawing.Size(16, 20)
        Me._Label10_0.TabIndex = 183
        '
        '_Label7_1
        '
        Me._Label7_1.AutoSize = True
        Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_1.Location = New System.Drawing.Point(146, 360)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(0, 16)
        Me._Label7_1.TabIndex = 182
        '
        '_Label8_6
        '
        Me._Label8_6.AutoSize = True
        Me._Label8_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_6.Location = New System.Drawing.Point(146, 387)
        Me._Label8_6.Name = "_Label8_6"
        Me._Label8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_6.Size = New System.Drawing.Size(0, 16)
        Me._Label8_6.TabIndex = 181
        '
        '_Label7_2
        '
        Me._Label7_2.AutoSize = True
        Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_2.Location = New System.Drawing.Point(319, 358)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(0, 16)
        Me._Label7_2.TabIndex = 180
        '
        '_Label8_5
        '
        Me._Label8_5.AutoSize = True
        Me._Label8_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_5.Location = New System.Drawing.Point(320, 387)
        Me._Label8_5.Name = "_Label8_5"
        Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_5.Size = New System.Drawing.Size(0, 16)
        Me._Label8_5.TabIndex = 179
        '
        '_Label7_3
        '
        Me._Label7_3.AutoSize = True
        Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_3.Location = New System.Drawing.Point(530, 358)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(0, 16)
        Me._Label7_3.TabIndex = 178
        '
        '_Label8_3
        '
        Me._Label8_3.AutoSize = True
        Me._Label8_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_3.Location = New System.Drawing.Point(530, 387)
        Me._Label8_3.Name = "_Label8_3"
        Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_3.Size = New System.Drawing.Size(0, 16)
        Me._Label8_3.TabIndex = 177
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.SystemColors.Window
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_4.Location = New System.Drawing.Point(600, 183)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(39, 21)
        Me._Label7_4.TabIndex = 176
        '
        '_Label8_4
        '
        Me._Label8_4.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_4.Location = New System.Drawing.Point(624, 243)
        Me._Label8_4.Name = "_Label8_4"
        Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_4.Size = New System.Drawing.Size(39, 20)
        Me._Label8_4.TabIndex = 175
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label9_4.Location = New System.Drawing.Point(689, 162)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_4.Size = New System.Drawing.Size(10, 20)
        Me._Label9_4.TabIndex = 174
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.Window
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(4, 302)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(136, 25)
        Me.Label70.TabIndex = 173
        Me.Label70.Text = "Chem. Name"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.Window
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(150, 302)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(135, 23)
        Me.Label71.TabIndex = 172
        Me.Label71.Text = "Mole Given"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.Window
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(315, 302)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(150, 22)
        Me.Label72.TabIndex = 171
        Me.Label72.Text = "Mole Required"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.Window
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(500, 302)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(246, 23)
        Me.Label73.TabIndex = 170
        Me.Label73.Text = "Mole remaining/produced"
        '
        'Line42
        '
        Me.Line42.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line42.Location = New System.Drawing.Point(260, 63)
        Me.Line42.Name = "Line42"
        Me.Line42.Size = New System.Drawing.Size(0, 18)
        Me.Line42.TabIndex = 207
        '
        'Line41
        '
        Me.Line41.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line41.Location = New System.Drawing.Point(251, 71)
        Me.Line41.Name = "Line41"
        Me.Line41.Size = New System.Drawing.Size(19, 2)
        Me.Line41.TabIndex = 208
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.SystemColors.Window
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Blue
        Me.Label74.Location = New System.Drawing.Point(6, 198)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(134, 29)
        Me.Label74.TabIndex = 168
        Me.Label74.Text = "Volume :"
        Me.Label74.Visible = False
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_1.Location = New System.Drawing.Point(491, 71)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(48, 2)
        Me._Line1_1.TabIndex = 213
        '
        'Tabchemical
        '
        Me.Tabchemical.AutoScroll = True
        Me.Tabchemical.Controls.Add(Me.grpbox_chemical)
        Me.Tabchemical.Controls.Add(Me.GroupBox2)
        Me.Tabchemical.Controls.Add(Me.GroupBox3)
        Me.Tabchemical.Location = New System.Drawing.Point(4, 28)
        Me.Tabchemical.Name = "Tabchemical"
        Me.Tabchemical.Size = New System.Drawing.Size(1287, 605)
        Me.Tabchemical.TabIndex = 2
        Me.Tabchemical.Text = "Chemical Data"
        Me.Tabchemical.ToolTipText = "Chemical Data information and prediction."
        Me.Tabchemical.UseVisualStyleBackColor = True
        '
        'Tabdatafiles
        '
        Me.Tabdatafiles.AutoScroll = True
        Me.Tabdatafiles.Controls.Add(Me.pan_datafiles)
        Me.Tabdatafiles.Location = New System.Drawing.Point(4, 28)
        Me.Tabdatafiles.Name = "Tabdatafiles"
        Me.Tabdatafiles.Size = New System.Drawing.Size(1287, 605)
        Me.Tabdatafiles.TabIndex = 3
        Me.Tabdatafiles.Text = "Data Files"
        Me.Tabdatafiles.ToolTipText = "View/Add/Edit Data Files"
        Me.Tabdatafiles.UseVisualStyleBackColor = True
        '
        'Tabinfocharts
        '
        Me.Tabinfocharts.AutoScroll = True
        Me.Tabinfocharts.Controls.Add(Me.impan)
        Me.Tabinfocharts.Location = New System.Drawing.Point(4, 28)
        Me.Tabinfocharts.Name = "Tabinfocharts"
        Me.Tabinfocharts.Size = New System.Drawing.Size(1287, 605)
        Me.Tabinfocharts.TabIndex = 7
        Me.Tabinfocharts.Text = "Info Charts"
        Me.Tabinfocharts.UseVisualStyleBackColor = True
        '
        'Tabextprograms
        '
        Me.Tabextprograms.Controls.Add(Me.panel_programs)
        Me.Tabextprograms.Location = New System.Drawing.Point(4, 28)
        Me.Tabextprograms.Name = "Tabextprograms"
        Me.Tabextprograms.Size = New System.Drawing.Size(1287, 605)
        Me.Tabextprograms.TabIndex = 8
        Me.Tabextprograms.Text = "Programs/Options"
        Me.Tabextprograms.UseVisualStyleBackColor = True
        '
        'panel_programs
        '
        Me.panel_programs.Controls.Add(Me.btnsetunits)
        Me.panel_programs.Controls.Add(Me.btnspreadsheets)
        Me.panel_programs.Controls.Add(Me.btnunitspro)
        Me.panel_programs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel_programs.Location = New System.Drawing.Point(0, 0)
        Me.panel_programs.Name = "panel_programs"
        Me.panel_programs.Size = New System.Drawing.Size(1287, 605)
        Me.panel_programs.TabIndex = 4
        '
        'btnsetunits
        '
        Me.btnsetunits.Location = New System.Drawing.Point(244, 24)
        Me.btnsetunits.Name = "btnsetunits"
        Me.btnsetunits.Size = New System.Drawing.Size(136, 36)
        Me.btnsetunits.TabIndex = 4
        Me.btnsetunits.Text = "Settings"
        Me.btnsetunits.UseVisualStyleBackColor = True
        '
        'btnspreadsheets
        '
        Me.btnspreadsheets.Location = New System.Drawing.Point(20, 24)
        Me.btnspreadsheets.Name = "btnspreadsheets"
        Me.btnspreadsheets.Size = New System.Drawing.Size(174, 36)
        Me.btnspreadsheets.TabIndex = 0
        Me.btnspreadsheets.Text = "Spreadsheets"
        Me.btnspreadsheets.UseVisualStyleBackColor = True
        '
        'btnunitspro
        '
        Me.btnunitspro.Location = New System.Drawing.Point(20, 76)
        Me.btnunitspro.Name = "btnunitspro"
        Me.btnunitspro.Size = New System.Drawing.Size(174, 35)
        Me.btnunitspro.TabIndex = 3
        Me.btnunitspro.Text = "UnitsPro"
        Me.btnunitspro.UseVisualStyleBackColor = True
        '
        'tabmediaweb
        '
        Me.tabmediaweb.Controls.Add(Me.TabControl1)
        Me.tabmediaweb.Location = New System.Drawing.Point(4, 28)
        Me.tabmediaweb.Name = "tabmediaweb"
        Me.tabmediaweb.Size = New System.Drawing.Size(1287, 605)
        Me.tabmediaweb.TabIndex = 10
        Me.tabmediaweb.Text = "Media"
        Me.tabmediaweb.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.tabmedia)
        Me.TabControl1.Controls.Add(Me.tabrip)
        Me.TabControl1.Controls.Add(Me.tabburn)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1287, 605)
        Me.TabControl1.TabIndex = 7
        '
        'tabmedia
        '
        Me.tabmedia.Controls.Add(Me.SplitContainer1)
        Me.tabmedia.Location = New System.Drawing.Point(4, 28)
        Me.tabmedia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabmedia.Name = "tabmedia"
        Me.tabmedia.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabmedia.Size = New System.Drawing.Size(1279, 573)
        Me.tabmedia.TabIndex = 0
        Me.tabmedia.Text = "MediaPlayer"
        Me.tabmedia.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 2)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.panvidcontrols)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1273, 569)
        Me.SplitContainer1.SplitterDistance = 430
        Me.SplitContainer1.TabIndex = 5
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AllowDrop = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer4)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AllowDrop = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.lstmusicplay)
        Me.SplitContainer2.Size = New System.Drawing.Size(430, 569)
        Me.SplitContainer2.SplitterDistance = 279
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.mnuaudiovideoopts)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.treenetwork)
        Me.SplitContainer4.Size = New System.Drawing.Size(430, 279)
        Me.SplitContainer4.SplitterDistance = 31
        Me.SplitContainer4.SplitterWidth = 5
        Me.SplitContainer4.TabIndex = 2
        '
        'mnuaudiovideoopts
        '
        Me.mnuaudiovideoopts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mnuaudiovideoopts.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnuaudiovideoopts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripbtnopen, Me.ToolStripbtnexplorer, Me.ToolStripBtnswitch, Me.ToolStripBtnimportcdrom, Me.ToolStripmnusettings, Me.ToolStripBtnadditem, Me.ToolStripBtnrefreshview, Me.ToolStripBtnremoveitem, Me.ToolStripBtnAddtoPlayNow, Me.ToolStripbtnclearmusiclist, Me.ToolStripbtnsearchdrives, Me.ToolStripBtnmusiclistmenu})
        Me.mnuaudiovideoopts.Location = New System.Drawing.Point(0, 0)
        Me.mnuaudiovideoopts.Name = "mnuaudiovideoopts"
        Me.mnuaudiovideoopts.Size = New System.Drawing.Size(430, 31)
        Me.mnuaudiovideoopts.TabIndex = 1
        Me.mnuaudiovideoopts.Text = "ToolStrip1"
        '
        'ToolStripbtnopen
        '
        Me.ToolStripbtnopen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnopen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnopen.Name = "ToolStripbtnopen"
        Me.ToolStripbtnopen.Size = New System.Drawing.Size(23, 28)
        Me.ToolStripbtnopen.Text = "file"
        Me.ToolStripbtnopen.ToolTipText = "Open file"
        '
        'ToolStripbtnexplorer
        '
        Me.ToolStripbtnexplorer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnexplorer.Image = CType(resources.GetObject("ToolStripbtnexplorer.Image"), System.Drawing.Image)
        Me.ToolStripbtnexplorer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnexplorer.Name = "ToolStripbtnexplorer"
        Me.ToolStripbtnexplorer.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripbtnexplorer.Text = "Open Explorer"
        '
        'ToolStripBtnswitch
        '
        Me.ToolStripBtnswitch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnswitch.Image = CType(resources.GetObject("ToolStripBtnswitch.Image"), System.Drawing.Image)
        Me.ToolStripBtnswitch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnswitch.Name = "ToolStripBtnswitch"
        Me.ToolStripBtnswitch.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripBtnswitch.Text = "Switch Web/Media"
        '
        'ToolStripBtnimportcdrom
        '
        Me.ToolStripBtnimportcdrom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnimportcdrom.Image = CType(resources.GetObject("ToolStripBtnimportcdrom.Image"), System.Drawing.Image)
        Me.ToolStripBtnimportcdrom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnimportcdrom.Name = "ToolStripBtnimportcdrom"
        Me.ToolStripBtnimportcdrom.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripBtnimportcdrom.Text = "ImportCDRom"
        '
        'ToolStripmnusettings
        '
        Me.ToolStripmnusettings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripmnusettings.Image = CType(resources.GetObject("ToolStripmnusettings.Image"), System.Drawing.Image)
        Me.ToolStripmnusettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripmnusettings.Name = "ToolStripmnusettings"
        Me.ToolStripmnusettings.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripmnusettings.Text = "Settings"
        '
        'ToolStripBtnadditem
        '
        Me.ToolStripBtnadditem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnadditem.Image = CType(resources.GetObject("ToolStripBtnadditem.Image"), System.Drawing.Image)
        Me.ToolStripBtnadditem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnadditem.Name = "ToolStripBtnadditem"
        Me.ToolStripBtnadditem.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripBtnadditem.Text = "Add Item to Selection"
        '
        'ToolStripBtnrefreshview
        '
        Me.ToolStripBtnrefreshview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnrefreshview.Image = CType(resources.GetObject("ToolStripBtnrefreshview.Image"), System.Drawing.Image)
        Me.ToolStripBtnrefreshview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnrefreshview.Name = "ToolStripBtnrefreshview"
        Me.ToolStripBtnrefreshview.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripBtnrefreshview.Text = "Refresh View"
        '
        'ToolStripBtnremoveitem
        '
        Me.ToolStripBtnremoveitem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnremoveitem.Image = CType(resources.GetObject("ToolStripBtnremoveitem.Image"), System.Drawing.Image)
        Me.ToolStripBtnremoveitem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnremoveitem.Name = "ToolStripBtnremoveitem"
        Me.ToolStripBtnremoveitem.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripBtnremoveitem.Text = "Remove Item"
        '
        'ToolStripBtnAddtoPlayNow
        '
        Me.ToolStripBtnAddtoPlayNow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnAddtoPlayNow.Image = CType(resources.GetObject("ToolStripBtnAddtoPlayNow.Image"), System.Drawing.Image)
        Me.ToolStripBtnAddtoPlayNow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnAddtoPlayNow.Name = "ToolStripBtnAddtoPlayNow"
        Me.ToolStripBtnAddtoPlayNow.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripBtnAddtoPlayNow.Text = "Add to Playlist Now"
        '
        'ToolStripbtnclearmusiclist
        '
        Me.ToolStripbtnclearmusiclist.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnclearmusiclist.Image = CType(resources.GetObject("ToolStripbtnclearmusiclist.Image"), System.Drawing.Image)
        Me.ToolStripbtnclearmusiclist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnclearmusiclist.Name = "ToolStripbtnclearmusiclist"
        Me.ToolStripbtnclearmusiclist.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripbtnclearmusiclist.Text = "Clear MusicList View"
        '
        'ToolStripbtnsearchdrives
        '
        Me.ToolStripbtnsearchdrives.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnsearchdrives.Image = CType(resources.GetObject("ToolStripbtnsearchdrives.Image"), System.Drawing.Image)
        Me.ToolStripbtnsearchdrives.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnsearchdrives.Name = "ToolStripbtnsearchdrives"
        Me.ToolStripbtnsearchdrives.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripbtnsearchdrives.Text = "Search Drives"
        Me.ToolStripbtnsearchdrives.Visible = False
        '
        'ToolStripBtnmusiclistmenu
        '
        Me.ToolStripBtnmusiclistmenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnmusiclistmenu.Image = CType(resources.GetObject("ToolStripBtnmusiclistmenu.Image"), System.Drawing.Image)
        Me.ToolStripBtnmusiclistmenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnmusiclistmenu.Name = "ToolStripBtnmusiclistmenu"
        Me.ToolStripBtnmusiclistmenu.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripBtnmusiclistmenu.Text = "ToolStripButton1"
        Me.ToolStripBtnmusiclistmenu.ToolTipText = "Music List Options"
        '
        'treenetwork
        '
        Me.treenetwork.AllowDrop = True
        Me.treenetwork.ContextMenuStrip = Me.mnudiskfolder
        Me.treenetwork.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treenetwork.ImageIndex = 0
        Me.treenetwork.ImageList = Me.imageList1
        Me.treenetwork.LabelEdit = True
        Me.treenetwork.Location = New System.Drawing.Point(0, 0)
        Me.treenetwork.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.treenetwork.Name = "treenetwork"
        Me.treenetwork.SelectedImageIndex = 0
        Me.treenetwork.Size = New System.Drawing.Size(430, 243)
        Me.treenetwork.TabIndex = 0
        '
        'mnudiskfolder
        '
        Me.mnudiskfolder.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnudiskfolder.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowsExploreToolStripMenuItem, Me.AddFilesToPlayToolStripMenuItem, Me.RefreshViewToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripadditem, Me.AddSubItemToolStripMenuItem, Me.ToolStripSeparator9, Me.ToolStripremoveitem, Me.ToolStripSeparator16, Me.ToolStripMenuItemswwebmedia, Me.LaunchInWebrowserToolStripMenuItem})
        Me.mnudiskfolder.Name = "mnudiskfolder"
        Me.mnudiskfolder.Size = New System.Drawing.Size(224, 214)
        '
        'WindowsExploreToolStripMenuItem
        '
        Me.WindowsExploreToolStripMenuItem.Name = "WindowsExploreToolStripMenuItem"
        Me.WindowsExploreToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.WindowsExploreToolStripMenuItem.Text = "&Windows Explorer"
        '
        'AddFilesToPlayToolStripMenuItem
        '
        Me.AddFilesToPlayToolStripMenuItem.Name = "AddFilesToPlayToolStripMenuItem"
        Me.AddFilesToPlayToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.AddFilesToPlayToolStripMenuItem.Text = "Add Files to Play Now"
        '
        'RefreshViewToolStripMenuItem
        '
        Me.RefreshViewToolStripMenuItem.Name = "RefreshViewToolStripMenuItem"
        Me.RefreshViewToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.RefreshViewToolStripMenuItem.Text = "Refresh View"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(220, 6)
        '
        'ToolStripadditem
        '
        Me.ToolStripadditem.Name = "ToolStripadditem"
        Me.ToolStripadditem.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripadditem.Text = "Add Item"
        '
        'AddSubItemToolStripMenuItem
        '
        Me.AddSubItemToolStripMenuItem.Name = "AddSubItemToolStripMenuItem"
        Me.AddSubItemToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.AddSubItemToolStripMenuItem.Text = "Add Sub Item"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(220, 6)
        '
        'ToolStripremoveitem
        '
        Me.ToolStripremoveitem.Name = "ToolStripremoveitem"
        Me.ToolStripremoveitem.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripremoveitem.Text = "Remove Item"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(220, 6)
        '
        'ToolStripMenuItemswwebmedia
        '
        Me.ToolStripMenuItemswwebmedia.Name = "ToolStripMenuItemswwebmedia"
        Me.ToolStripMenuItemswwebmedia.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItemswwebmedia.Text = "Switch Web/Media"
        '
        'LaunchInWebrowserToolStripMenuItem
        '
        Me.LaunchInWebrowserToolStripMenuItem.Name = "LaunchInWebrowserToolStripMenuItem"
        Me.LaunchInWebrowserToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.LaunchInWebrowserToolStripMenuItem.Text = "LaunchWebrowser"
        '
        'imageList1
        '
        Me.imageList1.ImageStream = CType(resources.GetObject("imageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.imageList1.Images.SetKeyName(0, "003-folder_1.gif")
        Me.imageList1.Images.SetKeyName(1, "001-doc.gif")
        Me.imageList1.Images.SetKeyName(2, "burn.png")
        Me.imageList1.Images.SetKeyName(3, "documents.png")
        Me.imageList1.Images.SetKeyName(4, "downloads.png")
        Me.imageList1.Images.SetKeyName(5, "internet.png")
        Me.imageList1.Images.SetKeyName(6, "likes.png")
        Me.imageList1.Images.SetKeyName(7, "movies.png")
        Me.imageList1.Images.SetKeyName(8, "music.png")
        Me.imageList1.Images.SetKeyName(9, "pictures.png")
        Me.imageList1.Images.SetKeyName(10, "user.png")
        Me.imageList1.Images.SetKeyName(11, "ai.png")
        Me.imageList1.Images.SetKeyName(12, "avi.png")
        Me.imageList1.Images.SetKeyName(13, "dll.png")
        Me.imageList1.Images.SetKeyName(14, "dmg.png")
        Me.imageList1.Images.SetKeyName(15, "excel.png")
        Me.imageList1.Images.SetKeyName(16, "exe.png")
        Me.imageList1.Images.SetKeyName(17, "flv.png")
        Me.imageList1.Images.SetKeyName(18, "gif.png")
        Me.imageList1.Images.SetKeyName(19, "jpg.png")
        Me.imageList1.Images.SetKeyName(20, "mov.png")
        Me.imageList1.Images.SetKeyName(21, "mpg.png")
        Me.imageList1.Images.SetKeyName(22, "pdf.png")
        Me.imageList1.Images.SetKeyName(23, "png.png")
        Me.imageList1.Images.SetKeyName(24, "powerpoint.png")
        Me.imageList1.Images.SetKeyName(25, "psd.png")
        Me.imageList1.Images.SetKeyName(26, "rar.png")
        Me.imageList1.Images.SetKeyName(27, "scv.png")
        Me.imageList1.Images.SetKeyName(28, "wma.png")
        Me.imageList1.Images.SetKeyName(29, "word.png")
        Me.imageList1.Images.SetKeyName(30, "zip.png")
        Me.imageList1.Images.SetKeyName(31, "file.png")
        Me.imageList1.Images.SetKeyName(32, "folder.png")
        '
        'lstmusicplay
        '
        Me.lstmusicplay.AllowDrop = True
        Me.lstmusicplay.BackColor = System.Drawing.Color.NavajoWhite
        Me.lstmusicplay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colfileName, Me.collength, Me.colLocation, Me.coltype, Me.colsize, Me.colalbum, Me.colrate, Me.coldateacc, Me.coldatemod, Me.colrating})
        Me.lstmusicplay.ContextMenuStrip = Me.mnuplaylistview
        Me.lstmusicplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstmusicplay.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstmusicplay.FullRowSelect = True
        Me.lstmusicplay.GridLines = True
        Me.lstmusicplay.HideSelection = False
        Me.lstmusicplay.Location = New System.Drawing.Point(0, 0)
        Me.lstmusicplay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lstmusicplay.Name = "lstmusicplay"
        Me.lstmusicplay.Size = New System.Drawing.Size(430, 286)
        Me.lstmusicplay.TabIndex = 1
        Me.lstmusicplay.UseCompatibleStateImageBehavior = False
        '
        'colfileName
        '
        Me.colfileName.Text = "File Name"
        '
        'collength
        '
        Me.collength.DisplayIndex = 3
        Me.collength.Text = "Length"
        '
        'colLocation
        '
        Me.colLocation.Text = "Type"
        '
        'coltype
        '
        Me.coltype.DisplayIndex = 1
        Me.coltype.Text = "Location"
        '
        'colsize
        '
        Me.colsize.Text = "Size"
        '
        'colalbum
        '
        Me.colalbum.Text = "Album"
        '
        'colrate
        '
        Me.colrate.Text = "Rate"
        '
        'coldateacc
        '
        Me.coldateacc.Text = "Date Accessed"
        '
        'coldatemod
        '
        Me.coldatemod.Text = "Date Modified"
        '
        'colrating
        '
        Me.colrating.Text = "Rating"
        '
        'mnuplaylistview
        '
        Me.mnuplaylistview.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnuplaylistview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.PlaySelectedToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem2, Me.ToolStripSeparator2, Me.ToolStripMenuItem5, Me.ToolStripSeparator6, Me.ClearStripMenuItem10, Me.ToolStripSeparator7, Me.statsStripMenuItem11})
        Me.mnuplaylistview.Name = "mnuplaylistview"
        Me.mnuplaylistview.Size = New System.Drawing.Size(214, 172)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(213, 24)
        Me.ToolStripMenuItem1.Text = "Play All"
        '
        'PlaySelectedToolStripMenuItem
        '
        Me.PlaySelectedToolStripMenuItem.Name = "PlaySelectedToolStripMenuItem"
        Me.PlaySelectedToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.PlaySelectedToolStripMenuItem.Text = "Play Selected "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(213, 24)
        Me.ToolStripMenuItem2.Text = "MusicList"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(169, 24)
        Me.ToolStripMenuItem6.Text = "Play MusicList"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(169, 24)
        Me.ToolStripMenuItem3.Text = "Add To List"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(169, 24)
        Me.ToolStripMenuItem4.Text = "Save List"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromPlayToolStripMenuItem, Me.FromMusicListToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(213, 24)
        Me.ToolStripMenuItem5.Text = "Remove Selected"
        '
        'FromPlayToolStripMenuItem
        '
        Me.FromPlayToolStripMenuItem.Name = "FromPlayToolStripMenuItem"
        Me.FromPlayToolStripMenuItem.Size = New System.Drawing.Size(176, 24)
        Me.FromPlayToolStripMenuItem.Text = "From Play"
        '
        'FromMusicListToolStripMenuItem
        '
        Me.FromMusicListToolStripMenuItem.Name = "FromMusicListToolStripMenuItem"
        Me.FromMusicListToolStripMenuItem.Size = New System.Drawing.Size(176, 24)
        Me.FromMusicListToolStripMenuItem.Text = "From MusicList"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(210, 6)
        '
        'ClearStripMenuItem10
        '
        Me.ClearStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YesClearToolStripMenuItem})
        Me.ClearStripMenuItem10.Name = "ClearStripMenuItem10"
        Me.ClearStripMenuItem10.Size = New System.Drawing.Size(213, 24)
        Me.ClearStripMenuItem10.Text = "ClearNowPlayingList"
        '
        'YesClearToolStripMenuItem
        '
        Me.YesClearToolStripMenuItem.Name = "YesClearToolStripMenuItem"
        Me.YesClearToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.YesClearToolStripMenuItem.Text = "Yes Clear"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(210, 6)
        '
        'statsStripMenuItem11
        '
        Me.statsStripMenuItem11.Name = "statsStripMenuItem11"
        Me.statsStripMenuItem11.Size = New System.Drawing.Size(213, 24)
        Me.statsStripMenuItem11.Text = "Stats"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.ContextMenuStrip = Me.webbrowsercontmenu
        Me.WebBrowser2.Location = New System.Drawing.Point(102, 96)
        Me.WebBrowser2.Margin = New System.Windows.Forms.Padding(4)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(27, 25)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(27, 25)
        Me.WebBrowser2.TabIndex = 10
        Me.WebBrowser2.Url = New System.Uri("http://www.homepage-site.example/", System.UriKind.Absolute)
        Me.WebBrowser2.Visible = False
        '
        'webbrowsercontmenu
        '
        Me.webbrowsercontmenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.webbrowsercontmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenInNewTabToolStripMenuItem, Me.AddToFavsToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.mnuprintdialog, Me.SaveAsToolStripMenuItem, Me.CopyToolStripMenuItem, Me.mnupagecache, Me.ViewSourceToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.BackToolStripMenuItem})
        Me.webbrowsercontmenu.Name = "webbrowsercontmenu"
        Me.webbrowsercontmenu.Size = New System.Drawing.Size(194, 292)
        '
        'OpenInNewTabToolStripMenuItem
        '
        Me.OpenInNewTabToolStripMenuItem.Name = "OpenInNewTabToolStripMenuItem"
        Me.OpenInNewTabToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.OpenInNewTabToolStripMenuItem.Text = "Open in New Tab"
        '
        'AddToFavsToolStripMenuItem
        '
        Me.AddToFavsToolStripMenuItem.Name = "AddToFavsToolStripMenuItem"
        Me.AddToFavsToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.AddToFavsToolStripMenuItem.Text = "Add to Favs"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'mnuprintdialog
        '
        Me.mnuprintdialog.Name = "mnuprintdialog"
        Me.mnuprintdialog.Size = New System.Drawing.Size(193, 24)
        Me.mnuprintdialog.Text = "Printdialog"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.SaveAsToolStripMenuItem.Text = "Save as"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnucopyweb, Me.mnupasteweb, Me.mnucutweb})
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.CopyToolStripMenuItem.Text = "Edit"
        '
        'mnucopyweb
        '
        Me.mnucopyweb.Name = "mnucopyweb"
        Me.mnucopyweb.Size = New System.Drawing.Size(113, 24)
        Me.mnucopyweb.Text = "Copy"
        '
        'mnupasteweb
        '
        Me.mnupasteweb.Name = "mnupasteweb"
        Me.mnupasteweb.Size = New System.Drawing.Size(113, 24)
        Me.mnupasteweb.Text = "Paste"
        '
        'mnucutweb
        '
        Me.mnucutweb.Name = "mnucutweb"
        Me.mnucutweb.Size = New System.Drawing.Size(113, 24)
        Me.mnucutweb.Text = "Cut"
        '
        'mnupagecache
        '
        Me.mnupagecache.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUseCachePage, Me.mnuRegainPageAgain, Me.mnuRegainIfExpired})
        Me.mnupagecache.Name = "mnupagecache"
    End Sub

End Class
