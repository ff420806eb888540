' Handles the main form's input events: unit-conversion radio buttons, keystroke filters for
' numeric text boxes, the calculate button, a data-file lookup combo and the chemistry buttons
' that open dialog forms. Each unit radio button reads its current caption and turns it into a
' factor `meas`. It then hands the raw input text and that factor to `units_solutions`, after
' calling `units_check` first and before calling `units_label` last. The key filters share one set
' of blocked character ranges. The combo and the chemistry buttons choose their action from the
' text a control currently shows, so relabelling a control changes what it does.
Imports System.Math
Imports System.io


Imports WindowsApplication4.module_fluid_mechanics
Imports WindowsApplication4.module_fundamentals
Imports WindowsApplication4.module_heat_transfer
Imports WindowsApplication4.module_data_sets
Imports WindowsApplication4.module_chemical_thermodynamics
Imports WindowsApplication4.mod_dataload

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One radio button stands for different units depending on its caption. `meas` is the size of
    ''' one such unit in metric base units, for example 1 Btu = 1055.1 J and 1 N/mm^2 = 10^6 Pa.
    ''' </summary>
    Private Sub radioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton12.CheckedChanged

        Dim unit_string As String, meas As Double

        ' Runs on every check-state change, before the caption is looked up.
        units_check()
        unit_string = radioButton12.Text
        ' Matching is exact and case-sensitive. A caption not listed here skips `units_solutions`,
        ' but `units_label` below still runs.
        Select Case unit_string
            Case "hp-hr(metric)"
                ' A metric horsepower of 735.5 W running for 3600 s gives 2647700 J.
                meas = 2647700.0#

                units_solutions(txtunitinput.Text, meas)
            Case "Nano metre"
                ' `^` yields a Double, so this is 1e-9 m.
                meas = 1 / (10 ^ 9)
                units_solutions(txtunitinput.Text, meas)
            Case "btu/s"
                meas = 1055.1
                units_solutions(txtunitinput.Text, meas)

            Case "N/mm^2"
                meas = 10 ^ 6
                units_solutions(txtunitinput.Text, meas)
            Case "lube oil barrel"
                meas = 0.20819
                units_solutions(txtunitinput.Text, meas)

            ' The area cases from here down are repeated in the handlers for buttons 12 to 16.
            ' Changing one area factor means editing it in each of them.
            Case "in^2"
                meas = 0.00064516
                units_solutions(txtunitinput.Text, meas)

            Case "ft^2"

                ' The value is 0.3048 m squared, giving 0.092903 m^2.
                meas = 0.092903
                units_solutions(txtunitinput.Text, meas)
            Case "acre"
                meas = 4046.9
                units_solutions(txtunitinput.Text, meas)

            Case "ha"
                meas = 10 ^ 4
                units_solutions(txtunitinput.Text, meas)

            Case "um^2"
                ' `^` binds tighter than `/`, so this reads 1 / (10^12), which is 1e-12 m^2.
                meas = 1 / 10 ^ 12
                units_solutions(txtunitinput.Text, meas)


            Case "dm^2"
                meas = 1 / 10 ^ 2
                units_solutions(txtunitinput.Text, meas)

        End Select
        ' Clearing the check lets the same button be picked again later. CheckedChanged only fires
        ' when the state changes.
        radioButton12.Checked = False
        ' The caption is passed on whether or not a case above matched.
        units_label(radioButton12.Text)
    End Sub

    ''' <summary>
    ''' Same pattern as radioButton12, with its own first four units.
    ''' </summary>
    Private Sub radioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton13.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton13.Text
        Select Case unit_string
            Case "Btu"
                meas = 1055.1
                units_solutions(txtunitinput.Text, meas)


            Case "Nautical mile"
                ' The `#` type character makes the literal a Double.
                meas = 1852#
                units_solutions(txtunitinput.Text, meas)


            Case "kcal/s"
                ' 1 kcal is 4186.8 J, so 1 kcal/s is 4186.8 W.
                meas = 4186.8
                units_solutions(txtunitinput.Text, meas)


            Case "bar"
                meas = 10 ^ 5
                units_solutions(txtunitinput.Text, meas)

            Case "cm^2"
                meas = 1 / 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "in^2"
                meas = 0.00064516
                units_solutions(txtunitinput.Text, meas)


            Case "ft^2"
                meas = 0.092903
                units_solutions(txtunitinput.Text, meas)


            Case "acre"
                meas = 4046.9
                units_solutions(txtunitinput.Text, meas)


            Case "ha"
                meas = 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "um^2"
                meas = 1 / 10 ^ 12
                units_solutions(txtunitinput.Text, meas)


            Case "dm^2"
                meas = 1 / 10 ^ 2
                units_solutions(txtunitinput.Text, meas)


        End Select
        radioButton13.Checked = False
        units_label(radioButton13.Text)
    End Sub

    ''' <summary>
    ''' Same pattern, with the length, power and pressure entries at picometre, erg/s and millibar
    ''' scale.
    ''' </summary>
    Private Sub radioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton14.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton14.Text
        Select Case unit_string

            Case "Btu"
                meas = 1055.1
                units_solutions(txtunitinput.Text, meas)


            ' The case text must match the caption exactly, including the period after "pico".
            Case "pico. metre"
                meas = 1 / (10 ^ 12)
                units_solutions(txtunitinput.Text, meas)


            Case "erg/s"
                ' 1 erg is 1e-7 J, so 1 erg/s is 1e-7 W.
                meas = 1 / 10 ^ 7
                units_solutions(txtunitinput.Text, meas)


            Case "mbar"
                meas = 100
                units_solutions(txtunitinput.Text, meas)

            Case "cm^2"
                meas = 1 / 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "in^2"
                meas = 0.00064516
                units_solutions(txtunitinput.Text, meas)


            Case "ft^2"
                meas = 0.092903
                units_solutions(txtunitinput.Text, meas)


            Case "acre"
                meas = 4046.9
                units_solutions(txtunitinput.Text, meas)


            Case "ha"
                meas = 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "um^2"
                meas = 1 / 10 ^ 12
                units_solutions(txtunitinput.Text, meas)


            Case "dm^2"
                meas = 1 / 10 ^ 2
                units_solutions(txtunitinput.Text, meas)


        End Select
        radioButton14.Checked = False
        units_label(radioButton14.Text)
    End Sub
    ''' <summary>
    ''' Same pattern, with the first four entries in yard, a volume-pressure flow rate and psi.
    ''' </summary>
    Private Sub radioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton15.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton15.Text
        Select Case unit_string

            Case "Btu"
                meas = 1055.1
                units_solutions(txtunitinput.Text, meas)


            Case "yard"
                meas = 0.9144

                units_solutions(txtunitinput.Text, meas)


            Case "(m^3) atm/hr"
                ' One cubic metre at 101325 Pa is 101325 J. Spread over 3600 s, that is about
                ' 28.15 W.
                meas = 28.15
                units_solutions(txtunitinput.Text, meas)


            Case "psi"
                meas = 6894.8
                units_solutions(txtunitinput.Text, meas)


            Case "cm^2"
                meas = 1 / 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "in^2"
                meas = 0.00064516
                units_solutions(txtunitinput.Text, meas)


            Case "ft^2"
                meas = 0.092903
                units_solutions(txtunitinput.Text, meas)


            Case "acre"
                meas = 4046.9
                units_solutions(txtunitinput.Text, meas)


            Case "ha"
                meas = 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "um^2"
                meas = 1 / 10 ^ 12
                units_solutions(txtunitinput.Text, meas)


            Case "dm^2"
                meas = 1 / 10 ^ 2
                units_solutions(txtunitinput.Text, meas)


        End Select
        radioButton15.Checked = False
        units_label(radioButton15.Text)
    End Sub

    ''' <summary>
    ''' Same pattern, with foot-pound-force per minute and inches of mercury.
    ''' </summary>
    Private Sub radioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton16.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton16.Text
        Select Case unit_string

            Case "Btu"
                meas = 1055.1
                units_solutions(txtunitinput.Text, meas)


            Case "yard"
                meas = 0.9144
                units_solutions(txtunitinput.Text, meas)

            Case "ft lbf/min"
                ' 1 ft lbf is about 1.35582 J. Divided by 60 s, that gives 0.022597 W.
                meas = 0.022597
                units_solutions(txtunitinput.Text, meas)


            Case "in Hg"
                meas = 3386.6
                units_solutions(txtunitinput.Text, meas)


            Case "cm^2"
                meas = 1 / 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "in^2"
                meas = 0.00064516
                units_solutions(txtunitinput.Text, meas)


            Case "ft^2"
                meas = 0.092903
                units_solutions(txtunitinput.Text, meas)


            Case "acre"
                meas = 4046.9
                units_solutions(txtunitinput.Text, meas)


            Case "ha"
                meas = 10 ^ 4
                units_solutions(txtunitinput.Text, meas)


            Case "um^2"
                meas = 1 / 10 ^ 12
                units_solutions(txtunitinput.Text, meas)


            Case "dm^2"
                meas = 1 / 10 ^ 2
                units_solutions(txtunitinput.Text, meas)


        End Select
        radioButton16.Checked = False
        units_label(radioButton16.Text)
    End Sub

    ''' <summary>
    ''' Buttons 17 to 21 each recognise only two captions, and all five share the "yard" case.
    ''' </summary>
    Private Sub radioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton17.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton17.Text
        Select Case unit_string

            Case "at"
                ' 1 kgf/cm^2 is 9.80665 N over 1e-4 m^2, which rounds to 98067 Pa.
                meas = 98067
                units_solutions(txtunitinput.Text, meas)
            Case "yard"
                meas = 0.9144
                units_solutions(txtunitinput.Text, meas)


        End Select
        radioButton17.Checked = False
        units_label(radioButton17.Text)
    End Sub

    Private Sub radioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton18.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton18.Text
        Select Case unit_string

            Case "atm"
                ' 101325 Pa, rounded here to 101330.
                meas = 101330
                units_solutions(txtunitinput.Text, meas)
            Case "yard"
                meas = 0.9144
                units_solutions(txtunitinput.Text, meas)

        End Select
        radioButton18.Checked = False
        units_label(radioButton18.Text)
    End Sub

    Private Sub radioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton19.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton19.Text
        Select Case unit_string

            Case "m atm"
                meas = 101.33
                units_solutions(txtunitinput.Text, meas)
            Case "yard"
                meas = 0.9144
                units_solutions(txtunitinput.Text, meas)


        End Select
        radioButton19.Checked = False
        units_label(radioButton19.Text)
    End Sub

    Private Sub radioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton20.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton20.Text
        Select Case unit_string

            Case "dyn/cm^2"
                ' 1 dyn is 1e-5 N and 1 cm^2 is 1e-4 m^2, so the factor is 0.1 Pa.
                meas = 0.1
                units_solutions(txtunitinput.Text, meas)
            Case "yard"
                meas = 0.9144
                units_solutions(txtunitinput.Text, meas)

        End Select
        radioButton20.Checked = False
        units_label(radioButton20.Text)
    End Sub

    Private Sub radioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton21.CheckedChanged

        Dim unit_string As String, meas As Double
        units_check()
        unit_string = radioButton21.Text
        Select Case unit_string
            Case "tonf/in^2"
                ' One ton-force over one square inch expressed in pascals.
                meas = 1.5444 * 10 ^ 7
                units_solutions(txtunitinput.Text, meas)
            Case "yard"
                meas = 0.9144
                units_solutions(txtunitinput.Text, meas)

        End Select
        radioButton21.Checked = False
        units_label(radioButton21.Text)
    End Sub

    ''' <summary>
    ''' Limits the unit input box to characters that can form a number.
    ''' </summary>
    Private Sub txtunitinput_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtunitinput.KeyPress


        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Blocked codes are space through comma (32 to 44), `/`, `:` to `>`, `@` to `D`, `F`
            ' to `d` and `f` to `~`. That leaves `-` (45), `.` (46), digits, `?` (63), `E` (69),
            ' `e` (101) and control keys such as Backspace. For example, "1.5e-3" can be typed,
            ' but `+` (43) is blocked, so "1e+3" cannot.
            Case Asc("/"), 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                ascii_check()
                ' Zero marks the key as rejected for the test below.
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            ' Setting Handled keeps the text box from inserting the character.
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Applies the same numeric filter to the ten equation boxes. In these boxes, `?` is also used
    ''' to tick the checkbox paired with the box.
    ''' </summary>
    Private Sub txtunitinput_equs_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ1.KeyPress, TextBox_equ2.KeyPress, TextBox_equ3.KeyPress, TextBox_equ4.KeyPress, TextBox_equ5.KeyPress, TextBox_equ6.KeyPress, TextBox_equ7.KeyPress, TextBox_equ8.KeyPress, TextBox_equ9.KeyPress, TextBox_equ10.KeyPress
        Dim s() As Control

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        s = Nothing
        Dim cb As New CheckBox
        Try
            Select Case KeyAscii
                Case Asc("/"), 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                    ascii_check()
                    KeyAscii = 0
                ' Code 63 (`?`) is not in the blocked ranges. It is not marked handled, so it
                ' still reaches the text box after the checkbox is ticked.
                Case 63
                    ' The pairing is by control name: box TextBox_equN maps to checkbox
                    ' Chk_Lab_equsN.
                    Dim b As String = eventSender.name.ToString
                    Select Case b
                        Case "TextBox_equ1"
                            ' Passing True makes Find search nested containers too. It returns an
                            ' empty array when no control has that name.
                            s = Me.Controls.Find("Chk_Lab_equs1", True)
                        Case "TextBox_equ2"
                            s = Me.Controls.Find("Chk_Lab_equs2", True)
                        Case "TextBox_equ3"
                            s = Me.Controls.Find("Chk_Lab_equs3", True)
                        Case "TextBox_equ4"
                            s = Me.Controls.Find("Chk_Lab_equs4", True)
                        Case "TextBox_equ5"
                            s = Me.Controls.Find("Chk_Lab_equs5", True)
                        Case "TextBox_equ6"
                            s = Me.Controls.Find("Chk_Lab_equs6", True)
                        Case "TextBox_equ7"
                            s = Me.Controls.Find("Chk_Lab_equs7", True)
                        Case "TextBox_equ8"
                            s = Me.Controls.Find("Chk_Lab_equs8", True)
                        Case "TextBox_equ9"
                            s = Me.Controls.Find("Chk_Lab_equs9", True)
                        Case "TextBox_equ10"
                            s = Me.Controls.Find("Chk_Lab_equs10", True)

                    End Select
                    ' If the sender's name matches no case, `s` is still Nothing here. The
                    ' resulting exception ends in the Catch below.
                    If s.Length > 0 Then
                        ' `bkeypress` is True only while `Checked` is being set. Any handler
                        ' raised synchronously by that assignment sees it as True.
                        bkeypress = True
                        ' CType throws if the found control is not a CheckBox, and the Catch below
                        ' absorbs it.
                        cb = CType(s(0), CheckBox)
                        cb.Checked = True
                        bkeypress = False

                    End If
            End Select


            If KeyAscii = 0 Then
                eventArgs.Handled = True
            End If
        Catch ex As Exception

            'checkbox cannot be checked
        End Try

    End Sub
    ''' <summary>
    ''' Applies the same blocked ranges as the unit input box to the eight tbox fields.
    ''' </summary>
    Private Sub tbox_1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tbox_8.KeyPress, _
        tbox_7.KeyPress, tbox_6.KeyPress, Tbox_5.KeyPress, TBox_4.KeyPress, tbox_3.KeyPress, tbox_2.KeyPress, tbox_1.KeyPress


        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case Asc("/"), 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126

                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Dispatches the calculate button according to the last menu selection and the selected tree
    ''' node.
    ''' </summary>
    Private Sub P_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_cal.Click

        ' A root node has no parent, so Parent is Nothing. The solver branches below then do
        ' nothing.
        Dim parentNode As TreeNode = treeView1.SelectedNode.Parent

        ' Results are cleared before dispatch, even on the unit-conversion path, which does
        ' nothing else.
        cleardisplayres()

        ' Upper-casing makes the comparison ignore case. The `&` is the mnemonic marker kept from
        ' the menu caption text.
        Select Case mnuselect_previous.ToUpper
            Case "&UNIT CONVERSIONS"
            Case "&SITUATION SOLVERS"
                If Not IsNothing(parentNode) Then
                    setup_heat_options(treeView1.SelectedNode.Text, sender)
                End If
            Case "&EQUATION SOLVERS"

                If Not IsNothing(parentNode) Then
                    ' The parent's index and the node's index among its siblings pass along the
                    ' node's position in the tree.
                    setup_equations(treeView1.SelectedNode.Text, treeView1.SelectedNode.Parent.Index, treeView1.SelectedNode.Index, sender)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' The selected tree node's text picks the data file. The combo's text is passed as the item to
    ''' look up.
    ''' </summary>
    Private Sub Combox_dataload_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combox_dataload.SelectedIndexChanged

        Select Case treeView1.SelectedNode.Text.ToUpper
            Case "CHEMICAL INORGANIC PROPERTIES"
                ' Each file name is passed with a leading backslash.
                search_chemdat("\chemdata.dat", Combox_dataload.Text)
            Case "CHEMICAL ORGANIC PROPERTIES"
                search_chemdat("\organicdata.txt", Combox_dataload.Text)
            Case "SOLIDS"
                search_chemdat("\solids.txt", Combox_dataload.Text)
            Case "LIQUIDS"
                search_chemdat("\liquids.txt", Combox_dataload.Text)
            Case "GASES"
                search_chemdat("\gases.txt", Combox_dataload.Text)
            Case "PHYSICAL CHEMICAL DATA"
                search_chemdat("\hbaldta.dat", Combox_dataload.Text)
            Case "COMPOUND"
                search_chemdat("\therm1.dat", Combox_dataload.Text)
            Case "ELEMENT"
                search_chemdat("\therm.dat", Combox_dataload.Text)
        End Select

    End Sub

    ''' <summary>
    ''' The button's caption selects which dialog opens, so one button serves several screens.
    ''' ShowDialog opens the forms modally.
    ''' </summary>
    Private Sub btn_chem_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_1.Click

        Select Case btn_chem_1.Text
            Case "Non-ring"
                non_ring.DefInstance.ShowDialog()
            Case "Atomic/molecular"
                diff_liq_1.DefInstance.ShowDialog()
            Case "Contribution comp. A"
                ' `gas_con` is set before the dialog opens. The caption "Contribution comp.B" on
                ' btn_chem_2 sets it False and opens the same form.
                gas_con = True
                gasdiff.DefInstance.ShowDialog()
            Case "Alkane/Olefin/Alkyne"
                Alkane.DefInstance.ShowDialog()
            Case "Viscosity Data"
                viscal.DefInstance.ShowDialog()

        End Select

    End Sub

    Private Sub btn_chem_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_2.Click

        Select Case btn_chem_2.Text
            Case "Ring"
                ring.DefInstance.ShowDialog()
            Case "Oxygen/Ring"
                diff_liq_2.DefInstance.ShowDialog()
            Case "Contribution comp.B"
                gas_con = False
                gasdiff.DefInstance.ShowDialog()
            Case "In a Ring"
                in_a_ring.DefInstance.ShowDialog()
            Case "Binary Mixtures"
                ' This one form opens with Show, which is modeless, unlike the ShowDialog calls
                ' elsewhere.
                bvisc.DefInstance.Show()

        End Select

    End Sub

    Private Sub btn_chem_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_3.Click

        Select Case btn_chem_3.Text
            Case "Halogen"
                Halo.DefInstance.ShowDialog()
            Case "Oxygen"
                oxy_gen.DefInstance.ShowDialog()


        End Select
    End Sub

    Private Sub btn_chem_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_4.Click
        Select Case btn_chem_4.Text
            ' The caption "Oxygen" opens `oxy` here but `oxy_gen` from btn_chem_3, and "Halogen"
            ' differs the same way. The mapping depends on the button, not just the caption.
            Case "Oxygen"
                oxy.DefInstance.ShowDialog()
            Case "Halogen"
                hal_gen.DefInstance.ShowDialog()


        End Select

    End Sub

    Private Sub btn_chem_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_5.Click
        Select Case btn_chem_5.Text
            ' These two cases differ only in capitalization. They stay distinct only because the
            ' string comparison is case-sensitive.
            Case "Nitrogen"
                nitro.DefInstance.ShowDialog()
            Case "nitrogen"
                nit_gen.DefInstance.ShowDialog()
        End Select

    End Sub

    Private Sub btn_chem_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_6.Click
        Select Case btn_chem_6.Text
            Case "Sulphur"
                sul.DefInstance.ShowDialog()
            Case "Sulphur/Hydrogen"
                sul_hyd.DefInstance.ShowDialog()
        End Select

    End Sub

    Private Sub btn_chem_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_7.Click

        ' No caption check: this button always opens the same dialog.
        mis.DefInstance.ShowDialog()


    End Sub


End Class
