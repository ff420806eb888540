' Solves a two-stream mixing balance in which stream 1 (mass in field 0, percentage in field 1)
' and stream 2 (fields 2 and 3) combine into stream 3 (fields 4 and 5). The balance rests on m0 +
' m2 = m4 for total mass and m0·p1 + m2·p3 = m4·p5 for the component. dresults_Click_1 finds the
' fields marked "?", computes the missing values into shared form fields such as t_mass_str1 and
' per_mass_str3, and then calls the case_ routine for that combination. Button1_Click_1 sets print
' layout values before calling gensave().
Imports WMPLib
Imports System.IO.Ports
Imports System
Imports System.Drawing.Image
Imports System.Drawing.Color
Imports System.Math
Imports System.Runtime.InteropServices.Marshal


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements IWMPCdrom



#Region "Print output"




    ''' <summary>
    ''' Handles one or two unknowns; each unknown has its own formula, and the key selects it.
    ''' </summary>
    Private Sub dresults_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dresults.Click
        ' Text fields are multiplied directly, so VB converts them to numbers at run time. A
        ' non-numeric entry raises an error that jumps to error_pro.
        On Error GoTo error_pro
        ' Digits are appended in ascending field order, so fields 0 and 2 unknown give "02". No
        ' field, or three or more, gives a key with no Case, and nothing is computed.
        Dim which_cases$ = ""
        If _stream_info_0.Text = "?" Then which_cases$ = "0"
        If _stream_info_1.Text = "?" Then which_cases$ += "1"
        If _stream_info_2.Text = "?" Then which_cases$ += "2"
        If _stream_info_3.Text = "?" Then which_cases$ += "3"
        If _stream_info_4.Text = "?" Then which_cases$ += "4"
        If _stream_info_5.Text = "?" Then which_cases$ += "5"

        Select Case which_cases$


            Case "0"
                Dim temp1, temp2 As Double
                ' This is stream 1's component mass, stream 3's minus stream 2's. With m4=100,
                ' p5=20, m2=50, p3=10 it is 20 − 5 = 15, and with p1=30 it gives 15/0.3 = 50.
                temp1 = _stream_info_4.Text * (_stream_info_5.Text / 100) - _stream_info_2.Text * (_stream_info_3.Text / 100)
                t_mass_str1 = temp1 / (_stream_info_1.Text / 100)
                ' Only case_0 receives its result as an argument; the other cases rely on the
                ' shared fields.
                case_0(t_mass_str1)

            Case "1"
                per_mass_str1 = ((_stream_info_4.Text * _stream_info_5.Text / 100) - (_stream_info_2.Text * _stream_info_3.Text / 100)) * (100 / _stream_info_0.Text)
                case_1()

            Case "2"
                ' Math.Abs keeps the mass positive even if stream 1 is entered larger than the
                ' mixture.
                t_mass_str2 = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)
                case_2()

            Case "3"
                per_mass_str2 = ((_stream_info_4.Text * _stream_info_5.Text / 100) - (_stream_info_0.Text * _stream_info_1.Text / 100)) * (100 / _stream_info_2.Text)
                case_3()

            Case "4"
                ' CDbl is needed here because + on two strings would concatenate the text rather
                ' than add it.
                t_mass_str3 = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)
                case_4()

            Case "5"
                per_mass_str3 = ((_stream_info_0.Text * _stream_info_1.Text / 100) + (_stream_info_2.Text * _stream_info_3.Text / 100)) * (100 / _stream_info_4.Text)
                case_5()

            Case "01"
                t_mass_sub_1_st1 = Math.Abs(_stream_info_4.Text * _stream_info_5.Text / 100 - _stream_info_2.Text * _stream_info_3.Text / 100)
                ' Total stream 1 mass is its component mass scaled by 1 + per_sub_2_str1/100.
                t_mass_str1 = t_mass_sub_1_st1 * (1 + per_sub_2_str1.Text / 100)
                Dim temp1, temp2, temp3 As Double
                temp1 = _stream_info_4.Text * _stream_info_5.Text / 100
                temp2 = _stream_info_2.Text * _stream_info_3.Text / 100
                temp3 = temp1 - temp2
                per_mass_str1 = temp3 * 100 / t_mass_str1
                case_6()

            Case "23"
                t_mass_str2 = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)
                per_mass_str2 = (_stream_info_4.Text * _stream_info_5.Text / 100 - _stream_info_0.Text * _stream_info_1.Text / 100) * (100 / t_mass_str2)
                case_02()

            Case "45"
                t_mass_str3 = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)
                per_mass_str3 = (_stream_info_0.Text * _stream_info_1.Text / 100 + _stream_info_2.Text * _stream_info_3.Text / 100) * (100 / t_mass_str3)
                case_03()

            Case "02"
                ' Solving both balances gives m2 = m4(p5 − p1)/(p3 − p1). With m4=100, p5=20,
                ' p1=10, p3=30 this is 10/0.2 = 50, and m0 = 100 − 50 = 50.
                mass_str_int = _stream_info_4.Text * _stream_info_5.Text / 100
                mass_str_int1 = _stream_info_4.Text * (_stream_info_1.Text / 100)
                mass_str_int2 = Math.Abs(_stream_info_3.Text / 100 - _stream_info_1.Text / 100)
                ' When p5 equals p1, the divisor route is skipped and the component mass is used
                ' as m2.
                If mass_str_int = mass_str_int1 Then
                    t_mass_str2 = mass_str_int
                Else
                    t_mass_str2 = Math.Abs(mass_str_int - mass_str_int1) / mass_str_int2
                End If
                ' Stream 1 is whatever mixture mass stream 2 does not supply.
                t_mass_str1 = Math.Abs(_stream_info_4.Text - t_mass_str2)
                case_04()

            Case "03"
                t_mass_str1 = Math.Abs(_stream_info_4.Text - _stream_info_2.Text)
                mass_str_int = _stream_info_4.Text * _stream_info_5.Text / 100
                mass_str_int1 = t_mass_str1 * (_stream_info_1.Text / 100)
                mass_str_int2 = 100 / _stream_info_2.Text
                per_mass_str2 = (Math.Abs(mass_str_int - mass_str_int1) * mass_str_int2)
                case_12()

            Case "04"
                ' The percentages are left unscaled here because the factors of 100 cancel in the
                ' ratio. With m2=50, p3=30, p1=10, p5=20: m4 = (1500 − 500)/10 = 100 and m0 = 50.
                mass_str_int = _stream_info_2.Text * _stream_info_3.Text
                mass_str_int1 = _stream_info_2.Text * _stream_info_1.Text
                mass_str_int2 = Math.Abs(_stream_info_5.Text - _stream_info_1.Text)
                If mass_str_int = mass_str_int1 Then
                    t_mass_str3 = mass_str_int
                Else
                    t_mass_str3 = Math.Abs(mass_str_int - mass_str_int1) / mass_str_int2
                End If
                ' Stream 1 mass follows as the difference between the mixture and stream 2.
                t_mass_str1 = Math.Abs(t_mass_str3 - _stream_info_2.Text)
                case_13()

            Case "05"
                t_mass_str1 = Math.Abs(_stream_info_4.Text - _stream_info_2.Text)
                mass_str_int = _stream_info_2.Text * _stream_info_3.Text / 100

                mass_str_int1 = t_mass_str1 * (_stream_info_1.Text / 100)
                mass_str_int2 = 100 / _stream_info_4.Text
                per_mass_str3 = (mass_str_int + mass_str_int1) * mass_str_int2
                case_14()

            Case "24"
                ' Mirrors "04", with m0 as the known mass. With m0=50, p5=20, p1=10, p3=30: m2 =
                ' (1000 − 500)/10 = 50.
                mass_str_int = _stream_info_0.Text * _stream_info_5.Text
                mass_str_int1 = _stream_info_0.Text * _stream_info_1.Text
                mass_str_int2 = Math.Abs(_stream_info_3.Text - _stream_info_5.Text)
                If mass_str_int = mass_str_int1 Then
                    t_mass_str2 = mass_str_int
                Else
                    t_mass_str2 = Math.Abs(mass_str_int - mass_str_int1) / mass_str_int2
                End If
                ' Adding a string to a Double converts the text to a number, so this is numeric
                ' addition.
                t_mass_str3 = _stream_info_0.Text + t_mass_str2
                case_15()

            Case "25"
                t_mass_str2 = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)
                mass_str_int = t_mass_str2 * _stream_info_3.Text / 100
                mass_str_int1 = _stream_info_0.Text * (_stream_info_1.Text / 100)
                mass_str_int2 = 100 / _stream_info_4.Text
                per_mass_str3 = (mass_str_int + mass_str_int1) * mass_str_int2
                case_23()

            Case "12"
                t_mass_str2 = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)
                ' With m4=100, p5=20, m0=50, p3=30: m2 = 50 and p1 = (2000 − 1500)/50 = 10.
                per_mass_str1 = (_stream_info_4.Text * _stream_info_5.Text - _stream_info_3.Text * t_mass_str2) / _stream_info_0.Text
                case_24()


            Case "13"
                ' Two unknown percentages leave one component equation for two values, so the
                ' routine stops without setting dilute_save_option.
                MsgBox("This Solution is not calculated for, at least two Percentages must be known")
                Exit Sub

            Case "14"
                t_mass_str3 = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)
                ' Math.Abs keeps the derived percentage non-negative.
                per_mass_str1 = Math.Abs((t_mass_str3 * _stream_info_5.Text - _stream_info_3.Text * _stream_info_2.Text) _
                                     / _stream_info_0.Text)
                case_25()

            Case "15"
                MsgBox("This Solution is not calculated for, at least two Percentages must be known")
                Exit Sub

            Case "34"
                t_mass_str3 = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)
                per_mass_str2 = Math.Abs((t_mass_str3 * _stream_info_5.Text - _stream_info_0.Text * _stream_info_1.Text) _
                                     / _stream_info_2.Text)
                case_34()

            Case "35"
                MsgBox("This Solution is not calculated for, at least two Percentages must be known")
                Exit Sub

        End Select
        ' Reached only after a computed case or an unmatched key, never after the "13", "15" or
        ' "35" messages.
        dilute_save_option = True
error_pro:
        ' No Exit Sub precedes the label, so this runs after normal completion as well as after an
        ' error.
        Call error_pro()
    End Sub
#End Region

    ''' <summary>
    ''' Sets d_rows_mol, d_cols_mol and general_print before calling gensave(), so these values are
    ''' in place when it runs.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        d_rows_mol = 14
        d_cols_mol = 3
        general_print = 3
        gensave()
    End Sub

End Class
