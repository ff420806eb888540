' Form that sums nine text-box entries, each multiplied by its own fixed factor, and writes the
' total into a label on the main form's default instance before closing itself. A shared default
' instance is created on demand. The constructor adopts the first instance as that default when
' the property is building it or when this form's class holds the program entry point.
Option Strict On
Option Explicit On
Friend Class Alkane
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer support code "
	Public Shared Property DefInstance() As Alkane
		Get
			' A disposed default instance is replaced with a new one, for example after Me.Close
			' in the click handler.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' This flag tells the constructor to register the new object as the default
				' instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Alkane()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Alkane)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	Private Shared m_vb6FormDefInstance As Alkane
	Private Shared m_InitializingDefInstance As Boolean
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
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		On Error GoTo err_
		
		Dim total As Double
		
		total = 0
		
		' Entries whose value parses to zero or less, including blank boxes, are skipped. Text
		' that Val accepts but CDbl rejects, such as "5abc", raises an error and jumps to err_.
		' For example, 2 in the first box adds 73.68.
		If Val(_comp_con_0.Text) > 0 Then total = total + CDbl(_comp_con_0.Text) * 36.84
		If Val(_comp_con_1.Text) > 0 Then total = total + CDbl(_comp_con_1.Text) * 30.4
		If Val(_comp_con_2.Text) > 0 Then total = total + CDbl(_comp_con_2.Text) * 20.93
		If Val(_comp_con_3.Text) > 0 Then total = total + CDbl(_comp_con_3.Text) * 7.37
		If Val(_comp_con_4.Text) > 0 Then total = total + CDbl(_comp_con_4.Text) * 21.77
		If Val(_comp_con_5.Text) > 0 Then total = total + CDbl(_comp_con_5.Text) * 21.35
		If Val(_comp_con_6.Text) > 0 Then total = total + CDbl(_comp_con_6.Text) * 15.91
		If Val(_comp_con_7.Text) > 0 Then total = total + CDbl(_comp_con_7.Text) * 24.7
		If Val(_comp_con_8.Text) > 0 Then total = total + CDbl(_comp_con_8.Text) * 24.7
		
		' The label receives the sum, which is 0 when no entry is positive.
		MainForm.DefInstance.lab_chem_ans_1.Text = CStr(total)
		Me.Close()
		
Exit Sub
err_: 
		
		' On error the total is not written and the form stays open.
		error_pro()
		
	End Sub
	
	Private Sub Alkane_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
	End Sub
End Class
