Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Tests of the Units tab that set its controls as a user would and compare the text of the result
''' label with fixed expectations.
''' </summary>
Public Class UnitsTests
    Implements IDisposable

    ' Each test converts with results to four decimals; the number format in use is restored after.
    Private ReadOnly formatInUse As String = strunit_set

    Public Sub New()
        ' Every four-place expectation in this class, such as "0.9144", depends on this format
        ' string.
        strunit_set = "0.0000"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        strunit_set = formatInUse
    End Sub

    ' Starts the program if no test has yet and opens the Units tab (never gated), converting
    ' forward with results to four decimals.
    Private Shared Function OnUnitsTab() As MainForm
        ' reg_key being Nothing is the sign that the program has not yet started in this run;
        ' WebTests uses the same check.
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        Dialogs.Answering(Sub()
                              form.Show()
                              ' Selecting another tab first makes the Units selection a real
                              ' change, so the selection code runs even if Units was already
                              ' selected.
                              form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic")
                              form.tabmain.SelectedTab = form.tabmain.TabPages("Tabunits")
                          End Sub)
        ' When unticked, the typed value is converted from the chosen unit to the SI unit;
        ' ReversedTheSIValueConvertsToTheTickedUnit covers the ticked case.
        form.checkBox1.Checked = False
        Return form
    End Function

    ' Chooses a quantity in the side tree, types the value, picks the value's unit in the list
    ' where the quantity has one, and ticks the n-th unit, as a user does. Returns the result.
    Private Shared Function Convert(ByVal form As MainForm, ByVal quantity As String, ByVal value As String, ByVal n As Integer, Optional ByVal listed As String = Nothing) As String
        ' Quantities are second-level nodes, so the first level is flattened; Single fails if a
        ' name is missing or appears under two roots.
        form.treeView1.SelectedNode = form.treeView1.Nodes.Cast(Of TreeNode)().SelectMany(Function(r) r.Nodes.Cast(Of TreeNode)()).Single(Function(q) q.Text = quantity)
        form.txtunitinput.Text = value
        ' When listed is Nothing, the unit list keeps whatever selection it already had.
        If listed IsNot Nothing Then form.ComboBox_units.SelectedItem = listed
        ' The button is found by name inside groupBox1, so n is the number in its name; for
        ' example, 5 is radioButton5, which is "foot" for Length.
        CType(form.groupBox1.Controls("radioButton" & n), RadioButton).PerformClick()
        Return form.label3.Text
    End Function

    ' Types one key into a box: the KeyPress handlers run, then the key lands in the box.
    Private Shared Sub TypeKey(ByVal box As TextBox, ByVal c As Char)
        Dim e As New KeyPressEventArgs(c)
        ' OnKeyPress is protected, so it is called by reflection; this raises KeyPress, whose
        ' handlers may set Handled to drop the key.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {e})
        ' Setting SelectedText inserts the character at the caret, as typing does.
        If Not e.Handled Then box.SelectedText = c
    End Sub

    <Fact>
    Public Sub ConvertsValuesOfSeveralQuantitiesAmongThemATemperatureAndATime()
        Dim form As MainForm = OnUnitsTab()
        ' 3 feet at 0.3048 m each gives 0.9144 m at four places.
        Assert.Equal("0.9144", Convert(form, "Length", "3", 5))
        Assert.Equal("foot", form.radioButton5.Text)
        Assert.Equal("m", form.Label6.Text)
        ' The expected temperature result is "212", without the four-place padding that the other
        ' results carry.
        Assert.Equal("212", Convert(form, "Temperature", "100", 4, "Celsius"))
        Assert.Equal("Fahrenheit", form.Label6.Text)
        ' 2 days at 24 hours each gives 48 hours; Label6 names the result unit and Label5 the
        ' listed unit.
        Assert.Equal("48.0000", Convert(form, "Time", "2", 4, "Day"))
        Assert.Equal("Hour", form.Label6.Text)
        Assert.Equal("Day", form.Label5.Text)
    End Sub

    <Theory>
    <InlineData(2, False, "1.11")>
    <InlineData(2, True, "1.11E+00")>
    <InlineData(0, False, "1")>
    Public Sub NumberFormatSetInTheDialogIsUsedForTheNextResult(ByVal places As Integer, ByVal scientific As Boolean, ByVal expected As String)
        Dim form As MainForm = OnUnitsTab()
        Dim indexInUse As String = strindex
        Dim saved As Object
        ' The stored format is saved here so Finally can put it back; saved stays Nothing when the
        ' value does not exist.
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(reg_key)
            saved = key.GetValue("unitstr")
        End Using
        Try
            ' The Settings button sits on the programs tab, behind the edition gate.
            program_val = 0
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages("Tabextprograms"))
            ' The handler fills in the dialog and clicks Ok; the only window expected to be
            ' reported is "Unit Set".
            Dim seen As List(Of String) = Dialogs.Answering(Sub() form.btnsetunits.PerformClick(), DialogResult.Cancel,
                                                            Sub(f)
                                                                Dim dialog As frmunitset = CType(f, frmunitset)
                                                                dialog.numdecplaces.Value = places
                                                                dialog.chkscinotation.Checked = scientific
                                                                dialog.btnok.PerformClick()
                                                            End Sub)
            Assert.Equal({"Unit Set"}, seen.ToArray())
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(reg_key)
                ' Ok must store in the registry the same format string that the global now holds.
                Assert.Equal(strunit_set, key.GetValue("unitstr"))
            End Using
            program_val = 2
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages("Tabunits"))
            ' The Area row below gives 1.1148 for this input, so 2 places yields "1.11",
            ' scientific notation yields "1.11E+00" and 0 places yields "1".
            Assert.Equal(expected, Convert(form, "Area", "12", 7))

            ' Opened again and closed with Ok, the dialog keeps the format saved meanwhile.
            program_val = 0
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages("Tabextprograms"))
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(reg_key, True)
                ' The registry value is changed while the dialog is closed; Ok must then leave the
                ' global at that stored value.
                key.SetValue("unitstr", "0.000")
            End Using
            Dialogs.Answering(Sub() form.btnsetunits.PerformClick(), DialogResult.Cancel, Sub(f) CType(f, frmunitset).btnok.PerformClick())
            Assert.Equal("0.000", strunit_set)
        Finally
            ' Setting 2 lifts the gate for later tests; a "unitstr" value that was absent before
            ' is deleted, and the False argument stops an error when it is already gone.
            program_val = 2
            strindex = indexInUse
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(reg_key, True)
                If saved Is Nothing Then key.DeleteValue("unitstr", False) Else key.SetValue("unitstr", saved)
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub LetterTypedInTheValueBoxIsRefused()
        Dim form As MainForm = OnUnitsTab()
        form.txtunitinput.Text = ""
        Dim seen As List(Of String) = Dialogs.Answering(Sub()
                                                            ' Each character goes through the KeyPress handlers:
                                                            ' 1, ., 5, e and 3 are accepted, while x raises one
                                                            ' message and is kept out of the box.
                                                            For Each c As Char In "1.5e3x"
                                                                TypeKey(form.txtunitinput, c)
                                                            Next
                                                        End Sub)
        Assert.Equal({"Only numeric values can be entered here."}, seen.ToArray())
        Assert.Equal("1.5e3", form.txtunitinput.Text)
    End Sub

    <Theory>
    <InlineData("Area", "12", 7, Nothing, "1.1148")>
    <InlineData("Density", "1", 3, Nothing, "0.0023")>
    <InlineData("Energy", "1", 11, Nothing, "2684500.0000")>
    <InlineData("Mass", "1", 10, Nothing, "0.0284")>
    <InlineData("Pressure", "1", 18, Nothing, "101330.0000")>
    <InlineData("Power", "1", 8, Nothing, "1163.0000")>
    <InlineData("Heat Flux", "1", 2, Nothing, "1.1630")>
    <InlineData("Specific Heat", "1", 5, Nothing, "9230.4000")>
    <InlineData("Mass Flow", "1", 2, Nothing, "0.0116")>
    <InlineData("Volume Flow", "1000000", 7, Nothing, "1.0000")>
    <InlineData("Kinematic Viscosity", "1", 2, Nothing, "0.0001")>
    <InlineData("Pressure/Density", "1", 6, Nothing, "100000.0000")>
    <InlineData("Time", "1", 3, "Year", "525960.0000")>
    <InlineData("Time", "1000000", 1, "Minute", "1.9010")>
    <InlineData("Angle", "2", 1, "Radian", "114.6000")>
    Public Sub EachUnitConvertsByItsFactor(ByVal quantity As String, ByVal value As String, ByVal n As Integer, ByVal listed As String, ByVal expected As String)
        ' Each row passes one value through one unit button; for example, 1000000 on Volume Flow
        ' button 7 gives 1.0000, so that button's factor is 1e-6.
        Assert.Equal(expected, Convert(OnUnitsTab(), quantity, value, n, listed))
    End Sub

    <Fact>
    Public Sub ReversedTheSIValueConvertsToTheTickedUnit()
        Dim form As MainForm = OnUnitsTab()
        Try
            ' When ticked, the typed value is taken as SI and converted to the ticked unit, so
            ' 0.9144 m gives 3 feet and the two unit labels swap.
            form.checkBox1.Checked = True
            Assert.Equal("3.0000", Convert(form, "Length", "0.9144", 5))
            Assert.Equal("foot", form.Label6.Text)
            Assert.Equal("m", form.Label5.Text)
        Finally
            ' Unticking in Finally stops a failed assertion from leaving later tests converting in
            ' reverse.
            form.checkBox1.Checked = False
        End Try
    End Sub

    <Fact>
    Public Sub EmptyValueConvertsOneUnitAndAUnitlessButtonIsHidden()
        Dim form As MainForm = OnUnitsTab()
        ' An empty value is replaced by 1, so the result is button 5's factor for a single unit.
        Assert.Equal("0.0283", Convert(form, "Volume", "", 5))
        Assert.Equal("1", form.txtunitinput.Text)
        ' Volume has no unit for the seventh button, so it is hidden while the eighth is shown.
        Assert.False(form.radioButton7.Visible)
        Assert.True(form.radioButton8.Visible)
    End Sub

    <Theory>
    <InlineData("Celsius", "100", 1, "373.15", "X + 273.15")>
    <InlineData("Fahrenheit", "212", 1, "373.15", "5/9 * (X - 32) + 273.15")>
    <InlineData("Rankine", "180", 1, "100", Nothing)>
    <InlineData("Kelvin", "100", 2, "180", "(9/5)*X")>
    <InlineData("Fahrenheit", "32", 2, "491.67", "X + 459.67")>
    <InlineData("Kelvin", "300", 3, "26.85", "X - 273.15")>
    <InlineData("Fahrenheit", "212", 3, "100", "(5/9)*(X - 32)")>
    <InlineData("Rankine", "491.67", 4, "32", "X - 459.67")>
    <InlineData("Kelvin", "273.15", 4, "32", "9/5 * (X - 273.15) + 32")>
    Public Sub TemperatureFormulas(ByVal listed As String, ByVal value As String, ByVal n As Integer, ByVal expected As String, ByVal formula As String)
        Dim form As MainForm = OnUnitsTab()
        Dim result As String = Convert(form, "Temperature", value, n, listed)
        ' "0.####" removes padding and trailing zeros, so 373.1500 compares as 373.15 and 100.0000
        ' as 100.
        Assert.Equal(expected, Format(CDbl(result), "0.####"))
        ' Label4 shows the formula that was applied; the Rankine-to-Kelvin row passes Nothing, so
        ' its formula is not checked.
        If formula IsNot Nothing Then Assert.Equal(formula, form.Label4.Text)
    End Sub
End Class
