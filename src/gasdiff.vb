Public Class gasdiff
    Inherits System.Windows.Forms.Form

    Public Shared ReadOnly Property DefInstance() As gasdiff
        Get
            Throw New NotImplementedException()
        End Get
    End Property
End Class
