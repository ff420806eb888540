' Keeps one shared default instance of this form, which DefInstance creates lazily and replaces
' once it is disposed, and a button that closes the form. The constructor works with the
' m_InitializingDefInstance flag: while DefInstance is building the form, the new object registers
' itself as the default.
Imports Microsoft.VisualBasic
Imports System
Public Class frmsolutions

    Private Shared m_vb6FormDefInstance As frmsolutions
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As frmsolutions
        Get
            ' A disposed default is replaced by a new form, so reading DefInstance after that form
            ' was disposed yields a fresh instance rather than the dead one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmsolutions()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmsolutions)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Only the first instance can become the default; later instances built with New stay
        ' independent of DefInstance.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any failure while reading the entry point is ignored, which leaves the default
                ' unset until DefInstance creates one.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
    End Sub

    Private Sub btn_sol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sol.Click
        Me.Close()

    End Sub

    Private Sub frmsolutions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lab_ans_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_7.Click

    End Sub

    Private Sub lab_ans_prs_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_prs_13.Click

    End Sub

    Private Sub lab_ans_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_1.Click

    End Sub

    Private Sub lab_ans_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_4.Click

    End Sub
End Class
