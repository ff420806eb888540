' Scales up to four input amounts by fixed per-field coefficients and sums them into three totals,
' which are written to labels on the main form before this form closes. The form is reached
' through a shared default instance, rebuilt whenever it is missing or disposed. Keystrokes in the
' first box are filtered to digits and control keys.
Option Strict Off
Option Explicit On

Friend Class sul
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo L0
        Dim fe As Double
        Dim ci As Double
        Dim br As Double
        fe = 0
        ci = 0
        br = 0
        ' Val gives 0 for blank or non-numeric text, so such fields and non-positive ones add
        ' nothing; e.g. 100 here adds fe 1.5, ci 27, br 5.5.
        If Val(_s_s_0.Text) > 0 Then
            fe = (CDbl(_s_s_0.Text) * 0.015) + fe
            ci = (CDbl(_s_s_0.Text) * 0.27) + ci
            br = (CDbl(_s_s_0.Text) * 0.055) + br
        End If
        If Val(_s_s_1.Text) > 0 Then
            fe = (CDbl(_s_s_1.Text) * 0.015) + fe
            ci = (CDbl(_s_s_1.Text) * 0.27) + ci
            br = (CDbl(_s_s_1.Text) * 0.055) + br
        End If
        ' The third and fourth fields use smaller fe and br factors; e.g. 100 here adds 0.8, 24
        ' and 4.5.
        If Val(_s_s_2.Text) > 0 Then
            fe = (CDbl(_s_s_2.Text) * 0.008) + fe
            ci = (CDbl(_s_s_2.Text) * 0.24) + ci
            br = (CDbl(_s_s_2.Text) * 0.045) + br
        End If
        If Val(_s_s_3.Text) > 0 Then
            fe = (CDbl(_s_s_3.Text) * 0.003) + fe
            ci = (CDbl(_s_s_3.Text) * 0.24) + ci
            br = (CDbl(_s_s_3.Text) * 0.047) + br
        End If
        MainForm.DefInstance.lab_chem_ans_6.Text = fe
        MainForm.DefInstance.lab_chem_ans_13.Text = ci
        MainForm.DefInstance.lab_chem_ans_20.Text = br
        sul.DefInstance.Close()
L0: error_pro()
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        sul.DefInstance.Close()

    End Sub
    Private Sub s_s_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _s_s_0.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Blocks every printable character except the digits 48 to 57; backspace and other
            ' control keys fall outside these ranges and pass.
            Case 47, 46, 32 To 45, 58 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Shared m_vb6FormDefInstance As sul
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As sul
        Get
            ' A closed form is disposed, so a fresh one is built instead of returning the dead
            ' one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag lets the constructor register this new object as the default instance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New sul()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As sul)
            m_vb6FormDefInstance = Value
        End Set
    End Property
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
End Class
