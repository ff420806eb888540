Partial Public Class MainForm

    Public Sub check_boxes_forces(ByVal ctrl As Control, ByVal box As Object)
        Throw New NotImplementedException()
    End Sub

    Public Sub removechks(ByVal bclear As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub equation_solvers_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_equations(ByVal text As String, ByVal parentIndex As Integer, ByVal childIndex As Integer, ByVal sender As Object)
        Throw New NotImplementedException()
    End Sub
End Class
