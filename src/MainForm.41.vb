Partial Public Class MainForm
    Private picbox_x, picbox_y, picbox_yh, picbox_xh As Integer
    Private arrperidc As New ArrayList

    Public Sub info_chart_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub Cinfocharts_Setup(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Throw New NotImplementedException()
    End Sub
End Class
