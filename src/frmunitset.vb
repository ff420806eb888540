' Lets the user pick how numbers are formatted, as a count of decimal places plus an optional
' scientific-notation switch, and keeps the choice as a pattern string under the value "unitstr"
' of the HKLM key reg_key. On load the stored pattern is parsed back into the controls. On OK the
' pattern is rebuilt, written to the registry, copied into strunit_set and strindex, and the
' default instance is closed. DefInstance keeps one shared form that is created on demand.
Imports Microsoft.Win32

Partial Friend Class frmunitset
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    ''' <summary>
    ''' Shared default instance returned by DefInstance; it is replaced once the form is disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmunitset
    ''' <summary>
    ''' True only while DefInstance is constructing, so the constructor stores the new form as the
    ''' default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only the first form built while no default exists can become the default; later
        ' instances stay independent.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As frmunitset
        Get
            ' The IsDisposed check means that after Close, the next DefInstance call builds a
            ' fresh form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmunitset()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmunitset)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub btnok_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btnok.Click
        Dim int As Integer
        Dim istr As String = ""
        Dim regKey As RegistryKey = Nothing

        int = 0
        Try
            'Open write sub key, created if it does not exist yet.
            regKey = Registry.LocalMachine.CreateSubKey(reg_key)

            ' One zero a decimal place: 2 gives "0.00", and 0 skips the loop and gives "0.".
            For int = 1 To Convert.ToInt32(numdecplaces.Value)
                istr = istr & "0"
            Next
            If chkscinotation.Checked = True Then
                ' For example, 2 with the box checked gives "0.00E+00".
                strunit_set = "0." & istr & "E+00"
            Else
                strunit_set = "0." & istr
            End If
            regKey.SetValue("unitstr", strunit_set)
            If Not IsNothing(regKey) Then
                regKey.Close()
            End If
            strindex = strunit_set
            ' This closes the default instance, which may not be this form if it was created with
            ' New.
            frmunitset.DefInstance.Close()
        Catch excpt As Exception
            MsgBox("Exception error has occured, contact www.support-desk.example for information. :" & excpt.Message.ToString)
        End Try

    End Sub

    Private Sub frmunitset_Load(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load
        Dim regKey As RegistryKey = Nothing
        Dim strunit_set As String = ""
        Try
            ' The combo index comes from strindex, not from the registry.
            cmbunitset.SelectedIndex = CInt(strindex)
            regKey = Registry.LocalMachine.OpenSubKey(reg_key, False)
            ' With no stored value, "0.0000" is used, giving 4 decimal places and no scientific
            ' notation.
            strunit_set = CStr(regKey.GetValue("unitstr", "0.0000"))
            ' The decimal places are the zeros after "0.": "0.00E+00" gives 2.
            numdecplaces.Value = strunit_set.Split("E"c)(0).Length - 2
            If (strunit_set.Contains("E")) Then
                chkscinotation.Checked = True
            Else
                chkscinotation.Checked = False
            End If
            If Not IsNothing(regKey) Then
                regKey.Close()
            End If
        Catch excpt As Exception
            MsgBox("Exception error has occured, contact www.support-desk.example for information. :" & excpt.Message.ToString)
        End Try
    End Sub
End Class
