''' <summary>
''' Collects 24 numbers from text boxes, weights each by a fixed factor, and writes the sum to a
''' label on MainForm's default instance before closing. The load handler zeroes the _am_ and _db_
''' boxes. DefInstance lazily builds a shared instance, and the constructor registers itself as that
''' instance when DefInstance is building it or when this form is the entry point's type.
''' </summary>
Friend Class viscal
	Inherits System.Windows.Forms.Form
	
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' An exception from the entry-point lookup is swallowed, and no default is
				' registered.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As viscal
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As viscal
		Get
			' A closed form is disposed, so the next access builds a new instance instead of
			' returning the dead one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New viscal()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As viscal)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' A runtime error below jumps to L0 and skips the write to the MainForm label.
		On Error GoTo L0
		
		Dim Vc As Double
		Vc = 0
		
		' Val reads the leading number in each box, so blank or non-numeric text counts as 0.
		am1_(0) = Val(_am_0.Text)
		am1_(1) = Val(_am_1.Text)
		am1_(2) = Val(_am_2.Text)
		am1_(3) = Val(_am_3.Text)
		am1_(4) = Val(_am_4.Text)
		am1_(5) = Val(_am_5.Text)
		am1_(6) = Val(_am_6.Text)
		am1_(7) = Val(_db_0.Text)
		am1_(8) = Val(_db_1.Text)
		am1_(9) = Val(_db_2.Text)
		am1_(10) = Val(_db_3.Text)
		am1_(11) = Val(_db_4.Text)
		am1_(12) = Val(_db_5.Text)
		am1_(13) = Val(_db_6.Text)
		am1_(14) = Val(_st1_0.Text)
		am1_(15) = Val(_st1_1.Text)
		am1_(16) = Val(_st1_3.Text)
		am1_(17) = Val(_st1_4.Text)
		am1_(18) = Val(_st1_5.Text)
		' Weights follow array index, so _st1_2 is weighted 55.6 and _st1_3 is weighted 10.
		am1_(19) = Val(_st1_2.Text)
		am1_(20) = Val(_st1_6.Text)
		am1_(21) = Val(_st1_7.Text)
		am1_(22) = Val(_st1_8.Text)
		am1_(23) = Val(_st1_9.Text)
		
		' Subtracting negated Vc adds it, so Vc is a running weighted sum; for example, _am_0 = 2
		' with all others 0 gives 5.4.
		Vc = am1_(0) * 2.7 - - Vc
		Vc = am1_(1) * 29.7 - - Vc
		Vc = am1_(2) * 50.2 - - Vc
		Vc = am1_(3) * CDbl(37) - - Vc
		Vc = am1_(4) * CDbl(60) - - Vc
		Vc = am1_(5) * 79 - - Vc
		Vc = am1_(6) * CDbl(110) - - Vc
		Vc = am1_(7) * -15.5 - - Vc
		Vc = am1_(8) * CDbl(-24) - - Vc
		Vc = am1_(9) * CDbl(-21) - - Vc
		Vc = am1_(10) * CDbl(-9) - - Vc
		Vc = am1_(11) * CDbl(-17) - - Vc
		Vc = am1_(12) * CDbl(3) - - Vc
		Vc = am1_(13) * CDbl(-1) - - Vc
		Vc = am1_(14) * 8 - - Vc
		Vc = am1_(15) * CDbl(10) - - Vc
		Vc = am1_(16) * CDbl(10) - - Vc
		Vc = am1_(17) * CDbl(4) - - Vc
		Vc = am1_(18) * CDbl(6) - - Vc
		Vc = am1_(19) * 55.6 - - Vc
		Vc = am1_(20) * 57.1 - - Vc
		Vc = am1_(21) * CDbl(90) - - Vc
		Vc = am1_(22) * 104.4 - - Vc
		Vc = am1_(23) * CDbl(80) - - Vc
		MainForm.DefInstance.lab_chem_ans_1.Text = CStr(Vc)
		DefInstance.Close()
		
L0: 
		Call error_pro()
	End Sub
	
	Private Sub viscal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Only the _am_ and _db_ boxes are reset, and the _st1_ boxes keep their text.
		_am_0.Text = CStr(0)
		_am_1.Text = CStr(0)
		_am_2.Text = CStr(0)
		_am_3.Text = CStr(0)
		_am_4.Text = CStr(0)
		_am_5.Text = CStr(0)
		_am_6.Text = CStr(0)
		_db_0.Text = CStr(0)
		_db_1.Text = CStr(0)
		_db_2.Text = CStr(0)
		_db_3.Text = CStr(0)
		_db_4.Text = CStr(0)
		_db_5.Text = CStr(0)
		_db_6.Text = CStr(0)
	End Sub
	
	
	Private Sub _am_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _am_0.TextChanged
		
	End Sub
End Class
