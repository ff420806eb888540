' Form that turns two entered amounts into three figures and shows them on MainForm's labels.
' Command1 reads both text boxes, scales them by fixed factors and writes the totals to
' MainForm.DefInstance. Command2 closes the shared instance held by DefInstance, and the next
' access to DefInstance builds a new one.
Option Strict Off
Option Explicit On
Partial Friend Class mis
    Inherits System.Windows.Forms.Form
    Private Shared m_vb6FormDefInstance As mis
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Creates the shared form on first use or after it was disposed (for example once Command2
    ''' closes it), so callers never receive a disposed form.
    ''' </summary>
    Public Shared Property DefInstance() As mis
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New mis()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As mis)
            m_vb6FormDefInstance = Value
        End Set
    End Property
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo L0
        Dim ptr_chem20 As Double
        Dim ptr_chem21 As Double
        Dim ptr_chem22 As Double
        ptr_chem20 = 0
        ptr_chem21 = 0
        ptr_chem22 = 0
        ' Val gives 0 for text without a leading number, so such boxes are skipped. Text like "3x"
        ' passes Val but makes CDbl fail, which jumps to L0. Example: 10 adds 0.3 and 5.4.
        If Val(_m_m_0.Text) > 0 Then
            ptr_chem20 = CDbl(_m_m_0.Text) * 0.03 + ptr_chem20
            ptr_chem21 = CDbl(_m_m_0.Text) * 0.54 + ptr_chem21
            ptr_chem22 = 0
        End If

        If Val(_m_m_1.Text) > 0 Then
            ptr_chem20 = CDbl(_m_m_1.Text) * 0.03 + ptr_chem20
            ptr_chem21 = 0
            ptr_chem22 = 0
        End If


        ' Reached only when no conversion failed.
        MainForm.DefInstance.lab_chem_ans_7.Text = (ptr_chem20)
        MainForm.DefInstance.lab_chem_ans_14.Text = (ptr_chem21)
        MainForm.DefInstance.lab_chem_ans_21.Text = (ptr_chem22)
L0:
        error_pro()
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        mis.DefInstance.Close()
    End Sub
    Private Sub m_m_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _m_m_1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Rejects every printable key except the digits 0–9, while control keys such as
            ' Backspace pass through. Only _m_m_1 is wired to this handler.
            Case 47, 46, 32 To 45, 58 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
End Class
