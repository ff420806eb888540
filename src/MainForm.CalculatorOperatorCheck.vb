Partial Public Class MainForm
    Private Const pi As Double = Math.PI
    Private trig As String
    Private do_once As Boolean

    Public Function IsOperation(ByVal op As String) As Boolean
        ' An operator, a function letter or an opening bracket: a bracket after it needs no implied "*".
        Return "*/+-^(STCEe".Contains(op)
    End Function
End Class
