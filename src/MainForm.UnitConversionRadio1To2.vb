' Two radio-button handlers convert the number typed in txtunitinput into another unit. Each
' handler matches its button's caption against a fixed list of unit names and passes the input
' text and a numeric factor to units_solutions. For time, angle and temperature captions, the
' factor is chosen by a second branch on the text of ComboBox_units on MainForm.DefInstance.
' Temperature cases that need an offset skip units_solutions and write the result to label3 and
' the formula to Label4 directly. Both handlers call units_check first, then uncheck their button
' and pass the caption to units_label.
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	Private d As Single
	Private g As Single

	#Region "Unit Converter"

#Region "Methods for Common Unit conversions"
''' <summary>
''' Setting Checked to False at the end raises CheckedChanged again, so this body also runs on the
''' uncheck with the same caption.
''' </summary>
Private Sub radioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioButton1.CheckedChanged
'Selects the conversion to be performed... 
units_check()
' Cases match the button's displayed Text character for character. A caption with no matching case
' converts nothing.
Select Case radioButton1.Text
	Case "mm^2"
		units_solutions(txtunitinput.Text,0.000001)
	Case "g/m^3"
		units_solutions(txtunitinput.Text,0.001)
	Case "ft pdl"
		units_solutions(txtunitinput.Text,0.042139)
	Case "dyne"
		units_solutions(txtunitinput.Text,0.00001)
	Case "Angstrom"
		units_solutions(txtunitinput.Text,0.0000000001)
	Case "carat"
		units_solutions(txtunitinput.Text,0.0002)
	Case "ft pdl/s"
		units_solutions(txtunitinput.Text,0.042139)
	Case "pdl/ft^2"
		units_solutions(txtunitinput.Text,1.4881)
	Case "ft/h"
		units_solutions(txtunitinput.Text,0.000084667)
	Case "mm^3"
		units_solutions(txtunitinput.Text,0.000000001)
	Case "kcal/m^3"
		units_solutions(txtunitinput.Text,4186.8)
	Case "kJ/kg"
		units_solutions(txtunitinput.Text,1000) 
	Case "W/m^2"
		units_solutions(txtunitinput.Text,1) 
	Case "W/m^2 C"
		units_solutions(txtunitinput.Text,1) 
	Case "ton/day(short)"
		units_solutions(txtunitinput.Text,0.0105) 
	Case "kg/h m^2"
		units_solutions(txtunitinput.Text,0.00027778) 
	Case "cm^3/g"
		units_solutions(txtunitinput.Text,0.001)
	Case "J/k C"
		units_solutions(txtunitinput.Text,1)
	Case "btu/h ft^2"
		units_solutions(txtunitinput.Text,0.14423)
	Case "l/h" 
		units_solutions(txtunitinput.Text,0.000000278)
	Case "kg/m h"
		units_solutions(txtunitinput.Text,0.0002778)
	Case "ft^2/h"
		units_solutions(txtunitinput.Text,0.000025806)
	Case "lb/h ft^2"
		units_solutions(txtunitinput.Text,0.000084667)
	Case "kg/h m^2"
		units_solutions(txtunitinput.Text,0.00027778)
	Case "kg/h m^2 atm"
		units_solutions(txtunitinput.Text,0.000000003)
	Case "l/h" 
		units_solutions(txtunitinput.Text,0.000000278)
	
'TIME UNITS 
	Case "Year"
	' The factor depends on the unit picked in the combo box. For example, Day gives 0.0027380,
	' about 1/365.25.
	With MainForm.DefInstance
		Select Case .ComboBox_units.Text
			Case "Year"
				units_solutions(txtunitinput.Text,1.0)
			Case "Day"
				units_solutions(txtunitinput.Text,0.0027380)
			Case "Hour"
				units_solutions(txtunitinput.Text,0.0001141)
			Case "Minute"
				units_solutions(txtunitinput.Text,0.000001901)
			Case "Second"
				units_solutions(txtunitinput.Text,0.000000032)
		End Select
	End With
	Case "Degree"
		With MainForm.DefInstance
		
		Select Case .ComboBox_units.Text
			Case "Degree"
				units_solutions(txtunitinput.Text, 1.0)
			Case "Minute" 
				units_solutions(txtunitinput.Text, 0.01667)
			Case "Second" 
				units_solutions(txtunitinput.Text, 0.0002778)
			Case "Radian" 
				units_solutions(txtunitinput.Text, 57.3)
			Case "Revolution" 
				units_solutions(txtunitinput.Text, 360.0)
		End Select
		End With
	' Kelvin as the caption uses plain factors for Kelvin and Rankine, but Celsius and Fahrenheit
	' need offsets and are worked out inline.
	Case "Kelvin"
		With MainForm.DefInstance
		Select Case .ComboBox_units.Text
			Case "Kelvin"
				units_solutions(txtunitinput.Text, 1.0)
			Case "Rankine"
				units_solutions(txtunitinput.Text, 0.555555556)
			Case "Celsius"
				' The text is implicitly converted to Double before the addition, so 25 gives
				' 298.15. Non-numeric text raises an InvalidCastException here.
				label3.Text = (txtunitinput.Text + 273.15).ToString
				Label4.Text = "X + 273.15"
			Case "Fahrenheit"
				' VB's / always does floating division, so 5/9 is not truncated to zero. For
				' example, 212 gives 5/9 × 180 + 273.15 = 373.15.
				label3.Text = ((5/9)*(txtunitinput.Text - 32) + 273.15).ToString
				Label4.Text = "5/9 * (X - 32) + 273.15"
		End Select
		End With
	Case "N m/kg"
		units_solutions(txtunitinput.Text, 1)
End Select
radioButton1.Checked = False
' The caption is passed on after the result has been set.
units_label(radioButton1.Text)
End Sub
#End Region

#Region "Viscosity conversions"
''' <summary>
''' Same structure as the first handler, with a second set of captions and factors.
''' </summary>
Private Sub radioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioButton2.CheckedChanged
'Selects the conversion to be performed... 
units_check()
Select Case radioButton2.Text
	Case "mg/l"
		units_solutions(txtunitinput.Text,0.001)
	Case "km^2"
		units_solutions(txtunitinput.Text,1000000)
	Case "erg"
		units_solutions(txtunitinput.Text,0.0000001)
	Case "mN"
		units_solutions(txtunitinput.Text,0.001)
	Case "cm"
		units_solutions(txtunitinput.Text,0.01)
	Case "dram"
		units_solutions(txtunitinput.Text,0.00177)
	Case "Btu/hr"
		units_solutions(txtunitinput.Text,0.29308)
	Case "kgf/m^2"
		units_solutions(txtunitinput.Text,9.8067)
	Case "mm/s"
		units_solutions(txtunitinput.Text,0.001)
	Case "cm^3"
		units_solutions(txtunitinput.Text,0.000001)
	Case "Btu/ft^3"
		units_solutions(txtunitinput.Text,37260)
	Case "Btu/lb"
		units_solutions(txtunitinput.Text,2326)
	Case "kcal/h m^2"
		units_solutions(txtunitinput.Text,1.163)
	Case "J/sm^2 k"
		units_solutions(txtunitinput.Text,1)
	Case "tonne/day"
		units_solutions(txtunitinput.Text,0.011574)
	Case "lb/h ft^2"
		units_solutions(txtunitinput.Text,0.00135622)
	Case "l/kg"
		units_solutions(txtunitinput.Text,0.001)
	Case "kJ/k C"
		units_solutions(txtunitinput.Text,1000)
	Case "kcal/h m C"
		units_solutions(txtunitinput.Text,1.163)
	Case "US gal/h"
		units_solutions(txtunitinput.Text,0.000001052)
	Case "lb/ft h"
		units_solutions(txtunitinput.Text,0.00041338)
	Case "cm^2/s (or stroke)"
		units_solutions(txtunitinput.Text,0.0001)
	Case "kg/h m^2"
		units_solutions(txtunitinput.Text,0.00027778)	
	Case "lb/h ft^2"
		units_solutions(txtunitinput.Text,0.013562)
	Case "kg/h m^2 bar"
		units_solutions(txtunitinput.Text,0.000000003)
	Case "Day"
	' Day as the caption: Year gives 365.25 and Second gives about 1/86400.
	With MainForm.DefInstance
		Select Case .ComboBox_units.Text
			Case "Year"
				units_solutions(txtunitinput.Text,365.25)
			Case "Day"
				units_solutions(txtunitinput.Text,1)
			Case "Hour"
				units_solutions(txtunitinput.Text,0.04167)
			Case "Minute"
				units_solutions(txtunitinput.Text,0.000694)
			Case "Second"
				units_solutions(txtunitinput.Text,0.00001157)
		End Select
	End With
	'Angular unit
	Case "Minute"
		' Angular minutes. Degree is 60 and Revolution is 21600, which is 360 × 60.
		With MainForm.DefInstance
		Select Case .ComboBox_units.Text
			Case "Degree"
				units_solutions(txtunitinput.Text, 60)
			Case "Minute" 
				units_solutions(txtunitinput.Text, 1)
			Case "Second" 
				units_solutions(txtunitinput.Text, 0.01667)
			Case "Radian" 
				units_solutions(txtunitinput.Text, 3438)
			Case "Revolution" 
				units_solutions(txtunitinput.Text, 21600)
		End Select
		End With
		'TEMPERATURE UNITS
	Case "Rankine"
		With MainForm.DefInstance
		Select Case .ComboBox_units.Text
			Case "Kelvin"
				' Kelvin to Rankine is a pure scale, so 100 gives 180.
				label3.Text = CStr(1.8*txtunitinput.Text)
				Label4.Text = "(9/5)*X"
			Case "Rankine"
				units_solutions(txtunitinput.Text, 1)
			Case "Celsius"
				' The inner string is converted back to Double before the multiplication, so 0
				' gives 1.8 × 273.15 = 491.67.
				label3.Text = CStr(1.8*(txtunitinput.Text + 273.15).ToString)
				Label4.Text = "(9/5)*(X + 273.15)"
			Case "Fahrenheit"
				' An offset only, so 32 gives 491.67, matching the Celsius case for 0.
				label3.Text = (txtunitinput.Text + 459.67).ToString 
				Label4.Text =  "X + 459.67"
		End Select
		End With
		
	Case "(Nm^2)/(kg/m^3)"
		units_solutions(txtunitinput.Text,1)
	Case "US gal/h"
		units_solutions(txtunitinput.Text,0.000001052)
End Select
' Clears the button so the same conversion can be triggered again.
radioButton2.Checked = False
units_label(radioButton2.Text)
End Sub
		#End Region
#End Region
End Class
