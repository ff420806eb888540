' Collects ten numeric entries on a form, scales each by its own fixed factor, sums them, and
' posts the total to a label on MainForm. A shared default instance lets other code reach one live
' copy through DefInstance, which builds a new form whenever the stored one is missing or
' disposed. Option Strict Off lets the text values be multiplied directly as numbers.
Option Strict Off
Option Explicit On

Friend Class oxy_gen
	Inherits System.Windows.Forms.Form
    '==========================================================================================
    'New  File oxy_gen
    '==========================================================================================

	Private Shared m_vb6FormDefInstance As oxy_gen
	Private Shared m_InitializingDefInstance As Boolean

	''' <summary>
	''' Registers itself as the default instance only while DefInstance is building it, or when this
	''' form's type holds the program entry point; any reflection failure is ignored.
	''' </summary>
	Public Sub New()
		MyBase.New()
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

	Public Shared Property DefInstance() As oxy_gen
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New oxy_gen()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As oxy_gen)
			m_vb6FormDefInstance = Value
		End Set
	End Property

    '==========================================================================================
	Private Sub Command1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo L0
		Dim x As Double
        x = 0.0#

        ' Val returns zero for blank or non-numeric text, so those boxes add nothing; for example,
        ' 2 here and 1 in _comp_con_16 give 2*35.17+79.97 = 150.31.
        If Val(_comp_con_13.Text) > 0.0# Then x += _comp_con_13.Text * 35.17
        If Val(_comp_con_14.Text) > 0.0# Then x += _comp_con_14.Text * 53.0#
        If Val(_comp_con_15.Text) > 0.0# Then x += _comp_con_15.Text * 53.0#
        If Val(_comp_con_16.Text) > 0.0# Then x += _comp_con_16.Text * 79.97
        If Val(_comp_con_17.Text) > 0.0# Then x += _comp_con_17.Text * 60.71
        If Val(_comp_con_18.Text) > 0.0# Then x += _comp_con_18.Text * 73.27
        If Val(_comp_con_19.Text) > 0.0# Then x += _comp_con_19.Text * 76.2
        If Val(_comp_con_20.Text) > 0.0# Then x += _comp_con_20.Text * 111.37
        If Val(_comp_con_21.Text) > 0.0# Then x += _comp_con_21.Text * 44.8
        If Val(_comp_con_22.Text) > 0.0# Then x += _comp_con_22.Text * 119.32

        MainForm.DefInstance.lab_chem_ans_3.Text = x
        DefInstance.Close()
        L0:
        error_pro()

    End Sub
End Class
