''' <summary>
''' Drives the Chemical Data tab of the shared MainForm as a user would and checks the texts it
''' shows. Each test first calls Topic, which starts the program if needed, opens the tab under
''' edition 2 and selects a side-tree node by its path. Lookup tests then pick an item in
''' Combox_dataload and read caption and value labels, which Values pairs by row. Estimation tests
''' fill group dialogs through Groups, which also answers any message a dialog's Okay raises, then
''' type inputs and press btn_chem_8 to read the result labels. Because the form persists between
''' tests, two tests put the boxes they changed back at the end.
''' </summary>
Public Class ChemicalTests

    ' Opens the Chemical Data tab in the start's edition and selects the node at path
    ' ("Parent/Child") in the side tree, as a user does.
    Private Shared Function Topic(ByVal path As String) As MainForm
        ' Remembers the edition the caller set and restores it in Finally, so only the tab switch
        ' runs under 2, even if it throws.
        Dim edition As Integer = program_val
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim f As MainForm = MainForm.DefInstance
        f.Show()
        program_val = 2
        Try
            Dialogs.Answering(Sub()
                                  ' When this tab is already selected, switching to the periodic
                                  ' table first makes the reselect a real change, so the tab sets
                                  ' itself up again.
                                  If f.tabmain.SelectedTab Is f.Tabchemical Then f.tabmain.SelectedTab = f.tabperiodic
                                  f.tabmain.SelectedTab = f.Tabchemical
                              End Sub)
        Finally
            program_val = edition
        End Try
        Dim nodes As TreeNodeCollection = f.treeView1.Nodes
        Dim node As TreeNode = Nothing
        ' Walks the path one level per part. For "Thermodynamic Data/Compound" it matches
        ' Thermodynamic Data among the roots, then Compound among that node's children. First
        ' throws when a part has no match.
        For Each part As String In path.Split("/"c)
            node = nodes.Cast(Of TreeNode).First(Function(n) n.Text = part)
            nodes = node.Nodes
        Next
        ' Setting SelectedNode raises the tree's selection event as a click would, and that shows
        ' the topic's panel.
        f.treeView1.SelectedNode = node
        Return f
    End Function

    ' Presses a group button; fills the dialog it opens (box name -> text) and presses Okay.
    ' Returns the messages and titles of the windows shown.
    Private Shared Function Groups(ByVal button As Button, ByVal ParamArray boxes() As String) As List(Of String)
        ' Dialogs.Answering may hand the same dialog to the callback again, for instance while the
        ' inner message is up. The done set makes sure each dialog is filled only once.
        Dim done As New HashSet(Of Form)
        Dim inner As New List(Of String)
        Dim seen As List(Of String) = Dialogs.Answering(Sub() button.PerformClick(), DialogResult.OK,
                                 Sub(dlg)
                                     If Not done.Add(dlg) Then Return
                                     ' Every box is blanked first so counts left by an earlier
                                     ' test do not add to the sums.
                                     For Each box As TextBox In dlg.Controls.OfType(Of TextBox)()
                                         box.Text = ""
                                     Next
                                     ' boxes comes as name, value pairs. Find searches nested
                                     ' controls too, and (0) throws if no control has that name.
                                     For i As Integer = 0 To boxes.Length - 1 Step 2
                                         dlg.Controls.Find(boxes(i), True)(0).Text = boxes(i + 1)
                                     Next
                                     ' A message shown by Okay opens while this dialog is still open.
                                     inner.AddRange(Dialogs.Answering(Sub() CType(dlg.Controls.Find("Command1", True)(0), Button).PerformClick()))
                                 End Sub)
        ' Texts from inside the dialog are appended after the outer ones.
        seen.AddRange(inner)
        Return seen
    End Function

    ''' <summary>
    ''' Value labels in row order, listed backwards by number: row 0 is Label37, row 4 is Label33
    ''' and row 15 is Label7. The caption for row n is chem_lab_(n+1).
    ''' </summary>
    Private Shared Function Values(ByVal f As MainForm) As Label()
        Return {f.Label37, f.Label36, f.Label35, f.Label34, f.Label33, f.Label32, f.Label31, f.Label30, f.Label29, f.Label28, f.Label27, f.Label26, f.Label25, f.Label24, f.Label23, f.Label7}
    End Function

    <Theory>
    <InlineData("Chemical Inorganic Properties", "Sodium chloride", 4, "Melting point (deg. C) :", "801")>
    <InlineData("Chemical Organic Properties", "Benzene", 3, "Boiling point (deg. C) :", "80.1")>
    <InlineData("Physical Properties/Solids", "Copper", 2, "Thermal conductivity at 300 K (W/m K) :", "401")>
    <InlineData("Physical Properties/Liquids", "Water", 3, "Viscosity at 20 deg. C (mN s/m2) :", "1.002")>
    <InlineData("Physical Properties/Gases", "Hydrogen", 3, "Cp at 25 deg. C (kJ/kg K) :", "14.30")>
    <InlineData("Physical Chemical Data", "Toluene", 4, "Critical temperature (K) :", "591.8")>
    <InlineData("Thermodynamic Data/Compound", "Carbon dioxide", 2, "Heat of formation at 298 K (kJ/mol) :", "-393.51")>
    <InlineData("Thermodynamic Data/Element", "Iron", 3, "Entropy at 298 K (J/mol K) :", "27.28")>
    Public Sub LooksUpAnItemInEachDataTopic(ByVal path As String, ByVal item As String, ByVal row As Integer, ByVal caption As String, ByVal value As String)
        ' Selecting an item fills cname and the rows. For Sodium chloride, row 4 pairs
        ' chem_lab_5's melting point caption with Label33's 801.
        Dim f As MainForm = Topic(path)
        Assert.True(f.grpbox_chemical.Visible)
        Assert.Contains(item, f.Combox_dataload.Items.Cast(Of String))
        f.Combox_dataload.SelectedItem = item
        Assert.Equal(item, f.cname.Text)
        Dim names() As Label = {f.chem_lab_1, f.chem_lab_2, f.chem_lab_3, f.chem_lab_4, f.chem_lab_5, f.chem_lab_6, f.chem_lab_7, f.chem_lab_8, f.chem_lab_9, f.chem_lab_10}
        Assert.Equal(caption, names(row).Text)
        Assert.Equal(value, Values(f)(row).Text)
    End Sub

    <Fact>
    Public Sub PhysicalChemicalDataIsEvaluatedAtTheTemperaturesApplied()
        ' Pressing btn_apply computes rows 11 to 13 at the temperatures in ptemp and vptemp, and
        ' the row 11 caption names the temperature used.
        Dim f As MainForm = Topic("Physical Chemical Data")
        Assert.True(f.btn_apply.Visible)
        f.Combox_dataload.SelectedItem = "Water"
        f.ptemp.Text = "353.15"
        f.vptemp.Text = "373.15"
        f.btn_apply.PerformClick()
        Assert.Equal("Heat capacity (ideal gas) at 353.15 K, J/mol K :", f.chem_lab_12.Text)
        Assert.Equal("34.08", Values(f)(11).Text)
        Assert.Equal("0.3554", Values(f)(12).Text)
        Assert.Equal("760.22", Values(f)(13).Text)
        ' Both boxes are set to 298 again so a later test on this topic does not start at the
        ' raised temperatures.
        f.ptemp.Text = "298"
        f.vptemp.Text = "298"
    End Sub

    ' Each calculation topic: its buttons open their dialogs, the counts entered give the group
    ' sums, and Calculate (btn_chem_8) gives the property.
    <Fact>
    Public Sub CriticalConstantsOfPentaneByLydersen()
        Dim f As MainForm = Topic("Property Estimation/Critical Constants Properties")
        ' Groups fills two non-ring counts and requires that no text starting with Error came up.
        ' The three sum labels then hold the group totals.
        Assert.Empty(Groups(f.btn_chem_1, "_n_r_0", "2", "_n_r_1", "3").Where(Function(t) t.StartsWith("Error")))
        ' The comparison rounds both sides to six decimals, so floating-point noise in a sum still
        ' passes.
        Assert.Equal(0.1, CDbl(f.lab_chem_ans_1.Text), 6)
        Assert.Equal(1.135, CDbl(f.lab_chem_ans_8.Text), 6)
        Assert.Equal(0.275, CDbl(f.lab_chem_ans_15.Text), 6)
        f.txt_chem_1.Text = "309.2"
        f.txt_chem_2.Text = "72.15"
        ' Calculate reads the sums and the two typed inputs, then writes each constant to its own
        ' result label with its unit and rounding.
        f.btn_chem_8.PerformClick()
        Assert.Equal("Critical temperature, Tc = 470.6 K", f.lbc1.Text)
        Assert.Equal("Critical pressure, Pc = 33.16 atm", f.lbc2.Text)
        Assert.Equal("Critical volume, Vc = 0.3150 m^3/kmol", f.lbc3.Text)
        Assert.Equal("Critical compressibility, Zc = 0.271", f.lbc4.Text)
    End Sub

    <Fact>
    Public Sub LiquidDiffusivityOfEthanolInWaterByWilkeChang()
        Dim f As MainForm = Topic("Property Estimation/Liquid Diffusivities Calculations")
        ' Two dialogs feed two separate sums, lab_chem_ans_1 and lab_chem_ans_2, which the
        ' calculation then combines with four typed inputs.
        Groups(f.btn_chem_1, "_diff_lq_4", "2", "_diff_lq_8", "6")
        Groups(f.btn_chem_2, "_diff_lq_42", "1")
        Assert.Equal(0.0518, CDbl(f.lab_chem_ans_1.Text), 6)
        Assert.Equal(0.0074, CDbl(f.lab_chem_ans_2.Text), 6)
        f.txt_chem_1.Text = "298"
        f.txt_chem_2.Text = "0.894"
        f.txt_chem_3.Text = "18.02"
        f.txt_chem_4.Text = "2.6"
        f.btn_chem_8.PerformClick()
        Assert.Equal("Molar volume of solute = 0.0592 m^3/kmol", f.lbc1.Text)
        Assert.Equal("Liquid diffusivity = 1.459E-09 m^2/s", f.lbc2.Text)
    End Sub

    <Fact>
    Public Sub GasDiffusivityOfCarbonDioxideInAirByFuller()
        Dim f As MainForm = Topic("Property Estimation/Gas Diffusivities Calculations")
        ' Component A is C + 2 O, component B the molecule air.
        Groups(f.btn_chem_1, "_gas_d_0", "1", "_gas_d_2", "2")
        ' The second button's dialog fills the second sum label only, leaving component A's sum as
        ' the first dialog set it.
        Groups(f.btn_chem_2, "_gas_d_13", "1")
        Assert.Equal(27.46, CDbl(f.lab_chem_ans_1.Text), 6)
        Assert.Equal(20.1, CDbl(f.lab_chem_ans_2.Text), 6)
        f.txt_chem_1.Text = "298"
        f.txt_chem_2.Text = "1.013"
        f.txt_chem_3.Text = "44.01"
        f.txt_chem_4.Text = "28.96"
        f.btn_chem_8.PerformClick()
        Assert.Equal("Gas diffusivity = 1.554E-05 m^2/s", f.lbc1.Text)
    End Sub

    <Fact>
    Public Sub LiquidHeatCapacityOfEthanolByChuehSwanson()
        Dim f As MainForm = Topic("Property Estimation/Pred. Liquid Heat Cap. Calculations")
        Groups(f.btn_chem_1, "_comp_con_0", "1", "_comp_con_1", "1")
        ' btn_chem_3 adds a ring contribution. The result comes per kmol and per kg, the second
        ' being the first over the molar mass: 112.04 / 46.07 gives 2.432.
        Groups(f.btn_chem_3, "_comp_con_21", "1")
        f.txt_chem_1.Text = "46.07"
        f.btn_chem_8.PerformClick()
        Assert.Equal("Liquid heat capacity = 112.04 kJ/kmol K", f.lbc1.Text)
        Assert.Equal("Liquid heat capacity = 2.432 kJ/kg K", f.lbc2.Text)
    End Sub

    <Fact>
    Public Sub LiquidViscosityOfBenzeneBySouders()
        Dim f As MainForm = Topic("Property Estimation/Viscosity Calculations")
        ' One dialog takes both the atom counts and the bond counts and sums them into the single
        ' value 249.9.
        Groups(f.btn_chem_1, "_am_0", "6", "_am_2", "6", "_db_0", "3", "_db_2", "1")
        Assert.Equal(249.9, CDbl(f.lab_chem_ans_1.Text), 6)
        f.txt_chem_1.Text = "879"
        f.txt_chem_2.Text = "78.11"
        f.btn_chem_8.PerformClick()
        Assert.Equal("Liquid viscosity = 0.6561 mN s/m^2", f.lbc1.Text)
    End Sub

    <Theory>
    <InlineData("Therm Liquids", "4.18", "998", "18.02", "Thermal conductivity = 0.5661 W/m K")>
    <InlineData("Therm Gases", "0.0181", "1.005", "28.96", "Thermal conductivity = 0.02469 W/m K")>
    Public Sub ThermalConductivityByWeberAndEucken(ByVal node As String, ByVal a As String, ByVal b As String, ByVal c As String, ByVal result As String)
        Dim f As MainForm = Topic("Thermal Conductivity/" & node)
        ' These two topics hide the group buttons and the fourth input, so three typed values
        ' alone give the result.
        Assert.False(f.btn_chem_1.Visible)
        Assert.False(f.txt_chem_4.Visible)
        f.txt_chem_1.Text = a
        f.txt_chem_2.Text = b
        f.txt_chem_3.Text = c
        f.btn_chem_8.PerformClick()
        Assert.Equal(result, f.lbc1.Text)
    End Sub

    <Fact>
    Public Sub SurfaceTensionOfEthanolFromItsParachor()
        Dim f As MainForm = Topic("Property Estimation/Surface Tension Calculations")
        ' This topic has its own group box, inputs and apply button instead of the btn_chem_8
        ' panel. Every box is cleared at the end so the next test starts blank.
        Assert.True(f.GroupBox3.Visible)
        f.tbox_1.Text = "2"
        f.tbox_2.Text = "5"
        f.tbox_3.Text = "1"
        f.TBox_4.Text = "1"
        f.tbox_id.Text = "789"
        f.tbox_sd.Text = "0"
        f.tbox_molw.Text = "46.07"
        f.btn_apply1.PerformClick()
        Assert.Equal("Parachor = 126.4", f.lbcc1.Text)
        Assert.Equal("Surface tension = 21.96 mJ/m^2 (dyne/cm)", f.lbcc2.Text)
        For Each t As TextBox In {f.tbox_1, f.tbox_2, f.tbox_3, f.TBox_4, f.tbox_id, f.tbox_sd, f.tbox_molw}
            t.Text = ""
        Next
    End Sub

    <Fact>
    Public Sub BinaryMixtureViscosityOfBenzeneAndToluene()
        Dim f As MainForm = Topic("Property Estimation/Viscosity Calculations")
        ' btn_chem_2 on the viscosity topic opens the separate bvisc form. bvexit in Finally
        ' closes it even when a check fails, so later tests do not find it open.
        f.btn_chem_2.PerformClick()
        Dim b As bvisc = bvisc.DefInstance
        Try
            Assert.True(b.Visible)
            b._md_5.Text = "0.5"
            b._md_6.Text = "0.5"
            b._md_0.Text = "78.11"
            b._md_1.Text = "92.14"
            b._md_2.Text = "872"
            b._md_3.Text = "249.9"
            b._md_4.Text = "296.5"
            ' No box at all may come up during the mixture calculation.
            Assert.Empty(Dialogs.Answering(Sub() b.bvcal.PerformClick()))
            Assert.Equal(0.619, CDbl(b._bvans_6.Text), 3)
        Finally
            b.bvexit.PerformClick()
        End Try
    End Sub

    <Fact>
    Public Sub NonNumericCountIsRefusedAndTheDialogStaysOpen()
        Dim f As MainForm = Topic("Property Estimation/Critical Constants Properties")
        ' "2x" cannot be read as a count. The refusal shows while the dialog is still open, so the
        ' dialog's title is among the texts, and the sum stays 0.
        Dim seen As List(Of String) = Groups(f.btn_chem_1, "_n_r_0", "2x")
        Assert.Contains(seen, Function(t) t.StartsWith("Error : Incompatable data error"))
        ' The dialog was still open while the message showed.
        Assert.Contains("Non-Ring increments", seen)
        Assert.Equal("0", f.lab_chem_ans_1.Text)
    End Sub

    <Fact>
    Public Sub NonNumericInputOnThePanelIsRefused()
        Dim f As MainForm = Topic("Thermal Conductivity/Therm Gases")
        f.txt_chem_1.Text = "abc"
        f.txt_chem_2.Text = "1.005"
        f.txt_chem_3.Text = "28.96"
        ' A refused input writes nothing to lbc1 and shows exactly one box.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() f.btn_chem_8.PerformClick())
        Assert.Single(seen)
        Assert.StartsWith("Error : Incompatable data error", seen(0))
        Assert.Equal("", f.lbc1.Text)
    End Sub

    <Fact>
    Public Sub MissingGroupsGiveTheDivisionByZeroMessage()
        Dim f As MainForm = Topic("Property Estimation/Gas Diffusivities Calculations")
        f.txt_chem_1.Text = "298"
        f.txt_chem_2.Text = "1"
        f.txt_chem_3.Text = "44"
        f.txt_chem_4.Text = "29"
        ' No group dialog is filled here, so the calculation reports a division by zero and leaves
        ' lbc1 empty.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() f.btn_chem_8.PerformClick())
        Assert.Single(seen)
        Assert.StartsWith("Error : Calculation division by zero", seen(0))
        Assert.Equal("", f.lbc1.Text)
    End Sub

    ' The captions set for each topic are the Case strings of btn_chem_1..7_Click, so each
    ' button opens its own dialog (titles of the dialogs).
    <Theory>
    <InlineData("Critical Constants Properties", "Non-Ring increments|Ring|Halogen|Oxygen|Nitrogen|Sulphur|Miscellaneous")>
    <InlineData("Liquid Diffusivities Calculations", "Atomic/Molecular Volumes|Oxygen/Ring Structures")>
    <InlineData("Gas Diffusivities Calculations", "Diffusion Volume Contributions - Component A|Diffusion Volume Contributions - Component B")>
    <InlineData("Pred. Liquid Heat Cap. Calculations", "Alkane\Olefin\Alkyne|In a Ring|Oxygen|Halogen|Nitrogen|Sulphur/Hydrogen")>
    <InlineData("Viscosity Calculations", "Viscosity Estimates, Liquids")>
    Public Sub EachButtonOfATopicOpensItsDialog(ByVal node As String, ByVal titles As String)
        Dim f As MainForm = Topic("Property Estimation/" & node)
        Dim btns() As Button = {f.btn_chem_1, f.btn_chem_2, f.btn_chem_3, f.btn_chem_4, f.btn_chem_5, f.btn_chem_6, f.btn_chem_7}
        Dim expected() As String = titles.Split("|"c)
        ' Only as many buttons as there are titles are pressed. Cancel closes each dialog, and its
        ' trimmed title must be the only text seen.
        For i As Integer = 0 To expected.Length - 1
            Dim b As Button = btns(i)
            Assert.True(b.Visible)
            Dim seen As List(Of String) = Dialogs.Answering(Sub() b.PerformClick(), DialogResult.Cancel)
            Assert.Equal({expected(i)}, seen.Select(Function(t) t.Trim).ToArray())
        Next
        ' Seven titles mean the seventh button is shown, and fewer mean it is hidden. The
        ' viscosity topic is left out of this check.
        If node <> "Viscosity Calculations" Then Assert.Equal(expected.Length = 7, btns(6).Visible)
    End Sub
End Class
