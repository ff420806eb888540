Partial Public Class MainForm
    Private picbox_x, picbox_y, picbox_yh, picbox_xh As Integer
    Private arrperidc As New ArrayList

    Public Sub info_chart_setup()
        Dim n As Integer
        Dim root1 As TreeNode
        set_invisible_panels()
        With treeView1
            .Visible = True
            ' Clearing first means a repeated call rebuilds the tree instead of appending a second
            ' set of chart nodes.
            .Nodes.Clear()
            ' Child order is the iCase number in Cinfocharts_Setup.
            n = .Nodes.Add(New TreeNode("Informational Charts", 1, 1))
            ' Nodes.Add returns the new node's index, which is used to fetch the root so the four
            ' charts become its children.
            root1 = .Nodes(n)
            root1.Nodes.Add(New TreeNode("Moody Diagram"))
            root1.Nodes.Add(New TreeNode("Psychrometric Chart"))
            root1.Nodes.Add(New TreeNode("Mollier Diagram (Steam)"))
            root1.Nodes.Add(New TreeNode("Generalized Compressibility Chart"))
        End With
        treeView1.Refresh()
    End Sub

    Public Sub Cinfocharts_Setup(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Dim sFilename As String = ""
        Try
            ' The root node only heads the charts.
            If sParentNode = "" Then Exit Sub
            ' Any iCase other than 0 to 3 selects no file, so the image load below fails and the
            ' Catch reports it without changing the panel.
            Select Case iCase
                Case 0
                    sFilename = "moody.png"
                Case 1
                    sFilename = "psychrometric.png"
                Case 2
                    sFilename = "mollier.png"
                Case 3
                    sFilename = "compressibility.png"
            End Select
            ' Path.Combine, as GDI+ takes the path as it is written.
            pb1.Image = Image.FromFile(System.IO.Path.Combine(Application.StartupPath, "charts", sFilename))
            ' The scroll position resets so each newly loaded chart opens at its top-left corner
            ' rather than at the previous chart's offset.
            impan.AutoScrollPosition = New Point(0, 0)
            impan.Visible = True
        Catch ex As Exception
            programissue(ex.Message.ToString, "Cinfocharts_Setup")
        End Try
    End Sub
End Class
