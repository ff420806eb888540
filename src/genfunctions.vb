Module genfunctions

    Public Sub programissue(ByVal msg As String, ByVal where As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub genMain()
        Throw New NotImplementedException()
    End Sub

    Public Sub filltreenetwork()
        Throw New NotImplementedException()
    End Sub

    Public Sub Webfilltreenetwork()
        Throw New NotImplementedException()
    End Sub
End Module
