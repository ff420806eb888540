Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Management
Imports Microsoft.Win32
Imports System.Math
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports WMPLib
Imports AxWMPLib
Imports System.Runtime.InteropServices.Marshal

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom
    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class bind to these controls through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents _L7_3_chk_3 As System.Windows.Forms.CheckBox
    Friend WithEvents _L7_2_chk_2 As System.Windows.Forms.CheckBox
    Friend WithEvents _L7_1_chk_1 As System.Windows.Forms.CheckBox
    Friend WithEvents _L7_0_chk_0 As System.Windows.Forms.CheckBox
    Public WithEvents _distr_5 As System.Windows.Forms.CheckBox
    Public WithEvents txt_x6 As System.Windows.Forms.TextBox
    Public WithEvents txt_a6 As System.Windows.Forms.TextBox
    Public WithEvents txt_f6 As System.Windows.Forms.TextBox
    Public WithEvents y1d As System.Windows.Forms.TextBox
    Public WithEvents yd As System.Windows.Forms.TextBox
    Public WithEvents tcal As System.Windows.Forms.Button
    Public WithEvents _distr_4 As System.Windows.Forms.CheckBox
    Public WithEvents _distr_3 As System.Windows.Forms.CheckBox
    Public WithEvents txt_x5 As System.Windows.Forms.TextBox
    Public WithEvents txt_a5 As System.Windows.Forms.TextBox
    Public WithEvents txt_f5 As System.Windows.Forms.TextBox
    Public WithEvents txt_x4 As System.Windows.Forms.TextBox
    Public WithEvents txt_a4 As System.Windows.Forms.TextBox
    Public WithEvents txt_f4 As System.Windows.Forms.TextBox
    Public WithEvents txt_x3 As System.Windows.Forms.TextBox
    Public WithEvents txt_a3 As System.Windows.Forms.TextBox
    Public WithEvents txt_f3 As System.Windows.Forms.TextBox
    Public WithEvents txt_x2 As System.Windows.Forms.TextBox
    Public WithEvents txt_a2 As System.Windows.Forms.TextBox
    Public WithEvents txt_f2 As System.Windows.Forms.TextBox
    Public WithEvents txt_x1 As System.Windows.Forms.TextBox
    Public WithEvents txt_a1 As System.Windows.Forms.TextBox
    Public WithEvents txt_f1 As System.Windows.Forms.TextBox
    Public WithEvents _dis_x_5 As System.Windows.Forms.Label
    Public WithEvents _dis_x_4 As System.Windows.Forms.Label
    Public WithEvents _dis_x_3 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Windows Forms and the Windows Media Player COM controls need a single-threaded apartment,
    ''' which this attribute gives the entry point. sargs is not read.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main(ByVal sargs() As String)
        Dim by As Boolean = True
        Dim unlock1 As String
        Dim unlock2 As String
        Dim unlock3 As String
        Dim unlock4 As String
        ' Only element 0 is used, and it carries the edition into program_val.
        Dim labprev(2) As String
        Dim m As Byte
        ' Built first. Because Main is declared in MainForm, New makes this form the default
        ' instance that DefInstance returns.
        Dim main_form As New MainForm
        Dim onstart As Boolean = False
        Dim objreg As Microsoft.Win32.RegistryKey = Nothing
        Dim cset As Byte
        Dim install_date As String
        Dim reg_value2 As String
        Dim reg_value3 As String
        Dim strinfo As String
        Dim rupdate As String
        Dim runreg As String
        ReDim labprev(2)
        Try
            ' These shared values are set before anything else runs. chk_user reads reg_key and
            ' chemchkjk, and the window titles use program_name and reg_version.
            reg_key = "SOFTWARE\NorvaRix Software Design\DataPro"
            reg_num = "$11010mun#01101"
            reg_version = "8.5"
            unlock1 = "1$876tyg01100"
            unlock2 = "$19087ght01111"
            unlock3 = "0$ok_done01001"
            unlock4 = "11max_ok00101"
            numsr = "X@111$0111XYCVB10101XX"
            program_name = "DataPro"
            helpfilename = "\chwch.chm"
            chemchkjk = "DAPR81212015"

            ' The title is later compared as a whole string, so its wording must match in every
            ' place that builds it.
            main_form.Text = program_name & "V " & reg_version & " - Unregistered"
            str1 = "DDFAD"
            str2 = "XFDDA"
            str3 = "1001A"
            str4 = "A#DD1"
            strinfo = "DFXX1"
            labprev(0) = "2"


            Call setup_windows()
            Call cleardisplayres()
            changecolorback()
            changefontsize()
            ' With "2", the tab handler opens data files, chemical data and charts but refuses
            ' equations, external programs, PROSIM and the designer.
            program_val = labprev(0)
            frmabout.DefInstance.Label1.Text = program_name & "V " & reg_version

            numsr = str1 & str2 & str3 & str4 & strinfo


            Try
                ' The key is opened writable so that the unitstr value can be written below. A
                ' missing key makes OpenSubKey return Nothing, and the first GetValue then throws.
                objreg = Registry.LocalMachine.OpenSubKey(reg_key, True)

                ' Each GetValue falls back to its second argument when the value is absent, so a
                ' fresh key reads an issue count of 1.
                install_date = objreg.GetValue("installdate", Date.Today)
                reg_value2 = objreg.GetValue("rnum", reg_num)
                reg_value3 = objreg.GetValue("version", reg_version)
                cset = objreg.GetValue("issue", "1")
                block = objreg.GetValue("chemstart", "XX10101AFD1FF010")
                backup = objreg.GetValue("cstart", "AF10100FFD1FF011")
                goo = objreg.GetValue("set", "FF1010AAD1FF101")
                cstart = objreg.GetValue("start", "EE1010AFF1FF101")
                crnum = objreg.GetValue("regnum", "CC1010AFD1FA101")
                rupdate = objreg.GetValue("rupdate", "CC10101AFF1FF101")
                runreg = objreg.GetValue("runreg", "DD1010AFD1FA101")

                Dim vNames() As String = objreg.GetValueNames
                Dim vName As String
                Dim unitsetok As Boolean = False

                ' unitstr is written only when no value of that name exists, so any setting
                ' already stored is kept.
                For Each vName In vNames
                    If vName = "unitstr" Then
                        unitsetok = True
                    End If
                Next
                If unitsetok = False Then
                    objreg.SetValue("unitstr", "0.0000E+00")

                End If
                strunit_set = objreg.GetValue("unitstr", "0.0000")
            Catch When objreg Is Nothing
                MsgBox(program_name & " can not continue due to incorrect system settings. This program must be run with Administration Rights. Notify NorvaRix Software Design www.evrerel.example")
                End
            End Try
            If Not IsNothing(objreg) Then
                objreg.Close()

            End If


            ' A registered copy is one whose cstart value, read into backup, equals chemchkjk.
            If backup = chemchkjk Then
                onstart = True
            End If

            ' Unregistered starts are counted in issue. With the default of 1, the first nineteen
            ' starts see 1 to 19 and each writes one more, so the twentieth start reads 20 and
            ' meets this check.
            If onstart = False And cset >= 20 Then
                MsgBox("Trial period is now over. Please purchase the product to continue to use the product. For details visit http://www.evrerel.example")

                frmpass.DefInstance.ShowDialog()
                ' frmpass's outcome is read only from main_form's title. Unless the title now says
                ' Registered, the process ends.
                If main_form.Text = program_name & "V " & reg_version & " - Registered" Then
                    onstart = True
                Else
                    End
                End If
            End If
            ' Registration through frmpass sets onstart, so that start skips the count and takes
            ' the registered branch.
            If onstart = False Then

                Try

                    objreg = Registry.LocalMachine.OpenSubKey(reg_key, True)
                    m = cset + 1
                    objreg.SetValue("issue", m)
                    objreg.Close()
                Catch When objreg Is Nothing
                    MsgBox(program_name & " can not continue due to incorrect system settings. Notify NorvaRix Software Design www.evrerel.example")
                    End
                End Try

                ' The splash and about dialogs are modal, so the main form appears only after both
                ' close.
                installdate = install_date
                frmsplash.DefInstance.Lab_date.Text = installdate
                frmsplash.DefInstance.ShowDialog()
                frmaboutregversion.ShowDialog()


                ' ShowDialog keeps Main here until the form closes, and the program ends after
                ' that.
                main_form.ShowDialog()
                Exit Sub
            ElseIf onstart = by Then
                Try
                    ' The key is only opened and closed here. If it is gone, Close on Nothing
                    ' throws and the filter below ends the program.
                    objreg = Registry.LocalMachine.OpenSubKey(reg_key, True)
                    objreg.Close()
                Catch When objreg Is Nothing
                    MsgBox(program_name & " can not continue due to incorrect system settings. Notify NorvaRix Software Design www.evrerel.example")
                    End
                End Try

                ' The title and bol_register are set only after the key check has passed.
                main_form.Text = program_name & "V " & reg_version & " - Registered"
                bol_register = True
                Try
                    main_form.ShowDialog()
                Catch ex As Exception
                    programissue(ex.Message.ToString, "shared sub main")
                End Try
                Exit Sub

            Else
                Exit Sub
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "shared sub main")
        End Try

    End Sub

    ''' <summary>
    ''' Returns the stored form, building a new one when there is none or it has been disposed. The
    ''' flag set around the constructor makes New store itself.
    ''' </summary>
    Public Shared Property DefInstance() As MainForm
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New MainForm()
                m_InitializingDefInstance = False
            End If
            ' Assigning to the property name sets the getter's return value.
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As MainForm)
            ' Lets other code install a different form as the default instance, or Nothing so that
            ' the next read builds a new one.
            m_vb6FormDefInstance = value
        End Set
    End Property

    Public Sub New()
        MyBase.New()

        MouseDownweb = False
        mySelectedNode = New System.Windows.Forms.TreeNode()
        ' Nothing for these structures gives their empty values, a zero size and the point (0, 0).
        TabTarget = Nothing
        m_PanStartPoint = Nothing
        m_X1 = 0
        m_Y1 = 0
        m_X2 = 0
        m_Y2 = 0
        m_point = False
        oDeltaX = 0
        oDeltaY = 0
        cltrpumpcounter = 0
        arrpump = New System.Collections.ArrayList()
        pro_path = ""
        m_MouseIsDown = False
        ' 500 is only the starting capacity, and the builder grows past it.
        sb = New System.Text.StringBuilder(500)

        ' Only the first MainForm built becomes the default instance, and only if DefInstance is
        ' building it or MainForm holds the entry point. Later forms leave it unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' Any exception from this check is ignored, and the form is then not stored as
                    ' the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Friend WithEvents ComboBox_units As System.Windows.Forms.ComboBox
    Friend WithEvents picbox_equations As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_equ2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ5 As System.Windows.Forms.TextBox


End Class
