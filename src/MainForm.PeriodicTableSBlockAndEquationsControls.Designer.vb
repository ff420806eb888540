Partial Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    Public WithEvents zr As System.Windows.Forms.Label
    Public WithEvents y As System.Windows.Forms.Label
    Public WithEvents ti1 As System.Windows.Forms.Label
    Public WithEvents sc As System.Windows.Forms.Label
    Public WithEvents ra As System.Windows.Forms.Label
    Public WithEvents lbb As System.Windows.Forms.Label
    Public WithEvents ba As System.Windows.Forms.Label
    Public WithEvents cs As System.Windows.Forms.Label
    Public WithEvents sr As System.Windows.Forms.Label
    Public WithEvents rb As System.Windows.Forms.Label
    Public WithEvents ca As System.Windows.Forms.Label
    Public WithEvents lbk As System.Windows.Forms.Label
    Public WithEvents mg As System.Windows.Forms.Label
    Public WithEvents na As System.Windows.Forms.Label
    Public WithEvents be As System.Windows.Forms.Label
    Public WithEvents li As System.Windows.Forms.Label
    Public WithEvents lbw As System.Windows.Forms.Label
    Public WithEvents lbsb As System.Windows.Forms.Label
    Public WithEvents lbpsi As System.Windows.Forms.Label
    Public WithEvents lbuuo As System.Windows.Forms.Label
    Public WithEvents lbuus As System.Windows.Forms.Label
    Public WithEvents lblv As System.Windows.Forms.Label
    Public WithEvents lbuup As System.Windows.Forms.Label
    Public WithEvents lbfl As System.Windows.Forms.Label
    Public WithEvents lbuut As System.Windows.Forms.Label
    Public WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Chk_Lab_equs10 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs9 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs8 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs7 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs6 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs5 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs4 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs3 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs2 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Lab_equs1 As System.Windows.Forms.CheckBox
    Public WithEvents Frame2_truss As System.Windows.Forms.GroupBox
    Friend WithEvents _dis_x_2_chk_2 As System.Windows.Forms.CheckBox
    Friend WithEvents _dis_x_1_chk_1 As System.Windows.Forms.CheckBox
    Friend WithEvents _dis_x_0_chk_0 As System.Windows.Forms.CheckBox
    Friend WithEvents _Lab_an_5_chk_5 As System.Windows.Forms.CheckBox
    Friend WithEvents _Lab_an_4_chk_4 As System.Windows.Forms.CheckBox
    Friend WithEvents _Lab_an_3_chk_3 As System.Windows.Forms.CheckBox
    Friend WithEvents _Lab_an_2_chk_2 As System.Windows.Forms.CheckBox
    Friend WithEvents _Lab_an_1_chk_1 As System.Windows.Forms.CheckBox
    Friend WithEvents _Lab_an_0_chk_0 As System.Windows.Forms.CheckBox
    Friend WithEvents _L7_5_chk_5 As System.Windows.Forms.CheckBox
    Friend WithEvents _L7_4_chk_4 As System.Windows.Forms.CheckBox
End Class
