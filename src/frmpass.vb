' Runs a registration dialog. When the entered code, uppercased, matches chemchkjk, it writes a
' fixed set of values under reg_key in HKEY_LOCAL_MACHINE, marks the main window's title as
' registered and closes; otherwise it reports failure and lets the user retry. The program_val,
' numsr, reg_key, program_name and reg_version values come from outside this class and are only
' read here. A shared default instance, created lazily through DefInstance, lets callers reach the
' form without holding their own reference.
Imports Microsoft.Win32
Friend Class frmpass
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the shared default instance; the constructor and DefInstance both write it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmpass
    ''' <summary>
    ''' Set only while DefInstance is building a new form, so the constructor knows to register that
    ''' form as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' An explicitly constructed form becomes the default only if no default exists and this
        ' form's type declares the assembly's entry point; otherwise it stays a separate instance.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' An assembly with no entry point makes EntryPoint Nothing, and the resulting
                ' exception is swallowed, so construction still succeeds.
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As frmpass
        Get
            ' A disposed default instance is replaced, so the form can be shown again after it has
            ' been disposed.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Raising the flag before New makes the constructor take the first branch and
                ' assign itself as the default.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmpass()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmpass)
            ' Assigning Nothing here makes the next read build a fresh form.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub btnpass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpass.Click

        Dim writeRegKey As RegistryKey = Nothing
        ' program_val picks the branch, and branches 0 to 3 run the same steps; any other value
        ' makes the click do nothing.
        Select Case program_val
            Case 0

                ' Only the input is uppercased, so the match is case-insensitive only when
                ' chemchkjk is already uppercase; for example, typing "ab12" matches only if
                ' chemchkjk is "AB12".
                If txtpass.Text.ToUpper = chemchkjk Then
                    Try
                        ' OpenSubKey returns Nothing when reg_key does not exist and throws when
                        ' write access is denied; in both cases writeRegKey stays Nothing.
                        writeRegKey = Registry.LocalMachine.OpenSubKey(reg_key, True)
                        ' Each stored value, except cstart, is built by joining numsr with fixed
                        ' text, so the stored data depends on numsr at click time.
                        writeRegKey.SetValue("chemstart", numsr + "#1" + numsr + "01110")
                        writeRegKey.SetValue("cstart", chemchkjk)
                        writeRegKey.SetValue("set", numsr + "$$" + numsr + "11101")
                        writeRegKey.SetValue("start", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("regnum", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("rnum", numsr + numsr + "1011")
                        writeRegKey.SetValue("rupdate", numsr + numsr + "1011" + numsr)
                        writeRegKey.SetValue("runreg", "0101XF" + numsr + "1011" + numsr)
                        writeRegKey.Close()
                    Catch er As Exception When writeRegKey Is Nothing
                        MsgBox(program_name + " can not continue due to incorrect system settings. Notify Example Software Support www.vendor.example")
                        End
                    End Try
                    ' The title changes only after every value has been written, so the window
                    ' never shows "Registered" unless the registry write finished.
                    MainForm.DefInstance.Text = program_name + "V " + reg_version + " - Registered"
                    MsgBox("Registration Successful")
                    ' Closing ends the modal dialog and gives the main window back.
                    Me.Close()
                Else
                    MsgBox("Registration Number failed. Contact www.vendor.example")
                    ' Clearing and refocusing leaves the dialog open for another attempt, and no
                    ' registry value is touched.
                    txtpass.Clear()
                    txtpass.Focus()
                End If
            Case 1

                If txtpass.Text.ToUpper = chemchkjk Then

                    Try
                        ' The steps from here down match branch 0, so a change to the stored
                        ' values must be made in all four branches.
                        writeRegKey = Registry.LocalMachine.OpenSubKey(reg_key, True)
                        writeRegKey.SetValue("chemstart", numsr + "#1" + numsr + "01110")
                        writeRegKey.SetValue("cstart", chemchkjk)
                        writeRegKey.SetValue("set", numsr + "$$" + numsr + "11101")
                        writeRegKey.SetValue("start", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("regnum", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("rnum", numsr + numsr + "1011")
                        writeRegKey.SetValue("rupdate", numsr + numsr + "1011" + numsr)
                        writeRegKey.SetValue("runreg", "0101XF" + numsr + "1011" + numsr)
                        writeRegKey.Close()
                    Catch er As Exception When writeRegKey Is Nothing
                        MsgBox(program_name + " can not continue due to incorrect system settings. Notify Example Software Support www.vendor.example")
                        End
                    End Try
                    MainForm.DefInstance.Text = program_name + "V " + reg_version + " - Registered"
                    MsgBox("Registration Successful")
                    Me.Close()
                Else
                    MsgBox("Registration Number failed. Contact www.vendor.example")
                    txtpass.Clear()
                    txtpass.Focus()
                End If
            Case 2

                If txtpass.Text.ToUpper = chemchkjk Then
                    Try
                        writeRegKey = Registry.LocalMachine.OpenSubKey(reg_key, True)
                        writeRegKey.SetValue("chemstart", numsr + "#1" + numsr + "01110")
                        writeRegKey.SetValue("cstart", chemchkjk)
                        writeRegKey.SetValue("set", numsr + "$$" + numsr + "11101")
                        writeRegKey.SetValue("start", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("regnum", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("rnum", numsr + numsr + "1011")
                        writeRegKey.SetValue("rupdate", numsr + numsr + "1011" + numsr)
                        writeRegKey.SetValue("runreg", "0101XF" + numsr + "1011" + numsr)
                        writeRegKey.Close()
                    Catch er As Exception When writeRegKey Is Nothing
                        MsgBox(program_name + " can not continue due to incorrect system settings. Notify Example Software Support www.vendor.example")
                        End
                    End Try
                    MainForm.DefInstance.Text = program_name + "V " + reg_version + " - Registered"
                    MsgBox("Registration Successful")
                    Me.Close()
                Else
                    MsgBox("Registration Number failed. Contact www.vendor.example")
                    txtpass.Clear()
                    txtpass.Focus()
                End If
            Case 3
                If txtpass.Text.ToUpper = chemchkjk Then
                    Try
                        writeRegKey = Registry.LocalMachine.OpenSubKey(reg_key, True)
                        writeRegKey.SetValue("chemstart", numsr + "#1" + numsr + "01110")
                        writeRegKey.SetValue("cstart", chemchkjk)
                        writeRegKey.SetValue("set", numsr + "$$" + numsr + "11101")
                        writeRegKey.SetValue("start", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("regnum", numsr + "1$" + numsr + "01101")
                        writeRegKey.SetValue("rnum", numsr + numsr + "1011")
                        writeRegKey.SetValue("rupdate", numsr + numsr + "1011" + numsr)
                        writeRegKey.SetValue("runreg", "0101XF" + numsr + "1011" + numsr)
                        writeRegKey.Close()
                    Catch er As Exception When writeRegKey Is Nothing
                        MsgBox(program_name + " can not continue due to incorrect system settings. Notify Example Software Support www.vendor.example")
                        End
                    End Try
                    MainForm.DefInstance.Text = program_name + "V " + reg_version + " - Registered"
                    MsgBox("Registration Successful")
                    Me.Close()
                Else
                    MsgBox("Registration Number failed. Contact www.vendor.example")
                    txtpass.Clear()
                    txtpass.Focus()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Cancel closes the dialog without writing any registry value or changing the main window
    ''' title.
    ''' </summary>
    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    Private Sub frmpass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
