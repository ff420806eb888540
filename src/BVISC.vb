' A form that computes a value from seven text boxes when the calculate button is clicked and
' writes it to an output box. A shared default instance is created on demand.
Option Strict Off
Option Explicit On

Imports System.Math
Imports VB = Microsoft.VisualBasic
Friend Class bvisc
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As bvisc
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As bvisc
		Get
			' A fresh form is built when none exists or the last one was disposed, for example
			' after the exit button closes it.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New bvisc()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As bvisc)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	Dim bxt As Double
	Dim bxxt As Double
	Private Sub bvcal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bvcal.Click
		On Error GoTo error_renamed
        ' A weighted ratio uses _md_5 and _md_6 as weights. For example, with _md_2 = 1000 and a
        ' ratio of 1, bxt = 1000 × 0.001 − 2.9 = −1.9.
        bxt = CDbl(_md_2.Text) * (CDbl(_md_5.Text) * CDbl(_md_3.Text) + CDbl(_md_6.Text) * CDbl(_md_4.Text)) / (CDbl(_md_5.Text) * CDbl(_md_0.Text) + CDbl(_md_6.Text) * CDbl(_md_1.Text)) * 0.001 - 2.9
		bxxt = 10 ^ bxt
		' Continuing the example, bxxt = 10^−1.9 ≈ 0.0126, and the shown result is 10^0.0126 / 10
		' ≈ 0.103.
		_bvans_6.Text = CStr(10 ^ bxxt / 10)
' Execution falls through to this label after a successful calculation too, so error_pro runs on
' every click.
error_renamed: 
		error_pro()
	End Sub
	Private Sub bvexit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bvexit.Click
		DefInstance.Close()
	End Sub
End Class
