Module genfunctions

    Public Sub programissue(ByVal msg As String, ByVal where As String)
        ' The error report: what went wrong and in which routine.
        MsgBox("An error has occurred in " & where & " : " & msg & vbCrLf & "If this problem persists, contact NorvaRix Software Design and quote this message.", MsgBoxStyle.Exclamation, program_name)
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
