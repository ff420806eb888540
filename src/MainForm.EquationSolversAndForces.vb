Partial Public Class MainForm

    ' The equation boxes and their check boxes, box N beside Chk_Lab_equsN.
    Private Function equ_boxes() As TextBox()
        ' Built afresh on each call, in an order that pairs box i with equ_chks()(i), so an index
        ' found in one array also addresses the other.
        Return New TextBox() {TextBox_equ1, TextBox_equ2, TextBox_equ3, TextBox_equ4, TextBox_equ5, TextBox_equ6, TextBox_equ7, TextBox_equ8, TextBox_equ9, TextBox_equ10}
    End Function

    ''' <summary>
    ''' Kept in the same order as equ_boxes, and setup_equations relabels these with the variable
    ''' names of the chosen equation.
    ''' </summary>
    Private Function equ_chks() As CheckBox()
        Return New CheckBox() {Chk_Lab_equs1, Chk_Lab_equs2, Chk_Lab_equs3, Chk_Lab_equs4, Chk_Lab_equs5, Chk_Lab_equs6, Chk_Lab_equs7, Chk_Lab_equs8, Chk_Lab_equs9, Chk_Lab_equs10}
    End Function

    ' The forces panel: forces F1-F6, angles A1-A6, distances x1-x3, in that order.
    Private Function force_boxes() As TextBox()
        ' calculate_forces depends on this index order: 0-5 are forces, 6-11 angles and 12-14
        ' distances, so index \ 6 picks the group and index Mod 6 picks the force the entry
        ' belongs to.
        Return New TextBox() {txt_f1, txt_f2, txt_f3, txt_f4, txt_f5, txt_f6, txt_a1, txt_a2, txt_a3, txt_a4, txt_a5, txt_a6, txt_x1, txt_x2, txt_x3}
    End Function

    Private Function force_chks() As CheckBox()
        ' Must stay in step with force_boxes and force_names position for position, because
        ' mark_unknown and calculate_forces index all three arrays with the same number.
        Return New CheckBox() {_L7_0_chk_0, _L7_1_chk_1, _L7_2_chk_2, _L7_3_chk_3, _L7_4_chk_4, _L7_5_chk_5, _Lab_an_0_chk_0, _Lab_an_1_chk_1, _Lab_an_2_chk_2, _Lab_an_3_chk_3, _Lab_an_4_chk_4, _Lab_an_5_chk_5, _dis_x_0_chk_0, _dis_x_1_chk_1, _dis_x_2_chk_2}
    End Function

    Private ReadOnly force_names() As String = {"F1", "F2", "F3", "F4", "F5", "F6", "A1", "A2", "A3", "A4", "A5", "A6", "x1", "x2", "x3"}

    Public Sub check_boxes_forces(ByVal ctrl As Control, ByVal box As Object)
        ' The typed "?" then stands alone in the box, even when its check box was already ticked.
        CType(box, TextBox).Text = ""
        ' Setting Checked raises CheckedChanged only when the state changes. In that case
        ' mark_unknown unticks every other force check box, and because bkeypress is set it leaves
        ' this box empty for the typed "?".
        CType(ctrl, CheckBox).Checked = True
    End Sub

    Public Sub removechks(ByVal bclear As Boolean)
        Dim c As CheckBox
        ' Each untick raises CheckedChanged, so mark_unknown also wipes any "?" left in the paired
        ' box. Force boxes otherwise keep their values, even when bclear is True.
        For Each c In equ_chks().Concat(force_chks())
            c.Checked = False
        Next
        If bclear Then
            For Each t As TextBox In equ_boxes()
                t.Text = ""
            Next
        End If
    End Sub

    Private Sub Chk_Lab_equs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Chk_Lab_equs1.CheckedChanged, Chk_Lab_equs2.CheckedChanged, Chk_Lab_equs3.CheckedChanged, Chk_Lab_equs4.CheckedChanged, Chk_Lab_equs5.CheckedChanged, Chk_Lab_equs6.CheckedChanged, Chk_Lab_equs7.CheckedChanged, Chk_Lab_equs8.CheckedChanged, Chk_Lab_equs9.CheckedChanged, Chk_Lab_equs10.CheckedChanged
        mark_unknown(sender, equ_chks(), equ_boxes())
    End Sub

    Private Sub chk_forces_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _L7_0_chk_0.CheckedChanged, _L7_1_chk_1.CheckedChanged, _L7_2_chk_2.CheckedChanged, _L7_3_chk_3.CheckedChanged, _L7_4_chk_4.CheckedChanged, _L7_5_chk_5.CheckedChanged, _Lab_an_0_chk_0.CheckedChanged, _Lab_an_1_chk_1.CheckedChanged, _Lab_an_2_chk_2.CheckedChanged, _Lab_an_3_chk_3.CheckedChanged, _Lab_an_4_chk_4.CheckedChanged, _Lab_an_5_chk_5.CheckedChanged, _dis_x_0_chk_0.CheckedChanged, _dis_x_1_chk_1.CheckedChanged, _dis_x_2_chk_2.CheckedChanged
        mark_unknown(sender, force_chks(), force_boxes())
    End Sub

    ' One box at a time is the unknown: ticking one clears the others, and its box shows "?"
    ' (while a typed "?" is on its way, bkeypress, the box is emptied for it).
    Private Sub mark_unknown(ByVal sender As Object, ByVal chks() As CheckBox, ByVal boxes() As TextBox)
        ' sender is always one of chks, because only those check boxes are wired to the two
        ' handlers above. Unticking the others below re-enters this method once for each of them,
        ' and each of those calls takes the ElseIf branch.
        Dim i As Integer = Array.IndexOf(chks, sender)
        Dim j As Integer
        If chks(i).Checked Then
            For j = 0 To chks.Length - 1
                If j <> i Then chks(j).Checked = False
            Next
            boxes(i).Text = If(bkeypress, "", "?")
        ElseIf boxes(i).Text = "?" Then
            boxes(i).Text = ""
        End If
    End Sub

    Public Sub equation_solvers_setup()
        Dim root As TreeNode
        pan_heat.Visible = False
        panel_equations.Visible = True
        With treeView1
            .Visible = True
            .Nodes.Clear()
            ' These node texts must match the strings tested in equ_variables, setup_equations and
            ' calculate_equation, since the selected node's text is what those methods receive.
            root = .Nodes.Add("Fundamentals")
            root.Nodes.Add("Ideal Gas Law")
            root.Nodes.Add("Resolution of Forces")
            root = .Nodes.Add("Fluid Mechanics")
            root.Nodes.Add("Reynolds Number")
            root = .Nodes.Add("Heat Transfer")
            root.Nodes.Add("Conduction Through a Plane Wall")
            root = .Nodes.Add("Chemical Thermodynamics")
            root.Nodes.Add("Clausius-Clapeyron Equation")
            root = .Nodes.Add("Data Sets")
            root.Nodes.Add("Linear Interpolation")
            root.Nodes.Add("Matrices")
            root = .Nodes.Add("Balances")
            root.Nodes.Add("Situation Solvers")
            .ExpandAll()
        End With
    End Sub

    ' The variables of an equation, in box order, and its title.
    Private Function equ_variables(ByVal text As String, ByRef title As String) As String()
        ' Resolution of Forces only sets the title and falls through to an empty list. Any other
        ' unlisted text leaves the caller's title unchanged and also gets an empty list. No list
        ' may exceed the ten boxes.
        Select Case text
            Case "Ideal Gas Law"
                title = "Ideal Gas Law :  P V = n R T   (R = 8.314 J/mol K)"
                Return New String() {"Pressure, P (Pa)", "Volume, V (m^3)", "Amount of gas, n (mol)", "Temperature, T (K)"}
            Case "Reynolds Number"
                title = "Reynolds Number :  Re = rho u D / mu"
                Return New String() {"Reynolds number, Re", "Density, rho (kg/m^3)", "Velocity, u (m/s)", "Pipe diameter, D (m)", "Viscosity, mu (Pa s)"}
            Case "Conduction Through a Plane Wall"
                title = "Conduction Through a Plane Wall :  Q = k A (T1 - T2) / L"
                Return New String() {"Heat flow, Q (W)", "Thermal conductivity, k (W/m K)", "Area, A (m^2)", "Hot face temperature, T1 (K)", "Cold face temperature, T2 (K)", "Wall thickness, L (m)"}
            Case "Clausius-Clapeyron Equation"
                title = "Clausius-Clapeyron Equation :  ln(P2 / P1) = dHvap / R (1/T1 - 1/T2)"
                Return New String() {"Vapour pressure, P1 (Pa)", "Temperature, T1 (K)", "Vapour pressure, P2 (Pa)", "Temperature, T2 (K)", "Heat of vaporisation, dHvap (J/mol)"}
            Case "Linear Interpolation"
                title = "Linear Interpolation :  y = y1 + (x - x1) (y2 - y1) / (x2 - x1)"
                Return New String() {"Point, x", "Value at x, y", "First point, x1", "Value at x1, y1", "Second point, x2", "Value at x2, y2"}
            Case "Resolution of Forces"
                title = "Resolution of Forces :  F1 - F6 at angles A1 - A6 (degrees from the x axis); F1 - F3 act at distances x1 - x3 along the x axis"
        End Select
        Return New String() {}
    End Function

    Public Sub setup_equations(ByVal text As String, ByVal parentIndex As Integer, ByVal childIndex As Integer, ByVal sender As Object)
        Dim title As String = text
        Dim names() As String = equ_variables(text, title)
        Dim i As Integer

        ' The Calculate buttons (P_cal, tcal) solve; the side tree sets the panel up.
        If TypeOf sender Is Button Then
            If text = "Resolution of Forces" Then
                calculate_forces()
            ElseIf names.Length > 0 Then
                calculate_equation(text, names)
            End If
            Exit Sub
        End If
        If text = "Matrices" Then
            matform.DefInstance.Show()
            matform.DefInstance.BringToFront()
            Exit Sub
        End If
        If text = "Situation Solvers" Then
            ' The balances have a side tree of their own, as the situation solvers menu sets up.
            SituationSolversToolStripMenuItem_Click(sender, EventArgs.Empty)
            Exit Sub
        End If

        cleardisplayres()
        lab_equname.Text = title
        ' Runs before the boxes are relabelled, so no ticked unknown and no equation value from
        ' the previous selection carries over.
        removechks(True)
        For i = 0 To 9
            ' Example: Ideal Gas Law has four names, so boxes 0-3 are shown and 4-9 are hidden.
            ' Resolution of Forces has none, so all ten are hidden, along with P_cal.
            equ_chks()(i).Visible = i < names.Length
            equ_boxes()(i).Visible = i < names.Length
            If i < names.Length Then equ_chks()(i).Text = names(i)
        Next
        P_cal.Visible = names.Length > 0
        Frame2_truss.Visible = text = "Resolution of Forces"
        If Frame2_truss.Visible Then
            Frame2_truss.SetBounds(7, 36, 870, 228)
            ' only three distances have boxes
            _dis_x_3.Visible = False : _dis_x_4.Visible = False : _dis_x_5.Visible = False
            For i = 0 To 14
                force_chks()(i).Text = force_names(i) & " ="
            Next
        End If
    End Sub

    Private Sub show_results(ByVal title As String, ByVal solution As String, ByVal lines() As String)
        ' At most seven lines are shown. Extra lines are dropped, and labels beyond the supplied
        ' lines are blanked.
        Dim labs() As Label = {lab_ans_11, lab_ans_21, lab_ans_31, lab_ans_41, lab_ans_51, lab_ans_61, lab_ans_71}
        Dim i As Integer
        lbtitleresults.Text = "Results : " & title
        lab_solution1.Text = solution
        For i = 0 To labs.Length - 1
            labs(i).Text = If(i < lines.Length, lines(i), "")
        Next
    End Sub

    Private Sub calculate_equation(ByVal text As String, ByVal names() As String)
        Dim v(names.Length - 1) As Double
        ' FindIndex returns -1 when nothing is ticked, which the check below turns into a message.
        Dim unknown As Integer = Array.FindIndex(equ_chks(), Function(c) c.Checked)
        Dim ans As Double
        Dim known As New List(Of String)
        Dim i As Integer

        If unknown < 0 Or unknown >= names.Length Then
            MsgBox("No unknown has been selected. Type ""?"" in the box of the variable to solve for, or tick its name.", MsgBoxStyle.Information, program_name & " - Equations")
            Exit Sub
        End If
        ' The unknown's slot in v stays 0. Every other box is converted with CDbl only after
        ' IsNumeric accepts it, and its text is echoed into the results as entered.
        For i = 0 To names.Length - 1
            If i <> unknown Then
                If Not IsNumeric(equ_boxes()(i).Text) Then
                    MsgBox("Enter a value for " & names(i) & ".", MsgBoxStyle.Information, program_name & " - Equations")
                    Exit Sub
                End If
                v(i) = CDbl(equ_boxes()(i).Text)
                known.Add(names(i) & " = " & equ_boxes()(i).Text)
            End If
        Next
        ' The unknown's index tells each solver which entry of v to produce. If text matches no
        ' Case, ans keeps its default of 0.
        Select Case text
            Case "Ideal Gas Law"
                ans = ideal_gas(v, unknown)
            Case "Reynolds Number"
                ans = reynolds(v, unknown)
            Case "Conduction Through a Plane Wall"
                ans = wall_conduction(v, unknown)
            Case "Clausius-Clapeyron Equation"
                ans = clausius_clapeyron(v, unknown)
            Case "Linear Interpolation"
                ans = interpolate(v, unknown)
        End Select
        ' A NaN or infinite result is reported instead of being displayed.
        If Double.IsNaN(ans) Or Double.IsInfinity(ans) Then
            MsgBox("These values give no solution for " & names(unknown) & ". Check the values entered.", MsgBoxStyle.Information, program_name & " - Equations")
            Exit Sub
        End If
        show_results(text, names(unknown) & " = " & Format(ans, strunit_set), known.ToArray())
    End Sub

    ' Resolves the forces into their resultant and its moment about the origin. A marked force
    ' is found by resolving along its angle, a marked angle points its force against the
    ' resultant of the others, a marked distance balances the moment about the origin.
    Private Sub calculate_forces()
        Dim boxes() As TextBox = force_boxes()
        Dim unknown As Integer = Array.FindIndex(force_chks(), Function(c) c.Checked)
        ' q holds all fifteen inputs in force_boxes order, with the unknown's slot left at 0. The
        ' three copies below split it into forces, angles and distances, so resolve_forces can
        ' work on f, a and x.
        Dim q(14) As Double
        Dim f(5) As Double, a(5) As Double, x(2) As Double
        Dim rx As Double, ry As Double, m As Double, ans As Double
        Dim i As Integer, k As Integer
        Dim units() As String = {" N", " degrees", " m"}
        Dim resultant As String

        For i = 0 To 14
            If i <> unknown Then
                If Not IsNumeric(boxes(i).Text) Then
                    MsgBox("Enter a value for " & force_names(i) & ".", MsgBoxStyle.Information, program_name & " - Forces")
                    Exit Sub
                End If
                q(i) = CDbl(boxes(i).Text)
            End If
        Next
        Array.Copy(q, 0, f, 0, 6)
        Array.Copy(q, 6, a, 0, 6)
        Array.Copy(q, 12, x, 0, 3)
        If unknown >= 0 Then
            ' k is the force that the unknown belongs to. Example: unknown 8 (A3) gives k 2, and
            ' unknown 13 (x2) gives k 1.
            k = unknown Mod 6
            If unknown < 6 Then
                ans = 0
                ' ans is minus the sum of the other forces' components along the direction of
                ' force k, so the resultant along that line comes out zero. Example: F2 = 10 at
                ' 180 degrees with F1 unknown at 0 degrees gives ans = -10 cos(180 degrees) = 10.
                For i = 0 To 5
                    If i <> k Then ans = ans - f(i) * Math.Cos((a(i) - a(k)) * Math.PI / 180)
                Next
                f(k) = ans
            ElseIf unknown < 12 Then
                ' F(k) is zeroed so that rx and ry cover only the other forces, then restored from
                ' q. Example: if the others sum to rx 3 and ry 4, the angle is Atan2(-4, -3),
                ' about -126.87 degrees. The resultant then vanishes only when F(k) equals 5.
                f(k) = 0
                resolve_forces(f, a, x, rx, ry, m)
                f(k) = q(k)
                ans = Math.Atan2(-ry, -rx) * 180 / Math.PI
                a(k) = ans
            Else
                ' x(k) is zeroed so that m is the moment of the other forces alone. Force k then
                ' needs x·F·sin(A) = -m. Example: m 20 with F1 = 10 at 90 degrees gives x1 = -2. A
                ' force of zero, or an angle of 0 or 180 degrees, divides by zero and is caught by
                ' the check below.
                x(k) = 0
                resolve_forces(f, a, x, rx, ry, m)
                ans = -m / (f(k) * Math.Sin(a(k) * Math.PI / 180))
                x(k) = ans
            End If
            If Double.IsNaN(ans) Or Double.IsInfinity(ans) Then
                MsgBox("These values give no solution for " & force_names(unknown) & ". Check the values entered.", MsgBoxStyle.Information, program_name & " - Forces")
                Exit Sub
            End If
        End If
        ' Resolved again with the solved value in place, so the sums and moment shown include it.
        resolve_forces(f, a, x, rx, ry, m)
        ' Rounding to ten places removes floating residues such as cos(90 degrees), about 6E-17,
        ' so that balanced components display as 0.
        rx = Math.Round(rx, 10)
        ry = Math.Round(ry, 10)
        resultant = "Resultant R = " & Format(Math.Round(Math.Sqrt(rx ^ 2 + ry ^ 2), 10), strunit_set) & " N at " & Format(Math.Round(Math.Atan2(ry, rx) * 180 / Math.PI, 10), strunit_set) & " degrees"
        ' With nothing ticked, every box had to be numeric and the resultant becomes the headline.
        ' Otherwise units(unknown \ 6) picks N for 0-5, degrees for 6-11 and m for 12-14.
        show_results("Resolution of Forces", If(unknown >= 0, force_names(unknown) & " = " & Format(Math.Round(ans, 10), strunit_set) & units(unknown \ 6), resultant), New String() {
            "Sum of x components = " & Format(rx, strunit_set) & " N",
            "Sum of y components = " & Format(ry, strunit_set) & " N",
            resultant,
            "Moment about the origin = " & Format(Math.Round(m, 10), strunit_set) & " N m"})
    End Sub
End Class
