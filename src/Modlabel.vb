Module Modlabel
    ' Handlers of the text labels on the PROSIM canvas and on the chemical designer page.

    Public Sub PicBoxlb_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A click selects the labels: each draws its border until the canvas is clicked.
        MainForm.DefInstance.mDrawRectlb = True
        sender.Invalidate()
    End Sub

    Public Sub PicBoxlb_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        sender.Cursor = Cursors.Default
    End Sub

    Public Sub Piccontrollb_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        If MainForm.DefInstance.mDrawRectlb Then
            e.Graphics.DrawRectangle(Pens.Black, 0, 0, sender.Width - 1, sender.Height - 1)
        End If
    End Sub

    Public Sub PictureBox1lb_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        sender.BringToFront()
        sender.Cursor = Cursors.Hand
    End Sub

    Public Sub PictureBox1lb_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Dragging with a button down moves the label with the mouse.
        MainForm.DefInstance.editlabel_MouseMove(sender, e)
    End Sub

    Public Sub PictureBox1lb_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' The canvas repaints its shapes where the label was dragged over them.
        sender.Cursor = Cursors.Default
        sender.Parent.Invalidate()
    End Sub

    Public Sub PictureBox2lb_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        ' Text dropped on a label becomes its text.
        sender.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

    Public Sub PictureBox2lb_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Public Sub showdatacrltlb(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A double-click opens the page's typing box over the label with its text; Return or
        ' Escape there writes the text back to the label named in seditctlrname.
        Dim txt As TextBox
        If sender.Parent Is MainForm.DefInstance.tabchemdesigner Then
            txt = MainForm.DefInstance.txchemtyping
        Else
            txt = MainForm.DefInstance.txttyping
        End If
        txt.Top = sender.Top
        txt.Left = sender.Left
        txt.Text = sender.Text
        txt.Visible = True
        txt.ReadOnly = False
        txt.BringToFront()
        txt.Focus()
        sender.Text = ""
        seditctlrname = sender.Name
    End Sub

    Public Sub addlabelhandlers(ByVal lblnew As Label)
        ' The drag-drop, double-click, move and paint handlers of a PROSIM or designer label.
        AddHandler lblnew.MouseDoubleClick, AddressOf Modlabel.showdatacrltlb
        AddHandler lblnew.MouseDown, AddressOf Modlabel.PictureBox1lb_MouseDown
        AddHandler lblnew.DragEnter, AddressOf Modlabel.PictureBox2lb_DragEnter
        AddHandler lblnew.DragDrop, AddressOf Modlabel.PictureBox2lb_DragDrop
        AddHandler lblnew.MouseMove, AddressOf Modlabel.PictureBox1lb_MouseMove
        AddHandler lblnew.MouseUp, AddressOf Modlabel.PictureBox1lb_MouseUp
        AddHandler lblnew.Paint, AddressOf Modlabel.Piccontrollb_Paint
        AddHandler lblnew.MouseLeave, AddressOf Modlabel.PicBoxlb_MouseLeave
        AddHandler lblnew.MouseClick, AddressOf Modlabel.PicBoxlb_MouseClick
    End Sub
End Module
