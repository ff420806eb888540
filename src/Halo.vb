' Adds weighted percentages of up to four numeric text fields into three totals, shows them on
' MainForm's labels and closes this form. Callers reach the form through the lazily built shared
' DefInstance. Any error during the sum goes to error_pro.
Option Strict Off
Option Explicit On
Friend Class Halo
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Halo
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Halo
		Get
			' A closed form is disposed, so a new one is built on the next access.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Halo()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal value As Halo)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim F, Br, I As Double
		On Error GoTo L0
		
		F = 0
		Br = 0
		I = 0
		' Empty, zero or negative fields add nothing; for example, 10 in _h_h_1 adds 0.17, 3.2 and
		' 0.49 to F, Br and I.
		If Val(_h_h_0.Text) > 0 Then
            ' With Option Strict Off, Text converts to Double here, so text like "5x" passes Val
            ' but fails this conversion and jumps to L0.
            F = _h_h_0.Text * 1.8 / 100 + F
            Br = _h_h_0.Text * 22.4 / 100 + Br
            I = _h_h_0.Text * 1.8 / 100 + I
		End If
		If Val(_h_h_1.Text) > 0 Then
            F = _h_h_1.Text * 1.7 / 100 + F
            Br = _h_h_1.Text * 32 / 100 + Br
            I = _h_h_1.Text * 4.9 / 100 + I
		End If
		If Val(_h_h_2.Text) > 0 Then
            F = _h_h_2.Text * 1 / 100 + F
            Br = _h_h_2.Text * 50 / 100 + Br
            I = _h_h_2.Text * 7 / 100 + I
		End If
		If Val(_h_h_3.Text) > 0 Then
            F = _h_h_3.Text * 1.2 / 100 + F
            Br = _h_h_3.Text * 83 / 100 + Br
            I = _h_h_3.Text * 9.5 / 100 + I
		End If
        MainForm.DefInstance.lab_chem_ans_3.Text = F
        MainForm.DefInstance.lab_chem_ans_10.Text = Br
        MainForm.DefInstance.lab_chem_ans_17.Text = I
        Halo.DefInstance.Close()
		Exit Sub
L0: 
		Call error_pro()
	End Sub
	
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Halo.DefInstance.Close()
	End Sub
End Class
