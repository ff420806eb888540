' Handles a unit-conversion panel by mapping the caption of the radio button the user selects to a
' multiplication factor and handing it, along with the raw input text, to units_solutions. For the
' time, angle and temperature captions, the unit chosen in ComboBox_units on MainForm.DefInstance
' also decides the case. Temperatures cannot be converted by a single factor because of their
' offsets, so those cases write the result to label3 and a readable formula to Label4 directly.
' Each handler runs units_check before converting, then unchecks its button and passes the caption
' to units_label.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom


#Region "UNITS CONVERTOR"

    ''' <summary>
    ''' Converts for whichever unit caption radioButton3 currently shows, since the caption is set
    ''' at run time and decides the branch.
    ''' </summary>
    Private Sub radioButton3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton3.CheckedChanged
        units_check()
        ' Captions must match these strings exactly, including case and spacing. A caption that
        ' matches no case computes nothing, but the button is still unchecked and labelled below.
        Select Case radioButton3.Text
            Case "grain/ft^3"
                ' Every single-factor case passes the unparsed textbox contents, so parsing and
                ' any handling of bad input are left to units_solutions.
                units_solutions(txtunitinput.Text, 0.0022884)
            Case "fl bf"
                units_solutions(txtunitinput.Text, 1.3558)
            Case "mile^2"
                units_solutions(txtunitinput.Text, 2590000)
            Case "tonnef"
                units_solutions(txtunitinput.Text, 9806.7)
            Case "Deci. metre"
                units_solutions(txtunitinput.Text, 0.1)
            Case "grain"
                units_solutions(txtunitinput.Text, 0.0000648)
            Case "chu/hr"
                units_solutions(txtunitinput.Text, 0.52754)
            Case "lbf/ft^2"
                units_solutions(txtunitinput.Text, 47.88)
            Case "ft/min"
                units_solutions(txtunitinput.Text, 0.00508)
            Case "in^3"
                units_solutions(txtunitinput.Text, 0.000016387)
            Case "Chu/ft^3"
                units_solutions(txtunitinput.Text, 67067)
            Case "Cal/g"
                units_solutions(txtunitinput.Text, 4186.8)
            Case "Btu/h ft^2"
                units_solutions(txtunitinput.Text, 3.1546)
            Case "W/m^2 k"
                units_solutions(txtunitinput.Text, 1)
            Case "lb/hr"
                units_solutions(txtunitinput.Text, 0.000126)
            Case "lb/s ft^2"
                units_solutions(txtunitinput.Text, 4.8824)
            Case "ft^3/kg"
                units_solutions(txtunitinput.Text, 0.028317)
            Case "cal/g C"
                units_solutions(txtunitinput.Text, 4186.3)
            Case "btu/h ft F"
                units_solutions(txtunitinput.Text, 1.7308)
            Case "Uk gal/h"
                units_solutions(txtunitinput.Text, 1.263E-06)
            Case "mN s/m^2 (cp)"
                units_solutions(txtunitinput.Text, 0.001)
            Case "m^2/h"
                units_solutions(txtunitinput.Text, 0.00027778)
            Case "g/s cm^2"
                units_solutions(txtunitinput.Text, 10)
            Case "kg/h ft^2"
                units_solutions(txtunitinput.Text, 0.00299)
            Case "g/s cm^2 atm"
                units_solutions(txtunitinput.Text, 0.000098087)

            ' The factor is how many minutes make one unit of the combo selection; for example,
            ' Day gives 24 × 60 = 1440. A combo text not listed here produces no result.
            Case "Minute"
                With MainForm.DefInstance
                    Select Case .ComboBox_units.Text
                        Case "Year"
                            units_solutions(txtunitinput.Text, 525960)
                        Case "Day"
                            units_solutions(txtunitinput.Text, 1440)
                        Case "Hour"
                            units_solutions(txtunitinput.Text, 60)
                        Case "Minute"
                            units_solutions(txtunitinput.Text, 1)
                        Case "Second"
                            ' 0.01667 is 1/60 rounded, so results from seconds carry a small
                            ' rounding error.
                            units_solutions(txtunitinput.Text, 0.01667)
                    End Select
                End With
            Case "Second"
                With MainForm.DefInstance
                    Select Case .ComboBox_units.Text
                        ' These are arc-seconds: 3600 per degree, and Revolution is 360 × 3600 =
                        ' 1296000.
                        Case "Degree"
                            units_solutions(txtunitinput.Text, 3600)
                        Case "Minute"
                            units_solutions(txtunitinput.Text, 60)
                        Case "Second"
                            units_solutions(txtunitinput.Text, 1)
                        Case "Radian"
                            units_solutions(txtunitinput.Text, 206300)
                        Case "Revolution"
                            units_solutions(txtunitinput.Text, 1296000)

                    End Select
                End With
            ' Temperature scales differ by an offset as well as a scale, so these cases compute
            ' directly instead of calling units_solutions. The subtraction converts the input text
            ' to Double implicitly, so non-numeric text raises InvalidCastException.
            Case "Celsius"
                With MainForm.DefInstance
                    Select Case .ComboBox_units.Text
                        Case "Kelvin"
                            ' An input of 300 K gives 300 − 273.15 = 26.85 °C.
                            label3.Text = txtunitinput.Text - 273.15
                            Label4.Text = "X - 273.15"
                        Case "Rankine"
                            ' X − 459.67 − 32 equals X − 491.67, so an input of 491.67 °R gives
                            ' 5/9 × 0 = 0 °C.
                            label3.Text = 5 / 9 * ((txtunitinput.Text - 459.67) - 32)
                            Label4.Text = "5/9 * ((X - 459.67) - 32)"
                        Case "Celsius"
                            ' The same unit on both sides passes a factor of 1, so the value goes
                            ' through units_solutions unchanged.
                            units_solutions(txtunitinput.Text, 1)
                        Case "Fahrenheit"
                            label3.Text = 5 / 9 * (txtunitinput.Text - 32)
                            Label4.Text = "(5/9)*(X - 32)"
                    End Select
                End With
            Case "atm/(g/cm^3)"
                units_solutions(txtunitinput.Text, 101.33)
            Case "UK gal/h"
                units_solutions(txtunitinput.Text, 1.263E-06)
        End Select
        ' Unchecking lets the same button be picked again for the next conversion. The caption is
        ' then passed on so units_label can reflect the unit just used.
        radioButton3.Checked = False
        units_label(radioButton3.Text)
    End Sub

    ''' <summary>
    ''' Mirrors radioButton3_CheckedChanged with a different set of captions. It follows the same
    ''' order: units_check, then the conversion, then uncheck, then units_label.
    ''' </summary>
    Private Sub radioButton4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioButton4.CheckedChanged
        units_check()


        ' When two Case clauses list the same caption, only the first one that matches runs.
        Select Case radioButton4.Text
            Case "kg/l"
                units_solutions(txtunitinput.Text, 1000)
            Case "cal"
                units_solutions(txtunitinput.Text, 4.1868)
            Case "kgf"
                units_solutions(txtunitinput.Text, 9.8067)
            Case "yd^2"
                units_solutions(txtunitinput.Text, 0.83613)
            Case "English mile"
                units_solutions(txtunitinput.Text, 1609)
            Case "grams"
                units_solutions(txtunitinput.Text, 0.001)
            Case "kcal/hr"
                units_solutions(txtunitinput.Text, 1.163)
            Case "mm water"
                units_solutions(txtunitinput.Text, 9.8067)
            Case "ft/s"
                units_solutions(txtunitinput.Text, 0.3048)
            Case "dm^3 or (l)"
                units_solutions(txtunitinput.Text, 0.001)
            Case "cal/cm^3"
                units_solutions(txtunitinput.Text, 4186800)
            Case "Chu/lb"
                units_solutions(txtunitinput.Text, 4186.8)
            Case "kcal/h ft^2"
                units_solutions(txtunitinput.Text, 12.51)
            Case "kcal/h m^2 C"
                units_solutions(txtunitinput.Text, 1.163)
            Case "ton/day(long)"
                units_solutions(txtunitinput.Text, 0.01176)
            Case "g/s cm^2"
                units_solutions(txtunitinput.Text, 10)
            Case "ft^3/lb"
                units_solutions(txtunitinput.Text, 0.062428)
            Case "chu/lb C"
                units_solutions(txtunitinput.Text, 4186.3)
            Case "chu/h ft C"
                units_solutions(txtunitinput.Text, 1.7308)
            Case "barrel/day (petroleum, US)"
                units_solutions(txtunitinput.Text, 0.00000184)
            Case "g/cm s (or Poise)"
                units_solutions(txtunitinput.Text, 0.1)
            Case "ft^2/s"
                units_solutions(txtunitinput.Text, 0.092903)
            Case "g/s cm^2"
                units_solutions(txtunitinput.Text, 10)
            Case "kg/s m^2 (N/m^2)"
                units_solutions(txtunitinput.Text, 1)
            ' The factor is how many hours make one unit of the combo selection; Year uses 365.25
            ' × 24 = 8766.
            Case "Hour"
                With MainForm.DefInstance
                    Select Case .ComboBox_units.Text
                        Case "Year"
                            units_solutions(txtunitinput.Text, 8766)
                        Case "Day"
                            units_solutions(txtunitinput.Text, 24)
                        Case "Hour"
                            units_solutions(txtunitinput.Text, 1)
                        Case "Minute"
                            ' 0.01667 and 0.0002778 are 1/60 and 1/3600 rounded.
                            units_solutions(txtunitinput.Text, 0.01667)
                        Case "Second"
                            units_solutions(txtunitinput.Text, 0.0002778)
                    End Select
                End With
            ' The factor is how many radians make one unit of the combo selection. Degree uses
            ' 0.01745 ≈ π/180, and Revolution uses 6.283 ≈ 2π, each rounded.
            Case "Radian"
                With MainForm.DefInstance
                    Select Case .ComboBox_units.Text
                        Case "Degree"
                            units_solutions(txtunitinput.Text, 0.01745)
                        Case "Minute"
                            units_solutions(txtunitinput.Text, 0.0002909)
                        Case "Second"
                            units_solutions(txtunitinput.Text, 0.000004848)
                        Case "Radian"
                            units_solutions(txtunitinput.Text, 1)
                        Case "Revolution"
                            units_solutions(txtunitinput.Text, 6.283)
                    End Select
                End With
            ' Converts to Fahrenheit, calling ToString explicitly on each result before it is
            ' assigned to label3. Label4 shows the matching formula.
            Case "Fahrenheit"
                With MainForm.DefInstance
                    Select Case .ComboBox_units.Text
                        Case "Kelvin"
                            ' An input of 300 K gives 1.8 × 26.85 + 32 = 80.33 °F.
                            label3.Text = (1.8 * (txtunitinput.Text - 273.15) + 32).ToString
                            Label4.Text = "9/5 * (X - 273.15) + 32"
                        Case "Rankine"
                            ' Rankine shares the Fahrenheit degree size, so only the offset
                            ' applies; an input of 500 gives 40.33 °F.
                            label3.Text = (txtunitinput.Text - 459.67).ToString
                            Label4.Text = "X - 459.67"
                        Case "Celsius"
                            ' An input of 100 °C gives 1.8 × 100 + 32 = 212 °F.
                            label3.Text = (1.8 * (txtunitinput.Text) + 32).ToString
                            Label4.Text = "(9/5)*(X) + 32"
                        Case "Fahrenheit"
                            units_solutions(txtunitinput.Text, 1)
                    End Select
                End With
            Case "atm/(kg/ft^3)"
                units_solutions(txtunitinput.Text, 2869.3)
            Case "barrel/day (pertroleum, US)"
                units_solutions(txtunitinput.Text, 0.00000184)
        End Select
        ' As in radioButton3, unchecking allows reselection before the caption is handed to
        ' units_label.
        radioButton4.Checked = False
        units_label(radioButton4.Text)

    End Sub
#End Region

End Class
