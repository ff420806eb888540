Partial Public Class MainForm
    Private Const pi As Double = Math.PI
    Private trig As String
    Private do_once As Boolean

    Public Function EvaluateExp(ByVal Expression As String, ByRef Result As Double, ByVal OffSet As Short, ByVal ObjSrc As Object, ByVal ObjDes As Object) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function IsOperation(ByVal op As String) As Boolean
        Throw New NotImplementedException()
    End Function
End Class
