''' <summary>
''' Splash form for an unregistered copy. On load it fills two labels from the program name and
''' version globals. One button ends the application; the other advances a progress bar and then
''' closes the form. Two links pass fixed web pages to launchie. A shared default instance lets
''' other code reach one live copy of the form.
''' </summary>
Public Class frmsplash

    Private Shared m_vb6FormDefInstance As frmsplash
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As frmsplash
        Get
            ' Builds a new form when none exists or the last one was disposed, so callers never
            ' get a disposed form back.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is true only while the constructor runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmsplash()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmsplash)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbcopyright.Text = program_name & "V " & reg_version & " - Unregistered Copyright NorvaRix Software Design"
        lbpurchase.Text = "Please purchase a registered copy of " & program_name & ". Visit the NorvaRix Software Design website for details :-"
    End Sub

    Private Sub progress()

        Timer1.Start()
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1

        Dim i As Integer
        ' The counter steps by the timer's interval across 0 to 599, so with an interval of 100 i
        ' takes 0, 100, …, 500: six PerformStep calls. The loop runs straight through without
        ' waiting for ticks.
        For i = 0 To 599 Step Timer1.Interval
            ProgressBar1.PerformStep()

        Next i

        Timer1.Stop()

        ' Closing the form as soon as the loop finishes ends the splash.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The button's handler uses End, which stops the whole application at once rather than only
    ''' this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call progress()
    End Sub

    Public Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        launchie("http://www.evrerel.example/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        launchie("http://www.evrerel.example/purpage.aspx")
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbcopyright.Click

    End Sub
End Class
