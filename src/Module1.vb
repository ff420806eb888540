''' <summary>
''' Shares, across modules, the name of the label whose text is being typed.
''' </summary>
Module Module1
    Public seditctlrname As String
End Module
