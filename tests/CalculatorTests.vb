''' <summary>
''' Drives the calculator tab of the shared main form, either by clicking its keys found by name
''' through reflection or by putting an expression in the display and pressing =. Each test then
''' compares the display text, followed by any message texts after " | ", with the expected result.
''' OnCalculator starts the program once, then opens the tab, resets the modes and clears the
''' display before every test. Modes presses the angle, HYP and INV keys only when their indicator
''' labels differ from the wanted state, and tests that change the modes put them back in Finally.
''' </summary>
Public Class CalculatorTests

    ' Starts the program if no test has yet, opens the Calculator tab (never gated) in degrees,
    ' without HYP or INV, and presses C.
    Private Shared Function OnCalculator() As MainForm
        ' reg_key stays Nothing until a test has started the program, so whichever test runs first
        ' starts it.
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        ' Running this inside Answering means any message shown while opening the tab is answered
        ' rather than waiting for a user.
        Dialogs.Answering(Sub()
                              form.Show()
                              form.tabmain.SelectedTab = form.tabmain.TabPages("tabcalculator")
                          End Sub)
        Modes(form, False, False, False)
        form.Button26.PerformClick()
        Return form
    End Function

    ' Sets the angle mode, HYP and INV with their keys.
    Private Shared Sub Modes(ByVal form As MainForm, ByVal radians As Boolean, ByVal hyperbolic As Boolean, ByVal inverse As Boolean)
        ' Each key toggles its mode, and the Visible flag of its label shows the current state, so
        ' a key is pressed only on a mismatch; asking for the current state presses nothing.
        If form.lrad.Visible <> radians Then form.Button23.PerformClick()
        If form.hyp.Visible <> hyperbolic Then form.Button22.PerformClick()
        If form.inv.Visible <> inverse Then form.btninv.PerformClick()
    End Sub

    ' Presses the keys (digits and the keypad's operators by their captions, other keys by name)
    ' and then =. Returns the display and the messages shown.
    Private Shared Function Keys(ByVal form As MainForm, ByVal ParamArray names() As String) As String
        Dim captions As New Dictionary(Of String, String) From {{"(", "Button19"}, {")", "Button18"}, {"+", "Button27"}, {"-", "Button28"}, {"*", "Button29"}, {"/", "Button30"}, {".", "Decimal_Renamed"}}
        Dim seen As List(Of String) = Dialogs.Answering(
            Sub()
                For Each name As String In names
                    ' Lookup order is the caption table, then any other single character as
                    ' "_Number_" plus that character ("7" becomes "_Number_7"), and otherwise the
                    ' name itself, such as "btnsinx".
                    Dim key As String = If(captions.ContainsKey(name), captions(name), If(name.Length = 1, "_Number_" & name, name))
                    ' Keys are read as instance properties of the form, public or not; reflection
                    ' matches the name with case sensitivity.
                    Dim found As Object = form.GetType().GetProperty(key, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(form)
                    ' Menu entries such as XToolStripMenuItem are clicked as ToolStripItems, and
                    ' everything else as a Button.
                    If TypeOf found Is Button Then CType(found, Button).PerformClick() Else CType(found, ToolStripItem).PerformClick()
                Next
                form.calc_Operator_4.PerformClick()
            End Sub)
        ' For "(2+3" this gives the display "0" followed by " | Missing parenthesis ')' .", with
        ' each message trimmed.
        Return form.richcalcdisplay.Text & String.Concat(seen.Select(Function(m) " | " & m.Trim()))
    End Function

    ' Evaluates an expression typed on the keyboard.
    Private Shared Function Typed(ByVal form As MainForm, ByVal expression As String) As String
        form.richcalcdisplay.Text = expression
        ' The caret is put at the end, and then Keys is called with no keys, so only = is pressed.
        form.richcalcdisplay.SelectionStart = expression.Length
        Return Keys(form)
    End Function

    <Fact>
    Public Sub ArithmeticWithPrecedenceAndBracketsOnTheKeys()
        Dim form As MainForm = OnCalculator()
        ' (2+3)*4 - 6/2 = 20 - 3 = 17, so * and / are applied before the final subtraction.
        Assert.Equal("17", Keys(form, "(", "2", "+", "3", ")", "*", "4", "-", "6", "/", "2"))
        form.Button26.PerformClick()
        ' This menu item multiplies: 6 times 7 gives 42.
        Assert.Equal("42", Keys(form, "6", "XToolStripMenuItem", "7"))
    End Sub

    <Theory>
    <InlineData(False, False, False, "btnsinx", "30", "0.5")>
    <InlineData(False, False, False, "btncosx", "60", "0.5")>
    <InlineData(False, False, False, "btntanx", "45", "1")>
    <InlineData(False, False, True, "btnsinx", "0.5", "30")>
    <InlineData(True, False, False, "btnsinx", "3", "0.141120008059867")>
    <InlineData(True, True, False, "btnsinx", "1", "1.1752011936438")>
    <InlineData(True, True, False, "btncosx", "1", "1.54308063481524")>
    <InlineData(False, True, True, "btntanx", "0.5", "0.549306144334055")>
    Public Sub TrigonometricFunctionsInDegreesAndRadiansAndHyperbolic(ByVal radians As Boolean, ByVal hyperbolic As Boolean, ByVal inverse As Boolean, ByVal func As String, ByVal operand As String, ByVal expected As String)
        Dim form As MainForm = OnCalculator()
        Try
            Modes(form, radians, hyperbolic, inverse)
            ' The keys are the function key, then each operand character as its own key, then ")";
            ' for example sin 30 in degrees gives 0.5, sin 3 in radians gives about 0.14112, and
            ' HYP with INV on 0.5 gives atanh 0.5, about 0.54931.
            Assert.Equal(expected, Keys(form, {func}.Concat(operand.Select(Function(c) CStr(c))).Concat({")"}).ToArray()))
        Finally
            ' The modes are restored even on failure, so the shared form is back in degrees
            ' without HYP or INV.
            Modes(form, False, False, False)
        End Try
    End Sub

    <Fact>
    Public Sub PowersAndENotationOnTheKeys()
        Dim form As MainForm = OnCalculator()
        ' 2 Button16 10 gives 2^10 = 1024, 9 Button14 gives 3 (the square root), and 2 Button13 3
        ' gives 2 times 10^3 = 2000.
        Assert.Equal("1024", Keys(form, "2", "Button16", "1", "0"))
        form.Button26.PerformClick()
        Assert.Equal("3", Keys(form, "9", "Button14"))
        form.Button26.PerformClick()
        Assert.Equal("2000", Keys(form, "2", "Button13", "3"))
    End Sub

    <Theory>
    <InlineData("1.5e3", "1500")>
    <InlineData("2e-3*4", "0.008")>
    <InlineData("10^20*10^20", "1*10^+40")>
    Public Sub EvaluatorENotation(ByVal expression As String, ByVal expected As String)
        ' "10^20*10^20" is 10^40, which the display writes as "1*10^+40".
        Assert.Equal(expected, Typed(OnCalculator(), expression))
    End Sub

    <Theory>
    <InlineData("rgas", "16.62902", "Universal gas constant (J/mol.k)")>
    <InlineData("rybergcon", "21947463.068", "Rydberg constant (m^-1)")>
    <InlineData("ElecTronToolStripMenuItem", "351763922000", "Electron charge to mass ratio (C/kg)")>
    <InlineData("ccpi", "6.28318530718", "")>
    Public Sub ConstantInsertedAndUsed(ByVal constant As String, ByVal expected As String, ByVal named As String)
        Dim form As MainForm = OnCalculator()
        ' Each constant is doubled, for example rgas 8.31451 * 2 = 16.62902; nlabel then shows the
        ' constant's name, which is empty for ccpi (2 * 3.14159265359).
        Assert.Equal(expected, Keys(form, constant, "*", "2"))
        Assert.Equal(named, form.nlabel.Text)
    End Sub

    <Fact>
    Public Sub ResultCopiedIsPastedBack()
        Dim form As MainForm = OnCalculator()
        Assert.Equal("16.62902", Keys(form, "rgas", "*", "2"))
        ' Copy, then C empties the display, and paste brings back the same text.
        form.ToolStripBtncopycalc.PerformClick()
        form.Button26.PerformClick()
        Assert.Equal("", form.richcalcdisplay.Text)
        form.ToolStripBtnpastecalc.PerformClick()
        Assert.Equal("16.62902", form.richcalcdisplay.Text)
    End Sub

    <Theory>
    <InlineData("(2+3", "0 | Missing parenthesis ')' .")>
    <InlineData("2+3)", "0 | Missing parenthesis '(' .")>
    <InlineData("1/0", "Infinity")>
    <InlineData("0/0", "NaN")>
    Public Sub UnbalancedExpressionOrDivisionByZero(ByVal expression As String, ByVal expected As String)
        ' Division by zero gives no message: 1/0 shows Infinity and 0/0 shows NaN.
        Assert.Equal(expected, Typed(OnCalculator(), expression))
    End Sub

    <Theory>
    <InlineData("2+3*4", "14")>
    <InlineData("2-3*4", "-10")>
    <InlineData("6/2*3", "9")>
    <InlineData("2*3^2", "18")>
    <InlineData("2^3^2", "64")>
    <InlineData("-2^2", "-4")>
    <InlineData("8/-2^2", "-2")>
    <InlineData("2(3+1)", "8")>
    <InlineData("((1+2))*3", "9")>
    <InlineData("2+sin(30)", "2.5")>
    <InlineData("-sin(30)", "-0.5")>
    Public Sub EvaluatorPrecedenceAndFunctions(ByVal expression As String, ByVal expected As String)
        ' 2^3^2 = 64 means ^ is applied left to right, as (2^3)^2; -2^2 = -4 means the power binds
        ' before a leading minus; and 2(3+1) = 8 means a number before a bracket multiplies it.
        Assert.Equal(expected, Typed(OnCalculator(), expression))
    End Sub

    <Theory>
    <InlineData("", "0 | No expression has been entered to be evaluated")>
    <InlineData("1.2.3", "0 | Invalid decimal point existing.")>
    <InlineData("3+", "0 | A number must exist after the operation( + ).")>
    <InlineData("*3", "0 | A number must exist before the operation ( * ).")>
    <InlineData("2a", "0 | Invalid input has been entered( a ).")>
    <InlineData("-", "0 | Negative sign has been entered without a number, correct expression.")>
    Public Sub EvaluatorErrorBranches(ByVal expression As String, ByVal expected As String)
        ' Each error leaves 0 in the display, with its message after " | ".
        Assert.Equal(expected, Typed(OnCalculator(), expression))
    End Sub
End Class
