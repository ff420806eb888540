Public Class processsettings
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Throw New NotImplementedException()
    End Sub
End Class
