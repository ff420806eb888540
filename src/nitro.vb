' Collects seven quantities, multiplies each positive one by three fixed coefficients, and sums
' the results into three totals that are written to labels on MainForm's default instance before
' this form closes. A shared default instance keeps one live form reachable through DefInstance
' and rebuilds it after disposal. Keystrokes in _nit_6 are filtered so that only digits and
' control keys reach the box.
Option Strict Off
Option Explicit On
Friend Class nitro
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As nitro
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As nitro
		Get
			' Closing a form disposes it, so the next read here builds a fresh form instead of
			' returning a dead one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag tells the constructor to adopt the new object as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New nitro()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	Public Sub New()
		MyBase.New()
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
		
		
        On Error GoTo errhand
		
        Dim n_met As Double
		
        Dim n_chem As Double
        Dim n_phy As Double
		
        n_met = 0
        n_chem = 0
        n_phy = 0

        ' Val yields 0 for blank or non-numeric text, so such fields are skipped. Text like "5x"
        ' passes Val, fails the implicit conversion below and jumps to errhand.
        If (Val(_nit_0.Text) > 0) Then
            ' For example, a value of 10 in this box adds 0.31, 0.95 and 0.28 to the three totals.
            n_met = (_nit_0.Text * 0.031) + n_met
            n_chem = (_nit_0.Text * 0.095) + n_chem
            n_phy = (_nit_0.Text * 0.028) + n_phy
        End If
		
        If (Val(_nit_1.Text) > 0) Then
            n_met = (_nit_1.Text * 0.031) + n_met
            ' This coefficient is negative, so this entry lowers n_chem.
            n_chem = (_nit_1.Text * - 0.135) + n_chem
            n_phy = (_nit_1.Text * 0.037) + n_phy
        End If
		
        If (Val(_nit_2.Text) > 0) Then
            n_met = (_nit_2.Text * 0.024) + n_met
            n_chem = (_nit_2.Text * 0.09) + n_chem
            n_phy = (_nit_2.Text * 0.027) + n_phy
        End If
		
        If (Val(_nit_3.Text) > 0) Then
            n_met = (_nit_3.Text * 0.014) + n_met
            n_chem = (_nit_3.Text * 0.17) + n_chem
            n_phy = (_nit_3.Text * 0.042) + n_phy
        End If
		
        If (Val(_nit_4.Text) > 0) Then
            n_met = (_nit_4.Text * 0.007) + n_met
            n_chem = (_nit_4.Text * 0.013) + n_chem
            n_phy = (_nit_4.Text * 0.032) + n_phy
        End If
		
        If (Val(_nit_5.Text) > 0) Then
            n_met = (_nit_5.Text * 0.06) + n_met
            n_chem = (_nit_5.Text * 0.36) + n_chem
            n_phy = (_nit_5.Text * 0.08) + n_phy
        End If
		
        If (Val(_nit_6.Text) > 0) Then
            n_met = (_nit_6.Text * 0.055) + n_met
            n_chem = (_nit_6.Text * 0.42) + n_chem
            n_phy = (_nit_6.Text * 0.078) + n_phy
        End If
		
        ' The labels are only written after every sum succeeds, so an error leaves them unchanged.
        MainForm.DefInstance.lab_chem_ans_5.Text = n_met
        MainForm.DefInstance.lab_chem_ans_12.Text = n_chem
        MainForm.DefInstance.lab_chem_ans_19.Text = n_phy

        DefInstance.Close()
		
        Exit Sub
errhand: 
        error_pro()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		DefInstance.Close()
	End Sub
	
	Private Sub nit_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _nit_6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' Every printable character except the digits 48–57 is rejected. Control keys such as
			' backspace (below 32) and codes above 126 pass through.
			Case 47, 46, 32 To 45, 58 To 126
				ascii_check()
				KeyAscii = 0
		End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
	End Sub
End Class
