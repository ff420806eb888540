<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class diff_liq_1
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
		Me._diff_lq_0 = New System.Windows.Forms.TextBox
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._diff_lq_1 = New System.Windows.Forms.TextBox
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._diff_lq_2 = New System.Windows.Forms.TextBox
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._diff_lq_3 = New System.Windows.Forms.TextBox
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._diff_lq_4 = New System.Windows.Forms.TextBox
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._diff_lq_5 = New System.Windows.Forms.TextBox
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._diff_lq_6 = New System.Windows.Forms.TextBox
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._diff_lq_7 = New System.Windows.Forms.TextBox
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._diff_lq_8 = New System.Windows.Forms.TextBox
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._diff_lq_9 = New System.Windows.Forms.TextBox
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._diff_lq_10 = New System.Windows.Forms.TextBox
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._diff_lq_11 = New System.Windows.Forms.TextBox
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._diff_lq_12 = New System.Windows.Forms.TextBox
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._diff_lq_13 = New System.Windows.Forms.TextBox
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._diff_lq_14 = New System.Windows.Forms.TextBox
		Me._Label1_14 = New System.Windows.Forms.Label
		Me._diff_lq_15 = New System.Windows.Forms.TextBox
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._diff_lq_16 = New System.Windows.Forms.TextBox
		Me._Label1_16 = New System.Windows.Forms.Label
		Me._diff_lq_17 = New System.Windows.Forms.TextBox
		Me._Label1_17 = New System.Windows.Forms.Label
		Me._diff_lq_18 = New System.Windows.Forms.TextBox
		Me._Label1_18 = New System.Windows.Forms.Label
		Me._diff_lq_19 = New System.Windows.Forms.TextBox
		Me._Label1_19 = New System.Windows.Forms.Label
		Me._diff_lq_20 = New System.Windows.Forms.TextBox
		Me._Label1_20 = New System.Windows.Forms.Label
		Me._diff_lq_21 = New System.Windows.Forms.TextBox
		Me._Label1_21 = New System.Windows.Forms.Label
		Me._diff_lq_22 = New System.Windows.Forms.TextBox
		Me._Label1_22 = New System.Windows.Forms.Label
		Me._diff_lq_23 = New System.Windows.Forms.TextBox
		Me._Label1_23 = New System.Windows.Forms.Label
		Me._diff_lq_24 = New System.Windows.Forms.TextBox
		Me._Label1_24 = New System.Windows.Forms.Label
		Me._diff_lq_25 = New System.Windows.Forms.TextBox
		Me._Label1_25 = New System.Windows.Forms.Label
		Me._diff_lq_26 = New System.Windows.Forms.TextBox
		Me._Label1_26 = New System.Windows.Forms.Label
		Me._diff_lq_27 = New System.Windows.Forms.TextBox
		Me._Label1_27 = New System.Windows.Forms.Label
		Me._diff_lq_28 = New System.Windows.Forms.TextBox
		Me._Label1_28 = New System.Windows.Forms.Label
		Me._diff_lq_29 = New System.Windows.Forms.TextBox
		Me._Label1_29 = New System.Windows.Forms.Label
		Me._diff_lq_30 = New System.Windows.Forms.TextBox
		Me._Label1_30 = New System.Windows.Forms.Label
		Me._diff_lq_31 = New System.Windows.Forms.TextBox
		Me._Label1_31 = New System.Windows.Forms.Label
		Me._diff_lq_32 = New System.Windows.Forms.TextBox
		Me._Label1_32 = New System.Windows.Forms.Label
		Me._diff_lq_33 = New System.Windows.Forms.TextBox
		Me._Label1_33 = New System.Windows.Forms.Label
		Me._diff_lq_34 = New System.Windows.Forms.TextBox
		Me._Label1_34 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Label5
		'
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(6, 10)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(588, 40)
		Me.Label5.TabIndex = 36
		Me.Label5.Text = "Enter the number of each atom, or the molecule, in the solute (atoms: left, simple molecules: right). Click the ""Okay"" button to confirm when completed."
		Me._Label1_0.Location = New System.Drawing.Point(8, 59)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.Size = New System.Drawing.Size(230, 22)
		Me._Label1_0.TabIndex = 37
		Me._Label1_0.Text = "Antimony, Sb"
		Me._diff_lq_0.Location = New System.Drawing.Point(244, 56)
		Me._diff_lq_0.Name = "_diff_lq_0"
		Me._diff_lq_0.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_0.TabIndex = 0
		Me._Label1_1.Location = New System.Drawing.Point(8, 89)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.Size = New System.Drawing.Size(230, 22)
		Me._Label1_1.TabIndex = 38
		Me._Label1_1.Text = "Arsenic, As"
		Me._diff_lq_1.Location = New System.Drawing.Point(244, 86)
		Me._diff_lq_1.Name = "_diff_lq_1"
		Me._diff_lq_1.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_1.TabIndex = 1
		Me._Label1_2.Location = New System.Drawing.Point(8, 119)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.Size = New System.Drawing.Size(230, 22)
		Me._Label1_2.TabIndex = 39
		Me._Label1_2.Text = "Bismuth, Bi"
		Me._diff_lq_2.Location = New System.Drawing.Point(244, 116)
		Me._diff_lq_2.Name = "_diff_lq_2"
		Me._diff_lq_2.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_2.TabIndex = 2
		Me._Label1_3.Location = New System.Drawing.Point(8, 149)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.Size = New System.Drawing.Size(230, 22)
		Me._Label1_3.TabIndex = 40
		Me._Label1_3.Text = "Bromine, Br"
		Me._diff_lq_3.Location = New System.Drawing.Point(244, 146)
		Me._diff_lq_3.Name = "_diff_lq_3"
		Me._diff_lq_3.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_3.TabIndex = 3
		Me._Label1_4.Location = New System.Drawing.Point(8, 179)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.Size = New System.Drawing.Size(230, 22)
		Me._Label1_4.TabIndex = 41
		Me._Label1_4.Text = "Carbon, C"
		Me._diff_lq_4.Location = New System.Drawing.Point(244, 176)
		Me._diff_lq_4.Name = "_diff_lq_4"
		Me._diff_lq_4.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_4.TabIndex = 4
		Me._Label1_5.Location = New System.Drawing.Point(8, 209)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.Size = New System.Drawing.Size(230, 22)
		Me._Label1_5.TabIndex = 42
		Me._Label1_5.Text = "Chromium, Cr"
		Me._diff_lq_5.Location = New System.Drawing.Point(244, 206)
		Me._diff_lq_5.Name = "_diff_lq_5"
		Me._diff_lq_5.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_5.TabIndex = 5
		Me._Label1_6.Location = New System.Drawing.Point(8, 239)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.Size = New System.Drawing.Size(230, 22)
		Me._Label1_6.TabIndex = 43
		Me._Label1_6.Text = "Fluorine, F"
		Me._diff_lq_6.Location = New System.Drawing.Point(244, 236)
		Me._diff_lq_6.Name = "_diff_lq_6"
		Me._diff_lq_6.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_6.TabIndex = 6
		Me._Label1_7.Location = New System.Drawing.Point(8, 269)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.Size = New System.Drawing.Size(230, 22)
		Me._Label1_7.TabIndex = 44
		Me._Label1_7.Text = "Germanium, Ge"
		Me._diff_lq_7.Location = New System.Drawing.Point(244, 266)
		Me._diff_lq_7.Name = "_diff_lq_7"
		Me._diff_lq_7.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_7.TabIndex = 7
		Me._Label1_8.Location = New System.Drawing.Point(8, 299)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.Size = New System.Drawing.Size(230, 22)
		Me._Label1_8.TabIndex = 45
		Me._Label1_8.Text = "Hydrogen, H"
		Me._diff_lq_8.Location = New System.Drawing.Point(244, 296)
		Me._diff_lq_8.Name = "_diff_lq_8"
		Me._diff_lq_8.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_8.TabIndex = 8
		Me._Label1_9.Location = New System.Drawing.Point(8, 329)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.Size = New System.Drawing.Size(230, 22)
		Me._Label1_9.TabIndex = 46
		Me._Label1_9.Text = "Iodine, I"
		Me._diff_lq_9.Location = New System.Drawing.Point(244, 326)
		Me._diff_lq_9.Name = "_diff_lq_9"
		Me._diff_lq_9.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_9.TabIndex = 9
		Me._Label1_10.Location = New System.Drawing.Point(8, 359)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.Size = New System.Drawing.Size(230, 22)
		Me._Label1_10.TabIndex = 47
		Me._Label1_10.Text = "Lead, Pb"
		Me._diff_lq_10.Location = New System.Drawing.Point(244, 356)
		Me._diff_lq_10.Name = "_diff_lq_10"
		Me._diff_lq_10.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_10.TabIndex = 10
		Me._Label1_11.Location = New System.Drawing.Point(8, 389)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.Size = New System.Drawing.Size(230, 22)
		Me._Label1_11.TabIndex = 48
		Me._Label1_11.Text = "Mercury, Hg"
		Me._diff_lq_11.Location = New System.Drawing.Point(244, 386)
		Me._diff_lq_11.Name = "_diff_lq_11"
		Me._diff_lq_11.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_11.TabIndex = 11
		Me._Label1_12.Location = New System.Drawing.Point(8, 419)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.Size = New System.Drawing.Size(230, 22)
		Me._Label1_12.TabIndex = 49
		Me._Label1_12.Text = "Phosphorus, P"
		Me._diff_lq_12.Location = New System.Drawing.Point(244, 416)
		Me._diff_lq_12.Name = "_diff_lq_12"
		Me._diff_lq_12.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_12.TabIndex = 12
		Me._Label1_13.Location = New System.Drawing.Point(8, 449)
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_13.Size = New System.Drawing.Size(230, 22)
		Me._Label1_13.TabIndex = 50
		Me._Label1_13.Text = "Silicon, Si"
		Me._diff_lq_13.Location = New System.Drawing.Point(244, 446)
		Me._diff_lq_13.Name = "_diff_lq_13"
		Me._diff_lq_13.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_13.TabIndex = 13
		Me._Label1_14.Location = New System.Drawing.Point(8, 479)
		Me._Label1_14.Name = "_Label1_14"
		Me._Label1_14.Size = New System.Drawing.Size(230, 22)
		Me._Label1_14.TabIndex = 51
		Me._Label1_14.Text = "Sulphur, S"
		Me._diff_lq_14.Location = New System.Drawing.Point(244, 476)
		Me._diff_lq_14.Name = "_diff_lq_14"
		Me._diff_lq_14.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_14.TabIndex = 14
		Me._Label1_15.Location = New System.Drawing.Point(8, 509)
		Me._Label1_15.Name = "_Label1_15"
		Me._Label1_15.Size = New System.Drawing.Size(230, 22)
		Me._Label1_15.TabIndex = 52
		Me._Label1_15.Text = "Tin, Sn"
		Me._diff_lq_15.Location = New System.Drawing.Point(244, 506)
		Me._diff_lq_15.Name = "_diff_lq_15"
		Me._diff_lq_15.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_15.TabIndex = 15
		Me._Label1_16.Location = New System.Drawing.Point(8, 539)
		Me._Label1_16.Name = "_Label1_16"
		Me._Label1_16.Size = New System.Drawing.Size(230, 22)
		Me._Label1_16.TabIndex = 53
		Me._Label1_16.Text = "Titanium, Ti"
		Me._diff_lq_16.Location = New System.Drawing.Point(244, 536)
		Me._diff_lq_16.Name = "_diff_lq_16"
		Me._diff_lq_16.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_16.TabIndex = 16
		Me._Label1_17.Location = New System.Drawing.Point(8, 569)
		Me._Label1_17.Name = "_Label1_17"
		Me._Label1_17.Size = New System.Drawing.Size(230, 22)
		Me._Label1_17.TabIndex = 54
		Me._Label1_17.Text = "Vanadium, V"
		Me._diff_lq_17.Location = New System.Drawing.Point(244, 566)
		Me._diff_lq_17.Name = "_diff_lq_17"
		Me._diff_lq_17.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_17.TabIndex = 17
		Me._Label1_18.Location = New System.Drawing.Point(8, 599)
		Me._Label1_18.Name = "_Label1_18"
		Me._Label1_18.Size = New System.Drawing.Size(230, 22)
		Me._Label1_18.TabIndex = 55
		Me._Label1_18.Text = "Zinc, Zn"
		Me._diff_lq_18.Location = New System.Drawing.Point(244, 596)
		Me._diff_lq_18.Name = "_diff_lq_18"
		Me._diff_lq_18.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_18.TabIndex = 18
		Me._Label1_19.Location = New System.Drawing.Point(308, 59)
		Me._Label1_19.Name = "_Label1_19"
		Me._Label1_19.Size = New System.Drawing.Size(230, 22)
		Me._Label1_19.TabIndex = 56
		Me._Label1_19.Text = "Air"
		Me._diff_lq_19.Location = New System.Drawing.Point(544, 56)
		Me._diff_lq_19.Name = "_diff_lq_19"
		Me._diff_lq_19.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_19.TabIndex = 19
		Me._Label1_20.Location = New System.Drawing.Point(308, 89)
		Me._Label1_20.Name = "_Label1_20"
		Me._Label1_20.Size = New System.Drawing.Size(230, 22)
		Me._Label1_20.TabIndex = 57
		Me._Label1_20.Text = "Bromine, Br2"
		Me._diff_lq_20.Location = New System.Drawing.Point(544, 86)
		Me._diff_lq_20.Name = "_diff_lq_20"
		Me._diff_lq_20.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_20.TabIndex = 20
		Me._Label1_21.Location = New System.Drawing.Point(308, 119)
		Me._Label1_21.Name = "_Label1_21"
		Me._Label1_21.Size = New System.Drawing.Size(230, 22)
		Me._Label1_21.TabIndex = 58
		Me._Label1_21.Text = "Chlorine, Cl2"
		Me._diff_lq_21.Location = New System.Drawing.Point(544, 116)
		Me._diff_lq_21.Name = "_diff_lq_21"
		Me._diff_lq_21.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_21.TabIndex = 21
		Me._Label1_22.Location = New System.Drawing.Point(308, 149)
		Me._Label1_22.Name = "_Label1_22"
		Me._Label1_22.Size = New System.Drawing.Size(230, 22)
		Me._Label1_22.TabIndex = 59
		Me._Label1_22.Text = "Carbon monoxide, CO"
		Me._diff_lq_22.Location = New System.Drawing.Point(544, 146)
		Me._diff_lq_22.Name = "_diff_lq_22"
		Me._diff_lq_22.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_22.TabIndex = 22
		Me._Label1_23.Location = New System.Drawing.Point(308, 179)
		Me._Label1_23.Name = "_Label1_23"
		Me._Label1_23.Size = New System.Drawing.Size(230, 22)
		Me._Label1_23.TabIndex = 60
		Me._Label1_23.Text = "Carbon dioxide, CO2"
		Me._diff_lq_23.Location = New System.Drawing.Point(544, 176)
		Me._diff_lq_23.Name = "_diff_lq_23"
		Me._diff_lq_23.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_23.TabIndex = 23
		Me._Label1_24.Location = New System.Drawing.Point(308, 209)
		Me._Label1_24.Name = "_Label1_24"
		Me._Label1_24.Size = New System.Drawing.Size(230, 22)
		Me._Label1_24.TabIndex = 61
		Me._Label1_24.Text = "Carbonyl sulphide, COS"
		Me._diff_lq_24.Location = New System.Drawing.Point(544, 206)
		Me._diff_lq_24.Name = "_diff_lq_24"
		Me._diff_lq_24.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_24.TabIndex = 24
		Me._Label1_25.Location = New System.Drawing.Point(308, 239)
		Me._Label1_25.Name = "_Label1_25"
		Me._Label1_25.Size = New System.Drawing.Size(230, 22)
		Me._Label1_25.TabIndex = 62
		Me._Label1_25.Text = "Hydrogen, H2"
		Me._diff_lq_25.Location = New System.Drawing.Point(544, 236)
		Me._diff_lq_25.Name = "_diff_lq_25"
		Me._diff_lq_25.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_25.TabIndex = 25
		Me._Label1_26.Location = New System.Drawing.Point(308, 269)
		Me._Label1_26.Name = "_Label1_26"
		Me._Label1_26.Size = New System.Drawing.Size(230, 22)
		Me._Label1_26.TabIndex = 63
		Me._Label1_26.Text = "Water, H2O"
		Me._diff_lq_26.Location = New System.Drawing.Point(544, 266)
		Me._diff_lq_26.Name = "_diff_lq_26"
		Me._diff_lq_26.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_26.TabIndex = 26
		Me._Label1_27.Location = New System.Drawing.Point(308, 299)
		Me._Label1_27.Name = "_Label1_27"
		Me._Label1_27.Size = New System.Drawing.Size(230, 22)
		Me._Label1_27.TabIndex = 64
		Me._Label1_27.Text = "Hydrogen sulphide, H2S"
		Me._diff_lq_27.Location = New System.Drawing.Point(544, 296)
		Me._diff_lq_27.Name = "_diff_lq_27"
		Me._diff_lq_27.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_27.TabIndex = 27
		Me._Label1_28.Location = New System.Drawing.Point(308, 329)
		Me._Label1_28.Name = "_Label1_28"
		Me._Label1_28.Size = New System.Drawing.Size(230, 22)
		Me._Label1_28.TabIndex = 65
		Me._Label1_28.Text = "Iodine, I2"
		Me._diff_lq_28.Location = New System.Drawing.Point(544, 326)
		Me._diff_lq_28.Name = "_diff_lq_28"
		Me._diff_lq_28.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_28.TabIndex = 28
		Me._Label1_29.Location = New System.Drawing.Point(308, 359)
		Me._Label1_29.Name = "_Label1_29"
		Me._Label1_29.Size = New System.Drawing.Size(230, 22)
		Me._Label1_29.TabIndex = 66
		Me._Label1_29.Text = "Nitrogen, N2"
		Me._diff_lq_29.Location = New System.Drawing.Point(544, 356)
		Me._diff_lq_29.Name = "_diff_lq_29"
		Me._diff_lq_29.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_29.TabIndex = 29
		Me._Label1_30.Location = New System.Drawing.Point(308, 389)
		Me._Label1_30.Name = "_Label1_30"
		Me._Label1_30.Size = New System.Drawing.Size(230, 22)
		Me._Label1_30.TabIndex = 67
		Me._Label1_30.Text = "Ammonia, NH3"
		Me._diff_lq_30.Location = New System.Drawing.Point(544, 386)
		Me._diff_lq_30.Name = "_diff_lq_30"
		Me._diff_lq_30.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_30.TabIndex = 30
		Me._Label1_31.Location = New System.Drawing.Point(308, 419)
		Me._Label1_31.Name = "_Label1_31"
		Me._Label1_31.Size = New System.Drawing.Size(230, 22)
		Me._Label1_31.TabIndex = 68
		Me._Label1_31.Text = "Nitric oxide, NO"
		Me._diff_lq_31.Location = New System.Drawing.Point(544, 416)
		Me._diff_lq_31.Name = "_diff_lq_31"
		Me._diff_lq_31.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_31.TabIndex = 31
		Me._Label1_32.Location = New System.Drawing.Point(308, 449)
		Me._Label1_32.Name = "_Label1_32"
		Me._Label1_32.Size = New System.Drawing.Size(230, 22)
		Me._Label1_32.TabIndex = 69
		Me._Label1_32.Text = "Nitrous oxide, N2O"
		Me._diff_lq_32.Location = New System.Drawing.Point(544, 446)
		Me._diff_lq_32.Name = "_diff_lq_32"
		Me._diff_lq_32.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_32.TabIndex = 32
		Me._Label1_33.Location = New System.Drawing.Point(308, 479)
		Me._Label1_33.Name = "_Label1_33"
		Me._Label1_33.Size = New System.Drawing.Size(230, 22)
		Me._Label1_33.TabIndex = 70
		Me._Label1_33.Text = "Oxygen, O2"
		Me._diff_lq_33.Location = New System.Drawing.Point(544, 476)
		Me._diff_lq_33.Name = "_diff_lq_33"
		Me._diff_lq_33.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_33.TabIndex = 33
		Me._Label1_34.Location = New System.Drawing.Point(308, 509)
		Me._Label1_34.Name = "_Label1_34"
		Me._Label1_34.Size = New System.Drawing.Size(230, 22)
		Me._Label1_34.TabIndex = 71
		Me._Label1_34.Text = "Sulphur dioxide, SO2"
		Me._diff_lq_34.Location = New System.Drawing.Point(544, 506)
		Me._diff_lq_34.Name = "_diff_lq_34"
		Me._diff_lq_34.Size = New System.Drawing.Size(40, 22)
		Me._diff_lq_34.TabIndex = 34
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(480, 636)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(109, 33)
		Me.Command1.TabIndex = 35
		Me.Command1.Text = "&Okay"
		'
		'diff_liq_1
		'
		Me.AcceptButton = Me.Command1
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(600, 681)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._diff_lq_0)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._diff_lq_1)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._diff_lq_2)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._diff_lq_3)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me._diff_lq_4)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me._diff_lq_5)
		Me.Controls.Add(Me._Label1_5)
		Me.Controls.Add(Me._diff_lq_6)
		Me.Controls.Add(Me._Label1_6)
		Me.Controls.Add(Me._diff_lq_7)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me._diff_lq_8)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._diff_lq_9)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._diff_lq_10)
		Me.Controls.Add(Me._Label1_10)
		Me.Controls.Add(Me._diff_lq_11)
		Me.Controls.Add(Me._Label1_11)
		Me.Controls.Add(Me._diff_lq_12)
		Me.Controls.Add(Me._Label1_12)
		Me.Controls.Add(Me._diff_lq_13)
		Me.Controls.Add(Me._Label1_13)
		Me.Controls.Add(Me._diff_lq_14)
		Me.Controls.Add(Me._Label1_14)
		Me.Controls.Add(Me._diff_lq_15)
		Me.Controls.Add(Me._Label1_15)
		Me.Controls.Add(Me._diff_lq_16)
		Me.Controls.Add(Me._Label1_16)
		Me.Controls.Add(Me._diff_lq_17)
		Me.Controls.Add(Me._Label1_17)
		Me.Controls.Add(Me._diff_lq_18)
		Me.Controls.Add(Me._Label1_18)
		Me.Controls.Add(Me._diff_lq_19)
		Me.Controls.Add(Me._Label1_19)
		Me.Controls.Add(Me._diff_lq_20)
		Me.Controls.Add(Me._Label1_20)
		Me.Controls.Add(Me._diff_lq_21)
		Me.Controls.Add(Me._Label1_21)
		Me.Controls.Add(Me._diff_lq_22)
		Me.Controls.Add(Me._Label1_22)
		Me.Controls.Add(Me._diff_lq_23)
		Me.Controls.Add(Me._Label1_23)
		Me.Controls.Add(Me._diff_lq_24)
		Me.Controls.Add(Me._Label1_24)
		Me.Controls.Add(Me._diff_lq_25)
		Me.Controls.Add(Me._Label1_25)
		Me.Controls.Add(Me._diff_lq_26)
		Me.Controls.Add(Me._Label1_26)
		Me.Controls.Add(Me._diff_lq_27)
		Me.Controls.Add(Me._Label1_27)
		Me.Controls.Add(Me._diff_lq_28)
		Me.Controls.Add(Me._Label1_28)
		Me.Controls.Add(Me._diff_lq_29)
		Me.Controls.Add(Me._Label1_29)
		Me.Controls.Add(Me._diff_lq_30)
		Me.Controls.Add(Me._Label1_30)
		Me.Controls.Add(Me._diff_lq_31)
		Me.Controls.Add(Me._Label1_31)
		Me.Controls.Add(Me._diff_lq_32)
		Me.Controls.Add(Me._Label1_32)
		Me.Controls.Add(Me._diff_lq_33)
		Me.Controls.Add(Me._Label1_33)
		Me.Controls.Add(Me._diff_lq_34)
		Me.Controls.Add(Me._Label1_34)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "diff_liq_1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Atomic/Molecular Volumes"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_0 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_1 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_2 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_3 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_4 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_5 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_6 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_7 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_8 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_9 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_10 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_11 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_12 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_13 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_14 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_15 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_16 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_16 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_17 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_17 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_18 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_18 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_19 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_19 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_20 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_20 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_21 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_21 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_22 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_22 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_23 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_23 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_24 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_24 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_25 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_25 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_26 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_26 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_27 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_27 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_28 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_28 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_29 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_29 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_30 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_30 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_31 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_31 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_32 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_32 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_33 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_33 As System.Windows.Forms.Label
	Public WithEvents _diff_lq_34 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_34 As System.Windows.Forms.Label
#End Region
End Class
