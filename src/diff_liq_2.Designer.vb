<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class diff_liq_2
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diff_liq_2))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._diff_lq_52 = New System.Windows.Forms.TextBox
        Me._diff_lq_53 = New System.Windows.Forms.TextBox
        Me._diff_lq_49 = New System.Windows.Forms.TextBox
        Me._diff_lq_50 = New System.Windows.Forms.TextBox
        Me._diff_lq_51 = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me._diff_lq_40 = New System.Windows.Forms.TextBox
        Me._diff_lq_41 = New System.Windows.Forms.TextBox
        Me._diff_lq_42 = New System.Windows.Forms.TextBox
        Me._diff_lq_43 = New System.Windows.Forms.TextBox
        Me._diff_lq_44 = New System.Windows.Forms.TextBox
        Me._diff_lq_45 = New System.Windows.Forms.TextBox
        Me._diff_lq_46 = New System.Windows.Forms.TextBox
        Me._diff_lq_47 = New System.Windows.Forms.TextBox
        Me._diff_lq_48 = New System.Windows.Forms.TextBox
        Me._diff_lq_39 = New System.Windows.Forms.TextBox
        Me._diff_lq_38 = New System.Windows.Forms.TextBox
        Me._diff_lq_37 = New System.Windows.Forms.TextBox
        Me._diff_lq_36 = New System.Windows.Forms.TextBox
        Me._diff_lq_35 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Label1_57 = New System.Windows.Forms.Label
        Me._Label1_58 = New System.Windows.Forms.Label
        Me._Label1_54 = New System.Windows.Forms.Label
        Me._Label1_55 = New System.Windows.Forms.Label
        Me._Label1_56 = New System.Windows.Forms.Label
        Me._Label1_40 = New System.Windows.Forms.Label
        Me._Label1_41 = New System.Windows.Forms.Label
        Me._Label1_42 = New System.Windows.Forms.Label
        Me._Label1_43 = New System.Windows.Forms.Label
        Me._Label1_44 = New System.Windows.Forms.Label
        Me._Label1_45 = New System.Windows.Forms.Label
        Me._Label1_46 = New System.Windows.Forms.Label
        Me._Label1_47 = New System.Windows.Forms.Label
        Me._Label1_48 = New System.Windows.Forms.Label
        Me._Label1_49 = New System.Windows.Forms.Label
        Me._Label1_50 = New System.Windows.Forms.Label
        Me._Label1_51 = New System.Windows.Forms.Label
        Me._Label1_52 = New System.Windows.Forms.Label
        Me._Label1_53 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        '_diff_lq_52
        '
        Me._diff_lq_52.AcceptsReturn = True
        Me._diff_lq_52.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_52.Location = New System.Drawing.Point(259, 544)
        Me._diff_lq_52.MaxLength = 0
        Me._diff_lq_52.Name = "_diff_lq_52"
        Me._diff_lq_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_52.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_52.TabIndex = 18
        '
        '_diff_lq_53
        '
        Me._diff_lq_53.AcceptsReturn = True
        Me._diff_lq_53.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_53.Location = New System.Drawing.Point(259, 590)
        Me._diff_lq_53.MaxLength = 0
        Me._diff_lq_53.Name = "_diff_lq_53"
        Me._diff_lq_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_53.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_53.TabIndex = 19
        '
        '_diff_lq_49
        '
        Me._diff_lq_49.AcceptsReturn = True
        Me._diff_lq_49.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_49.Location = New System.Drawing.Point(259, 390)
        Me._diff_lq_49.MaxLength = 0
        Me._diff_lq_49.Name = "_diff_lq_49"
        Me._diff_lq_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_49.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_49.TabIndex = 15
        '
        '_diff_lq_50
        '
        Me._diff_lq_50.AcceptsReturn = True
        Me._diff_lq_50.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_50.Location = New System.Drawing.Point(259, 434)
        Me._diff_lq_50.MaxLength = 0
        Me._diff_lq_50.Name = "_diff_lq_50"
        Me._diff_lq_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_50.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_50.TabIndex = 16
        '
        '_diff_lq_51
        '
        Me._diff_lq_51.AcceptsReturn = True
        Me._diff_lq_51.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_51.Location = New System.Drawing.Point(259, 484)
        Me._diff_lq_51.MaxLength = 0
        Me._diff_lq_51.Name = "_diff_lq_51"
        Me._diff_lq_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_51.Size = New System.Drawing.Size(29, 29)
        Me._diff_lq_51.TabIndex = 17
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(474, 569)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(109, 43)
        Me.Command1.TabIndex = 33
        Me.Command1.Text = "&Okay"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_diff_lq_40
        '
        Me._diff_lq_40.AcceptsReturn = True
        Me._diff_lq_40.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_40.Location = New System.Drawing.Point(259, 267)
        Me._diff_lq_40.MaxLength = 0
        Me._diff_lq_40.Name = "_diff_lq_40"
        Me._diff_lq_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_40.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_40.TabIndex = 5
        '
        '_diff_lq_41
        '
        Me._diff_lq_41.AcceptsReturn = True
        Me._diff_lq_41.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_41.Location = New System.Drawing.Point(259, 308)
        Me._diff_lq_41.MaxLength = 0
        Me._diff_lq_41.Name = "_diff_lq_41"
        Me._diff_lq_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_41.Size = New System.Drawing.Size(29, 29)
        Me._diff_lq_41.TabIndex = 6
        '
        '_diff_lq_42
        '
        Me._diff_lq_42.AcceptsReturn = True
        Me._diff_lq_42.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_42.Location = New System.Drawing.Point(558, 82)
        Me._diff_lq_42.MaxLength = 0
        Me._diff_lq_42.Name = "_diff_lq_42"
        Me._diff_lq_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_42.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_42.TabIndex = 7
        '
        '_diff_lq_43
        '
        Me._diff_lq_43.AcceptsReturn = True
        Me._diff_lq_43.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_43.Location = New System.Drawing.Point(558, 121)
        Me._diff_lq_43.MaxLength = 0
        Me._diff_lq_43.Name = "_diff_lq_43"
        Me._diff_lq_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_43.Size = New System.Drawing.Size(29, 29)
        Me._diff_lq_43.TabIndex = 8
        '
        '_diff_lq_44
        '
        Me._diff_lq_44.AcceptsReturn = True
        Me._diff_lq_44.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_44.Location = New System.Drawing.Point(558, 162)
        Me._diff_lq_44.MaxLength = 0
        Me._diff_lq_44.Name = "_diff_lq_44"
        Me._diff_lq_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_44.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_44.TabIndex = 9
        '
        '_diff_lq_45
        '
        Me._diff_lq_45.AcceptsReturn = True
        Me._diff_lq_45.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_45.Location = New System.Drawing.Point(558, 201)
        Me._diff_lq_45.MaxLength = 0
        Me._diff_lq_45.Name = "_diff_lq_45"
        Me._diff_lq_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_45.Size = New System.Drawing.Size(29, 29)
        Me._diff_lq_45.TabIndex = 10
        '
        '_diff_lq_46
        '
        Me._diff_lq_46.AcceptsReturn = True
        Me._diff_lq_46.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_46.Location = New System.Drawing.Point(558, 247)
        Me._diff_lq_46.MaxLength = 0
        Me._diff_lq_46.Name = "_diff_lq_46"
        Me._diff_lq_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_46.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_46.TabIndex = 11
        '
        '_diff_lq_47
        '
        Me._diff_lq_47.AcceptsReturn = True
        Me._diff_lq_47.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_47.Location = New System.Drawing.Point(558, 292)
        Me._diff_lq_47.MaxLength = 0
        Me._diff_lq_47.Name = "_diff_lq_47"
        Me._diff_lq_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_47.Size = New System.Drawing.Size(29, 29)
        Me._diff_lq_47.TabIndex = 12
        '
        '_diff_lq_48
        '
        Me._diff_lq_48.AcceptsReturn = True
        Me._diff_lq_48.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_48.Location = New System.Drawing.Point(259, 352)
        Me._diff_lq_48.MaxLength = 0
        Me._diff_lq_48.Name = "_diff_lq_48"
        Me._diff_lq_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_48.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_48.TabIndex = 14
        '
        '_diff_lq_39
        '
        Me._diff_lq_39.AcceptsReturn = True
        Me._diff_lq_39.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_39.Location = New System.Drawing.Point(259, 225)
        Me._diff_lq_39.MaxLength = 0
        Me._diff_lq_39.Name = "_diff_lq_39"
        Me._diff_lq_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_39.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_39.TabIndex = 4
        '
        '_diff_lq_38
        '
        Me._diff_lq_38.AcceptsReturn = True
        Me._diff_lq_38.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_38.Location = New System.Drawing.Point(259, 192)
        Me._diff_lq_38.MaxLength = 0
        Me._diff_lq_38.Name = "_diff_lq_38"
        Me._diff_lq_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_38.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_38.TabIndex = 3
        '
        '_diff_lq_37
        '
        Me._diff_lq_37.AcceptsReturn = True
        Me._diff_lq_37.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_37.Location = New System.Drawing.Point(259, 156)
        Me._diff_lq_37.MaxLength = 0
        Me._diff_lq_37.Name = "_diff_lq_37"
        Me._diff_lq_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_37.Size = New System.Drawing.Size(29, 31)
        Me._diff_lq_37.TabIndex = 2
        '
        '_diff_lq_36
        '
        Me._diff_lq_36.AcceptsReturn = True
        Me._diff_lq_36.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_36.Location = New System.Drawing.Point(259, 118)
        Me._diff_lq_36.MaxLength = 0
        Me._diff_lq_36.Name = "_diff_lq_36"
        Me._diff_lq_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_36.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_36.TabIndex = 1
        '
        '_diff_lq_35
        '
        Me._diff_lq_35.AcceptsReturn = True
        Me._diff_lq_35.BackColor = System.Drawing.SystemColors.Window
        Me._diff_lq_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._diff_lq_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._diff_lq_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me._diff_lq_35.Location = New System.Drawing.Point(259, 80)
        Me._diff_lq_35.MaxLength = 0
        Me._diff_lq_35.Name = "_diff_lq_35"
        Me._diff_lq_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._diff_lq_35.Size = New System.Drawing.Size(29, 30)
        Me._diff_lq_35.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(6, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(593, 61)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
            " when completed."
        '
        '_Label1_57
        '
        Me._Label1_57.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_57.Location = New System.Drawing.Point(8, 540)
        Me._Label1_57.Name = "_Label1_57"
        Me._Label1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_57.Size = New System.Drawing.Size(239, 32)
        Me._Label1_57.TabIndex = 39
        Me._Label1_57.Text = "Naphthalene ring"
        '
        '_Label1_58
        '
        Me._Label1_58.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_58.Location = New System.Drawing.Point(8, 582)
        Me._Label1_58.Name = "_Label1_58"
        Me._Label1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_58.Size = New System.Drawing.Size(240, 32)
        Me._Label1_58.TabIndex = 38
        Me._Label1_58.Text = "Anthracene ring"
        '
        '_Label1_54
        '
        Me._Label1_54.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_54.Location = New System.Drawing.Point(8, 388)
        Me._Label1_54.Name = "_Label1_54"
        Me._Label1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_54.Size = New System.Drawing.Size(237, 32)
        Me._Label1_54.TabIndex = 37
        Me._Label1_54.Text = "four-membered ring"
        '
        '_Label1_55
        '
        Me._Label1_55.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_55.Location = New System.Drawing.Point(8, 432)
        Me._Label1_55.Name = "_Label1_55"
        Me._Label1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_55.Size = New System.Drawing.Size(240, 33)
        Me._Label1_55.TabIndex = 36
        Me._Label1_55.Text = "five-membered ring"
        '
        '_Label1_56
        '
        Me._Label1_56.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_56.Location = New System.Drawing.Point(8, 476)
        Me._Label1_56.Name = "_Label1_56"
        Me._Label1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_56.Size = New System.Drawing.Size(245, 53)
        Me._Label1_56.TabIndex = 35
        Me._Label1_56.Text = "six-membered ring e.g. benzene,cyclohexane,pyridine"
        '
        '_Label1_40
        '
        Me._Label1_40.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_40.Location = New System.Drawing.Point(13, 80)
        Me._Label1_40.Name = "_Label1_40"
        Me._Label1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_40.Size = New System.Drawing.Size(225, 32)
        Me._Label1_40.TabIndex = 32
        Me._Label1_40.Text = "CI, terminal, as in RCI"
        '
        '_Label1_41
        '
        Me._Label1_41.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_41.Location = New System.Drawing.Point(11, 116)
        Me._Label1_41.Name = "_Label1_41"
        Me._Label1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_41.Size = New System.Drawing.Size(225, 32)
        Me._Label1_41.TabIndex = 31
        Me._Label1_41.Text = "Cl, medial as in R-CHCI-R"
        '
        '_Label1_42
        '
        Me._Label1_42.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_42.Location = New System.Drawing.Point(14, 156)
        Me._Label1_42.Name = "_Label1_42"
        Me._Label1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_42.Size = New System.Drawing.Size(222, 31)
        Me._Label1_42.TabIndex = 30
        Me._Label1_42.Text = "N2, double - bonded"
        '
        '_Label1_43
        '
        Me._Label1_43.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_43.Location = New System.Drawing.Point(11, 190)
        Me._Label1_43.Name = "_Label1_43"
        Me._Label1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_43.Size = New System.Drawing.Size(225, 30)
        Me._Label1_43.TabIndex = 29
        Me._Label1_43.Text = "N2 triply bonded as in nitriles"
        '
        '_Label1_44
        '
        Me._Label1_44.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_44.Location = New System.Drawing.Point(11, 228)
        Me._Label1_44.Name = "_Label1_44"
        Me._Label1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_44.Size = New System.Drawing.Size(225, 32)
        Me._Label1_44.TabIndex = 28
        Me._Label1_44.Text = "N2, in primary amines,RNH2"
        '
        '_Label1_45
        '
        Me._Label1_45.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_45.Location = New System.Drawing.Point(13, 267)
        Me._Label1_45.Name = "_Label1_45"
        Me._Label1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_45.Size = New System.Drawing.Size(223, 32)
        Me._Label1_45.TabIndex = 27
        Me._Label1_45.Text = "N2, in secondary amines, R2NH"
        '
        '_Label1_46
        '
        Me._Label1_46.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_46.Location = New System.Drawing.Point(11, 308)
        Me._Label1_46.Name = "_Label1_46"
        Me._Label1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_46.Size = New System.Drawing.Size(225, 30)
        Me._Label1_46.TabIndex = 26
        Me._Label1_46.Text = "N2, in tertiary amines, R3N"
        '
        '_Label1_47
        '
        Me._Label1_47.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_47.Location = New System.Drawing.Point(308, 82)
        Me._Label1_47.Name = "_Label1_47"
        Me._Label1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_47.Size = New System.Drawing.Size(240, 30)
        Me._Label1_47.TabIndex = 25
        Me._Label1_47.Text = "Oxygen, apart from below"
        '
        '_Label1_48
        '
        Me._Label1_48.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_48.Location = New System.Drawing.Point(308, 119)
        Me._Label1_48.Name = "_Label1_48"
        Me._Label1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_48.Size = New System.Drawing.Size(244, 34)
        Me._Label1_48.TabIndex = 24
        Me._Label1_48.Text = "Oxygen in methyl esters"
        '
        '_Label1_49
        '
        Me._Label1_49.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_49.Location = New System.Drawing.Point(308, 158)
        Me._Label1_49.Name = "_Label1_49"
        Me._Label1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_49.Size = New System.Drawing.Size(243, 33)
        Me._Label1_49.TabIndex = 23
        Me._Label1_49.Text = "Oxygen in methyl ethers"
        '
        '_Label1_50
        '
        Me._Label1_50.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_50.Location = New System.Drawing.Point(308, 201)
        Me._Label1_50.Name = "_Label1_50"
        Me._Label1_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_50.Size = New System.Drawing.Size(244, 40)
        Me._Label1_50.TabIndex = 22
        Me._Label1_50.Text = "Oxygen in higher esters, ethers"
        '
        '_Label1_51
        '
        Me._Label1_51.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_51.Location = New System.Drawing.Point(308, 244)
        Me._Label1_51.Name = "_Label1_51"
        Me._Label1_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_51.Size = New System.Drawing.Size(243, 35)
        Me._Label1_51.TabIndex = 21
        Me._Label1_51.Text = "Oxygen in acids"
        '
        '_Label1_52
        '
        Me._Label1_52.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_52.Location = New System.Drawing.Point(308, 294)
        Me._Label1_52.Name = "_Label1_52"
        Me._Label1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_52.Size = New System.Drawing.Size(240, 33)
        Me._Label1_52.TabIndex = 20
        Me._Label1_52.Text = "Oxygen in union with S,P,N"
        '
        '_Label1_53
        '
        Me._Label1_53.BackColor = System.Drawing.SystemColors.Window
        Me._Label1_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_53.Location = New System.Drawing.Point(8, 348)
        Me._Label1_53.Name = "_Label1_53"
        Me._Label1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_53.Size = New System.Drawing.Size(240, 38)
        Me._Label1_53.TabIndex = 13
        Me._Label1_53.Text = "three-membered ring"
        '
        'diff_liq_2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(598, 621)
        Me.Controls.Add(Me._diff_lq_52)
        Me.Controls.Add(Me._diff_lq_53)
        Me.Controls.Add(Me._diff_lq_49)
        Me.Controls.Add(Me._diff_lq_50)
        Me.Controls.Add(Me._diff_lq_51)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._diff_lq_40)
        Me.Controls.Add(Me._diff_lq_41)
        Me.Controls.Add(Me._diff_lq_42)
        Me.Controls.Add(Me._diff_lq_43)
        Me.Controls.Add(Me._diff_lq_44)
        Me.Controls.Add(Me._diff_lq_45)
        Me.Controls.Add(Me._diff_lq_46)
        Me.Controls.Add(Me._diff_lq_47)
        Me.Controls.Add(Me._diff_lq_48)
        Me.Controls.Add(Me._diff_lq_39)
        Me.Controls.Add(Me._diff_lq_38)
        Me.Controls.Add(Me._diff_lq_37)
        Me.Controls.Add(Me._diff_lq_36)
        Me.Controls.Add(Me._diff_lq_35)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Label1_57)
        Me.Controls.Add(Me._Label1_58)
        Me.Controls.Add(Me._Label1_54)
        Me.Controls.Add(Me._Label1_55)
        Me.Controls.Add(Me._Label1_56)
        Me.Controls.Add(Me._Label1_40)
        Me.Controls.Add(Me._Label1_41)
        Me.Controls.Add(Me._Label1_42)
        Me.Controls.Add(Me._Label1_43)
        Me.Controls.Add(Me._Label1_44)
        Me.Controls.Add(Me._Label1_45)
        Me.Controls.Add(Me._Label1_46)
        Me.Controls.Add(Me._Label1_47)
        Me.Controls.Add(Me._Label1_48)
        Me.Controls.Add(Me._Label1_49)
        Me.Controls.Add(Me._Label1_50)
        Me.Controls.Add(Me._Label1_51)
        Me.Controls.Add(Me._Label1_52)
        Me.Controls.Add(Me._Label1_53)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diff_liq_2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oxygen/Ring Structures"
        Me.ResumeLayout(False)

    End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _diff_lq_52 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_53 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_49 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_50 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_51 As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _diff_lq_40 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_41 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_42 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_43 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_44 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_45 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_46 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_47 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_48 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_39 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_38 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_37 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_36 As System.Windows.Forms.TextBox
	Public WithEvents _diff_lq_35 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label1_57 As System.Windows.Forms.Label
	Public WithEvents _Label1_58 As System.Windows.Forms.Label
	Public WithEvents _Label1_54 As System.Windows.Forms.Label
	Public WithEvents _Label1_55 As System.Windows.Forms.Label
	Public WithEvents _Label1_56 As System.Windows.Forms.Label
	Public WithEvents _Label1_40 As System.Windows.Forms.Label
	Public WithEvents _Label1_41 As System.Windows.Forms.Label
	Public WithEvents _Label1_42 As System.Windows.Forms.Label
	Public WithEvents _Label1_43 As System.Windows.Forms.Label
	Public WithEvents _Label1_44 As System.Windows.Forms.Label
	Public WithEvents _Label1_45 As System.Windows.Forms.Label
	Public WithEvents _Label1_46 As System.Windows.Forms.Label
	Public WithEvents _Label1_47 As System.Windows.Forms.Label
	Public WithEvents _Label1_48 As System.Windows.Forms.Label
	Public WithEvents _Label1_49 As System.Windows.Forms.Label
	Public WithEvents _Label1_50 As System.Windows.Forms.Label
	Public WithEvents _Label1_51 As System.Windows.Forms.Label
	Public WithEvents _Label1_52 As System.Windows.Forms.Label
	Public WithEvents _Label1_53 As System.Windows.Forms.Label
#End Region 
End Class
