Friend Class gasdiff
	Inherits System.Windows.Forms.Form
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Any runtime error jumps to L0, so the main window label is not updated and the dialog
        ' stays open.
        On Error GoTo L0
        ' Fuller, Schettler and Giddings diffusion volumes, in the order of _gas_d_0 to _gas_d_26:
        ' C, H, O, N, Cl, S, aromatic ring, heterocyclic ring, then H2, D2, He, N2, O2, air, Ar,
        ' Kr, Xe, CO, CO2, N2O, NH3, H2O, CCl2F2, SF6, Cl2, Br2, SO2.
        Dim vol() As Double = {16.5, 1.98, 5.48, 5.69, 19.5, 17.0#, -20.2, -20.2, _
            7.07, 6.7, 2.88, 17.9, 16.6, 20.1, 16.1, 22.8, 37.9, 18.9, 26.9, 35.9, 14.9, 12.7, 114.8, 69.7, 37.7, 67.2, 41.1}
        Dim total As Double = 0.0#
        Dim i As Integer
        For i = 0 To 26
            If Val(Controls("_gas_d_" & i).Text) > 0 Then
                total = total + Controls("_gas_d_" & i).Text * vol(i)
            End If
        Next
        ' gas_con is set by the button that opened the dialog: True for component A, False for B.
        If gas_con Then
            MainForm.DefInstance.lab_chem_ans_1.Text = total
        Else
            MainForm.DefInstance.lab_chem_ans_2.Text = total
        End If
        gasdiff.DefInstance.Close()
        Exit Sub
L0:
        error_pro()
    End Sub
    Private Sub gasdiff_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
        ' One dialog serves both components, so it opens empty and titled for the one chosen.
        Dim i As Integer
        If Not Visible Then Exit Sub
        Me.Text = "Diffusion Volume Contributions - Component " & IIf(gas_con, "A", "B")
        For i = 0 To 26
            Controls("_gas_d_" & i).Text = ""
        Next
    End Sub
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
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As gasdiff
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As gasdiff
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New gasdiff()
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
