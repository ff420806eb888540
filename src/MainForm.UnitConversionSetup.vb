Partial Public Class MainForm

    ''' <summary>
    ''' Callers pass txtunitinput.Text, which becomes the Double value at the call, so the handlers
    ''' run units_check first. Label4 shows the factor used, and strunit_set is the number format
    ''' for the result. For example, 2 with factor 0.3048 (foot) gives 0.6096 in SI.
    ''' </summary>
    Public Sub units_solutions(ByVal value As Double, ByVal factor As Double)
        ' The value in the ticked unit times the factor is its SI value; reversed, the SI value is divided.
        Label4.Text = CStr(factor)
        ' When checkBox1 is ticked the direction is reversed: 2 with factor 0.3048 gives 2 /
        ' 0.3048 ≈ 6.5617 foot.
        If checkBox1.Checked Then
            label3.Text = Format(value / factor, strunit_set)
        Else
            label3.Text = Format(value * factor, strunit_set)
        End If
    End Sub

    ''' <summary>
    ''' Each radio handler calls this before reading the box, so units_solutions never gets text
    ''' that IsNumeric rejects.
    ''' </summary>
    Public Sub units_check()
        ' An empty or non-numeric value box converts 1 unit.
        If Not IsNumeric(txtunitinput.Text) Then txtunitinput.Text = "1"
    End Sub

    ''' <summary>
    ''' ComboBox_units is visible only for time, angle and temperature, so for those quantities the
    ''' label always shows the button's unit, whatever checkBox1 says.
    ''' </summary>
    Public Sub units_label(ByVal unit As String)
        ' The unit of the result: the ticked unit when converting from a listed unit or from SI, else the SI unit.
        If checkBox1.Checked Or ComboBox_units.Visible Then
            Label6.Text = unit
        Else
            Label6.Text = lab_siunit.Text
        End If
    End Sub

    Public Sub setup_units()
        ' Each root holds quantities; a child's text is a quantity of setup_units_options.
        panel_units.Visible = True
        treeView1.Visible = True
        ' Clearing first lets this run again without adding the groups twice.
        treeView1.Nodes.Clear()
        For Each group As String In New String() { _
            "Common Units|Area|Density|Energy|Force|Length|Mass|Power|Pressure|Velocity|Volume", _
            "Heat|Heat per Volume|Heat per Mass|Heat Flux|Heat Transfer Coefficient|Specific Heat|Thermal Conductivity|Temperature", _
            "Flow|Mass Flow|Mass Flux|Volume Flow|Specific Volume|Viscosity|Kinematic Viscosity|Mass Transfer Coefficient|Pressure/Density", _
            "Time and Angle|Time|Angle"}
            ' Piece 0 is the root and the rest are its children, so "Time and Angle|Time|Angle"
            ' gives one root with two child nodes.
            Dim names() As String = group.Split("|"c)
            Dim root As TreeNode = treeView1.Nodes.Add(names(0))
            For i As Integer = 1 To names.Length - 1
                root.Nodes.Add(names(i))
            Next
        Next
        treeView1.ExpandAll()
    End Sub

    ''' <summary>
    ''' A quantity with no Case, such as a root name like "Heat", leaves all three strings empty.
    ''' Splitting "" gives one empty caption, so every button is hidden, checkBox1 shows, the combo
    ''' box hides, and the SI label is blank.
    ''' </summary>
    Public Sub setup_units_options(ByVal quantity As String)
        ' The n-th caption is the unit radioButtonn converts for this quantity, spelt as its handler's Case;
        ' an empty caption hides the button. Time, angle and temperature convert from the unit of ComboBox_units.
        Dim units As String = ""
        Dim siunit As String = ""
        Dim listed As String = ""
        Select Case quantity
            Case "Area"
                siunit = "m^2"
                units = "mm^2|km^2|mile^2|yd^2|cm^2|in^2|ft^2|acre|ha|um^2|dm^2"
            Case "Density"
                siunit = "kg/m^3"
                units = "g/m^3|mg/l|grain/ft^3|kg/l|lb/ft^3(liquid)|lb/ft^3(solid)|g/cm^3|lb/UK gal|lb/ft^3 (gas)|lb/US gal"
            Case "Energy"
                siunit = "J"
                units = "ft pdl|erg|fl bf|cal|kgf m|KJ|MJ|kwh|therm|chu|hp-hr(British)|hp-hr(metric)|Btu"
            Case "Force"
                siunit = "N"
                units = "dyne|mN|tonnef|kgf|kN|tonf|pdl|lbf|MegaNewton"
            Case "Length"
                siunit = "m"
                units = "Angstrom|cm|Deci. metre|English mile|foot|geographical mile|inches|km|mile|micro. metre|mm|Nano metre|Nautical mile|pico. metre|yard"
            Case "Mass"
                siunit = "kg"
                units = "carat|dram|grain|grams|mg|pounds|tonne|ton(long)|ton(short)|oz"
            Case "Power"
                siunit = "W"
                units = "ft pdl/s|Btu/hr|chu/hr|kcal/hr|ft lbf/s|cal/s|hp(British)|tonne-cal/hr|ton refrigeration|hp(metric)|therm/hr|btu/s|kcal/s|erg/s|(m^3) atm/hr|ft lbf/min"
            Case "Pressure"
                siunit = "N/m^2"
                units = "pdl/ft^2|kgf/m^2|lbf/ft^2|mm water|cm water|m water|in water|ft water|pdl/in^2|in Hg|torr (or mmHg)|N/mm^2|bar|mbar|psi|in Hg|at|atm|m atm|dyn/cm^2|tonf/in^2"
            Case "Velocity"
                siunit = "m/s"
                units = "ft/h|mm/s|ft/min|ft/s|cm/s|mile/h"
            Case "Volume"
                siunit = "m^3"
                ' The empty piece hides radioButton7 and keeps "barrel (petroleum US)" on
                ' radioButton8, whose handler has that Case.
                units = "mm^3|cm^3|in^3|dm^3 or (l)|ft^3|US bushel (dry)||barrel (petroleum US)|yd^3|Uk gal|US gal|lube oil barrel"
            Case "Heat per Volume"
                siunit = "J/m^3"
                units = "kcal/m^3|Btu/ft^3|Chu/ft^3|cal/cm^3|therm/ft^3|MJ/m^3"
            Case "Heat per Mass"
                siunit = "J/kg"
                units = "kJ/kg|Btu/lb|Cal/g|Chu/lb|kcal/kg"
            Case "Heat Flux"
                siunit = "W/m^2"
                units = "W/m^2|kcal/h m^2|Btu/h ft^2|kcal/h ft^2|kW/m^2|Cal/s cm^2|Chu/h ft^2"
            Case "Heat Transfer Coefficient"
                siunit = "W/m^2 C"
                units = "W/m^2 C|J/sm^2 k|W/m^2 k|kcal/h m^2 C|Btu/h ft^2 C|kcal/h ft^2 C|Chu/ft^2 C|Cal/s cm^2 C"
            Case "Specific Heat"
                siunit = "J/kg C"
                ' The empty piece hides radioButton6 and keeps "btu/lb R" on radioButton7, whose
                ' handler has that Case.
                units = "J/k C|kJ/k C|cal/g C|chu/lb C|kcal/lb C||btu/lb R"
            Case "Thermal Conductivity"
                siunit = "W/m C"
                units = "btu/h ft^2|kcal/h m C|btu/h ft F|chu/h ft C|kcal/h ft C|cal/s cm C"
            Case "Temperature"
                units = "Kelvin|Rankine|Celsius|Fahrenheit"
                listed = "Kelvin|Rankine|Celsius|Fahrenheit"
            Case "Mass Flow"
                siunit = "kg/s"
                units = "ton/day(short)|tonne/day|lb/hr|ton/day(long)"
            Case "Mass Flux"
                siunit = "kg/s m^2"
                units = "kg/h m^2|lb/h ft^2|lb/s ft^2|g/s cm^2|kg/h ft^2"
            Case "Volume Flow"
                siunit = "m^3/s"
                units = "l/h|US gal/h|Uk gal/h|barrel/day (petroleum, US)|ft^3/h|m^3/day|cm^3/s"
            Case "Specific Volume"
                siunit = "m^3/kg"
                units = "cm^3/g|l/kg|ft^3/kg|ft^3/lb|m^3/kg|l/g"
            Case "Viscosity"
                siunit = "N s/m^2"
                units = "kg/m h|lb/ft h|mN s/m^2 (cp)|g/cm s (or Poise)|Ns/m^2|kg/m s|lb/ft s"
            Case "Kinematic Viscosity"
                siunit = "m^2/s"
                units = "ft^2/h|cm^2/s (or stroke)|m^2/h|ft^2/s"
            Case "Mass Transfer Coefficient"
                siunit = "kg/s m^2 (N/m^2)"
                units = "kg/h m^2 atm|kg/h m^2 bar|g/s cm^2 atm|kg/s m^2 (N/m^2)"
            Case "Pressure/Density"
                siunit = "N m/kg"
                units = "N m/kg|(Nm^2)/(kg/m^3)|atm/(g/cm^3)|atm/(kg/ft^3)|atm/(lb/ft^3)|bar/(kg/m^3)|atm/(kg/m^3)"
            Case "Time"
                units = "Year|Day|Minute|Hour|Second"
                listed = "Year|Day|Hour|Minute|Second"
            Case "Angle"
                units = "Degree|Minute|Second|Radian|Revolution"
                listed = "Degree|Minute|Second|Radian|Revolution"
        End Select
        Dim captions() As String = units.Split("|"c)
        ' Buttons are found by name in groupBox1. Area has 11 captions, so buttons 12 to 21 get
        ' empty text and hide; Pressure has exactly 21 and fills them all.
        For i As Integer = 1 To 21
            Dim button As Control = groupBox1.Controls("radioButton" & i)
            button.Text = If(i <= captions.Length, captions(i - 1), "")
            button.Visible = (button.Text <> "")
        Next
        lab_siunit.Text = siunit
        ComboBox_units.Visible = (listed <> "")
        lab_timetemp.Visible = (listed <> "")
        ' For listed quantities the box is hidden and unchecked, so conversion always runs in the
        ' forward direction.
        checkBox1.Visible = (listed = "")
        If listed <> "" Then checkBox1.Checked = False
        ' The handler is called directly because setting Checked to a value it already has raises
        ' no CheckedChanged event, so its work would otherwise be skipped.
        checkBox1_CheckedChanged(checkBox1, EventArgs.Empty)
        ' The list is refilled on every call so entries from a previous quantity never remain, and
        ' index 0 starts on Year, Degree or Kelvin.
        ComboBox_units.Items.Clear()
        If listed <> "" Then
            ComboBox_units.Items.AddRange(listed.Split("|"c))
            ComboBox_units.SelectedIndex = 0
        End If
        ' The result and factor from the previous quantity are cleared so they do not sit next to
        ' the new set of units.
        label3.Text = ""
        Label4.Text = ""
    End Sub

    Public Sub unitsset_setup()
        ' The options of the side tree; its node opens the number format dialog (Cunitsprograms).
        treeView1.Visible = True
        treeView1.Nodes.Clear()
        ' Nodes.Add returns the new node, so the second Add places "Number Format" under
        ' "Options".
        treeView1.Nodes.Add("Options").Nodes.Add("Number Format")
        treeView1.ExpandAll()
    End Sub

    Public Sub setup_unitset()
        ' ShowDialog is modal, so the caller waits here until the dialog closes.
        frmunitset.DefInstance.ShowDialog()
    End Sub
End Class
