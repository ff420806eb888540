''' <summary>
''' A form that turns numbers typed into eleven text boxes into three weighted totals, copies them
''' to labels on MainForm and then closes itself. The Shared fields and DefInstance keep one default
''' instance so other code can reach the form without holding a reference. The constructor and the
''' DefInstance getter share an initializing flag to decide which new form becomes that instance.
''' </summary>
Friend Class non_ring
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The default instance. It is set either by the first start-up form constructed or lazily by
	''' the DefInstance getter.
	''' </summary>
	Private Shared m_vb6FormDefInstance As non_ring
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' While the getter is building a new form, this flag makes the constructor register
			' that form as the default instance.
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

	Public Shared Property DefInstance() As non_ring
		Get
			' A disposed form is replaced, so the first access after the form is closed builds a
			' fresh one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New non_ring()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As non_ring)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Any run-time error, such as text that Val reads as positive but the implicit Double
		' conversion rejects (for example "3abc"), jumps to error_Renamed.
		On Error GoTo error_Renamed

		Dim H, C, DBE As Double
		Dim H_total, C_total, DBE_total As Double

		C_total = 0
		H_total = 0
		DBE_total = 0

		' A box adds its value times three fixed factors to the totals only when Val reads it as
		' positive, so empty or negative boxes are skipped. For example, 2 in _n_r_0 alone gives
		' 0.04, 0.454 and 0.11.
		If Val(_n_r_0.Text) > 0 Then

			C_total = _n_r_0.Text * 0.02 + C_total
			H_total = _n_r_0.Text * 0.227 + H_total
			DBE_total = _n_r_0.Text * 0.055 + DBE_total
		End If

		If Val(_n_r_1.Text) > 0 Then
			C_total = _n_r_1.Text * 0.02 + C_total
			H_total = _n_r_1.Text * 0.227 + H_total
			DBE_total = _n_r_1.Text * 0.055 + DBE_total
		End If

		If Val(_n_r_2.Text) > 0 Then
			C_total = _n_r_2.Text * 0.012 + C_total
			H_total = _n_r_2.Text * 0.21 + H_total
			DBE_total = _n_r_2.Text * 0.051 + DBE_total
		End If

		If Val(_n_r_3.Text) > 0 Then
			C_total = _n_r_3.Text * 0 + C_total
			H_total = _n_r_3.Text * 0.21 + H_total
			DBE_total = _n_r_3.Text * 0.041 + DBE_total
		End If

		If Val(_n_r_4.Text) > 0 Then

			C_total = _n_r_4.Text * 0.018 + C_total
			H_total = _n_r_4.Text * 0.198 + H_total
			DBE_total = _n_r_4.Text * 0.045 + DBE_total
		End If

		If Val(_n_r_5.Text) > 0 Then
			C_total = _n_r_5.Text * 0.018 + C_total
			H_total = _n_r_5.Text * 0.198 + H_total
			DBE_total = _n_r_5.Text * 0.045 + DBE_total
		End If

		If Val(_n_r_6.Text) > 0 Then
			C_total = _n_r_6.Text * 0 + C_total
			H_total = _n_r_6.Text * 0.198 + H_total
			DBE_total = _n_r_6.Text * 0.036 + DBE_total
		End If

		If Val(_n_r_7.Text) > 0 Then
			C_total = _n_r_7.Text * 0 + C_total
			H_total = _n_r_7.Text * 0.198 + H_total
			DBE_total = _n_r_7.Text * 0.036 + DBE_total
		End If

		If Val(_n_r_8.Text) > 0 Then
			C_total = _n_r_8.Text * 0.005 + C_total
			H_total = _n_r_8.Text * 0.153 + H_total
			DBE_total = _n_r_8.Text * 0.036 + DBE_total
		End If

		If Val(_n_r_9.Text) > 0 Then
			C_total = _n_r_9.Text * 0 + C_total
			' All three factors here are zero, so _n_r_9 never changes the totals.
			H_total = _n_r_9.Text * 0 + H_total
			DBE_total = _n_r_9.Text * 0 + DBE_total
		End If

		If Val(_n_r_10.Text) > 0 Then
			C_total = _n_r_10.Text * 0.005 + C_total
			H_total = _n_r_10.Text * 0.153 + H_total
			DBE_total = _n_r_10.Text * 0.036 + DBE_total
		End If


		'COPY TO CORRECT AREA
		MainForm.DefInstance.lab_chem_ans_1.Text = C_total
		MainForm.DefInstance.lab_chem_ans_8.Text = H_total
		MainForm.DefInstance.lab_chem_ans_15.Text = DBE_total

		'CLOSE THE FORM
		non_ring.DefInstance.Close()
		' This keeps the success path from falling into the error handler.
		Exit Sub
error_Renamed: 
		' On an error only error_pro runs and the form is not closed.
		Call error_pro()
	End Sub


	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		'form IS CLOSED BY THE USER
		non_ring.DefInstance.Close()
	End Sub

	Private Sub non_ring_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
	End Sub

End Class
