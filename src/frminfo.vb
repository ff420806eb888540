' Information on the item the player holds; MainForm.play_current_item_info fills the fields.
Public Class frminfo

    Private Sub frminfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainForm.DefInstance.play_current_item_info()
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
