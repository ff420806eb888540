''' <summary>
''' Form that shows an unregistered-version notice in a rich text box, passes any clicked link in
''' that text to launchie, and closes when Button1 is clicked.
''' </summary>
Public NotInheritable Class frmaboutregversion

    Private Sub frmaboutregversion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The web address in this text is what the LinkClicked handler below receives when the box
        ' detects it as a link.
        rtxt_instr.Text = "Unregistered Version is being used - Nag Screen. Purchases can be made on the from the Website http://www.evrerel.com/purpage.aspx"

    End Sub

    ''' <summary>
    ''' Raised when a detected link in the notice text is clicked.
    ''' </summary>
    Private Sub rtxt_instr_TextLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles rtxt_instr.LinkClicked
        ' e.LinkText holds only the clicked link's text, not the whole notice.
        launchie(e.LinkText)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
