' Sums four entered amounts, each multiplied by a fixed factor, writes the total into a label on
' the main form and then closes this form. A shared default instance lets other code reach one
' form through DefInstance. The constructor and the DefInstance getter share a flag so that a
' lazily created form becomes the default.
Option Strict Off
Option Explicit On
Friend Class in_a_ring
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' The flag is true only while the DefInstance getter is building the form, so that
            ' form registers itself.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception while inspecting the entry point is swallowed, and the form is
                ' left as a non-default instance.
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

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As in_a_ring
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As in_a_ring
        Get
            ' A closed, disposed default is replaced by a new form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New in_a_ring()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As in_a_ring)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo Command_error
        Dim total_count As Double

        total_count = 0

        ' Val returns 0 for blank or non-numeric text, so such boxes are skipped. For example, 2
        ' and 1 in the first two boxes give 2×18.42+12.14=48.98.
        If Val(_comp_con_9.Text) > 0 Then
            total_count = total_count + _comp_con_9.Text * 18.42
        End If
        If Val(_comp_con_10.Text) > 0 Then
            total_count = total_count + _comp_con_10.Text * 12.14
        End If
        If Val(_comp_con_11.Text) > 0 Then
            total_count = total_count + _comp_con_11.Text * 22.19
        End If
        If Val(_comp_con_12.Text) > 0 Then
            total_count = total_count + _comp_con_12.Text * 25.96
        End If

        ' With Option Strict Off, the Double total is converted to text implicitly.
        MainForm.DefInstance.lab_chem_ans_2.Text = total_count
        DefInstance.Close()

Command_error:
        Call error_pro()
    End Sub

End Class
