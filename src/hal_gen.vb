' A dialog that adds up each positive value in five input boxes, multiplying each by its own fixed
' factor, writes the sum into a label on the main form and closes; a shared default instance
' creates the form on demand.
Option Strict Off
Option Explicit On
Friend Class hal_gen
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As hal_gen
	Private Shared m_InitializingDefInstance As Boolean

	Public Shared Property DefInstance() As hal_gen
		Get
			' Builds a new form when none exists or the last one was disposed, such as after
			' Close.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New hal_gen()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As hal_gen)
			m_vb6FormDefInstance = Value
		End Set
	End Property

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim total As Double
        On Error GoTo sub_err
        total = 0
        ' Val skips blank, zero, negative and non-numeric boxes, but text like "5abc" passes and
        ' then fails conversion.
        If Val(_comp_con_23.Text) > 0 Then total = total + _comp_con_23.Text * 36.01
        If Val(_comp_con_24.Text) > 0 Then total = total + _comp_con_24.Text * 25.12
        If Val(_comp_con_25.Text) > 0 Then total = total + _comp_con_25.Text * 37.68
        If Val(_comp_con_26.Text) > 0 Then total = total + _comp_con_26.Text * 16.75
        If Val(_comp_con_27.Text) > 0 Then total = total + _comp_con_27.Text * 36.01
        ' Example: 2 in box 23 and 1 in box 26 gives 2*36.01+16.75=88.77.
        MainForm.DefInstance.lab_chem_ans_4.Text = total
        DefInstance.Close()
        Exit Sub
sub_err:
        ' On any error the label is not updated and the form stays open.
        mod_error.error_pro()
    End Sub
End Class
