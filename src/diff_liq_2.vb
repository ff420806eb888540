Friend Class diff_liq_2
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Any runtime error jumps to L0, so the main window label is not updated and the dialog
        ' stays open.
        On Error GoTo L0
        Dim lq_control As Double = 0.0#
        lq_control = 0
        'carbon lq_controls checked
        'terminal carbon
        If Val(_diff_lq_35.Text) > 0 Then
            ' A term is added only when Val reads the box as above zero, so empty, zero or
            ' negative entries add nothing. Example: 2 here and 1 in _diff_lq_49 gives 2*0.0216 +
            ' 1*(-0.0085) = 0.0347.
            lq_control = lq_control + _diff_lq_35.Text * 0.0216
        End If
        'medial carbon
        If Val(_diff_lq_36.Text) > 0 Then
            lq_control = lq_control + _diff_lq_36.Text * 0.0246
        End If
        'Cb, doubly bonded
        If Val(_diff_lq_37.Text) > 0 Then
            lq_control = lq_control + _diff_lq_37.Text * 0.0156
        End If
        'C theta, triply bonded
        If Val(_diff_lq_38.Text) > 0 Then
            lq_control = lq_control + _diff_lq_38.Text * 0.0162
        End If
        'Two or more double bonds
        If Val(_diff_lq_39.Text) > 0 Then
            lq_control = lq_control + _diff_lq_39.Text * 0.0105
        End If
        'halogen lq_controls checked
        'C-F
        If Val(_diff_lq_40.Text) > 0 Then
            lq_control = lq_control + _diff_lq_40.Text * 0.012
        End If
        'C-Cl
        If Val(_diff_lq_41.Text) > 0 Then
            lq_control = lq_control + _diff_lq_41.Text * 0.0108
        End If
        'C-Br
        If Val(_diff_lq_42.Text) > 0 Then
            lq_control = lq_control + _diff_lq_42.Text * 0.0074
        End If
        'C-I
        If Val(_diff_lq_43.Text) > 0 Then
            lq_control = lq_control + _diff_lq_43.Text * 0.0091
        End If
        'nitrogen lq_controls checked
        'N doubly bonded
        If Val(_diff_lq_44.Text) > 0 Then
            lq_control = lq_control + _diff_lq_44.Text * 0.0099
        End If
        'N triply bonded
        If Val(_diff_lq_45.Text) > 0 Then
            lq_control = lq_control + _diff_lq_45.Text * 0.011
        End If
        '1 degree amino group
        If Val(_diff_lq_46.Text) > 0 Then
            lq_control = lq_control + _diff_lq_46.Text * 0.012
        End If
        '2 degree amino group
        If Val(_diff_lq_47.Text) > 0 Then
            lq_control = lq_control + _diff_lq_47.Text * 0.0083
        End If
        '3 degree amino group
        If Val(_diff_lq_48.Text) > 0 Then
            ' From here on the weights are negative, so these groups lower the total.
            lq_control = lq_control + _diff_lq_48.Text * -0.006
        End If
        'oxygen lq_controls checked
        'all oxygens, ester, ether,acid ...
        If Val(_diff_lq_49.Text) > 0 Then
            lq_control = lq_control + _diff_lq_49.Text * -0.0085
        End If
        'oxygen in methyl ether,methyl ester
        If Val(_diff_lq_50.Text) > 0 Then
            lq_control = lq_control + _diff_lq_50.Text * -0.0115
        End If
        'oxygen in higher ethers, higher ester
        If Val(_diff_lq_51.Text) > 0 Then
            lq_control = lq_control + _diff_lq_51.Text * -0.015
        End If
        'acid
        If Val(_diff_lq_52.Text) > 0 Then
            lq_control = lq_control + _diff_lq_52.Text * -0.03
        End If
        'O joined to S,N,P ...
        If Val(_diff_lq_53.Text) > 0 Then
            lq_control = lq_control + _diff_lq_53.Text * -0.0475
        End If
        'finish

        MainForm.DefInstance.lab_chem_ans_2.Text = lq_control
        ' The result is written before closing. Close disposes the form, so the next DefInstance
        ' access builds a fresh one with empty boxes.
        diff_liq_2.DefInstance.Close()
        Exit Sub
L0:
        error_pro()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        diff_liq_2.DefInstance.Close()
    End Sub
	
	
	
Public Sub New()
	MyBase.New()
	' A form built through DefInstance sets m_InitializingDefInstance, so it becomes the shared
	' default instance.
	If m_vb6FormDefInstance Is Nothing Then
		If m_InitializingDefInstance Then
			m_vb6FormDefInstance = Me
		Else
			' Any reflection failure is swallowed so the form still initializes.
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
	Private Shared m_vb6FormDefInstance As diff_liq_2
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As diff_liq_2
		Get
			' Recreated when disposed, because a closed form cannot be shown again.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New diff_liq_2()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class
