' Sums up to ten text inputs, each multiplied by its own three coefficients, into three totals
' that the click handler writes to labels on MainForm's default instance before closing this form.
' A shared default instance, built on first use and rebuilt after disposal, gives callers one live
' copy of the form. Keystrokes in the last input are filtered down to digits and control keys.
Option Strict Off
Option Explicit On
Friend Class oxy
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As oxy
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As oxy
		Get
			' A disposed form cannot be shown again, so a new one replaces it, and the flag tells
			' the constructor to register itself as the default instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New oxy()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As oxy)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	Public Sub New()
		MyBase.New()
		' An instance built outside DefInstance becomes the default only when this class declares
		' the program entry point, and any reflection failure is ignored.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo L0
		
		Dim ox As Double
		Dim h As Double
		Dim ck As Double
		ox = 0
		h = 0
		ck = 0
		
		' Boxes whose Val is zero, negative or empty are skipped. Option Strict Off converts the
		' text implicitly, so text like "3x" passes Val but fails here and jumps to L0. With 10 in
		' this box, ck becomes 0.82, h 0.6 and ox 0.18.
		If Val(_o_o_0.Text) > 0 Then
			ck = _o_o_0.Text * 0.082 + ck
			h = _o_o_0.Text * 0.06 + h
			ox = _o_o_0.Text * 0.018 + ox
		End If
		
		If Val(_o_o_1.Text) > 0 Then
			ck = _o_o_1.Text * 0.031 + ck
			h = _o_o_1.Text * -0.02 + h
			ox = _o_o_1.Text * 0.03 + ox
		End If
		
		If Val(_o_o_2.Text) > 0 Then
			ck = _o_o_2.Text * 0.021 + ck
			h = _o_o_2.Text * 0.16 + h
			ox = _o_o_2.Text * 0.02 + ox
		End If
		
		If Val(_o_o_3.Text) > 0 Then
			ck = _o_o_3.Text * 0.014 + ck
			h = _o_o_3.Text * 0.12 + h
			ox = _o_o_3.Text * 0.08 + ox
		End If
		
		If Val(_o_o_4.Text) > 0 Then
			ck = _o_o_4.Text * 0.04 + ck
			h = _o_o_4.Text * 0.29 + h
			ox = _o_o_4.Text * 0.06 + ox
		End If
		
		If Val(_o_o_5.Text) > 0 Then
			ck = _o_o_5.Text * 0.033 + ck
			h = _o_o_5.Text * 0.2 + h
			ox = _o_o_5.Text * 0.05 + ox
		End If
		
		If Val(_o_o_6.Text) > 0 Then
			ck = _o_o_6.Text * 0.048 + ck
			h = _o_o_6.Text * 0.33 + h
			ox = _o_o_6.Text * 0.073 + ox
		End If
		
		If Val(_o_o_7.Text) > 0 Then
			ck = _o_o_7.Text * 0.085 + ck
			h = _o_o_7.Text * 0.4 + h
			ox = _o_o_7.Text * 0.08 + ox
		End If
		
		If Val(_o_o_8.Text) > 0 Then
			ck = _o_o_8.Text * 0.047 + ck
			h = _o_o_8.Text * 0.47 + h
			ox = _o_o_8.Text * 0.08 + ox
		End If
		
		If Val(_o_o_9.Text) > 0 Then
			ck = _o_o_9.Text * 0.02 + ck
			h = _o_o_9.Text * 0.12 + h
			ox = _o_o_9.Text * 0.011 + ox
		End If
		
		MainForm.DefInstance.lab_chem_ans_4.Text = ck
		MainForm.DefInstance.lab_chem_ans_11.Text = h
		MainForm.DefInstance.lab_chem_ans_18.Text = ox
		DefInstance.Close()
		
L0: 
		Call error_pro()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DefInstance.Close()
	End Sub
	
	Private Sub o_o_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _o_o_9.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Rejects codes 32 to 126 except 48 to 57, so only digits, control keys such as backspace,
		' and codes above 126 reach the box.
		Select Case KeyAscii
			Case 47, 46, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
