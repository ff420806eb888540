''' <summary>
''' Builds in code a 700 by 500 window, centred on its parent, whose only control is a rich text box
''' that fills it. Because txtrichbox is Friend, other code in the program can set its text.
''' </summary>
Public Class frmviewsource
    Inherits System.Windows.Forms.Form
    Friend WithEvents txtrichbox As System.Windows.Forms.RichTextBox

    Public Sub New()
        MyBase.New()
        ' A plain window holding the source text of a web page.
        txtrichbox = New System.Windows.Forms.RichTextBox
        txtrichbox.Name = "txtrichbox"
        txtrichbox.Dock = DockStyle.Fill
        Me.Controls.Add(txtrichbox)
        Me.Name = "frmviewsource"
        Me.Text = "View Source"
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
