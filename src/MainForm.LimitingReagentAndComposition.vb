' Handles three calculators on MainForm: a limiting-reagent and product calculation for a reaction
' aA + bB → cC, a multi-component composition table built in molgrid, and a two-section
' distillation stage count. The composition table is built in order: a mode checkbox or mol_okay
' lays out the headers and row count, and each Command4 click writes the next row at the shared
' index k. The click where k equals compn runs the checked mode's case routine. The handlers share
' form-level fields such as k, com, dat_true and strunit_set. Three handlers send both errors and
' normal completion to error_pro.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts each given mass to moles as mass / molecular weight × purity/100 and compares the
    ''' moles with the ratios amol:bmol:cmol. A product mass can be given instead, with one reactant
    ''' marked "?". The _Label7_* labels hold A values, the _Label8_* labels hold B values, and
    ''' _Label9_3 holds C.
    ''' </summary>
    Private Sub calch_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calch.Click
        Dim rat1 As Double, rat2 As Double
        Dim spec As Double
        Dim amass As Boolean = mmswap.Checked
        On Error GoTo Error_Handler
        ' A "?" in a reactant and another in the product leaves two unknowns, and neither branch
        ' below solves for both.
        If ch1m.Text = "?" And ch3m.Text = "?" Then MsgBox("Error, Too many unknowns(?)", vbExclamation, "Chemical Eq.") : Exit Sub
        If ch2m.Text = "?" And ch3m.Text = "?" Then MsgBox("Error, Too many unknowns(?)", vbExclamation, "Chemical Eq.") : Exit Sub
        ' CDbl raises an error on non-numeric text, and On Error sends that to Error_Handler, so
        ' the coefficient fields must hold numbers.
        If IsNothing(CDbl(amol.Text)) = True Or IsNothing(CDbl(bmol.Text)) = True Or IsNothing(CDbl(cmol.Text)) = True Then MsgBox("A,B,C must be > 0", vbExclamation, "Chemical Eq.") : Exit Sub

        If amass = False Then
            Label71.Text = "Mole Given"
            Label72.Text = "Mole Required"
            Label73.Text = "Mole remaining/Produced"
        End If
        _Label7_5.Text = ch1.Text
        _Label8_7.Text = ch2.Text
        _Label9_5.Text = ch3.Text
        _Label10_0.Text = ch4.Text
        If ch3m.Text = "?" Then
            ' Moles of A available; the text operands are converted to Double implicitly. For
            ' example, 10 g / 10 g/mol × 100/100 = 1 mol.
            _Label7_1.Text = ch1m.Text / (1 * ch1mw.Text) * (acon.Text / 100)
            _Label8_6.Text = ch2m.Text / (1 * ch2mw.Text) * (bcon.Text / 100)
            ' rat1 is the A needed to use up all of B, and rat2 is the B needed to use up all of
            ' A. With a = 1, b = 2, 1 mol of A and 3 mol of B: rat1 = 1/2 × 3 = 1.5 and rat2 = 2/1
            ' × 1 = 2.
            rat1 = amol.Text / (1 * bmol.Text) * _Label8_6.Text
            rat2 = bmol.Text / (1 * amol.Text) * _Label7_1.Text
            _Label7_2.Text = Format(rat1, strunit_set)
            _Label8_5.Text = Format(rat2, strunit_set)
            ' A and B are required minus given for each reactant, rounded with strunit_set; a
            ' negative value means that reactant is in excess. In the example A = 0.5 and B = −1,
            ' so the second branch makes A limiting, C = 1/1 × 1 = 1 mol and 3 − 2 = 1 mol of B is
            ' left over.
            Dim A As Double = Format(rat1 - _Label7_1.Text, strunit_set)
            Dim B As Double = Format(rat2 - _Label8_6.Text, strunit_set)
            Dim buy As Double
            ' B is limiting: the product follows B's moles, A's surplus is reported and B's
            ' remainder is zero.
            If A < 0 And B >= 0 Then
                _Label9_3.Text = Format(cmol.Text / (1 * bmol.Text), strunit_set) * _Label8_6.Text
                buy = Format(_Label7_1.Text - rat1, strunit_set)
                _Label7_3.Text = Format(buy, strunit_set)
                _Label8_3.Text = 0
            ElseIf A >= 0 And B < 0 Then
                _Label9_3.Text = Format(cmol.Text / (1 * amol.Text) * _Label7_1.Text, strunit_set)
                buy = Format(_Label8_6.Text - rat2, strunit_set)
                _Label8_3.Text = Format(buy, strunit_set)
                _Label7_3.Text = 0
            ElseIf A = 0 And B = 0 Then
                _Label9_3.Text = Format(cmol.Text / (1 * bmol.Text) * _Label8_6.Text, strunit_set)
                _Label8_3.Text = 0
                _Label7_3.Text = 0

            Else
                If Val(ch1.Text) > B Then
                    _Label9_3.Text = Format(cmol.Text / (1 * bmol.Text) * _Label8_6.Text, strunit_set)
                    buy = Format(_Label7_1.Text - rat1, strunit_set)
                    _Label7_3.Text = Format(buy, strunit_set)
                    _Label8_3.Text = 0
                Else
                    _Label9_3.Text = Format(cmol.Text / (1 * amol.Text) * _Label7_1.Text, strunit_set)
                    buy = Format(_Label8_6.Text - rat2, strunit_set)
                    _Label8_3.Text = Format(buy, strunit_set)
                    _Label7_3.Text = 0
                End If
            End If
        ElseIf ch1m.Text = "?" Or ch2m.Text = "?" And ch3m.Text <> "?" Then
            _Label9_3.Text = Format(ch3m.Text / (1 * ch3mw.Text) * (ccon.Text / 100), strunit_set)
            _Label8_5.Text = Format(_Label9_3.Text * (bmol.Text / (1 * cmol.Text)) / (bcon.Text / 100), strunit_set)
            _Label7_2.Text = Format(_Label9_3.Text * (amol.Text / (1 * cmol.Text)) / (acon.Text / 100), strunit_set)
        End If

        ' In mass mode the mole results are multiplied in place by each compound's molecular
        ' weight, so the labels change from mol to g.
        If amass = True Then
            Label71.Text = "Mass Given"
            Label72.Text = "Mass Required"
            Label73.Text = "Mass remaining/Produced"
            ' Non-numeric label text makes CDbl raise an error, which jumps to Error_Handler and
            ' skips the remaining conversions.
            If IsNothing(CDbl(_Label7_1.Text)) = False Then
                _Label7_1.Text = _Label7_1.Text * 1 * CDbl(ch1mw.Text)
                _Label8_6.Text = _Label8_6.Text * 1 * CDbl(ch2mw.Text)
            End If

            If IsNothing(CDbl(_Label7_2.Text)) = False Then
                _Label7_2.Text = _Label7_2.Text * 1 * CDbl(ch1mw.Text)
                _Label8_5.Text = _Label8_5.Text * 1 * CDbl(ch2mw.Text)
            End If
            If IsNothing(CDbl(_Label7_3.Text)) = False Then
                _Label7_3.Text = _Label7_3.Text * 1 * CDbl(ch1mw.Text)
                _Label8_3.Text = _Label8_3.Text * 1 * CDbl(ch2mw.Text)
            End If
            If IsNothing(spec) = False Then
                _Label9_3.Text = _Label9_3.Text * 1 * CDbl(ch3mw.Text)
            End If
            ' Unchecking mmswap makes the next calculation report moles unless mass mode is chosen
            ' again.
            amass = False
            mmswap.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
' Normal completion also reaches this label, so error_pro runs after every click that passes the
' early checks.
Error_Handler:
        error_pro()
    End Sub

    ''' <summary>
    ''' Stores the table size in shared fields and then calls gensave; with compn = 3 that is 8
    ''' columns and 5 rows, with general_print set to 2.
    ''' </summary>
    Private Sub mol_save_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mol_save.Click
        ' The row count is the number of components plus two extra rows.
        t_cols_mol = 8
        t_rows_mol = Val(compn.Text) + 2
        general_print = 2
        gensave()
    End Sub

    ''' <summary>
    ''' Writes one component per click into row k of molgrid; k is a shared counter that advances
    ''' after each successful click, so the rows fill in order.
    ''' </summary>
    Private Sub Command4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Click
        On Error GoTo Error_Handler
        With molgrid
            ' All three modes write the name, molecular weight and third input to columns 0, 2 and
            ' 3, and only volume mode adds column 4. When only massmol is checked no cell is
            ' written, but the final-row calculation still runs.
            If weights.Checked = True Then
                .Item(0, k).Value = comp_name.Text
                .Item(2, k).Value = _data_1_1.Text
                .Item(3, k).Value = _data_1_2.Text
            ElseIf massv.Checked = True Then
                .Item(0, k).Value = comp_name.Text
                .Item(2, k).Value = _data_1_1.Text
                .Item(3, k).Value = _data_1_2.Text
            ElseIf volume.Checked = True Then
                .Item(0, k).Value = comp_name.Text
                .Item(2, k).Value = _data_1_1.Text
                .Item(3, k).Value = _data_1_2.Text
                .Item(4, k).Value = _data_1_3.Text
            End If

        End With
        ' When k reaches the component count, entry is complete. The totals row is labelled at
        ' compn + 2 (row 5 for 3 components), the button is disabled, and each checked mode's case
        ' routine runs, followed by for_decpoints.
        If k = Val(compn.Text) Then
            With molgrid
                Command4.Text = "Calculate"
                Dim tcom As Integer
                tcom = Val(compn.Text) + 2
                .Item(0, tcom).Value = "Totals"
                Command4.Enabled = False
            End With
            If massmol.Checked = True Then
                molcase()
                for_decpoints()
            End If
            If volume.Checked = True Then
                volcase()
                for_decpoints()
            End If
            If massv.Checked = True Then
                masscase()
                for_decpoints()
            End If
            If weights.Checked = True Then
                wghtcase()
                for_decpoints()
            End If
        End If
        ' An error earlier in the method jumps past this line, leaving k unchanged, so the next
        ' click rewrites the same row.
        k = k + 1
        save_option = True
Error_Handler:
        error_pro()
    End Sub

    ''' <summary>
    ''' Lays out molgrid for the checked mode: header row 0, RowCount of compn + 5, and the texts
    ''' and visibility of the input labels; then it enables next_comp. If no mode branch matches
    ''' (massmol), only the Component header is written.
    ''' </summary>
    Private Sub mol_okay_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mol_okay.Click
        If Val(compn.Text) <= 0 Then MsgBox("Number of components must be greater then Zero.") : Exit Sub
        Dim ll As Integer
        Dim wrow As Integer
        With molgrid
            .Columns(0).Width = 200
            .Item(0, 0).Value = "Component "
            wrow = CInt(Val(compn.Text)) + 3
            ll = 9
            com = Val(compn.Text)
            .RowCount = com + 5
            If weights.Checked = True Then
                dat_true = 2
                _data_label_0.Visible = True
                _data_label_1.Visible = True
                _data_label_2.Visible = True
                _data_label_3.Visible = False
                _data_1_0.Visible = True
                _data_1_1.Visible = True
                _data_1_2.Visible = True
                _data_1_3.Visible = False
                _data_label_0.Text = "Total Mass of Compound"
                _data_label_1.Text = "Molecular Weight of component"
                _data_label_2.Text = "Percentage(%)of component"
                .Item(1, 0).Value = "Mass"
                .Item(2, 0).Value = "Mol. W"
                .Item(3, 0).Value = "%Comp."
                .Item(4, 0).Value = "Mol"
                .Item(5, 0).Value = "Mol%"
                .Item(6, 0).Value = "Mol. fac."
            ElseIf massv.Checked = True Then
                dat_true = 2
                _data_label_0.Visible = True
                _data_label_1.Visible = True
                _data_label_2.Visible = True
                _data_label_3.Visible = False
                _data_1_0.Visible = True
                _data_1_1.Visible = True
                _data_1_2.Visible = True
                _data_1_3.Visible = False
                _data_label_0.Text = "Total Volume of Solution"
                _data_label_1.Text = "Molecular Weight of component"
                _data_label_2.Text = "Mass of component"
                .Item(1, 0).Value = "Volume"
                .Item(2, 0).Value = "Mol. W"
                .Item(3, 0).Value = "Mass"
                .Item(4, 0).Value = "Mol"
                .Item(5, 0).Value = "Mol%"
                .Item(6, 0).Value = "Conc."
                .Item(7, 0).Value = "Density"
            ElseIf volume.Checked = True Then
                dat_true = 2
                _data_label_0.Visible = True
                _data_label_1.Visible = True
                _data_label_2.Visible = True
                _data_label_3.Visible = True
                _data_1_0.Visible = True
                _data_1_1.Visible = True
                _data_1_2.Visible = True
                _data_1_3.Visible = True
                _data_label_0.Text = "Total Volume of Compound"
                _data_label_1.Text = "Molecular Weight of component"
                _data_label_2.Text = "Percentage(%)of component"
                _data_label_3.Text = "Mol of component"
                .Item(1, 0).Value = "Volume"
                .Item(2, 0).Value = "Mol. W"
                .Item(3, 0).Value = "%Comp."
                .Item(4, 0).Value = "Mol"
                .Item(5, 0).Value = "Mol%"
                .Item(6, 0).Value = "Conc."
                .Item(7, 0).Value = "Density"
                .Item(8, 0).Value = "Mass"
            End If

        End With
        Dim col2 As Byte
        For col2 = 1 To 8
            ' The 500 is added to the current width, so every click widens columns 1 to 8 again.
            molgrid.Columns(col2).Width = molgrid.Columns(col2).Width + 500
        Next
        If Val(compn.Text) > 1 Then
            next_comp.Text = "Next Component"
            mol_okay.Enabled = False
        End If
        next_comp.Enabled = True
    End Sub

    Private Sub mol_clear_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mol_clear.Click
        molclear()
        mol_clear.Enabled = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so either way the cells are cleared
    ''' and the grid is resized. Headers and input fields are set only when weights becomes checked.
    ''' </summary>
    Private Sub weights_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles weights.CheckedChanged
        If Val(compn.Text) <= 0 Then MsgBox("Number of components must be greater then Zero.") : Exit Sub
        mol_clear_cells()
        With molgrid
            Dim wrow As Integer = 0
            Dim col As Integer = 0
            Dim i As Byte
            If .Text <> "Component" Then
                .Columns(0).Width = 200
                .Text = "Component "
                ' Rows 0 to compn + 2 hold the header, the components and the totals.
                .RowCount = CInt(Val(compn.Text)) + 3
                .ColumnCount = 9
                For i = 1 To 8
                    .Columns(i).Width = 100
                Next
            End If
            com = Val(compn.Text)
            If weights.Checked = True Then
                dat_true = 2
                _data_label_0.Visible = True
                _data_label_1.Visible = True
                _data_label_2.Visible = True
                _data_label_3.Visible = False
                _data_1_0.Visible = True
                _data_1_1.Visible = True
                _data_1_2.Visible = True
                _data_1_3.Visible = False
                _data_label_0.Text = "Total Mass of Compound"
                _data_label_1.Text = "Molecular Weight of component"
                _data_label_2.Text = "Percentage(%)of component"
                .Item(1, 0).Value = "Mass"
                .Item(2, 0).Value = "Mol. W"
                .Item(3, 0).Value = "%Comp."
                .Item(4, 0).Value = "Mol"
                .Item(5, 0).Value = "Mol%"
                .Item(6, 0).Value = "Mol. fac."
            End If
        End With
        If Val(compn.Text) > 1 Then
            Command4.Text = "Next Component"
            mol_okay.Enabled = False
        End If
        mol_clear.Enabled = True
        Command4.Enabled = True
    End Sub

    ''' <summary>
    ''' Follows the same steps as the weights handler for the volume-of-solution mode: column 3
    ''' holds component mass, and columns 6 and 7 hold the concentration and density headers.
    ''' </summary>
    Private Sub massv_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles massv.CheckedChanged
        If Val(compn.Text) <= 0 Then MsgBox("Number of components for a stream must be greater then Zero(0).") : Exit Sub
        mol_clear_cells()
        With molgrid
            Dim wrow As Integer = 0
            Dim col As Integer = 0
            Dim i As Byte
            If .Text <> "Component" Then
                .Columns(0).Width = 200
                .Item(wrow, col).Value = "Component "
                .RowCount = CInt(Val(compn.Text)) + 3
                .ColumnCount = 9
                For i = 1 To 8
                    .Columns(i).Width = 100
                Next
            End If
            com = Val(compn.Text)
            If massv.Checked = True Then
                dat_true = 2
                _data_label_0.Visible = True
                _data_label_1.Visible = True
                _data_label_2.Visible = True
                _data_label_3.Visible = False
                _data_1_0.Visible = True
                _data_1_1.Visible = True
                _data_1_2.Visible = True
                _data_1_3.Visible = False
                _data_label_0.Text = "Total Volume of Solution"
                _data_label_1.Text = "Molecular Weight of component"
                _data_label_2.Text = "Mass of component"
                .Item(1, 0).Value = "Volume"
                .Item(2, 0).Value = "Mol. W"
                .Item(3, 0).Value = "Mass"
                .Item(4, 0).Value = "Mol"
                .Item(5, 0).Value = "Mol%"
                .Item(6, 0).Value = "Conc."
                .Item(7, 0).Value = "Density"
            End If
        End With
        If Val(compn.Text) > 1 Then
            Command4.Text = "Next Component"
            mol_okay.Enabled = False
        End If
        mol_clear.Enabled = True
        Command4.Enabled = True
    End Sub

    ''' <summary>
    ''' Follows the same steps as the other mode handlers, but shows the fourth input (mol of
    ''' component, which Command4 writes to column 4). It also sets columns 1 to 8 to width 500
    ''' rather than 100.
    ''' </summary>
    Private Sub volume_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volume.CheckedChanged
        If Val(compn.Text) <= 0 Then MsgBox("Number of components must be greater then Zero.") : Exit Sub
        mol_clear_cells()
        With molgrid
            Dim wrow As Integer = 0
            Dim col As Integer = 0
            Dim i As Byte
            If .Text <> "Component" Then
                .Columns(0).Width = 200
                .Item(wrow, col).Value = "Component "
                .RowCount = CInt(Val(compn.Text)) + 3
                .ColumnCount = 9
                For i = 1 To 8
                    .Columns(i).Width = 500
                Next
            End If
            com = Val(compn.Text)
            If volume.Checked = True Then
                dat_true = 2
                _data_label_0.Visible = True
                _data_label_1.Visible = True
                _data_label_2.Visible = True
                _data_label_3.Visible = True
                _data_1_0.Visible = True
                _data_1_1.Visible = True
                _data_1_2.Visible = True
                _data_1_3.Visible = True
                _data_label_0.Text = "Total Volume of Compound"
                _data_label_1.Text = "Molecular Weight of component"
                _data_label_2.Text = "Percentage(%)of component"
                _data_label_3.Text = "Mol of component"
                .Item(1, 0).Value = "Volume"
                .Item(2, 0).Value = "Mol. W"
                .Item(3, 0).Value = "%Comp."
                .Item(4, 0).Value = "Mol"
                .Item(5, 0).Value = "Mol%"
                .Item(6, 0).Value = "Conc."
                .Item(7, 0).Value = "Density"
                .Item(8, 0).Value = "Mass"
            End If
        End With
        If Val(compn.Text) > 1 Then
            Command4.Text = "Next Component"
            mol_okay.Enabled = False
        End If
        Command4.Enabled = True
        mol_clear.Enabled = True
    End Sub

    ''' <summary>
    ''' Counts stages for the rectifying and stripping sections by intersecting each operating line
    ''' y = s·x + b with the equilibrium curve y = αx / (1 + (α − 1)x). Clearing the denominator
    ''' gives s(α−1)x² + (s + b(α−1) − α)x + b = 0, whose coefficients go into A1, B1 and C1 for
    ''' solve_quad.
    ''' </summary>
    Private Sub Command5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo Error_Handler
        strip = False
        rect = True
        ' Rectifying line with R = R_flux: the slope is R/(R+1) and the intercept is
        ' tops_text/(R+1). For R = 1, tops = 0.9 and α = 2.5: s = 0.5, b = 0.45, A1 = 0.75, B1 =
        ' −1.325, C1 = 0.45.
        s = R_flux.Text / (R_flux.Text + 1)
        b = tops_text.Text / (R_flux.Text + 1)
        A1 = s * (Rel_vol.Text - 1)
        B1 = s + b * (Rel_vol.Text - 1) - Rel_vol.Text
        C1 = b
        fact_ass = Rel_vol.Text
        wrong_text = "Rectifying section"
        solve_quad()
        ' num_stages is read right after each solve_quad call, so the rectifying count is stored
        ' here before the shared fields are overwritten for the stripping section.
        Rect_num.Text = Format(num_stages, strunit_set)
        ' Stripping line through (bots_text, bots_text) and through the rectifying line's point at
        ' x = f_text. For R = 1, f = 0.5, tops = 0.9 and bots = 0.1: s = 1.2 / 0.8 = 1.5 and b =
        ' −0.4 × 0.1 / 0.8 = −0.05. This gives y = 0.1 at x = 0.1 and y = 0.7 at x = 0.5, matching
        ' the rectifying line there.
        s = (R_flux.Text * f_text.Text + tops_text.Text - (R_flux.Text + 1) * bots_text.Text) / ((R_flux.Text + 1) * (f_text.Text - bots_text.Text))
        b = (f_text.Text - tops_text.Text) * bots_text.Text / ((R_flux.Text + 1) * (f_text.Text - bots_text.Text))
        A1 = s * (rel_strip.Text - 1)
        B1 = s + b * (rel_strip.Text - 1) - rel_strip.Text
        C1 = b
        strip = True
        fact_ass = rel_strip.Text
        wrong_text = "Stripping section"
        solve_quad()
        strip_num.Text = Format(num_stages, strunit_set)
' Normal completion also falls through to error_pro.
Error_Handler:
        error_pro()
    End Sub
End Class
