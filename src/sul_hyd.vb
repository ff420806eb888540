Option Strict Off
Option Explicit On
Friend Class sul_hyd
    Inherits System.Windows.Forms.Form

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim total As Double
        On Error GoTo error_handler

        ' Each field counts only when Val reads a positive number; blank, zero or negative fields
        ' add nothing. For example, 2 in _comp_con_32 adds 2 × 44.8 = 89.6.
        If Val(_comp_con_32.Text) > 0 Then total = total + CDbl(_comp_con_32.Text) * CDbl(44.8)
        If Val(_comp_con_33.Text) > 0 Then total = total + CDbl(_comp_con_33.Text) * CDbl(33.49)
        If Val(_comp_con_34.Text) > 0 Then total = total + CDbl(_comp_con_34.Text) * CDbl(14.65)

        ' The sum goes to the main form's label as text; if no field counted, it shows 0.
        MainForm.DefInstance.lab_chem_ans_6.Text = CStr(total)

        DefInstance.Close()
        Exit Sub
' A failed CDbl, such as on "5abc", lands here and skips both the result and the close.
error_handler: error_pro()
    End Sub
End Class
