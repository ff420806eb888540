' Calculator part of the main form. Digit, operator, power and physical-constant buttons and menu
' items insert text at the caret of richcalcdisplay through AddExpM. Each constant handler also
' shows the constant's name in nlabel. prom_solve strips spaces from the whole display, evaluates
' it with EvaluateExp, and rewrites the result's E exponent as *10^. It then appends new results
' to the Expressions history indexed by nExp. resetcalc clears the shared counters and sizes
' Expressions, which prom_solve needs before it can record history; the hyp, lrad and ldeg labels
' hold the trig and angle modes.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' These coordinate fields are zeroed together in resetcalc.
    ''' </summary>
    Dim cal_ax, cal_tx, cal_x, cal_y, cal_ty, cal_ay As Short
    ''' <summary>
    ''' Zeroed by the clear button before resetcalc runs.
    ''' </summary>
    Dim op1, op2 As Double ' The operands
    Dim DecimalFlag As Short
    Dim numops As Short
    Dim nums As Short
    Dim pluscount As Short
    Dim minuscount As Short
    Dim sumtimes As Double
    Dim sumdiv As Double

    Dim calresult As Double
    Dim plusresult As Double
    Dim negresult As Double

    Dim plusadd As Boolean
    Dim minusadd As Boolean

    Dim topower As Boolean

    Dim textkeypress As Boolean

    ''' <summary>
    ''' History of results: after resetcalc it has one element, index 0, holding an empty string.
    ''' nExp is the index of the newest entry, and nTemp is set equal to nExp each time an entry is
    ''' appended.
    ''' </summary>
    Dim Expressions() As String
    Dim nExp, nTemp As Short 'short for number of expression

    Friend WithEvents richcalcdisplay As System.Windows.Forms.RichTextBox
    Public WithEvents hyp As System.Windows.Forms.Label
    Public WithEvents lrad As System.Windows.Forms.Label
    Public WithEvents ldeg As System.Windows.Forms.Label
    Public WithEvents nlabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Evaluates everything in the display and replaces it with the result. Any exception inside is
    ''' swallowed by the empty Catch, so the display keeps whatever was written last.
    ''' </summary>
    Public Sub prom_solve()
        Dim Expression As String
        Dim Result As Double
        Try
            ' Constants are inserted with spaces, so removing them turns "5.29177249 * 10 ^ -11"
            ' into "5.29177249*10^-11" before evaluation.
            Expression = Trim(richcalcdisplay.Text)
            Expression = Replace(Expression, " ", "")
            richcalcdisplay.Text = Expression

            ' The display is reset to 0 before EvaluateExp runs. The display is also passed to
            ' EvaluateExp, so it may write there; when it returns False, this method writes
            ' nothing more.
            richcalcdisplay.Text = "0"
            richcalcdisplay.SelectionLength = 0
            richcalcdisplay.SelectionLength = Len(Expression)
            ' do_once is set before every evaluation.
            do_once = True
            If EvaluateExp(Expression, Result, 0, richcalcdisplay, richcalcdisplay) Then
                ' CStr gives the Double's shortest text, which uses E notation for very large or
                ' small values.
                richcalcdisplay.Text = CStr(Result)

                Dim outpstr As String
                outpstr = ""
                Dim outptext, chartext As String
                Dim i, num33 As Byte
                outptext = Trim(richcalcdisplay.Text)
                ' CStr of a Double is only a few dozen characters at most, so the length fits in a
                ' Byte.
                num33 = CByte(Len(outptext))

                ' Copies the result one character at a time, expanding E so the display stays an
                ' expression EvaluateExp can read again. For example, CStr(1.5E-11) = "1.5E-11"
                ' becomes "1.5*10^-11".
                For i = 1 To num33
                    chartext = Mid(outptext, i, 1)
                    Select Case chartext
                        Case "E"
                            chartext = "*10^"
                    End Select
                    outpstr = outpstr & chartext
                Next i

                richcalcdisplay.Text = outpstr
                ' Puts the caret after the result, so the next AddExpM call appends to it.
                richcalcdisplay.SelectionStart = Len(richcalcdisplay.Text)
                ' A result is stored only when the input differs from the newest history entry.
                ' After solving "2+3", the display and Expressions(nExp) both hold "5", so solving
                ' again with "5" adds no duplicate.
                If Expression <> Expressions(nExp) Then
                    nExp = nExp + 1
                    ' ReDim Preserve grows the array by one element and keeps the earlier entries.
                    ReDim Preserve Expressions(nExp)
                    Expressions(nExp) = richcalcdisplay.Text
                    nTemp = nExp
                End If
            End If
            richcalcdisplay.Focus()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Operator codes used in this file: 0, 1, 2 and 3 from the four toolbar operator buttons, and
    ''' 4 for equals.
    ''' </summary>
    Private Sub calc_Operator_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calc_Operator_4.Click
        'equating
        Call OperatorM_Click(4)
    End Sub

    ''' <summary>
    ''' Each digit button passes its own digit to NumberM_Click, which inserts it at the caret.
    ''' </summary>
    Private Sub _Number_7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_7.Click

        Call NumberM_Click(7)

    End Sub

    Private Sub _Number_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_8.Click

        Call NumberM_Click(8)

    End Sub

    Private Sub _Number_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_9.Click

        Call NumberM_Click(9)

    End Sub

    Private Sub _Number_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_4.Click

        Call NumberM_Click(4)

    End Sub

    Private Sub _Number_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_5.Click

        Call NumberM_Click(5)

    End Sub

    Private Sub _Number_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_6.Click

        Call NumberM_Click(6)

    End Sub

    Private Sub _Number_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_3.Click

        Call NumberM_Click(3)

    End Sub

    Private Sub _Number_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_2.Click

        Call NumberM_Click(2)

    End Sub

    Private Sub _Number_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_1.Click

        Call NumberM_Click(1)

    End Sub

    Private Sub _Number_0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Number_0.Click

        Call NumberM_Click(0)

    End Sub


    ''' <summary>
    ''' Splices Exp into the display at the caret, replacing any selected text. With text "12+3",
    ''' caret 2 and no selection, inserting "7" gives "12" &amp; "7" &amp; "+3" = "127+3" with the
    ''' caret at 3. If the "+" were selected (length 1), the tail starts at position 4, giving
    ''' "1273".
    ''' </summary>
    Private Sub AddExpM(ByVal Exp As String)
        Dim Pos As Short
        ' CShort keeps the caret in Short range; a position above 32767 throws OverflowException.
        Pos = CShort(richcalcdisplay.SelectionStart)
        richcalcdisplay.Text = Mid(richcalcdisplay.Text, 1, Pos) & Exp & Mid(richcalcdisplay.Text, Pos + 1 + richcalcdisplay.SelectionLength)
        ' Selecting all and then setting the length to zero collapses the selection, so the last
        ' line only places the caret just after the inserted text.
        richcalcdisplay.SelectionStart = 0
        richcalcdisplay.SelectionLength = Len(richcalcdisplay.Text)
        richcalcdisplay.SelectionLength = 0
        richcalcdisplay.SelectionStart = Pos + Len(Exp)
        richcalcdisplay.Focus()
    End Sub

    ''' <summary>
    ''' Constant handlers serve both a menu item and a button. Each writes the constant's name to
    ''' nlabel and inserts its value as a spaced expression that prom_solve later strips.
    ''' </summary>
    Private Sub bohrcon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BoHrRadiusToolStripMenuItem.Click, bohrcon.Click
        nlabel.Text = "Bohr radius (m)"
        Call AddExpM("5.29177249 * 10 ^ -11")
    End Sub

    ''' <summary>
    ''' Same pattern: label, then the value inserted at the caret.
    ''' </summary>
    Private Sub pmeacon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeRmeabilityConstantToolStripMenuItem.Click, pmeacon.Click
        nlabel.Text = "Permeability constant (H/m)"
        Call AddExpM("1.25663706143 * 10 ^ -6")
    End Sub


    ''' <summary>
    ''' Same pattern, with a negative power of ten.
    ''' </summary>
    Private Sub boltcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoltzmannConstantToolStripMenuItem.Click, boltcon.Click
        nlabel.Text = "Boltzmann constant (J/k)"
        Call AddExpM("1.380657 * 10 ^ -23")
    End Sub
    Private Sub volmcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MolarVolumeToolStripMenuItem.Click, volmcon.Click
        nlabel.Text = "Molar volume of ideal gas at STP (m^3/mol)"
        Call AddExpM("2.24 * 10 ^ -2")
    End Sub
    Private Sub rybergcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RydbergConstantToolStripMenuItem.Click, rybergcon.Click
        nlabel.Text = "Rydberg constant (m^-1)"
        Call AddExpM("1.0973731534 * 10 ^ 7")
    End Sub
    Private Sub dalton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtomicMassToolStripMenuItem.Click, dalton.Click
        nlabel.Text = "Atomic mass unit constant g"
        Call AddExpM("1.661 * 10 ^ -24")
    End Sub
    Private Sub lght_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedOfLightToolStripMenuItem.Click, lght.Click
        nlabel.Text = "Speed of light,vacuum (m/s)"
        ' Inserted as a plain integer with no power of ten.
        Call AddExpM("299792458")
    End Sub
    Private Sub cav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AVogadrosNumberToolStripMenuItem.Click, cav.Click
        nlabel.Text = "Avogadros Number"
        Call AddExpM("6.0221367 * 10 ^ 23")
    End Sub
    Private Sub epson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PermIttivityConstantToolStripMenuItem.Click, epson.Click
        nlabel.Text = "Permittivity constant (F/m)"
        Call AddExpM("8.85418781762 * 10 ^ -12")
    End Sub
    Private Sub gav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GravitationalConstantToolStripMenuItem.Click, gav.Click
        nlabel.Text = "Gravitational constant (m^3/s^2.kg)"
        Call AddExpM("6.6726 * 10 ^ -11")
    End Sub
    Private Sub rgas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UNiversalGasConstantToolStripMenuItem.Click, rgas.Click
        nlabel.Text = "Universal gas constant (J/mol.k)"
        ' Inserted as a plain decimal with no power of ten.
        Call AddExpM("8.31451")
    End Sub
    Private Sub kn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StefanbotlzmanConstantToolStripMenuItem.Click, kn.Click
        nlabel.Text = "Stefan-Bottzman constant (W/m^2.K^4)"
        Call AddExpM("5.6705 * 10 ^ -8")
    End Sub
    Private Sub curie_const_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurieConstantToolStripMenuItem.Click, curie_const.Click
        nlabel.Text = "Curie constant disintegrations s^-1"
        Call AddExpM("3.7 * 10 ^ 10")
    End Sub
    Private Sub mve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeutronMassToolStripMenuItem.Click, mve.Click
        nlabel.Text = "Neutron mass (kg)"
        Call AddExpM("1.6749 * 10 ^ -27")
    End Sub
    Private Sub grav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraVitationToolStripMenuItem.Click, grav.Click
        nlabel.Text = "Gravitational constant (m/s^2)"
        ' Plain decimal; the label names it a gravitational constant with units of m/s^2.
        Call AddExpM("9.81")
    End Sub
    Private Sub planke_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlancKConstantToolStripMenuItem.Click, planke.Click
        nlabel.Text = "Planck constant (J.s)"
        Call AddExpM("6.6260754 * 10 ^ -34")
    End Sub
    Private Sub remecon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles remecon.Click
        nlabel.Text = "Electron charge to mass ratio (C/kg)"
        Call AddExpM("1.75881961 * 10 ^ 11")
    End Sub
    ''' <summary>
    ''' Inserts pi without touching nlabel, so the label still names whatever constant was chosen
    ''' before.
    ''' </summary>
    Private Sub ccpi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccpi.Click
        Call AddExpM("3.14159265359")
    End Sub
    'toobar button for *
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Toolbar multiply, code 1.
        Call OperatorM_Click(1)
    End Sub
    'toobar button for -
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Toolbar subtract, code 3.
        Call OperatorM_Click(3)
    End Sub
    'toobar button for +
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Toolbar add, code 2.
        Call OperatorM_Click(2)
    End Sub
    'toobar button for /
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Toolbar divide, code 0.
        Call OperatorM_Click(0)
    End Sub
    'tooltip button for clear
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        'clear
        richcalcdisplay.Text = ""
        ' Operands are cleared here rather than in resetcalc, so only this clear path zeroes them.
        op1 = 0
        op2 = 0
        nlabel.Text = ""
        ' resetcalc clears nlabel again and empties the history.
        Call resetcalc()
    End Sub
    ''' <summary>
    ''' Returns every counter, flag and accumulator to its starting value and shrinks the history to
    ''' one empty entry.
    ''' </summary>
    Private Sub resetcalc()

        nExp = 0
        ' ReDim Preserve to upper bound 0 keeps only the first element, and also allocates the
        ' array when it is still Nothing. This is what lets prom_solve read Expressions(nExp).
        ReDim Preserve Expressions(nExp)
        Expressions(0) = ""
        ' Only the trig string is reset here; the hyp label's visibility is left as it was.
        trig = "normal"
        DecimalFlag = 0
        numops = 0
        nums = 0
        cal_x = 0
        cal_y = 0
        cal_tx = 0
        cal_ty = 0
        cal_ax = 0
        cal_ay = 0
        pluscount = 0
        minuscount = 0
        sumtimes = 0
        sumdiv = 0
        calresult = 0
        plusresult = 0
        negresult = 0
        plusadd = False
        minusadd = False
        ' textkeypress starts True after a reset.
        textkeypress = True
        topower = False
        nlabel.Text = ""
    End Sub
    'clear entry
    Private Sub CancelEntry_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEntry.Click
        'clear entry
        richcalcdisplay.Text = ""
        ' After the display is emptied, SendKeys sends a Backspace keystroke to whichever control
        ' has focus.
        SendKeys.Send("{BS}")

    End Sub
    'copy to clipboard
    Private Sub ToolStripBtncopycalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtncopycalc.Click
        'called on click event for the toolstripbutton
        Dim obj As New DataObject
        ' Copies the display's text as plain text, including any *10^ expansion that prom_solve
        ' produced.
        obj.SetData(DataFormats.Text, richcalcdisplay.Text) 'sets the data to be copied
        Clipboard.SetDataObject(obj) 'tells the clipboard object to acquire the data
    End Sub
    'paste from clipboard
    Private Sub ToolStripBtnpastecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnpastecalc.Click
        Dim iData As IDataObject 'object is used to hold the data being pasted
        iData = Clipboard.GetDataObject
        ' Only clipboard data available as text is accepted; anything else shows the message and
        ' leaves the display unchanged.
        If Not iData.GetDataPresent(DataFormats.Text) Then
            MsgBox("Clipboard contains invalid data. i.e. Non-Numeric. The Data can not be used", MsgBoxStyle.Exclamation, "GraphsPro")
        Else
            ' Pasted text replaces the whole display instead of being inserted at the caret the
            ' way AddExpM inserts.
            richcalcdisplay.Text = CStr(iData.GetData(DataFormats.Text))
        End If
    End Sub
    'trignometric  calculator function
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' The hyp label's visibility is the trig mode's state, and trig follows it: "hype" when
        ' shown, "normal" when hidden. HypToolStripMenuItem1 runs the same toggle.
        If hyp.Visible = True Then
            trig = "normal"
            hyp.Visible = False
        Else
            trig = "hype"
            hyp.Visible = True
        End If
    End Sub
    Private Sub DegToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DegToolStripMenuItem1.Click
        ' Each click swaps which of the ldeg and lrad labels is shown. RadToolStripMenuItem1 runs
        ' exactly the same swap, so the current mode is read from these labels, not from which
        ' item was clicked.
        If ldeg.Visible = True Then
            ldeg.Visible = False
            lrad.Visible = True
        Else
            lrad.Visible = False
            ldeg.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as Button22.
    ''' </summary>
    Private Sub HypToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HypToolStripMenuItem1.Click
        If hyp.Visible = True Then
            trig = "normal"
            hyp.Visible = False
        Else
            trig = "hype"
            hyp.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same swap as DegToolStripMenuItem1.
    ''' </summary>
    Private Sub RadToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadToolStripMenuItem1.Click
        If ldeg.Visible = True Then
            ldeg.Visible = False
            lrad.Visible = True
        Else
            lrad.Visible = False
            ldeg.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Square root is written as a power of 0.5, so "9" followed by this item becomes "9^0.5".
    ''' </summary>
    Private Sub SqrtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtToolStripMenuItem.Click
        Call AddExpM("^0.5")
    End Sub
    ''' <summary>
    ''' Squaring is inserted as "^2" after the caret.
    ''' </summary>
    Private Sub SqrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrToolStripMenuItem.Click
        Call AddExpM("^2")
    End Sub
    ''' <summary>
    ''' Menu digit items route to NumberM_Click just like the digit buttons.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Call NumberM_Click(0)
    End Sub
    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Call NumberM_Click(1)
    End Sub
    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Call NumberM_Click(2)
    End Sub
    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Call NumberM_Click(3)
    End Sub
    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Call NumberM_Click(4)
    End Sub
    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        Call NumberM_Click(5)
    End Sub
    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Call NumberM_Click(6)
    End Sub
    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        Call NumberM_Click(7)
    End Sub
    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        Call NumberM_Click(8)
    End Sub
    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        Call NumberM_Click(9)
    End Sub

    ''' <summary>
    ''' Only the first character of the number's text is inserted. 0 to 9 insert themselves, 12
    ''' would insert "1", and -3 would insert "-".
    ''' </summary>
    Public Sub NumberM_Click(ByVal num_option As Integer)
        Call AddExpM(num_option.ToString.Substring(0, 1))
    End Sub

    'toobar button
    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Call OperatorM_Click(1)
    End Sub

    'toobar button
    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        ' Sends code 3, as Button28 does.
        Call OperatorM_Click(3)
    End Sub

    'toobar button
    Private Sub XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XToolStripMenuItem.Click
        ' Sends code 2, as Button29 does.
        Call OperatorM_Click(2)
    End Sub

    'toobar button
    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        ' Sends code 0, as Button30 does.
        Call OperatorM_Click(0)
    End Sub

    'toobar button
    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        ' Sends code 4, as the equals button does.
        Call OperatorM_Click(4)
    End Sub

    ''' <summary>
    ''' Constants below are menu-only. Each sets nlabel and inserts its value at the caret.
    ''' </summary>
    Private Sub BohrMagnetonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BohrMagnetonToolStripMenuItem.Click
        nlabel.Text = "Bohr magneton (J/T)"
        Call AddExpM("9.2740154 * 10 ^ -24")
    End Sub

    Private Sub ElectronComptonWavelengthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElectronComptonWavelengthToolStripMenuItem.Click
        nlabel.Text = "Electron Compton wavelength (m)"
        Call AddExpM("2.42631058 * 10 ^ -12")
    End Sub

    Private Sub EleCtronMagneticMomentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EleCtronMagneticMomentToolStripMenuItem.Click
        nlabel.Text = "Electron magnetic moment (J/T)"
        Call AddExpM("9.28477 * 10 ^ -24")
    End Sub

    ''' <summary>
    ''' Inserts the same label and value as remecon_Click.
    ''' </summary>
    Private Sub ElecTronToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElecTronToolStripMenuItem.Click
        nlabel.Text = "Electron charge to mass ratio (C/kg)"
        Call AddExpM("1.75881961 * 10 ^ 11")
    End Sub

    ''' <summary>
    ''' Atomic masses in u are inserted as plain decimals.
    ''' </summary>
    Private Sub DeuteriumAtomMassToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeuteriumAtomMassToolStripMenuItem.Click
        nlabel.Text = "Deuterium atom mass (u)"
        Call AddExpM("2.0141019")
    End Sub

    Private Sub HEliumAtomMassToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HEliumAtomMassToolStripMenuItem.Click
        nlabel.Text = "Helium atom mass (u)"
        Call AddExpM("4.0026032")
    End Sub

    Private Sub HydrogenAtomMassToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HydrogenAtomMassToolStripMenuItem.Click
        nlabel.Text = "Hydrogen atom mass (u)"
        Call AddExpM("1.007825035")
    End Sub

    ''' <summary>
    ''' Same pattern, with a negative power of ten.
    ''' </summary>
    Private Sub MUronToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MUronToolStripMenuItem.Click
        nlabel.Text = "Muon mass (kg)"
        Call AddExpM("1.8835326 * 10 ^ -28")
    End Sub

    Private Sub NuclearMagnetonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuclearMagnetonToolStripMenuItem.Click
        nlabel.Text = "Nuclear magnetron (J/T)"
        Call AddExpM("5.0507865 * 10 ^ -27")
    End Sub

    ''' <summary>
    ''' Last constant: label, then value at the caret.
    ''' </summary>
    Private Sub ProtonMagneticMomentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtonMagneticMomentToolStripMenuItem.Click
        nlabel.Text = "Proton magnetic moment (J/T)"
        Call AddExpM("1.41060761 * 10 ^ -26")
    End Sub

End Class
