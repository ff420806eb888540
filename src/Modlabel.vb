Module Modlabel

    Public Sub PicBoxlb_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PicBoxlb_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub Piccontrollb_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PictureBox1lb_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PictureBox1lb_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PictureBox1lb_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PictureBox2lb_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PictureBox2lb_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub showdatacrltlb(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub
End Module
