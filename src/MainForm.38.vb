Partial Public Class MainForm

    Public Sub units_solutions(ByVal value As Double, ByVal factor As Double)
        Throw New NotImplementedException()
    End Sub

    Public Sub units_check()
        Throw New NotImplementedException()
    End Sub

    Public Sub units_label(ByVal unit As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_units()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_units_options(ByVal quantity As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub unitsset_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_unitset()
        Throw New NotImplementedException()
    End Sub
End Class
