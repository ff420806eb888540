''' <summary>
''' Asks for a display name and passes it to MainForm.DefInstance.SaveIEFavourite, closing
''' afterwards. A blank name shows a message and keeps the dialog open.
''' </summary>
Public Class frmiedialogfavs

    Private Sub btnsaveiebookmarks_Click(sender As System.Object, e As System.EventArgs) Handles btnsaveiebookmarks.Click
        If Not txtiedisplaynamefavs.Text = "" Then
            MainForm.DefInstance.SaveIEFavourite(txtiedisplaynamefavs.Text)
            Me.Close()
        Else
            MsgBox("A blank name is not acceptable!!")
        End If
    End Sub

    Private Sub btncanceliebookmarks_Click(sender As System.Object, e As System.EventArgs) Handles btncanceliebookmarks.Click
        Me.Close()
    End Sub
End Class
