Partial Public Class MainForm

    Public Sub search_chemdat(ByVal file As String, ByVal item As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub chem_prop_calculations(ByVal topic As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub chemical_setup(ByVal kind As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Cchemical_Setup(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Throw New NotImplementedException()
    End Sub
End Class
