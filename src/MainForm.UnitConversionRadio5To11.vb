' Converts the value typed in txtunitinput using a factor picked from the caption of whichever of
' radioButton5 through radioButton11 raised CheckedChanged. Every handler keeps the same order:
' units_check first, then a lookup that maps the button's Text to one number passed with the raw
' input text to units_solutions, then clearing the button, then units_label with the same caption.
' Most factors give the named unit in an SI unit, such as 0.3048 for foot in metres or 1000 for kN
' in newtons. The captions "Second" and "Revolution" take their factor from ComboBox_units
' instead.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so the Checked = False assignment at
    ''' the end runs this handler a second time.
    ''' </summary>
    Private Sub radioButton5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton5.CheckedChanged

        ' units_check runs on every path, even when the caption matches no branch below.
        units_check()
        ' The caption is compared as a whole string, so a caption that differs in any character
        ' matches no branch and units_solutions is not called.
        Dim u As String = radioButton5.Text

        ' Densities are in kg/m^3: 1 lb/ft^3 is about 16.02 kg/m^3.
        If u = "lb/ft^3(liquid)" Then
            units_solutions(txtunitinput.Text, 16.01)

        ElseIf u = "kgf m" Then
            units_solutions(txtunitinput.Text, 9.8067)

        ElseIf u = "kN" Then
            units_solutions(txtunitinput.Text, 1000)

        ElseIf u = "foot" Then
            units_solutions(txtunitinput.Text, 0.3048)

        ElseIf u = "cm^2" Then
            units_solutions(txtunitinput.Text, 0.0001)

        ElseIf u = "mg" Then
            units_solutions(txtunitinput.Text, 0.000001)

        ElseIf u = "ft lbf/s" Then
            units_solutions(txtunitinput.Text, 1.3558)

        ElseIf u = "cm water" Then
            units_solutions(txtunitinput.Text, 98.067)

        ElseIf u = "cm/s" Then
            units_solutions(txtunitinput.Text, 0.01)

        ElseIf u = "ft^3" Then
            units_solutions(txtunitinput.Text, 0.028317000000000002)

        ElseIf u = "therm/ft^3" Then
            ' 1 therm is 105510000 J (as in radioButton9), and 1 ft^3 is 0.028317 m^3, so
            ' 105510000 / 0.028317 gives about 3726000000 J/m^3.
            units_solutions(txtunitinput.Text, 3726000000.0)

        ElseIf u = "kcal/kg" Then
            units_solutions(txtunitinput.Text, 4186.8)

        ElseIf u = "kW/m^2" Then
            units_solutions(txtunitinput.Text, 1000)

        ElseIf u = "Btu/h ft^2 C" Then
            units_solutions(txtunitinput.Text, 5.6784)

        ElseIf u = "kg/h ft^2" Then
            units_solutions(txtunitinput.Text, 0.00299)

        ElseIf u = "m^3/kg" Then
            units_solutions(txtunitinput.Text, 1.0)

        ElseIf u = "kcal/lb C" Then
            units_solutions(txtunitinput.Text, 9230.4)

        ElseIf u = "kcal/h ft C" Then
            units_solutions(txtunitinput.Text, 3.8156)

        ElseIf u = "ft^3/h" Then
            units_solutions(txtunitinput.Text, 0.000007866)

        ElseIf u = "Ns/m^2" Then
            units_solutions(txtunitinput.Text, 1.0)

        ElseIf u = "kg/s m^2" Then
            units_solutions(txtunitinput.Text, 1.0)

        ElseIf u = "Second" Then
            ' ComboBox_units is read through MainForm.DefInstance rather than Me. If its text
            ' matches none of the cases, no conversion call is made, but the button is still
            ' cleared and labelled below.
            Select Case MainForm.DefInstance.ComboBox_units.Text
                Case "Year"
                    ' 365.25 days × 86400 s = 31557600 s, so a year is taken as 31560000 s.
                    units_solutions(txtunitinput.Text, 31560000.0)

                Case "Day"
                    units_solutions(txtunitinput.Text, 86400.0)

                Case "Hour"
                    units_solutions(txtunitinput.Text, 3600.0)

                Case "Minute"
                    units_solutions(txtunitinput.Text, 60.0)

                Case "Second"
                    units_solutions(txtunitinput.Text, 1.0)

            End Select
        ElseIf u = "Revolution" Then
            Select Case MainForm.DefInstance.ComboBox_units.Text
                Case "Degree"
                    ' These factors are in revolutions: a degree is 1/360 ≈ 0.002778 rev, an arc
                    ' minute 1/21600 ≈ 0.0000463 and an arc second 1/1296000 ≈ 0.000000772.
                    units_solutions(txtunitinput.Text, 0.002778)

                Case "Minute"
                    units_solutions(txtunitinput.Text, 0.0000463)

                Case "Second"
                    units_solutions(txtunitinput.Text, 0.000000772)

                Case "Radian"
                    ' A radian is 1/(2π) ≈ 0.1592 revolution.
                    units_solutions(txtunitinput.Text, 0.1592)

                Case "Revolution"
                    units_solutions(txtunitinput.Text, 1.0)

            End Select
        ElseIf u = "atm/(lb/ft^3)" Then
            units_solutions(txtunitinput.Text, 6325.8)

        ElseIf u = "ft^3/h" Then
            units_solutions(txtunitinput.Text, 0.000007866)

        End If
        ' Clearing the button lets the same caption be picked again, because clicking an
        ' already-checked radio button raises no CheckedChanged. The assignment itself raises
        ' CheckedChanged, so the handler reruns once with the same caption, repeating units_check
        ' and units_solutions and calling units_label before this call's own units_label. The
        ' rerun sets Checked to False again, which changes nothing and raises no further event.
        radioButton5.Checked = False
        ' units_label gets the caption, not the factor, so it runs whether or not a branch
        ' matched.
        units_label(radioButton5.Text)

    End Sub

    ''' <summary>
    ''' Same order as radioButton5, including the rerun triggered by clearing Checked.
    ''' </summary>
    Private Sub radioButton6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton6.CheckedChanged

        units_check()
        Dim u As String = radioButton6.Text

        If u = "lb/ft^3(solid)" Then
            units_solutions(txtunitinput.Text, 16.018)

        ElseIf u = "KJ" Then
            units_solutions(txtunitinput.Text, 1000.0)

        ElseIf u = "tonf" Then
            units_solutions(txtunitinput.Text, 9964.0)

        ElseIf u = "geographical mile" Then
            units_solutions(txtunitinput.Text, 7420.0)

        ElseIf u = "pounds" Then
            units_solutions(txtunitinput.Text, 0.45359237)

        ElseIf u = "in^2" Then
            units_solutions(txtunitinput.Text, 0.00064516)

        ElseIf u = "cal/s" Then
            units_solutions(txtunitinput.Text, 4.1868)

        ElseIf u = "m water" Then
            ' 1 m of water is 100 cm, so its 9806.7 Pa is 100 × the 98.067 Pa used for "cm water".
            units_solutions(txtunitinput.Text, 9806.699999999999)

        ElseIf u = "mile/h" Then
            units_solutions(txtunitinput.Text, 0.44704)

        ElseIf u = "US bushel (dry)" Then
            units_solutions(txtunitinput.Text, 0.035239)

        ElseIf u = "MJ/m^3" Then
            ' 1 MJ/m^3 is 1000000 J/m^3.
            units_solutions(txtunitinput.Text, 1000000.0)

        ElseIf u = "Cal/s cm^2" Then
            units_solutions(txtunitinput.Text, 41868.0)

        ElseIf u = "kcal/h ft^2 C" Then
            units_solutions(txtunitinput.Text, 12.518)

        ElseIf u = "l/g" Then
            units_solutions(txtunitinput.Text, 1.0)

        ElseIf u = "cal/s cm C" Then
            units_solutions(txtunitinput.Text, 418.68)

        ElseIf u = "m^3/day" Then
            units_solutions(txtunitinput.Text, 0.000011574)

        ElseIf u = "kg/m s" Then
            units_solutions(txtunitinput.Text, 1.0)

        ElseIf u = "bar/(kg/m^3)" Then
            units_solutions(txtunitinput.Text, 100000.0)

        ElseIf u = "m^3/day" Then
            units_solutions(txtunitinput.Text, 0.000011574)

        End If
        radioButton6.Checked = False
        units_label(radioButton6.Text)

    End Sub

    ''' <summary>
    ''' Same order as radioButton5, with its own list of captions.
    ''' </summary>
    Private Sub radioButton7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton7.CheckedChanged

        units_check()
        Dim u As String = radioButton7.Text

        If u = "g/cm^3" Then
            units_solutions(txtunitinput.Text, 1000.0)

        ElseIf u = "MJ" Then
            units_solutions(txtunitinput.Text, 1000000.0)

        ElseIf u = "pdl" Then
            ' 1 poundal is about 0.13825 N. This value and 0.00064516 m^2 per in^2 combine into
            ' the pdl/in^2 factor in radioButton9.
            units_solutions(txtunitinput.Text, 0.13825)

        ElseIf u = "inches" Then
            units_solutions(txtunitinput.Text, 0.0254)

        ElseIf u = "tonne" Then
            units_solutions(txtunitinput.Text, 1000.0)

        ElseIf u = "hp(British)" Then
            units_solutions(txtunitinput.Text, 745.6999999999999)

        ElseIf u = "ft^2" Then
            units_solutions(txtunitinput.Text, 0.092903)

        ElseIf u = "in water" Then
            units_solutions(txtunitinput.Text, 249.08999999999997)

        ElseIf u = "Chu/h ft^2" Then
            units_solutions(txtunitinput.Text, 5.6784)

        ElseIf u = "Chu/ft^2 C" Then
            units_solutions(txtunitinput.Text, 5.6784)

        ElseIf u = "btu/lb R" Then
            units_solutions(txtunitinput.Text, 4186.3)

        ElseIf u = "cm^3/s" Then
            units_solutions(txtunitinput.Text, 0.000001)

        ElseIf u = "lb/ft s" Then
            units_solutions(txtunitinput.Text, 1.4882)

        ElseIf u = "atm/(kg/m^3)" Then
            units_solutions(txtunitinput.Text, 101330.0)

        ElseIf u = "cm^3/s" Then
            units_solutions(txtunitinput.Text, 0.000000001)

        End If
        radioButton7.Checked = False
        units_label(radioButton7.Text)

    End Sub

    ''' <summary>
    ''' Same order as radioButton5, with its own list of captions.
    ''' </summary>
    Private Sub radioButton8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton8.CheckedChanged

        units_check()
        Dim u As String = radioButton8.Text

        If u = "lb/UK gal" Then
            units_solutions(txtunitinput.Text, 99.779)

        ElseIf u = "kwh" Then
            ' 1 kWh is 1000 W × 3600 s = 3600000 J.
            units_solutions(txtunitinput.Text, 3600000.0)

        ElseIf u = "lbf" Then
            units_solutions(txtunitinput.Text, 4.4482)

        ElseIf u = "km" Then
            units_solutions(txtunitinput.Text, 1000.0)

        ElseIf u = "ton(long)" Then
            units_solutions(txtunitinput.Text, 1016.0)

        ElseIf u = "tonne-cal/hr" Then
            ' A tonne of water heated 1 °C takes 1000000 cal × 4.1868 J = 4186800 J, and over 3600
            ' s that is 1163 W.
            units_solutions(txtunitinput.Text, 1163.0)

        ElseIf u = "ft water" Then
            units_solutions(txtunitinput.Text, 2989.0)

        ElseIf u = "acre" Then
            units_solutions(txtunitinput.Text, 4046.9)

        ElseIf u = "barrel (petroleum US)" Then
            units_solutions(txtunitinput.Text, 0.15898)

        ElseIf u = "Cal/s cm^2 C" Then
            units_solutions(txtunitinput.Text, 41868.0)

        ElseIf u = "dm^2" Then
            units_solutions(txtunitinput.Text, 0.01)

        End If
        radioButton8.Checked = False
        units_label(radioButton8.Text)

    End Sub

    ''' <summary>
    ''' Same order as radioButton5, with its own list of captions.
    ''' </summary>
    Private Sub radioButton9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton9.CheckedChanged

        units_check()
        Dim u As String = radioButton9.Text

        If u = "lb/ft^3 (gas)" Then
            units_solutions(txtunitinput.Text, 16.018)

        ElseIf u = "therm" Then
            units_solutions(txtunitinput.Text, 105510000.0)

        ElseIf u = "MegaNewton" Then
            units_solutions(txtunitinput.Text, 1000000.0)

        ElseIf u = "mile" Then
            units_solutions(txtunitinput.Text, 1609.3)

        ElseIf u = "ton(short)" Then
            units_solutions(txtunitinput.Text, 907.14)

        ElseIf u = "ton refrigeration" Then
            ' One ton of refrigeration is taken as 3516.9 W.
            units_solutions(txtunitinput.Text, 3516.9)

        ElseIf u = "pdl/in^2" Then
            ' 0.13825 N / 0.00064516 m^2 ≈ 214.29 Pa, from the pdl and in^2 factors in
            ' radioButton7 and radioButton6.
            units_solutions(txtunitinput.Text, 214.29)

        ElseIf u = "yd^3" Then
            units_solutions(txtunitinput.Text, 0.7645500000000001)

        ElseIf u = "ha" Then
            units_solutions(txtunitinput.Text, 10000.0)

        ElseIf u = "um^2" Then
            units_solutions(txtunitinput.Text, 0.000000000001)

        ElseIf u = "dm^2" Then
            units_solutions(txtunitinput.Text, 0.01)

        End If
        radioButton9.Checked = False
        units_label(radioButton9.Text)

    End Sub

    ''' <summary>
    ''' Same order as radioButton5, with its own list of captions.
    ''' </summary>
    Private Sub radioButton10_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton10.CheckedChanged

        units_check()
        Dim u As String = radioButton10.Text

        If u = "lb/US gal" Then
            ' 0.45359237 kg per pound divided by 0.0037853 m^3 per US gallon gives about 119.83
            ' kg/m^3.
            units_solutions(txtunitinput.Text, 119.83)

        ElseIf u = "chu" Then
            units_solutions(txtunitinput.Text, 1899.1)

        ElseIf u = "micro. metre" Then
            units_solutions(txtunitinput.Text, 0.000001)

        ElseIf u = "yd^2" Then
            units_solutions(txtunitinput.Text, 0.83613)

        ElseIf u = "oz" Then
            units_solutions(txtunitinput.Text, 0.02835)

        ElseIf u = "hp(metric)" Then
            units_solutions(txtunitinput.Text, 735.48)

        ElseIf u = "in Hg" Then
            units_solutions(txtunitinput.Text, 3386.6)

        ElseIf u = "Uk gal" Then
            ' 1 UK gallon is about 0.004546 m^3.
            units_solutions(txtunitinput.Text, 0.0045460000000000006)

        ElseIf u = "ha" Then
            units_solutions(txtunitinput.Text, 10000.0)

        ElseIf u = "um^2" Then
            units_solutions(txtunitinput.Text, 0.000000000001)

        ElseIf u = "dm^2" Then
            units_solutions(txtunitinput.Text, 0.01)

        End If
        radioButton10.Checked = False
        units_label(radioButton10.Text)

    End Sub

    ''' <summary>
    ''' Same order as radioButton5, with its own list of captions.
    ''' </summary>
    Private Sub radioButton11_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton11.CheckedChanged

        units_check()
        Dim u As String = radioButton11.Text

        If u = "hp-hr(British)" Then
            ' 745.7 W × 3600 s ≈ 2684520 J, rounded here to 2684500.
            units_solutions(txtunitinput.Text, 2684500.0)

        ElseIf u = "mm" Then
            units_solutions(txtunitinput.Text, 0.001)

        ElseIf u = "therm/hr" Then
            ' 105510000 J per therm spread over 3600 s is about 29308 W.
            units_solutions(txtunitinput.Text, 29308.0)

        ElseIf u = "torr (or mmHg)" Then
            ' 1 torr is about 133.33 Pa.
            units_solutions(txtunitinput.Text, 133.33)

        ElseIf u = "US gal" Then
            units_solutions(txtunitinput.Text, 0.0037853)

        ElseIf u = "in^2" Then
            units_solutions(txtunitinput.Text, 0.00064516)

        ElseIf u = "ft^2" Then
            units_solutions(txtunitinput.Text, 0.092903)

        ElseIf u = "acre" Then
            units_solutions(txtunitinput.Text, 4046.9)

        ElseIf u = "ha" Then
            units_solutions(txtunitinput.Text, 10000.0)

        ElseIf u = "um^2" Then
            units_solutions(txtunitinput.Text, 0.000000000001)

        ElseIf u = "dm^2" Then
            units_solutions(txtunitinput.Text, 0.01)

        End If
        radioButton11.Checked = False
        units_label(radioButton11.Text)

    End Sub
End Class
