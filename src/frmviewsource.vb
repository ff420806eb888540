Public Class frmviewsource
    Inherits System.Windows.Forms.Form
    Friend WithEvents txtrichbox As System.Windows.Forms.RichTextBox

    Public Sub New()
        Throw New NotImplementedException()
    End Sub
End Class
