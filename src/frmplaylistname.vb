Public Class frmplaylistname
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Throw New NotImplementedException()
    End Sub
End Class
