''' <summary>
''' Shows an about window: on load it fills the disclaimer box from a licence text file next to the
''' executable, two link labels pass web addresses to launchie, and the button closes the window. A
''' shared default instance lets callers reach one form through DefInstance, which builds a new one
''' when none exists or the last was disposed. The constructor makes itself that instance when
''' DefInstance is creating it, or when this form is the program's entry type.
''' </summary>
Friend Class frmabout
    Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As frmabout
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' The flag is true only while DefInstance's getter is constructing, so this branch
            ' claims the slot for the form that call creates.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' EntryPoint is Nothing when there is no entry method, so reading
                    ' DeclaringType would throw; the empty Catch then leaves the form
                    ' unregistered.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As frmabout
        Get
            ' A closed form ends up disposed, so checking IsDisposed makes the next call build a
            ' fresh form instead of returning a dead one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmabout()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmabout)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        launchie("www.evrerel.com")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        launchie("www.evrerel.com/contact.aspx")
    End Sub

    Private Sub rchDisclaimer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rchDisclaimer.TextChanged

    End Sub

    Private Sub frmabout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strfilename As String = Application.StartupPath + "\Licence.txt"
        ' Without the file, the disclaimer box stays empty.
        If IO.File.Exists(strfilename) Then
            Using srLine As New IO.StreamReader(strfilename)
                ' Peek returns -1 at end of file, which ends the loop; each line read is appended
                ' with a line feed.
                While srLine.Peek() > 0
                    rchDisclaimer.Text += srLine.ReadLine & vbLf
                End While
            End Using
        End If


    End Sub


End Class
