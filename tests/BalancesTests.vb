Imports System.Reflection

' The balances of the Situation solvers, on the Equations tab: tried from behind the edition gate.
Public Class BalancesTests
    Implements IDisposable

    ' The results are shown in the program's default number format; another test may have set
    ' a different one, which is given back afterwards.
    Private ReadOnly format As String

    Public Sub New()
        ' reg_key serves here as the sign that the program is running. StartProgram is called only
        ' while it is still Nothing, so a constructor that runs after the program has started
        ' reuses it instead of starting it again.
        If reg_key Is Nothing Then StartTests.StartProgram()
        format = strunit_set
        ' Results are shown to four decimals, and the assertions compare to three places. For
        ' example, 16 / 24 is shown as 66.6667, which still equals the expected 66.6667 when both
        ' are rounded to 66.667.
        strunit_set = "0.0000"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes each test class instance after its test. So the saved format is put back
        ' even when the test's assertions failed.
        strunit_set = format
    End Sub

    ' Opens the Equations tab behind the gate, then the Situation solvers through their entry in
    ' the equations tree (their own side tree) and the balance of that name in the tree.
    Private Shared Function OpenBalance(ByVal topic As String) As MainForm
        ' Every test works on this one shared form instance. Values typed by an earlier test stay
        ' in its boxes, which is why some tests clear the table first or put "?" boxes back to
        ' numbers at their end.
        Dim form As MainForm = MainForm.DefInstance
        Try
            ' program_val is 1 only while the tabs and tree are being navigated. The Finally puts
            ' 2 back even when a lookup or assertion throws, so no test leaves it at 1.
            program_val = 1
            form.Show()
            ' The calculator tab is selected first so that moving to the Equations tab is always a
            ' real change of tab, even when an earlier test left Equations selected.
            ' Dialogs.Answering runs the action, answers any message box it raises, and returns
            ' the texts of those boxes.
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabcalculator)
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.Tabequations)
            ' Single throws unless exactly one root node is named "Balances". Its first child is
            ' the entry that switches the tree over to the Situation solvers.
            Dim entry As TreeNode = form.treeView1.Nodes.Cast(Of TreeNode)().Single(Function(r) r.Text = "Balances").Nodes(0)
            Dialogs.Answering(Sub() form.treeView1.SelectedNode = entry)
            ' mnuselect_previous holds the menu entry last chosen. This check confirms the tree
            ' now lists the solvers and not the equations.
            Assert.Equal("&SITUATION SOLVERS", mnuselect_previous)
            ' Only nodes one level below the roots are searched. Single fails when the topic is
            ' missing or appears twice, which guards against picking the wrong balance.
            Dim node As TreeNode = form.treeView1.Nodes.Cast(Of TreeNode)().SelectMany(Function(r) r.Nodes.Cast(Of TreeNode)()).Single(Function(n) n.Text = topic)
            Dialogs.Answering(Sub() form.treeView1.SelectedNode = node)
        Finally
            program_val = 2
        End Try
        Return form
    End Function

    ''' <summary>
    ''' Presses the button and returns the texts of the message boxes it raised. Each box is
    ''' answered with answer, which is OK unless a test asks for another result.
    ''' </summary>
    Private Shared Function Click(ByVal button As Button, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Return Dialogs.Answering(Sub() Dialogs.Press(button), answer)
    End Function

    ''' <summary>
    ''' Grid cells and labels hold the values as text in the program's format. CDbl parses that text
    ''' so it can be compared as a number.
    ''' </summary>
    Private Shared Function Number(ByVal value As Object) As Double
        Return CDbl(value)
    End Function

    ' A key typed into a box, as the box's KeyPress handler sees it.
    Private Shared Function TypeKey(ByVal box As TextBox, ByVal key As Char) As List(Of String)
        ' OnKeyPress is protected, so it is reached through reflection. Invoking it raises
        ' KeyPress for the box's handlers but does not put the character into Text, which is why
        ' the tests set Text separately.
        Dim press As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return Dialogs.Answering(Sub() press.Invoke(box, New Object() {New KeyPressEventArgs(key)}))
    End Function

    <Fact>
    Public Sub HeatBalanceOfTwoFeedAndOneProductStream()
        Dim form As MainForm = OpenBalance("Heat Balance")
        Assert.True(form.Frame1.Visible)
        Dim seen As New List(Of String)
        ' Fills the four component boxes and presses the given button, collecting any messages
        ' into seen. Each component's heat is flow x Cp x temperature change.
        Dim component = Sub(button As Button, name As String, flow As String, cp As String, dt As String)
                            form.com_name.Text = name
                            form._Text5_1.Text = flow
                            form._Text5_2.Text = cp
                            form.Temp_change.Text = dt
                            seen.AddRange(Click(button))
                        End Sub
        ' Two feed streams, one product stream and one heat change are declared. en_okay accepts
        ' these counts before any stream data is entered.
        form.fstreams.Text = "2"
        form.pstreams.Text = "1"
        form.pchange.Text = "1"
        Click(form.en_okay)
        ' Feed stream 1: two components, then the click that ends the stream.
        form.ncomp.Text = "2"
        form.Text4.Text = "100"
        ' A gives 10 x 2 x 5 = 100 and B gives 5 x 4 x 5 = 100, so feed 1 carries 200.
        component(form.next_comp, "A", "10", "2", "5")
        component(form.next_comp, "B", "5", "4", "5")
        ' This extra press, with no new component, closes the stream. It raises the prompt for the
        ' next stream.
        seen.AddRange(Click(form.next_comp))
        ' Feed stream 2: one component.
        form.ncomp.Text = "1"
        form.Text4.Text = "50"
        ' C gives 2 x 3 x 10 = 60, so the heat in is 200 + 60 = 260.
        component(form.next_comp, "C", "2", "3", "10")
        seen.AddRange(Click(form.next_comp))
        ' Once both feed streams are closed, the form switches to product entry.
        Assert.Equal("PRODUCT STREAM", form.Label21.Text)
        ' Product stream 1: two components, then the heat change (heat evolved x flowrate).
        form.ncomp.Text = "2"
        form.Text4.Text = "80"
        ' A gives 10 x 2 x 10 = 200 and B gives 5 x 4 x 1 = 20, so the product carries 220.
        component(form.prod_comp, "A", "10", "2", "10")
        component(form.prod_comp, "B", "5", "4", "1")
        seen.AddRange(Click(form.prod_comp))
        ' The same two boxes are reused for the heat change: -10 evolved x 2 flowrate = -20.
        form._Text5_1.Text = "-10"
        form._Text5_2.Text = "2"
        seen.AddRange(Click(form.h_change))

        ' Only the three stream-closing presses raise messages; component presses and the heat
        ' change raise none.
        Assert.Equal({"Enter new data for stream No. = 2", "Enter product data for stream 1", "Enter heat change for Heat Change No. = 1"}, seen.ToArray())
        ' Column 6 holds each component's heat, column 7 the stream totals, and column 8 the
        ' overall balance rows.
        With form.DataGridHeat
            Assert.Equal("Feed 1", .Item(0, 0).Value)
            Assert.Equal(100, Number(.Item(6, 0).Value))
            Assert.Equal(200, Number(.Item(7, 1).Value))
            Assert.Equal(60, Number(.Item(7, 3).Value))
            Assert.Equal("Product 1", .Item(0, 5).Value)
            Assert.Equal(220, Number(.Item(7, 6).Value))
            ' Heat in 260, plus -20 evolved, less 220 out: 20 to remove.
            Assert.Equal(260, Number(.Item(8, 8).Value))
            Assert.Equal(-20, Number(.Item(8, 9).Value))
            Assert.Equal(220, Number(.Item(8, 10).Value))
            Assert.Equal(20, Number(.Item(8, 11).Value))
        End With
        ' With the single declared heat change entered, its total is shown and h_change is
        ' disabled.
        Assert.Equal("-20", form._Text5_7.Text)
        Assert.False(form.h_change.Enabled)
    End Sub

    <Fact>
    Public Sub HeatBalanceRefusesStreamCountsOfZero()
        Dim form As MainForm = OpenBalance("Heat Balance")
        ' A count of zero is refused before any stream entry begins. next_comp stays off and
        ' en_okay stays on, so the counts can be typed again.
        form.fstreams.Text = "0"
        Dim seen As List(Of String) = Click(form.en_okay)
        Assert.Equal(1, seen.Count)
        Assert.StartsWith("Error !, The values of feed & product streams must be greater than 0", seen(0))
        Assert.False(form.next_comp.Enabled)
        Assert.True(form.en_okay.Enabled)
    End Sub

    ' Streams 1 + 2 = 3: stream 1 40 at 40 %, stream 2 60 at 10 %, stream 3 100 at 22 %. Each
    ' case has its unknowns as "?"; the table shows every stream's mass and %.
    <Theory>
    <InlineData("0")>
    <InlineData("1")>
    <InlineData("2")>
    <InlineData("3")>
    <InlineData("4")>
    <InlineData("5")>
    <InlineData("23")>
    <InlineData("45")>
    <InlineData("02")>
    <InlineData("03")>
    <InlineData("04")>
    <InlineData("05")>
    <InlineData("24")>
    <InlineData("25")>
    <InlineData("12")>
    <InlineData("14")>
    <InlineData("34")>
    Public Sub DilutionFindsTheUnknownStreamValues(ByVal unknowns As String)
        Dim form As MainForm = OpenBalance("Dilution/Mixing of Streams")
        Assert.True(form.Frame3.Visible)
        ' The boxes run stream 1 mass, stream 1 %, stream 2 mass, stream 2 %, stream 3 mass,
        ' stream 3 %. Each digit in unknowns is an index into this array.
        Dim boxes() As TextBox = {form._stream_info_0, form._stream_info_1, form._stream_info_2, form._stream_info_3, form._stream_info_4, form._stream_info_5}
        Dim known() As Double = {40, 40, 60, 10, 100, 22}
        For i As Integer = 0 To 5
            ' For example, "23" turns both values of stream 2 into "?", while every other box gets
            ' its known number.
            boxes(i).Text = If(unknowns.Contains(CStr(i)), "?", CStr(known(i)))
        Next
        Dim seen As List(Of String) = Click(form.dresults)
        ' Every case listed is solvable, so no message box may appear.
        Assert.Empty(seen)
        For i As Integer = 0 To 5
            ' Value i lands in column 1 (mass) or column 2 (%) and in row i \ 2. For example, i =
            ' 3 is checked at column 2, row 1: stream 2's percentage.
            Assert.Equal(known(i), Number(form.DataGridView2.Item(1 + i Mod 2, i \ 2).Value), 3)
        Next
        ' These must match 40 x 40 % = 16 and 60 - 60 x 10 % = 54, whichever values were given as
        ' unknown.
        Assert.Equal(16, Number(form.DataGridView2.Item(1, 3).Value), 3)
        Assert.Equal(54, Number(form.DataGridView2.Item(1, 7).Value), 3)
    End Sub

    <Fact>
    Public Sub DilutionWithTheMassAndPercentOfStreamOneUnknownUsesSubstanceTwo()
        ' Substance 1 in stream 1 is 22 - 6 = 16; with 50 % more of substance 2, stream 1 is 24.
        Dim form As MainForm = OpenBalance("Dilution/Mixing of Streams")
        form._stream_info_0.Text = "?"
        form._stream_info_1.Text = "?"
        form._stream_info_2.Text = "60"
        form._stream_info_3.Text = "10"
        form._stream_info_4.Text = "100"
        form._stream_info_5.Text = "22"
        ' With stream 1's mass and % both unknown, this percentage is the extra value the
        ' calculation uses.
        form.per_sub_2_str1.Text = "50"
        Click(form.dresults)
        Assert.Equal(24, Number(form.DataGridView2.Item(1, 0).Value), 3)
        ' 16 / 24 = 66.6667 %.
        Assert.Equal(66.6667, Number(form.DataGridView2.Item(2, 0).Value), 3)
    End Sub

    <Theory>
    <InlineData("13")>
    <InlineData("15")>
    <InlineData("35")>
    Public Sub DilutionWithTwoPercentagesUnknownIsNotCalculated(ByVal unknowns As String)
        Dim form As MainForm = OpenBalance("Dilution/Mixing of Streams")
        Dim boxes() As TextBox = {form._stream_info_0, form._stream_info_1, form._stream_info_2, form._stream_info_3, form._stream_info_4, form._stream_info_5}
        For i As Integer = 0 To 5
            ' Every known box holds 50. These cases fail on the count of known percentages, not on
            ' the numbers given.
            boxes(i).Text = If(unknowns.Contains(CStr(i)), "?", "50")
        Next
        ' The single refusal message is the whole output; no table is calculated.
        Assert.Equal({"This Solution is not calculated for, at least two Percentages must be known"}, Click(form.dresults).ToArray())
    End Sub

    ' 2 H2 + O2 -> 2 H2O on the Limiting Reagent balance: masses in g ("?" for the unknown), all pure.
    Private Shared Function WaterReaction(ByVal h2 As String, ByVal o2 As String, ByVal water As String) As MainForm
        Dim form As MainForm = OpenBalance("Limiting Reagent")
        ' The stoichiometric coefficients are 2, 1 and 2. The names are for display only.
        form.amol.Text = "2" : form.bmol.Text = "1" : form.cmol.Text = "2"
        form.ch1.Text = "H2" : form.ch2.Text = "O2" : form.ch3.Text = "H2O"
        form.ch1m.Text = h2 : form.ch2m.Text = o2 : form.ch3m.Text = water
        ' With these molecular weights, 10 g of H2 is 4.9603 mol and 100 g of O2 is 3.125 mol.
        form.ch1mw.Text = "2.016" : form.ch2mw.Text = "32" : form.ch3mw.Text = "18.015"
        ' Concentrations of 100 make every mass count in full.
        form.acon.Text = "100" : form.bcon.Text = "100" : form.ccon.Text = "100"
        Return form
    End Function

    ''' <summary>
    ''' First case: 4.9603 mol H2 needs 2.4802 mol O2, leaving 3.125 - 2.4802 = 0.6448 mol and
    ''' making 4.9603 mol water. Second case: 10 g of O2 is 0.3125 mol, which uses 0.625 mol H2,
    ''' leaving 4.9603 - 0.625 = 4.3353 mol and making 0.625 mol water.
    ''' </summary>
    <Theory>
    <InlineData("10", "100", 0, 0.6448, 4.9603)>
    <InlineData("10", "10", 4.3353, 0, 0.625)>
    Public Sub LimitingReagentLeavesTheExcessOfTheOther(ByVal h2 As String, ByVal o2 As String, ByVal h2left As Double, ByVal o2left As Double, ByVal water As Double)
        ' The reagent used up has nothing left.
        Dim form As MainForm = WaterReaction(h2, o2, "?")
        Assert.True(form.Frame9.Visible)
        Assert.Empty(Click(form.calch))
        ' Without the mass tick, the results are reported in moles.
        Assert.Equal("Mole Given", form.Label71.Text)
        Assert.Equal("H2", form._Label7_5.Text)
        Assert.Equal(h2left, Number(form._Label7_3.Text), 3)
        Assert.Equal(o2left, Number(form._Label8_3.Text), 3)
        Assert.Equal(water, Number(form._Label9_3.Text), 3)
    End Sub

    <Fact>
    Public Sub LimitingReagentTickedForMassShowsTheAmountsInGrams()
        ' 0.6448 mol of O2 left is 20.63 g; 4.9603 mol of water is 89.36 g.
        Dim form As MainForm = WaterReaction("10", "100", "?")
        ' The tick switches the result labels from moles to grams.
        form.mmswap.Checked = True
        Assert.Empty(Click(form.calch))
        Assert.Equal("Mass Given", form.Label71.Text)
        Assert.Equal(10, Number(form._Label7_1.Text), 3)
        Assert.Equal(0.6448 * 32, Number(form._Label8_3.Text), 1)
        Assert.Equal(4.9603 * 18.015, Number(form._Label9_3.Text), 1)
        ' The tick is cleared after the calculation, so the next calculation reports moles again
        ' unless it is ticked anew.
        Assert.False(form.mmswap.Checked)
    End Sub

    <Fact>
    Public Sub LimitingReagentWithAReagentUnknownScalesTheRequiredAmountsFromTheProduct()
        ' 36.03 g of water is 2 mol, which needs 2 mol H2 and 1 mol O2.
        Dim form As MainForm = WaterReaction("?", "32", "36.03")
        ' O2 is given as 32 g, which is 1 mol, exactly what 2 mol of water needs.
        Assert.Empty(Click(form.calch))
        Assert.Equal(2, Number(form._Label9_3.Text), 3)
        Assert.Equal(2, Number(form._Label7_2.Text), 3)
        Assert.Equal(1, Number(form._Label8_5.Text), 3)
        ' The "?" is replaced so later tests on the shared form do not start with an unknown
        ' reagent.
        form.ch1m.Text = "10"
    End Sub

    <Fact>
    Public Sub LimitingReagentWithTheProductAndAReagentUnknownIsRefused()
        Dim form As MainForm = OpenBalance("Limiting Reagent")
        form.ch1m.Text = "?"
        form.ch3m.Text = "?"
        ' Two unknowns are refused with this single message, whatever the other boxes hold from
        ' earlier tests.
        Assert.Equal({"Error, Too many unknowns(?)"}, Click(form.calch).ToArray())
        ' Both boxes are put back to numbers for the tests that follow.
        form.ch1m.Text = "10"
        form.ch3m.Text = "10"
    End Sub

    ' Two components, each entered with Next Component; the last one calculates the table.
    Private Shared Function MoleTable(ByVal units As RadioButton, ByVal total As String, ByVal rows()() As String) As MainForm
        ' This does not open the Mole/Mass/Volume Composition balance itself, so callers must open
        ' it first. The component count has to be set before the unit button is checked, because
        ' checking it sets up the table for that count.
        Dim form As MainForm = MainForm.DefInstance
        form.compn.Text = "2"
        ' Each row gives the name, molecular weight, amount, and a fourth value that only the
        ' volume case fills (moles).
        Dialogs.Answering(Sub() units.Checked = True)
        form._data_1_0.Text = total
        For Each row As String() In rows
            form.comp_name.Text = row(0)
            form._data_1_1.Text = row(1)
            form._data_1_2.Text = row(2)
            form._data_1_3.Text = row(3)
            ' Each Next Component press must pass without a message; the press for the last row
            ' also calculates the table.
            Assert.Empty(Click(form.Command4))
        Next
        Return form
    End Function

    <Fact>
    Public Sub MoleCompositionFromPercentByWeight()
        Dim form As MainForm = OpenBalance("Mole/Mass/Volume Composition")
        Assert.True(form.Frame2.Visible)
        ' Clearing first removes any table left on the shared form by an earlier test.
        Dialogs.Answering(Sub() Dialogs.Press(form.mol_clear))
        MoleTable(form.weights, "100", {New String() {"Water", "18", "50", ""}, New String() {"Ethanol", "46", "50", ""}})
        With form.molgrid
            Assert.Equal("Mol%", .Item(5, 0).Value)
            Assert.Equal(50, Number(.Item(1, 1).Value), 3)
            ' 50 / 18 = 2.7778 mol of water and 50 / 46 = 1.0870 mol of ethanol, 3.8647 mol in
            ' all. Water is therefore 71.875 mol% and ethanol's fraction is 0.28125.
            Assert.Equal(2.7778, Number(.Item(4, 1).Value), 3)
            Assert.Equal(71.875, Number(.Item(5, 1).Value), 3)
            Assert.Equal(0.28125, Number(.Item(6, 2).Value), 3)
            Assert.Equal("Totals", .Item(0, 4).Value)
            Assert.Equal(3.8647, Number(.Item(4, 4).Value), 3)
            Assert.Equal(100, Number(.Item(5, 4).Value), 3)
        End With
        ' After the last declared component, no further one can be entered.
        Assert.False(form.Command4.Enabled)
    End Sub

    <Fact>
    Public Sub MoleCompositionFromMassInAVolume()
        ' 5.844 g NaCl and 18 g glucose in 1 L: 0.1 mol each.
        Dim form As MainForm = OpenBalance("Mole/Mass/Volume Composition")
        Dialogs.Answering(Sub() Dialogs.Press(form.mol_clear))
        ' 5.844 / 58.44 = 0.1 mol and 18 / 180 = 0.1 mol, so 0.2 mol in total. The total mass is
        ' 5.844 + 18 = 23.844 g.
        MoleTable(form.massv, "1", {New String() {"NaCl", "58.44", "5.844", ""}, New String() {"Glucose", "180", "18", ""}})
        With form.molgrid
            Assert.Equal("Conc.", .Item(6, 0).Value)
            Assert.Equal(0.1, Number(.Item(4, 2).Value), 3)
            Assert.Equal(50, Number(.Item(5, 1).Value), 3)
            Assert.Equal(0.2, Number(.Item(6, 4).Value), 3)
            Assert.Equal(23.844, Number(.Item(7, 4).Value), 3)
        End With
    End Sub

    <Fact>
    Public Sub MoleCompositionFromPercentByVolume()
        ' 100 mL: 40 % with 0.685 mol of mol. wt. 46, 60 % with 3.333 mol of mol. wt. 18.
        Dim form As MainForm = OpenBalance("Mole/Mass/Volume Composition")
        Dialogs.Answering(Sub() Dialogs.Press(form.mol_clear))
        ' Ethanol's mass is 0.685 x 46 = 31.51 g, giving 31.51 / 40 = 0.78775. The water is 3.333
        ' x 18 = 59.994 g, for 91.504 g in all. Ethanol's mol% is 0.685 / 4.018 = 17.0483.
        MoleTable(form.volume, "100", {New String() {"Ethanol", "46", "40", "0.685"}, New String() {"Water", "18", "60", "3.333"}})
        With form.molgrid
            Assert.Equal(40, Number(.Item(1, 1).Value), 3)
            Assert.Equal(31.51, Number(.Item(8, 1).Value), 3)
            Assert.Equal(0.78775, Number(.Item(7, 1).Value), 3)
            Assert.Equal(17.0483, Number(.Item(5, 1).Value), 3)
            Assert.Equal(91.504, Number(.Item(8, 4).Value), 3)
        End With
    End Sub

    <Fact>
    Public Sub ComponentCountIsReadAsItsLeadingNumber()
        ' "2x" sets up two components; an empty count saves nothing before a calculation.
        Dim form As MainForm = OpenBalance("Mole/Mass/Volume Composition")
        Dialogs.Answering(Sub() Dialogs.Press(form.mol_clear))
        ' Only the leading 2 of "2x" is used as the count.
        form.compn.Text = "2x"
        Assert.Empty(Dialogs.Answering(Sub() form.weights.Checked = True))
        ' Five rows hold the header, the two component rows and the Totals row at index 4, as in
        ' the percent-by-weight table.
        Assert.Equal(5, form.molgrid.RowCount)
        Dialogs.Answering(Sub() Dialogs.Press(form.mol_clear))
        form.compn.Text = ""
        ' With the table cleared and no count given, saving is refused with this message.
        Assert.Equal({"There are no results to save yet, calculate them first."}, Click(form.mol_save).ToArray())
    End Sub

    <Fact>
    Public Sub StagesForTheRectifyingAndStrippingSections()
        Dim form As MainForm = OpenBalance("Number of Stages (Smoker)")
        Assert.True(form.Frame8.Visible)
        ' The inputs are reflux ratio 8, the two relative volatilities, and the feed, top and
        ' bottom compositions.
        form.R_flux.Text = "8" : form.Rel_vol.Text = "1.35" : form.rel_strip.Text = "1.32"
        form.f_text.Text = "0.5" : form.tops_text.Text = "0.87" : form.bots_text.Text = "0.005"
        Assert.Empty(Click(form.Command5))
        Assert.Equal(8.7805, Number(form.Rect_num.Text), 3)
        ' This stripping result depends only on the stripping inputs, as the next test shows by
        ' keeping it when the rectifying one fails.
        Assert.Equal(28.1833, Number(form.strip_num.Text), 3)
    End Sub

    <Fact>
    Public Sub StagesAreNotFoundWhereTheOperatingLineMissesTheCurve()
        ' A relative volatility of 1 puts the equilibrium curve on the diagonal.
        Dim form As MainForm = OpenBalance("Number of Stages (Smoker)")
        form.R_flux.Text = "8" : form.Rel_vol.Text = "1" : form.rel_strip.Text = "1.32"
        form.f_text.Text = "0.5" : form.tops_text.Text = "0.87" : form.bots_text.Text = "0.005"
        Dim seen As List(Of String) = Click(form.Command5)
        Assert.StartsWith("The operating line of the Rectifying section does not meet", seen(0))
        ' The rectifying stage count is shown as 0 when no stages can be stepped off. The message
        ' reports why.
        Assert.Equal(0, Number(form.Rect_num.Text))
        Assert.Equal(28.1833, Number(form.strip_num.Text), 3)
    End Sub

    <Fact>
    Public Sub DilutionResultsAreSavedToAFile()
        Dim form As MainForm = OpenBalance("Dilution/Mixing of Streams")
        form._stream_info_0.Text = "40" : form._stream_info_1.Text = "40"
        form._stream_info_2.Text = "60" : form._stream_info_3.Text = "10"
        form._stream_info_4.Text = "?" : form._stream_info_5.Text = "22"
        Click(form.dresults)
        ' A GUID in "N" format (32 hex digits) gives each run its own file name, and the file is
        ' deleted once read.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "balances_" & Guid.NewGuid().ToString("N") & ".txt")
        ' Yes chooses saving. The callback receives each dialog form shown and fills in the file
        ' name of the save dialog.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() Dialogs.Press(form.Button1), DialogResult.Yes,
                                                       Sub(f)
                                                           ' The file name box is the editable combo box whose
                                                           ' type is exactly ComboBox. Derived combo types and
                                                           ' drop-down lists are skipped.
                                                           f.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                                           f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                                                           f.DialogResult = DialogResult.OK
                                                           ' Setting the result and hiding the form ends its
                                                           ' modal loop, so the press can return.
                                                           f.Hide()
                                                       End Sub)
        Assert.Equal("Save the results to a file ? (No prints them)", seen(0))
        Dim lines() As String = IO.File.ReadAllLines(file)
        IO.File.Delete(file)
        Assert.EndsWith("Stream Calculations", lines(0))
        Assert.Equal("Stream" & vbTab & "Mass" & vbTab & "%", lines(1))
        ' Stream 3's mass, given as "?", is found as 40 + 60 = 100.
        Assert.StartsWith("Stream 3" & vbTab, lines(4))
        Assert.Equal(100, CDbl(lines(4).Split(vbTab)(1)), 3)
    End Sub

    <Fact>
    Public Sub ResultsArePrintedThroughThePreviewOrTheMissingPrinterIsReported()
        Dim form As MainForm = OpenBalance("Dilution/Mixing of Streams")
        form._stream_info_0.Text = "40" : form._stream_info_1.Text = "40"
        form._stream_info_2.Text = "60" : form._stream_info_3.Text = "10"
        form._stream_info_4.Text = "?" : form._stream_info_5.Text = "22"
        Click(form.dresults)
        Dim previewed As PrintPreviewDialog = Nothing
        ' No chooses printing instead. The callback keeps a reference to any print preview that
        ' opens.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() Dialogs.Press(form.Button1), DialogResult.No,
                                                       Sub(f) If TypeOf f Is PrintPreviewDialog Then previewed = CType(f, PrintPreviewDialog))
        Assert.Equal("Save the results to a file ? (No prints them)", seen(0))
        ' Where a printer is installed the results go to its preview, else that is reported.
        If previewed Is Nothing Then
            ' Without a printer no preview opens, and the second message reports why.
            Assert.Equal("No printer is installed, the results cannot be printed.", seen(1))
        Else
            Assert.Equal("Stream Calculations", previewed.Document.DocumentName)
        End If
    End Sub

    <Fact>
    Public Sub LetterTypedInANumberBoxIsRefusedAndThenFailsTheCalculation()
        Dim form As MainForm = OpenBalance("Dilution/Mixing of Streams")
        ' A letter is refused by the box's KeyPress handler with this message.
        Assert.Equal({"Only numeric values can be entered here."}, TypeKey(form._stream_info_0, "x"c).ToArray())
        ' "?" is accepted here because this box may hold an unknown.
        Assert.Empty(TypeKey(form._stream_info_0, "?"c))
        ' Setting Text directly skips the key check, so "4x" reaches the calculation and makes it
        ' fail.
        form._stream_info_0.Text = "4x" : form._stream_info_1.Text = "40"
        form._stream_info_2.Text = "60" : form._stream_info_3.Text = "10"
        form._stream_info_4.Text = "?" : form._stream_info_5.Text = "22"
        Dim seen As List(Of String) = Click(form.dresults)
        Assert.StartsWith("Error : Incompatable data error has occured", seen.Single())
    End Sub

    <Fact>
    Public Sub QuestionMarkIsRefusedWhereNoUnknownIsAllowed()
        Dim form As MainForm = OpenBalance("Number of Stages (Smoker)")
        ' R_flux takes no unknowns, so "?" is refused like any other non-number.
        Assert.Equal({"Only numeric values can be entered here."}, TypeKey(form.R_flux, "?"c).ToArray())
        form.R_flux.Text = "?"
        Dim seen As List(Of String) = Click(form.Command5)
        ' The box is put back before the assertion, so the shared form is restored even when that
        ' assertion fails.
        form.R_flux.Text = "8"
        Assert.StartsWith("Error : Incompatable data error has occured", seen.Single())
    End Sub
End Class
