' Collects six quantities, multiplies each by three fixed factors, and adds the products into
' carbon, hydrogen and oxygen totals. The totals are written to labels on the main form, and then
' this form closes. A shared default instance gives the program one reusable copy of the form,
' which is recreated after it has been disposed.
Imports VB = Microsoft.VisualBasic
Partial Friend Class ring
	Inherits System.Windows.Forms.Form
	'Chemistry Formulas
	'Ring formerly chemformula

	Private Shared m_vb6FormDefInstance As ring
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		' The first instance becomes the default only when DefInstance is building it or when this
		' class declares the program's entry point; any reflection error is ignored so
		' construction still finishes.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Property DefInstance() As ring
		Get
			' The form is rebuilt after a Close disposes it; the flag tells the constructor to
			' store the new instance as the default.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ring()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As ring)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	''' <summary>
	''' Blank or non-positive fields are skipped by the Val checks. For example, field 0 set to 10
	''' with the rest blank gives totals of 0.13, 1.84 and 0.445. A failed text conversion jumps to
	''' error_handler, so the labels stay unchanged.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo error_handler
        Dim Total_H As Double = 0
        Dim total_c As Double = 0
        Dim Total_O As Double = 0
        If Val(_r_r_0.Text) > 0 Then
            total_c = (_r_r_0.Text * 0.013) + total_c
            Total_H = (_r_r_0.Text * 0.184) + Total_H
            Total_O = (_r_r_0.Text * 0.0445) + Total_O
        End If
        If Val(_r_r_1.Text) > 0 Then
            total_c = (_r_r_1.Text * 0.012) + total_c
            Total_H = (_r_r_1.Text * 0.192) + Total_H
            Total_O = (_r_r_1.Text * 0.046) + Total_O
        End If
        If Val(_r_r_2.Text) > 0 Then
            total_c = (_r_r_2.Text * 0.007) + total_c
            Total_H = (_r_r_2.Text * 0.154) + Total_H
            Total_O = (_r_r_2.Text * 0.031) + Total_O
        End If
        If Val(_r_r_3.Text) > 0 Then
            total_c = (_r_r_3.Text * 0.011) + total_c
            Total_H = (_r_r_3.Text * 0.154) + Total_H
            Total_O = (_r_r_3.Text * 0.037) + Total_O
        End If
        If Val(_r_r_4.Text) > 0 Then
            total_c = (_r_r_4.Text * 0.011) + total_c
            Total_H = (_r_r_4.Text * 0.154) + Total_H
            Total_O = (_r_r_4.Text * 0.036) + Total_O
        End If
        If Val(_r_r_5.Text) > 0 Then
            total_c = (_r_r_5.Text * 0.011) + total_c
            Total_H = (_r_r_5.Text * 0.154) + Total_H
            Total_O = (_r_r_5.Text * 0.036) + Total_O
        End If

        MainForm.DefInstance.lab_chem_ans_2.Text = total_c
        MainForm.DefInstance.lab_chem_ans_9.Text = Total_H
        MainForm.DefInstance.lab_chem_ans_16.Text = Total_O
        ' show answer to screen
        ring.DefInstance.Close()
        Exit Sub
error_handler:
        error_pro() 'Error handler.
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		
		ring.DefInstance.Close()
	End Sub
	
	Private Sub r_r_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _r_r_5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' Only digits and control keys such as Backspace get through; every other printable
			' character, including the decimal point, is swallowed.
			Case 47, 46, 32 To 45, 58 To 126
				ascii_check() 'Checks for alphabet in input
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
