Public NotInheritable Class frmaboutregversion

    Private Sub frmaboutregversion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rtxt_instr.Text = "Unregistered Version is being used - Nag Screen. Purchases can be made on the from the Website http://www.evrerel.com/purpage.aspx"

    End Sub

    ''' <summary>
    ''' Raised when a detected link in the notice text is clicked.
    ''' </summary>
    Private Sub rtxt_instr_TextLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles rtxt_instr.LinkClicked
        Try
            launchie(e.LinkText)
        Catch ex As Exception
            ' If the shell cannot open the link, the address is shown for manual entry.
            MsgBox("Couldn't open default web browser, directly open your web browser and visit:  " & e.LinkText, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
