Partial Public Class MainForm

    Public Sub ToolStripButton2pastegraph_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToolStripButton2printgraph_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToolStripButton1graphprintpreview_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToolStripButton2graphprintpage_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub paste_data(ByVal icase As Integer, ByVal data As String)
        Throw New NotImplementedException()
    End Sub
End Class
