Imports System.Reflection
Imports WindowsApplication4.module_fundamentals
Imports WindowsApplication4.module_fluid_mechanics
Imports WindowsApplication4.module_heat_transfer
Imports WindowsApplication4.module_chemical_thermodynamics
Imports WindowsApplication4.module_data_sets

''' <summary>
''' Drives the Equations tab of the shared main form as a user would, and checks the text the
''' program writes and the messages it shows. Each interface test runs inside OnEquationsTab, which
''' opens the tab and, in a Finally, resets program_val and leaves the tab even when an assertion
''' fails. Inside it, Pick chooses an equation, Fill and TypeKey enter values or the "?" mark, and a
''' click on P_cal or tcal calculates, with Dialogs.Answering collecting any message box. Expected
''' numbers are computed in the test and formatted with strunit_set, so the checks follow whatever
''' number format is in use. The last theory calls the solving functions directly, with no form.
''' </summary>
Public Class EquationsTests

    ' Starts the program if no test has yet, opens the Equations tab from behind the edition gate (program_val 1 holds it), runs the
    ' test, then restores the edition and leaves the tab.
    Private Shared Sub OnEquationsTab(ByVal test As Action(Of MainForm))
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        Try
            program_val = 1
            ' Opening the tab runs inside Answering so that any message shown on the way is closed
            ' with OK and cannot block the test; the list it returns is not needed here.
            Dialogs.Answering(Sub()
                                  form.Show()
                                  ' Selecting another tab first makes the next assignment a real
                                  ' change, so the tab's selection handling runs even when
                                  ' Equations was already the selected tab.
                                  form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic")
                                  form.tabmain.SelectedTab = form.tabmain.TabPages("Tabequations")
                              End Sub)
            ' The test runs outside Answering, so a test that expects a message wraps its own
            ' click in Answering.
            test(form)
        Finally
            program_val = 2
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic"))
        End Try
    End Sub

    ' Selects an equation in the side tree as a user clicks it.
    Private Shared Sub Pick(ByVal form As MainForm, ByVal equation As String)
        ' Only the second level is searched, the equations under each group node; Single throws if
        ' the name is missing or appears under two groups.
        form.treeView1.SelectedNode = form.treeView1.Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)()).Single(Function(n) n.Text = equation)
    End Sub

    ' Types one key into a box: the KeyPress handlers run, then the key lands in the box.
    Private Shared Sub TypeKey(ByVal box As TextBox, ByVal c As Char)
        Dim e As New KeyPressEventArgs(c)
        ' OnKeyPress is protected, so it is reached by reflection; it raises KeyPress and the
        ' form's handlers see the key as if it were typed.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {e})
        ' A handler that sets Handled keeps the key out of the box; otherwise it replaces the
        ' selection or goes in at the caret.
        If Not e.Handled Then box.SelectedText = c
    End Sub

    ''' <summary>
    ''' A Nothing value leaves its box as it is, while "" clears it; values may be fewer than boxes,
    ''' but more would index past the array.
    ''' </summary>
    Private Shared Sub Fill(ByVal boxes() As TextBox, ByVal ParamArray values() As String)
        For i As Integer = 0 To values.Length - 1
            If values(i) IsNot Nothing Then boxes(i).Text = values(i)
        Next
    End Sub

    Private Shared Function EquBoxes(ByVal f As MainForm) As TextBox()
        Return {f.TextBox_equ1, f.TextBox_equ2, f.TextBox_equ3, f.TextBox_equ4, f.TextBox_equ5, f.TextBox_equ6}
    End Function

    ''' <summary>
    ''' Fifteen boxes: six forces, six angles, three distances; an index divided by 6 picks the
    ''' unit, e.g. 13 \ 6 = 2 gives " m".
    ''' </summary>
    Private Shared Function ForceBoxes(ByVal f As MainForm) As TextBox()
        Return {f.txt_f1, f.txt_f2, f.txt_f3, f.txt_f4, f.txt_f5, f.txt_f6, f.txt_a1, f.txt_a2, f.txt_a3, f.txt_a4, f.txt_a5, f.txt_a6, f.txt_x1, f.txt_x2, f.txt_x3}
    End Function

    <Fact>
    Public Sub EquationsOfSeveralGroupsSolveForTheUnknownMarkedByQuestionMarkOrTick()
        OnEquationsTab(Sub(f)
                           Assert.Equal({"Fundamentals", "Fluid Mechanics", "Heat Transfer", "Chemical Thermodynamics", "Data Sets", "Balances"}, f.treeView1.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                           Pick(f, "Ideal Gas Law")
                           Fill(EquBoxes(f), "101325", "0.0224", "1")
                           TypeKey(f.TextBox_equ4, "?"c)
                           f.P_cal.PerformClick()
                           ' T = P V / (n R) = 101325 × 0.0224 / 8.314, about 273.0 K, with the
                           ' pressure echoed unchanged.
                           Assert.Equal("Temperature, T (K) = " & Format(101325 * 0.0224 / 8.314, strunit_set), f.lab_solution1.Text)
                           Assert.Equal("Pressure, P (Pa) = 101325", f.lab_ans_11.Text)

                           Pick(f, "Conduction Through a Plane Wall")
                           Fill(EquBoxes(f), "800", "0.8", "10", "300", "280")
                           ' Ticking the sixth name instead of typing "?" also marks L as the
                           ' unknown.
                           f.Chk_Lab_equs6.Checked = True
                           f.P_cal.PerformClick()
                           ' L = k A ΔT / q = 0.8 × 10 × (300 − 280) / 800 = 0.2 m.
                           Assert.Equal("Wall thickness, L (m) = " & Format(0.8 * 10 * 20 / 800, strunit_set), f.lab_solution1.Text)
                           Assert.Equal("Results : Conduction Through a Plane Wall", f.lbtitleresults.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub ForcesResolveIntoTheirResultantAndMoment()
        OnEquationsTab(Sub(f)
                           Pick(f, "Resolution of Forces")
                           ' This equation has its own frame and button, so tcal calculates it,
                           ' not P_cal.
                           Assert.True(f.Frame2_truss.Visible)
                           Assert.False(f.P_cal.Visible)
                           ' F1 = 10 at 0 degrees and F2 = 10 at 90 degrees give R = √200 ≈ 14.142
                           ' N at 45 degrees; the 30 expected equals F2's 10 times x2's 3.
                           Fill(ForceBoxes(f), "10", "10", "0", "0", "0", "0", "0", "90", "0", "0", "0", "0", "2", "3", "0")
                           f.tcal.PerformClick()
                           Assert.Equal("Resultant R = " & Format(Math.Round(Math.Sqrt(200), 10), strunit_set) & " N at " & Format(45.0, strunit_set) & " degrees", f.lab_solution1.Text)
                           Assert.Equal("Moment about the origin = " & Format(30.0, strunit_set) & " N m", f.lab_ans_41.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub CalculateWithNoUnknownOrAnEmptyBoxGivesTheMessage()
        OnEquationsTab(Sub(f)
                           Pick(f, "Reynolds Number")
                           Fill(EquBoxes(f), "2000", "1000", "0.1", "0.02", "0.001")
                           Dim seen As List(Of String) = Dialogs.Answering(Sub() f.P_cal.PerformClick())
                           Assert.Equal({"No unknown has been selected. Type ""?"" in the box of the variable to solve for, or tick its name."}, seen.ToArray())

                           ' Box 1 becomes the unknown, so the only fault left is the empty third
                           ' box.
                           f.Chk_Lab_equs1.Checked = True
                           f.TextBox_equ3.Text = ""
                           seen = Dialogs.Answering(Sub() f.P_cal.PerformClick())
                           Assert.Equal({"Enter a value for Velocity, u (m/s)."}, seen.ToArray())

                           Pick(f, "Resolution of Forces")
                           Fill(ForceBoxes(f), Enumerable.Repeat("1", 15).ToArray())
                           ' A value that is not a number gets the same message as an empty box.
                           f.txt_a2.Text = "x"
                           seen = Dialogs.Answering(Sub() f.tcal.PerformClick())
                           Assert.Equal({"Enter a value for A2."}, seen.ToArray())
                       End Sub)
    End Sub

    <Fact>
    Public Sub ValuesWithNoSolutionAreReported()
        OnEquationsTab(Sub(f)
                           Pick(f, "Conduction Through a Plane Wall")
                           ' T1 = T2 = 300 makes ΔT zero, so k = q L / (A ΔT) has no value.
                           Fill(EquBoxes(f), "800", "", "10", "300", "300", "0.2")
                           f.Chk_Lab_equs2.Checked = True
                           Dim seen As List(Of String) = Dialogs.Answering(Sub() f.P_cal.PerformClick())
                           Assert.Equal({"These values give no solution for Thermal conductivity, k (W/m K). Check the values entered."}, seen.ToArray())
                       End Sub)
    End Sub

    <Fact>
    Public Sub OneBoxAtATimeIsTheUnknown()
        OnEquationsTab(Sub(f)
                           Pick(f, "Reynolds Number")
                           Fill(EquBoxes(f), "2000", "1000", "0.1", "0.02", "0.001")
                           ' Ticking a name writes "?" into its box; ticking a second name unticks
                           ' the first and clears its "?".
                           f.Chk_Lab_equs2.Checked = True
                           Assert.Equal("?", f.TextBox_equ2.Text)
                           f.Chk_Lab_equs4.Checked = True
                           Assert.False(f.Chk_Lab_equs2.Checked)
                           Assert.Equal("", f.TextBox_equ2.Text)
                           Assert.Equal("?", f.TextBox_equ4.Text)
                           ' Typing "?" works the other way, ticking the box's name and unticking
                           ' every other one.
                           TypeKey(f.TextBox_equ5, "?"c)
                           Assert.Equal({False, False, False, False, True}, {f.Chk_Lab_equs1, f.Chk_Lab_equs2, f.Chk_Lab_equs3, f.Chk_Lab_equs4, f.Chk_Lab_equs5}.Select(Function(c) c.Checked).ToArray())
                           Assert.Equal("?", f.TextBox_equ5.Text)

                           Pick(f, "Resolution of Forces")
                           TypeKey(f.txt_f3, "?"c)
                           Assert.True(f._L7_2_chk_2.Checked)
                           ' The distance tick clears F3's mark and puts "?" in txt_x2, index 13
                           ' of ForceBoxes.
                           f._dis_x_1_chk_1.Checked = True
                           Assert.False(f._L7_2_chk_2.Checked)
                           Assert.Equal("", f.txt_f3.Text)
                           Assert.Equal("?", f.txt_x2.Text)
                       End Sub)
    End Sub

    ' F3 = 10 sqrt 2 at 225 degrees balances F1 = 10 at 0 and F2 = 10 at 90; with x2 = x3 the
    ' moments balance too. Each marked box must come back to its value.
    <Theory>
    <InlineData(2, 14.1421356237)>
    <InlineData(8, -135.0)>
    <InlineData(14, 3.0)>
    Public Sub AMarkedForceAngleOrDistanceIsFoundFromTheOthers(ByVal box As Integer, ByVal expected As Double)
        OnEquationsTab(Sub(f)
                           Pick(f, "Resolution of Forces")
                           Fill(ForceBoxes(f), "10", "10", CStr(10 * Math.Sqrt(2)), "0", "0", "0", "0", "90", "225", "0", "0", "0", "1", "3", "3")
                           TypeKey(ForceBoxes(f)(box), "?"c)
                           f.tcal.PerformClick()
                           Dim names() As String = {"F1", "F2", "F3", "F4", "F5", "F6", "A1", "A2", "A3", "A4", "A5", "A6", "x1", "x2", "x3"}
                           Dim units() As String = {" N", " degrees", " m"}
                           ' Expected 14.1421356237 is 10 √2 for F3, −135 degrees is the same
                           ' direction as 225, and 3 is x3.
                           Assert.Equal(names(box) & " = " & Format(Math.Round(expected, 10), strunit_set) & units(box \ 6), f.lab_solution1.Text)
                           ' With all forces balanced the resultant is zero.
                           Assert.StartsWith("Resultant R = " & Format(0.0, strunit_set) & " N at", f.lab_ans_31.Text)
                       End Sub)
    End Sub

    Public Shared ReadOnly Property Consistent As IEnumerable(Of Object())
        Get
            ' Each row holds a solver and one consistent set of values, e.g. ideal gas P = n R T /
            ' V = 2 × 8.314 × 300 / 0.05 = 99768, Reynolds 1000 × 2 × 0.05 / 0.001 = 100000, and
            ' interpolation 5 + (4 − 2)(21 − 5)/(6 − 2) = 13.
            Return New List(Of Object()) From {
                New Object() {New Func(Of Double(), Integer, Double)(AddressOf ideal_gas), New Double() {2 * 8.314 * 300 / 0.05, 0.05, 2, 300}},
                New Object() {New Func(Of Double(), Integer, Double)(AddressOf reynolds), New Double() {100000, 1000, 2, 0.05, 0.001}},
                New Object() {New Func(Of Double(), Integer, Double)(AddressOf wall_conduction), New Double() {800, 0.8, 10, 300, 280, 0.2}},
                New Object() {New Func(Of Double(), Integer, Double)(AddressOf clausius_clapeyron), New Double() {101325, 373.15, 101325 * Math.Exp(40660 / 8.314 * (1 / 373.15 - 1 / 353.15)), 353.15, 40660}},
                New Object() {New Func(Of Double(), Integer, Double)(AddressOf interpolate), New Double() {4, 13, 2, 5, 6, 21}}}
        End Get
    End Property

    ' Each rearrangement of an equation gives back the variable it solves for.
    <Theory>
    <MemberData(NameOf(Consistent))>
    Public Sub EachRearrangementGivesBackItsVariable(ByVal solve As Func(Of Double(), Integer, Double), ByVal v() As Double)
        For i As Integer = 0 To v.Length - 1
            ' The ratio to the known value, compared to nine decimal places, checks relative error
            ' whatever the size of the variable; every value in the data is nonzero.
            Assert.Equal(1.0, solve(v, i) / v(i), 9)
        Next
    End Sub
End Class
