' Dialog form that adds up weighted values from five text boxes, writes the total to a label on
' the main form, and closes itself. The shared DefInstance property lazily creates a single
' default form, so other code can reach it without holding a reference.
Partial Friend Class nit_gen
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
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
#End Region
	Public Shared Property DefInstance() As nit_gen
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' This flag makes the constructor register the new form as the default.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New nit_gen()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
	Shared m_vb6FormDefInstance As nit_gen
	Shared m_InitializingDefInstance As Boolean
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo L0
		Dim va As Double
		va = 0
		' Val skips blank, zero or negative entries. Text such as "2abc" passes Val but fails the
		' implicit multiplication and jumps to L0. A box holding "2" adds 2 × 31.4 = 62.8.
		If Val(_comp_con_35.Text) > 0 Then va = va + _comp_con_35.Text * 31.4
		If Val(_comp_con_28.Text) > 0 Then va = va + _comp_con_28.Text * 58.62
		If Val(_comp_con_29.Text) > 0 Then va = va + _comp_con_29.Text * 43.96
		If Val(_comp_con_30.Text) > 0 Then va = va + _comp_con_30.Text * 18.84
		If Val(_comp_con_31.Text) > 0 Then va = va + _comp_con_31.Text * 58.7
		MainForm.DefInstance.lab_chem_ans_5.Text = va
		nit_gen.DefInstance.Close()
		Exit Sub
L0:
		Call error_pro()
	End Sub
End Class
