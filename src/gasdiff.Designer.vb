<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class gasdiff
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
		Me.Command1 = New System.Windows.Forms.Button
		Me.Label5 = New System.Windows.Forms.Label
		Me._gas_d_0 = New System.Windows.Forms.TextBox
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._gas_d_1 = New System.Windows.Forms.TextBox
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._gas_d_2 = New System.Windows.Forms.TextBox
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._gas_d_3 = New System.Windows.Forms.TextBox
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._gas_d_4 = New System.Windows.Forms.TextBox
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._gas_d_5 = New System.Windows.Forms.TextBox
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._gas_d_6 = New System.Windows.Forms.TextBox
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._gas_d_7 = New System.Windows.Forms.TextBox
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._gas_d_8 = New System.Windows.Forms.TextBox
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._gas_d_9 = New System.Windows.Forms.TextBox
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._gas_d_10 = New System.Windows.Forms.TextBox
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._gas_d_11 = New System.Windows.Forms.TextBox
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._gas_d_12 = New System.Windows.Forms.TextBox
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._gas_d_13 = New System.Windows.Forms.TextBox
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._gas_d_14 = New System.Windows.Forms.TextBox
		Me._Label1_14 = New System.Windows.Forms.Label
		Me._gas_d_15 = New System.Windows.Forms.TextBox
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._gas_d_16 = New System.Windows.Forms.TextBox
		Me._Label1_16 = New System.Windows.Forms.Label
		Me._gas_d_17 = New System.Windows.Forms.TextBox
		Me._Label1_17 = New System.Windows.Forms.Label
		Me._gas_d_18 = New System.Windows.Forms.TextBox
		Me._Label1_18 = New System.Windows.Forms.Label
		Me._gas_d_19 = New System.Windows.Forms.TextBox
		Me._Label1_19 = New System.Windows.Forms.Label
		Me._gas_d_20 = New System.Windows.Forms.TextBox
		Me._Label1_20 = New System.Windows.Forms.Label
		Me._gas_d_21 = New System.Windows.Forms.TextBox
		Me._Label1_21 = New System.Windows.Forms.Label
		Me._gas_d_22 = New System.Windows.Forms.TextBox
		Me._Label1_22 = New System.Windows.Forms.Label
		Me._gas_d_23 = New System.Windows.Forms.TextBox
		Me._Label1_23 = New System.Windows.Forms.Label
		Me._gas_d_24 = New System.Windows.Forms.TextBox
		Me._Label1_24 = New System.Windows.Forms.Label
		Me._gas_d_25 = New System.Windows.Forms.TextBox
		Me._Label1_25 = New System.Windows.Forms.Label
		Me._gas_d_26 = New System.Windows.Forms.TextBox
		Me._Label1_26 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Label5
		'
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(6, 10)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(588, 40)
		Me.Label5.TabIndex = 28
		Me.Label5.Text = "Enter the number of each atom or group in the component (atoms and rings: left), or the simple molecule (right). Click the ""Okay"" button to confirm when completed."
		Me._Label1_0.Location = New System.Drawing.Point(8, 59)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.Size = New System.Drawing.Size(230, 22)
		Me._Label1_0.TabIndex = 29
		Me._Label1_0.Text = "Carbon, C"
		Me._gas_d_0.Location = New System.Drawing.Point(244, 56)
		Me._gas_d_0.Name = "_gas_d_0"
		Me._gas_d_0.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_0.TabIndex = 0
		Me._Label1_1.Location = New System.Drawing.Point(8, 89)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.Size = New System.Drawing.Size(230, 22)
		Me._Label1_1.TabIndex = 30
		Me._Label1_1.Text = "Hydrogen, H"
		Me._gas_d_1.Location = New System.Drawing.Point(244, 86)
		Me._gas_d_1.Name = "_gas_d_1"
		Me._gas_d_1.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_1.TabIndex = 1
		Me._Label1_2.Location = New System.Drawing.Point(8, 119)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.Size = New System.Drawing.Size(230, 22)
		Me._Label1_2.TabIndex = 31
		Me._Label1_2.Text = "Oxygen, O"
		Me._gas_d_2.Location = New System.Drawing.Point(244, 116)
		Me._gas_d_2.Name = "_gas_d_2"
		Me._gas_d_2.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_2.TabIndex = 2
		Me._Label1_3.Location = New System.Drawing.Point(8, 149)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.Size = New System.Drawing.Size(230, 22)
		Me._Label1_3.TabIndex = 32
		Me._Label1_3.Text = "Nitrogen, N"
		Me._gas_d_3.Location = New System.Drawing.Point(244, 146)
		Me._gas_d_3.Name = "_gas_d_3"
		Me._gas_d_3.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_3.TabIndex = 3
		Me._Label1_4.Location = New System.Drawing.Point(8, 179)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.Size = New System.Drawing.Size(230, 22)
		Me._Label1_4.TabIndex = 33
		Me._Label1_4.Text = "Chlorine, Cl"
		Me._gas_d_4.Location = New System.Drawing.Point(244, 176)
		Me._gas_d_4.Name = "_gas_d_4"
		Me._gas_d_4.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_4.TabIndex = 4
		Me._Label1_5.Location = New System.Drawing.Point(8, 209)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.Size = New System.Drawing.Size(230, 22)
		Me._Label1_5.TabIndex = 34
		Me._Label1_5.Text = "Sulphur, S"
		Me._gas_d_5.Location = New System.Drawing.Point(244, 206)
		Me._gas_d_5.Name = "_gas_d_5"
		Me._gas_d_5.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_5.TabIndex = 5
		Me._Label1_6.Location = New System.Drawing.Point(8, 239)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.Size = New System.Drawing.Size(230, 22)
		Me._Label1_6.TabIndex = 35
		Me._Label1_6.Text = "Aromatic ring"
		Me._gas_d_6.Location = New System.Drawing.Point(244, 236)
		Me._gas_d_6.Name = "_gas_d_6"
		Me._gas_d_6.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_6.TabIndex = 6
		Me._Label1_7.Location = New System.Drawing.Point(8, 269)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.Size = New System.Drawing.Size(230, 22)
		Me._Label1_7.TabIndex = 36
		Me._Label1_7.Text = "Heterocyclic ring"
		Me._gas_d_7.Location = New System.Drawing.Point(244, 266)
		Me._gas_d_7.Name = "_gas_d_7"
		Me._gas_d_7.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_7.TabIndex = 7
		Me._Label1_8.Location = New System.Drawing.Point(308, 59)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.Size = New System.Drawing.Size(230, 22)
		Me._Label1_8.TabIndex = 37
		Me._Label1_8.Text = "Hydrogen, H2"
		Me._gas_d_8.Location = New System.Drawing.Point(544, 56)
		Me._gas_d_8.Name = "_gas_d_8"
		Me._gas_d_8.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_8.TabIndex = 8
		Me._Label1_9.Location = New System.Drawing.Point(308, 89)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.Size = New System.Drawing.Size(230, 22)
		Me._Label1_9.TabIndex = 38
		Me._Label1_9.Text = "Deuterium, D2"
		Me._gas_d_9.Location = New System.Drawing.Point(544, 86)
		Me._gas_d_9.Name = "_gas_d_9"
		Me._gas_d_9.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_9.TabIndex = 9
		Me._Label1_10.Location = New System.Drawing.Point(308, 119)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.Size = New System.Drawing.Size(230, 22)
		Me._Label1_10.TabIndex = 39
		Me._Label1_10.Text = "Helium, He"
		Me._gas_d_10.Location = New System.Drawing.Point(544, 116)
		Me._gas_d_10.Name = "_gas_d_10"
		Me._gas_d_10.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_10.TabIndex = 10
		Me._Label1_11.Location = New System.Drawing.Point(308, 149)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.Size = New System.Drawing.Size(230, 22)
		Me._Label1_11.TabIndex = 40
		Me._Label1_11.Text = "Nitrogen, N2"
		Me._gas_d_11.Location = New System.Drawing.Point(544, 146)
		Me._gas_d_11.Name = "_gas_d_11"
		Me._gas_d_11.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_11.TabIndex = 11
		Me._Label1_12.Location = New System.Drawing.Point(308, 179)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.Size = New System.Drawing.Size(230, 22)
		Me._Label1_12.TabIndex = 41
		Me._Label1_12.Text = "Oxygen, O2"
		Me._gas_d_12.Location = New System.Drawing.Point(544, 176)
		Me._gas_d_12.Name = "_gas_d_12"
		Me._gas_d_12.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_12.TabIndex = 12
		Me._Label1_13.Location = New System.Drawing.Point(308, 209)
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_13.Size = New System.Drawing.Size(230, 22)
		Me._Label1_13.TabIndex = 42
		Me._Label1_13.Text = "Air"
		Me._gas_d_13.Location = New System.Drawing.Point(544, 206)
		Me._gas_d_13.Name = "_gas_d_13"
		Me._gas_d_13.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_13.TabIndex = 13
		Me._Label1_14.Location = New System.Drawing.Point(308, 239)
		Me._Label1_14.Name = "_Label1_14"
		Me._Label1_14.Size = New System.Drawing.Size(230, 22)
		Me._Label1_14.TabIndex = 43
		Me._Label1_14.Text = "Argon, Ar"
		Me._gas_d_14.Location = New System.Drawing.Point(544, 236)
		Me._gas_d_14.Name = "_gas_d_14"
		Me._gas_d_14.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_14.TabIndex = 14
		Me._Label1_15.Location = New System.Drawing.Point(308, 269)
		Me._Label1_15.Name = "_Label1_15"
		Me._Label1_15.Size = New System.Drawing.Size(230, 22)
		Me._Label1_15.TabIndex = 44
		Me._Label1_15.Text = "Krypton, Kr"
		Me._gas_d_15.Location = New System.Drawing.Point(544, 266)
		Me._gas_d_15.Name = "_gas_d_15"
		Me._gas_d_15.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_15.TabIndex = 15
		Me._Label1_16.Location = New System.Drawing.Point(308, 299)
		Me._Label1_16.Name = "_Label1_16"
		Me._Label1_16.Size = New System.Drawing.Size(230, 22)
		Me._Label1_16.TabIndex = 45
		Me._Label1_16.Text = "Xenon, Xe"
		Me._gas_d_16.Location = New System.Drawing.Point(544, 296)
		Me._gas_d_16.Name = "_gas_d_16"
		Me._gas_d_16.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_16.TabIndex = 16
		Me._Label1_17.Location = New System.Drawing.Point(308, 329)
		Me._Label1_17.Name = "_Label1_17"
		Me._Label1_17.Size = New System.Drawing.Size(230, 22)
		Me._Label1_17.TabIndex = 46
		Me._Label1_17.Text = "Carbon monoxide, CO"
		Me._gas_d_17.Location = New System.Drawing.Point(544, 326)
		Me._gas_d_17.Name = "_gas_d_17"
		Me._gas_d_17.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_17.TabIndex = 17
		Me._Label1_18.Location = New System.Drawing.Point(308, 359)
		Me._Label1_18.Name = "_Label1_18"
		Me._Label1_18.Size = New System.Drawing.Size(230, 22)
		Me._Label1_18.TabIndex = 47
		Me._Label1_18.Text = "Carbon dioxide, CO2"
		Me._gas_d_18.Location = New System.Drawing.Point(544, 356)
		Me._gas_d_18.Name = "_gas_d_18"
		Me._gas_d_18.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_18.TabIndex = 18
		Me._Label1_19.Location = New System.Drawing.Point(308, 389)
		Me._Label1_19.Name = "_Label1_19"
		Me._Label1_19.Size = New System.Drawing.Size(230, 22)
		Me._Label1_19.TabIndex = 48
		Me._Label1_19.Text = "Nitrous oxide, N2O"
		Me._gas_d_19.Location = New System.Drawing.Point(544, 386)
		Me._gas_d_19.Name = "_gas_d_19"
		Me._gas_d_19.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_19.TabIndex = 19
		Me._Label1_20.Location = New System.Drawing.Point(308, 419)
		Me._Label1_20.Name = "_Label1_20"
		Me._Label1_20.Size = New System.Drawing.Size(230, 22)
		Me._Label1_20.TabIndex = 49
		Me._Label1_20.Text = "Ammonia, NH3"
		Me._gas_d_20.Location = New System.Drawing.Point(544, 416)
		Me._gas_d_20.Name = "_gas_d_20"
		Me._gas_d_20.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_20.TabIndex = 20
		Me._Label1_21.Location = New System.Drawing.Point(308, 449)
		Me._Label1_21.Name = "_Label1_21"
		Me._Label1_21.Size = New System.Drawing.Size(230, 22)
		Me._Label1_21.TabIndex = 50
		Me._Label1_21.Text = "Water, H2O"
		Me._gas_d_21.Location = New System.Drawing.Point(544, 446)
		Me._gas_d_21.Name = "_gas_d_21"
		Me._gas_d_21.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_21.TabIndex = 21
		Me._Label1_22.Location = New System.Drawing.Point(308, 479)
		Me._Label1_22.Name = "_Label1_22"
		Me._Label1_22.Size = New System.Drawing.Size(230, 22)
		Me._Label1_22.TabIndex = 51
		Me._Label1_22.Text = "Dichlorodifluoromethane, CCl2F2"
		Me._gas_d_22.Location = New System.Drawing.Point(544, 476)
		Me._gas_d_22.Name = "_gas_d_22"
		Me._gas_d_22.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_22.TabIndex = 22
		Me._Label1_23.Location = New System.Drawing.Point(308, 509)
		Me._Label1_23.Name = "_Label1_23"
		Me._Label1_23.Size = New System.Drawing.Size(230, 22)
		Me._Label1_23.TabIndex = 52
		Me._Label1_23.Text = "Sulphur hexafluoride, SF6"
		Me._gas_d_23.Location = New System.Drawing.Point(544, 506)
		Me._gas_d_23.Name = "_gas_d_23"
		Me._gas_d_23.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_23.TabIndex = 23
		Me._Label1_24.Location = New System.Drawing.Point(308, 539)
		Me._Label1_24.Name = "_Label1_24"
		Me._Label1_24.Size = New System.Drawing.Size(230, 22)
		Me._Label1_24.TabIndex = 53
		Me._Label1_24.Text = "Chlorine, Cl2"
		Me._gas_d_24.Location = New System.Drawing.Point(544, 536)
		Me._gas_d_24.Name = "_gas_d_24"
		Me._gas_d_24.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_24.TabIndex = 24
		Me._Label1_25.Location = New System.Drawing.Point(308, 569)
		Me._Label1_25.Name = "_Label1_25"
		Me._Label1_25.Size = New System.Drawing.Size(230, 22)
		Me._Label1_25.TabIndex = 54
		Me._Label1_25.Text = "Bromine, Br2"
		Me._gas_d_25.Location = New System.Drawing.Point(544, 566)
		Me._gas_d_25.Name = "_gas_d_25"
		Me._gas_d_25.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_25.TabIndex = 25
		Me._Label1_26.Location = New System.Drawing.Point(308, 599)
		Me._Label1_26.Name = "_Label1_26"
		Me._Label1_26.Size = New System.Drawing.Size(230, 22)
		Me._Label1_26.TabIndex = 55
		Me._Label1_26.Text = "Sulphur dioxide, SO2"
		Me._gas_d_26.Location = New System.Drawing.Point(544, 596)
		Me._gas_d_26.Name = "_gas_d_26"
		Me._gas_d_26.Size = New System.Drawing.Size(40, 22)
		Me._gas_d_26.TabIndex = 26
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(480, 636)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(109, 33)
		Me.Command1.TabIndex = 27
		Me.Command1.Text = "&Okay"
		'
		'gasdiff
		'
		Me.AcceptButton = Me.Command1
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(600, 681)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._gas_d_0)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._gas_d_1)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._gas_d_2)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._gas_d_3)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me._gas_d_4)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me._gas_d_5)
		Me.Controls.Add(Me._Label1_5)
		Me.Controls.Add(Me._gas_d_6)
		Me.Controls.Add(Me._Label1_6)
		Me.Controls.Add(Me._gas_d_7)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me._gas_d_8)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._gas_d_9)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._gas_d_10)
		Me.Controls.Add(Me._Label1_10)
		Me.Controls.Add(Me._gas_d_11)
		Me.Controls.Add(Me._Label1_11)
		Me.Controls.Add(Me._gas_d_12)
		Me.Controls.Add(Me._Label1_12)
		Me.Controls.Add(Me._gas_d_13)
		Me.Controls.Add(Me._Label1_13)
		Me.Controls.Add(Me._gas_d_14)
		Me.Controls.Add(Me._Label1_14)
		Me.Controls.Add(Me._gas_d_15)
		Me.Controls.Add(Me._Label1_15)
		Me.Controls.Add(Me._gas_d_16)
		Me.Controls.Add(Me._Label1_16)
		Me.Controls.Add(Me._gas_d_17)
		Me.Controls.Add(Me._Label1_17)
		Me.Controls.Add(Me._gas_d_18)
		Me.Controls.Add(Me._Label1_18)
		Me.Controls.Add(Me._gas_d_19)
		Me.Controls.Add(Me._Label1_19)
		Me.Controls.Add(Me._gas_d_20)
		Me.Controls.Add(Me._Label1_20)
		Me.Controls.Add(Me._gas_d_21)
		Me.Controls.Add(Me._Label1_21)
		Me.Controls.Add(Me._gas_d_22)
		Me.Controls.Add(Me._Label1_22)
		Me.Controls.Add(Me._gas_d_23)
		Me.Controls.Add(Me._Label1_23)
		Me.Controls.Add(Me._gas_d_24)
		Me.Controls.Add(Me._Label1_24)
		Me.Controls.Add(Me._gas_d_25)
		Me.Controls.Add(Me._Label1_25)
		Me.Controls.Add(Me._gas_d_26)
		Me.Controls.Add(Me._Label1_26)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "gasdiff"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Diffusion Volume Contributions"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _gas_d_0 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _gas_d_1 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _gas_d_2 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _gas_d_3 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _gas_d_4 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _gas_d_5 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _gas_d_6 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _gas_d_7 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _gas_d_8 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _gas_d_9 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _gas_d_10 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _gas_d_11 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _gas_d_12 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _gas_d_13 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _gas_d_14 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _gas_d_15 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents _gas_d_16 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_16 As System.Windows.Forms.Label
	Public WithEvents _gas_d_17 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_17 As System.Windows.Forms.Label
	Public WithEvents _gas_d_18 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_18 As System.Windows.Forms.Label
	Public WithEvents _gas_d_19 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_19 As System.Windows.Forms.Label
	Public WithEvents _gas_d_20 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_20 As System.Windows.Forms.Label
	Public WithEvents _gas_d_21 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_21 As System.Windows.Forms.Label
	Public WithEvents _gas_d_22 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_22 As System.Windows.Forms.Label
	Public WithEvents _gas_d_23 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_23 As System.Windows.Forms.Label
	Public WithEvents _gas_d_24 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_24 As System.Windows.Forms.Label
	Public WithEvents _gas_d_25 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_25 As System.Windows.Forms.Label
	Public WithEvents _gas_d_26 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_26 As System.Windows.Forms.Label
#End Region
End Class
