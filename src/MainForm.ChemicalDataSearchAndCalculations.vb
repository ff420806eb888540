Partial Public Class MainForm

    ' Each data file is comma separated: the first line holds the column captions (with their
    ' units), each further line one item, its name first. Lines of hbaldta.dat end with the
    ' coefficients of Cp = A + BT + CT^2 + DT^3 (J/mol K), of ln P(mmHg) = A - B/(T + C) and of
    ' log10 viscosity(cP) = A (1/T - 1/B), which are evaluated at ptemp and vptemp (K).
    Public Sub search_chemdat(ByVal file As String, ByVal item As String)
        On Error GoTo L0
        Dim names() As Label = {chem_lab_1, chem_lab_2, chem_lab_3, chem_lab_4, chem_lab_5, chem_lab_6, chem_lab_7, chem_lab_8, chem_lab_9, chem_lab_10, chem_lab_11, chem_lab_12, chem_lab_13, chem_lab_14, chem_lab_15, chem_lab_16}
        Dim values() As Label = {Label37, Label36, Label35, Label34, Label33, Label32, Label31, Label30, Label29, Label28, Label27, Label26, Label25, Label24, Label23, Label7}
        Dim lines() As String
        Dim heads() As String
        Dim f() As String
        Dim i, j, n As Integer
        Dim t As Double

        cname.Text = ""
        For i = 0 To 15
            names(i).Text = ""
            values(i).Text = ""
        Next
        lines = System.IO.File.ReadAllLines(System.Windows.Forms.Application.StartupPath & file)
        heads = lines(0).Split(","c)
        For j = 1 To lines.Length - 1
            f = lines(j).Split(","c)
            If item <> "" And f(0) = item Then
                cname.Text = f(0)
                n = heads.Length - 1
                If file = "\hbaldta.dat" Then n = 11
                For i = 1 To Math.Min(n, 16)
                    names(i - 1).Text = heads(i) & " :"
                    values(i - 1).Text = f(i)
                Next
                If file = "\hbaldta.dat" Then
                    t = CDbl(ptemp.Text)
                    names(11).Text = "Heat capacity (ideal gas) at " & t & " K, J/mol K :"
                    values(11).Text = Format(Val(f(12)) + Val(f(13)) * t + Val(f(14)) * t ^ 2 + Val(f(15)) * t ^ 3, "0.00")
                    names(12).Text = "Liquid viscosity at " & t & " K, cP :"
                    values(12).Text = Format(10 ^ (Val(f(19)) * (1 / t - 1 / Val(f(20)))), "0.0000")
                    t = CDbl(vptemp.Text)
                    names(13).Text = "Vapour pressure at " & t & " K, mmHg :"
                    values(13).Text = Format(Math.Exp(Val(f(16)) - Val(f(17)) / (t + Val(f(18)))), "0.00")
                End If
                Exit Sub
            End If
        Next
        Exit Sub
L0:
        error_pro()
    End Sub

    ' Sums of the group contributions that the dialogs wrote into lab_chem_ans_1..21 (columns
    ' 1-7, 8-14 and 15-21) and the inputs txt_chem_1..4 give the topic's property in lbc1..4;
    ' SUR_TEN uses the parachor counts tbox_1..24 and shows lbcc1..2.
    Public Sub chem_prop_calculations(ByVal topic As String)
        On Error GoTo L0
        Dim ans() As Label = {lab_chem_ans_1, lab_chem_ans_2, lab_chem_ans_3, lab_chem_ans_4, lab_chem_ans_5, lab_chem_ans_6, lab_chem_ans_7, lab_chem_ans_8, lab_chem_ans_9, lab_chem_ans_10, lab_chem_ans_11, lab_chem_ans_12, lab_chem_ans_13, lab_chem_ans_14, lab_chem_ans_15, lab_chem_ans_16, lab_chem_ans_17, lab_chem_ans_18, lab_chem_ans_19, lab_chem_ans_20, lab_chem_ans_21}
        Dim sum1, sum2, sum3, x, y As Double
        Dim i As Integer

        For i = 0 To 6
            sum1 = sum1 + CDbl(ans(i).Text)
            sum2 = sum2 + CDbl(ans(i + 7).Text)
            sum3 = sum3 + CDbl(ans(i + 14).Text)
        Next
        Select Case topic
            Case "CRITICAL"
                ' Lydersen: the sums of dT, dP and dV (m^3/kmol); txt 1 Tb (K), txt 2 mol. weight.
                x = chem_num(CDbl(txt_chem_1.Text) / (0.567 + sum1 - sum1 ^ 2))
                y = chem_num(CDbl(txt_chem_2.Text) / (0.34 + sum2) ^ 2)
                lbc1.Text = "Critical temperature, Tc = " & Format(x, "0.0") & " K"
                lbc2.Text = "Critical pressure, Pc = " & Format(y, "0.00") & " atm"
                lbc3.Text = "Critical volume, Vc = " & Format(0.04 + sum3, "0.0000") & " m^3/kmol"
                lbc4.Text = "Critical compressibility, Zc = " & Format(y * 101.325 * (0.04 + sum3) / (8.314 * x), "0.000")
            Case "DIFF_LIQUID"
                ' Wilke-Chang with the Le Bas molar volume of both dialogs; txt 1 T (K), 2 solvent
                ' viscosity (mN s/m^2), 3 solvent mol. weight, 4 association factor.
                x = chem_num(1.173E-13 * (CDbl(txt_chem_4.Text) * CDbl(txt_chem_3.Text)) ^ 0.5 * CDbl(txt_chem_1.Text) / (CDbl(txt_chem_2.Text) * sum1 ^ 0.6))
                lbc1.Text = "Molar volume of solute = " & Format(sum1, "0.0000") & " m^3/kmol"
                lbc2.Text = "Liquid diffusivity = " & Format(x, "0.000E+00") & " m^2/s"
            Case "GAS_LIQUID"
                ' Fuller: lab_chem_ans_1 and 2 hold the diffusion volumes of A and B; txt 1 T (K),
                ' 2 P (bar), 3 and 4 the mol. weights of A and B.
                y = 1 / CDbl(txt_chem_3.Text) + 1 / CDbl(txt_chem_4.Text)
                x = chem_num(0.0000001013 * CDbl(txt_chem_1.Text) ^ 1.75 * y ^ 0.5 / (CDbl(txt_chem_2.Text) * (CDbl(ans(0).Text) ^ (1 / 3) + CDbl(ans(1).Text) ^ (1 / 3)) ^ 2))
                lbc1.Text = "Gas diffusivity = " & Format(x, "0.000E+00") & " m^2/s"
            Case "PRED_HEAT"
                ' Chueh-Swanson: the sum is the liquid Cp at 20 C (kJ/kmol K); txt 1 mol. weight.
                lbc1.Text = "Liquid heat capacity = " & Format(sum1, "0.00") & " kJ/kmol K"
                lbc2.Text = "Liquid heat capacity = " & Format(chem_num(sum1 / CDbl(txt_chem_1.Text)), "0.000") & " kJ/kg K"
            Case "CAL_VIS"
                ' Souders: lab_chem_ans_1 holds I; txt 1 density (kg/m^3), 2 mol. weight.
                x = CDbl(ans(0).Text) * CDbl(txt_chem_1.Text) / CDbl(txt_chem_2.Text) * 0.001 - 2.9
                lbc1.Text = "Liquid viscosity = " & Format(chem_num(10 ^ (10 ^ x) / 10), "0.0000") & " mN s/m^2"
            Case "THERM_LIQUIDS"
                ' Weber: txt 1 Cp (kJ/kg K), 2 density (kg/m^3), 3 mol. weight.
                x = chem_num(0.0000356 * CDbl(txt_chem_1.Text) * (CDbl(txt_chem_2.Text) ^ 4 / CDbl(txt_chem_3.Text)) ^ (1 / 3))
                lbc1.Text = "Thermal conductivity = " & Format(x, "0.0000") & " W/m K"
            Case "THERM_GASES"
                ' Eucken: txt 1 viscosity (mN s/m^2), 2 Cp (kJ/kg K), 3 mol. weight.
                x = chem_num(CDbl(txt_chem_1.Text) * (CDbl(txt_chem_2.Text) + 10.4 / CDbl(txt_chem_3.Text)))
                lbc1.Text = "Thermal conductivity = " & Format(x, "0.00000") & " W/m K"
            Case "SUR_TEN"
                ' Sugden's parachor, in the order of tbox_1..24 (C, H, H in OH, O, O2, N, S, P,
                ' F, Cl, Br, I, Se, Si, Al, Sn, As, double bond 2,3 and 3,4, triple bond, rings
                ' of 3, 4, 5 and 6).
                Dim para() As Double = {4.8, 17.1, 11.3, 20.0#, 60.0#, 12.5, 48.2, 37.7, 25.7, 54.3, 68.0#, 91.0#, 62.5, 25.0#, 38.6, 57.9, 50.1, 20.1, 17.0#, 46.6, 16.7, 11.6, 8.5, 6.1}
                Dim boxes() As TextBox = {tbox_1, tbox_2, tbox_3, TBox_4, Tbox_5, tbox_6, tbox_7, tbox_8, tbox_9, tbox_10, tbox_11, tbox_12, tbox_13, tbox_14, tbox_15, tbox_16, tbox_17, tbox_18, tbox_19, tbox_20, tbox_21, tbox_22, tbox_23, tbox_24}
                x = 0
                For i = 0 To 23
                    If Val(boxes(i).Text) > 0 Then x = x + CDbl(boxes(i).Text) * para(i)
                Next
                y = chem_num((x * (CDbl(tbox_id.Text) - CDbl(tbox_sd.Text)) / CDbl(tbox_molw.Text)) ^ 4 * 0.000000000001)
                lbcc1.Text = "Parachor = " & Format(x, "0.0")
                lbcc2.Text = "Surface tension = " & Format(y, "0.00") & " mJ/m^2 (dyne/cm)"
        End Select
        Exit Sub
L0:
        error_pro()
    End Sub

    ' Raises the division-by-zero error for a result that is not a finite number.
    Private Function chem_num(ByVal x As Double) As Double
        If Double.IsNaN(x) Or Double.IsInfinity(x) Then Err.Raise(11)
        chem_num = x
    End Function

    Public Sub chemical_setup(ByVal kind As String)
        Dim root As TreeNode
        ' The node texts are the topics that Cchemical_Setup, Combox_dataload and btn_chem_8 test.
        With treeView1
            .Visible = True
            .Nodes.Clear()
            .Nodes.Add("Chemical Inorganic Properties")
            .Nodes.Add("Chemical Organic Properties")
            root = .Nodes.Add("Physical Properties")
            root.Nodes.Add("Solids")
            root.Nodes.Add("Liquids")
            root.Nodes.Add("Gases")
            .Nodes.Add("Physical Chemical Data")
            root = .Nodes.Add("Thermodynamic Data")
            root.Nodes.Add("Compound")
            root.Nodes.Add("Element")
            root = .Nodes.Add("Property Estimation")
            root.Nodes.Add("Critical Constants Properties")
            root.Nodes.Add("Liquid Diffusivities Calculations")
            root.Nodes.Add("Gas Diffusivities Calculations")
            root.Nodes.Add("Pred. Liquid Heat Cap. Calculations")
            root.Nodes.Add("Viscosity Calculations")
            root.Nodes.Add("Surface Tension Calculations")
            root = .Nodes.Add("Thermal Conductivity")
            root.Nodes.Add("Therm Liquids")
            root.Nodes.Add("Therm Gases")
            .ExpandAll()
        End With
    End Sub

    ' Shows the panel of the topic selected in the side tree: grpbox_chemical with the items of
    ' its data file, GroupBox2 with the buttons and inputs of a calculation, or GroupBox3 for the
    ' surface tension. A group node shows none.
    Public Sub Cchemical_Setup(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        On Error GoTo L0
        Dim sfile As String = ""
        Dim box As GroupBox = GroupBox2
        Dim caps() As String = {}
        Dim inputs() As String = {}
        Dim btns() As Button = {btn_chem_1, btn_chem_2, btn_chem_3, btn_chem_4, btn_chem_5, btn_chem_6, btn_chem_7}
        Dim ans() As Label = {lab_chem_ans_1, lab_chem_ans_2, lab_chem_ans_3, lab_chem_ans_4, lab_chem_ans_5, lab_chem_ans_6, lab_chem_ans_7, lab_chem_ans_8, lab_chem_ans_9, lab_chem_ans_10, lab_chem_ans_11, lab_chem_ans_12, lab_chem_ans_13, lab_chem_ans_14, lab_chem_ans_15, lab_chem_ans_16, lab_chem_ans_17, lab_chem_ans_18, lab_chem_ans_19, lab_chem_ans_20, lab_chem_ans_21}
        Dim names() As Label = {lab_chem_name_1, lab_chem_name_2, lab_chem_name_3, lab_chem_name_4}
        Dim txts() As TextBox = {txt_chem_1, txt_chem_2, txt_chem_3, txt_chem_4}
        Dim lines() As String
        Dim i As Integer

        lbinstru_1.Text = "1. Press each group button and enter the number of each group in the compound; the group sums appear beside the buttons." & vbCrLf & "2. Enter the values asked for below and press the Calculate button."
        Select Case sNode.ToUpper
            Case "CHEMICAL INORGANIC PROPERTIES" : sfile = "\chemdata.dat"
            Case "CHEMICAL ORGANIC PROPERTIES" : sfile = "\organicdata.txt"
            Case "SOLIDS" : sfile = "\solids.txt"
            Case "LIQUIDS" : sfile = "\liquids.txt"
            Case "GASES" : sfile = "\gases.txt"
            Case "PHYSICAL CHEMICAL DATA" : sfile = "\hbaldta.dat"
            Case "COMPOUND" : sfile = "\therm1.dat"
            Case "ELEMENT" : sfile = "\therm.dat"
            Case "SURFACE TENSION CALCULATIONS"
                box = GroupBox3
            Case "CRITICAL CONSTANTS PROPERTIES"
                caps = New String() {"Non-ring", "Ring", "Halogen", "Oxygen", "Nitrogen", "Sulphur", "Miscell."}
                inputs = New String() {"Normal boiling point, Tb (K) :", "Molecular weight :"}
                lbpedcap.Text = "Lydersen's method. The three columns are the sums of dT, dP and dV of each group: Tc = Tb / (0.567 + Sum dT - (Sum dT)^2), Pc = M / (0.34 + Sum dP)^2 atm, Vc = 0.04 + Sum dV m^3/kmol."
            Case "LIQUID DIFFUSIVITIES CALCULATIONS"
                caps = New String() {"Atomic/molecular", "Oxygen/Ring"}
                inputs = New String() {"Temperature (K) :", "Viscosity of solvent (mN s/m^2) :", "Molecular weight of solvent :", "Association factor of solvent :"}
                lbpedcap.Text = "Wilke-Chang: D = 1.173E-13 (phi M)^0.5 T / (mu Vm^0.6) m^2/s, Vm the Le Bas molar volume of the solute (m^3/kmol). Association factor phi: water 2.6, methanol 1.9, ethanol 1.5, unassociated solvents 1.0."
            Case "GAS DIFFUSIVITIES CALCULATIONS"
                caps = New String() {"Contribution comp. A", "Contribution comp.B"}
                inputs = New String() {"Temperature (K) :", "Pressure (bar) :", "Molecular weight of A :", "Molecular weight of B :"}
                lbpedcap.Text = "Fuller, Schettler and Giddings: D = 1.013E-7 T^1.75 (1/Ma + 1/Mb)^0.5 / (P ((Sum va)^(1/3) + (Sum vb)^(1/3))^2) m^2/s."
            Case "PRED. LIQUID HEAT CAP. CALCULATIONS"
                caps = New String() {"Alkane/Olefin/Alkyne", "In a Ring", "Oxygen", "Halogen", "nitrogen", "Sulphur/Hydrogen"}
                inputs = New String() {"Molecular weight :"}
                lbpedcap.Text = "Chueh and Swanson: the liquid heat capacity at 20 deg. C is the sum of the group contributions (kJ/kmol K)."
            Case "VISCOSITY CALCULATIONS"
                caps = New String() {"Viscosity Data", "Binary Mixtures"}
                inputs = New String() {"Liquid density (kg/m^3) :", "Molecular weight :"}
                lbpedcap.Text = "Souders: log(log(10 mu)) = I rho / M x 1E-3 - 2.9, mu in mN s/m^2. Binary Mixtures gives the viscosity of a mixture of two liquids."
            Case "THERM LIQUIDS"
                inputs = New String() {"Specific heat (kJ/kg K) :", "Liquid density (kg/m^3) :", "Molecular weight :"}
                lbpedcap.Text = "Weber: k = 3.56E-5 Cp (rho^4 / M)^(1/3) W/m K."
                lbinstru_1.Text = "Enter the values asked for below and press the Calculate button."
            Case "THERM GASES"
                inputs = New String() {"Viscosity (mN s/m^2) :", "Specific heat (kJ/kg K) :", "Molecular weight :"}
                lbpedcap.Text = "Eucken: k = mu (Cp + 10.4 / M) W/m K."
                lbinstru_1.Text = "Enter the values asked for below and press the Calculate button."
            Case Else
                box = Nothing
        End Select
        If sfile <> "" Then box = grpbox_chemical
        For Each g As GroupBox In New GroupBox() {grpbox_chemical, GroupBox2, GroupBox3}
            g.Dock = DockStyle.Fill
            g.Visible = g Is box
        Next
        If box Is Nothing Then Exit Sub
        box.Text = sNode

        If box Is grpbox_chemical Then
            chem_lab_name.Text = sNode & " - select an item :"
            For Each c As Control In New Control() {Label8, Label9, Label10, ptemp, vptemp, btn_apply}
                c.Visible = (sfile = "\hbaldta.dat")
            Next
            search_chemdat(sfile, "")
            lines = System.IO.File.ReadAllLines(System.Windows.Forms.Application.StartupPath & sfile)
            Combox_dataload.Items.Clear()
            For i = 1 To lines.Length - 1
                If lines(i).Trim <> "" Then Combox_dataload.Items.Add(lines(i).Split(","c)(0))
            Next
            ' Selecting the first item shows it through Combox_dataload_SelectedIndexChanged.
            If Combox_dataload.Items.Count > 0 Then Combox_dataload.SelectedIndex = 0
        ElseIf box Is GroupBox3 Then
            lbcc1.Text = ""
            lbcc2.Text = ""
            lbcc3.Text = ""
            lbcc4.Text = ""
        Else
            ' Button i opens the dialog that writes lab_chem_ans_i (and, for the critical
            ' constants, lab_chem_ans_i+7 and i+14).
            For i = 0 To 6
                btns(i).Visible = i < caps.Length
                If i < caps.Length Then btns(i).Text = caps(i)
            Next
            For i = 0 To 20
                ans(i).Text = "0"
                ans(i).Visible = (i Mod 7) < caps.Length And (i < 7 Or caps.Length = 7)
            Next
            For i = 0 To 3
                names(i).Visible = i < inputs.Length
                txts(i).Visible = i < inputs.Length
                If i < inputs.Length Then names(i).Text = inputs(i)
                txts(i).Text = ""
            Next
            For Each c As Label In New Label() {lbc1, lbc2, lbc3, lbc4, lbc5}
                c.Text = ""
            Next
        End If
        Exit Sub
L0:
        error_pro()
    End Sub
End Class
