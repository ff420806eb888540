Module genfunctions

    Public Sub programissue(ByVal msg As String, ByVal where As String)
        ' The error report: what went wrong and in which routine.
        MsgBox("An error has occurred in " & where & " : " & msg & vbCrLf & "If this problem persists, contact NorvaRix Software Design and quote this message.", MsgBoxStyle.Exclamation, program_name)
    End Sub

    ' Sets up the media tab on its first opening: player buttons and settings, CD drives and music lists.
    Public Sub genMain()
        Dim sdrive As String
        Try
            With MainForm.DefInstance
                .toolstripav.ImageList = .ImageList2
                ' The stop image also marks the tab as set up.
                .ToolStripavstop.ImageIndex = 10
                .ToolStripavplay.ImageIndex = 4
                .AxWindowsMediaPlayer1.settings.autoStart = (iautostart = 1)
                .ToolStripPBvolume.Value = .AxWindowsMediaPlayer1.settings.volume * .ToolStripPBvolume.Maximum \ 100
                .joinplayerbars()

                ' Drives are listed as their specifier and a "\"; the burn list starts on its prompt.
                .numDrives = .AxWindowsMediaPlayer1.cdromCollection.count
                .ToolStripcmdcdrom.Items.Clear()
                .ToolStripcmdburncd.Items.Clear()
                .ToolStripcmdburncd.Items.Add("Select Drive")
                For i As Integer = 0 To .numDrives - 1
                    sdrive = .AxWindowsMediaPlayer1.cdromCollection.Item(i).driveSpecifier & "\"
                    .ToolStripcmdcdrom.Items.Add(sdrive)
                    .ToolStripcmdburncd.Items.Add(sdrive)
                Next
                .ToolStripcmdburncd.SelectedIndex = 0
                If .numDrives > 0 Then .ToolStripcmdcdrom.SelectedIndex = 0
                frmdisprogress.mediaProgressBar1.Value = 50

                ' The music lists kept on disk, then the Play Now view: the stored Play Now list, or
                ' the default music list when the settings ask to fill Play Now with it.
                arrmuslist.Clear()
                .cmdmlists.Items.Clear()
                If IO.Directory.Exists(Application.StartupPath & "\musiclists") Then
                    For Each sfile As String In IO.Directory.GetFiles(Application.StartupPath & "\musiclists", "*.m3u")
                        sdrive = IO.Path.GetFileNameWithoutExtension(sfile)
                        If sdrive <> .sdefplaylist And sdrive <> .sdefburnlist Then
                            arrmuslist.Add(sdrive)
                            .cmdmlists.Items.Add(sdrive)
                        End If
                    Next
                End If
                .lstmusicplay.Items.Clear()
                If iplaynow = 1 And arrmuslist.Contains(regdlist) Then
                    .clearremoveplaylist(.sdefplaylist, False)
                    .addfilestolistview(.musiclistfiles(regdlist))
                Else
                    Dim arrplaynow As ArrayList = .musiclistfiles(.sdefplaylist)
                    .clearremoveplaylist(.sdefplaylist, False)
                    .addfilestolistview(arrplaynow)
                End If
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "genMain")
        End Try
    End Sub

    ' Fills the media tree and the burn tree with a Disk Drives node holding the computer's drives
    ' (read when opened), then the media tree with the user's own nodes kept by GetAllNodes_savefile.
    Public Sub filltreenetwork()
        Dim drivesnode, newnode As TreeNode
        Try
            With MainForm.DefInstance
                For Each tree As TreeView In New TreeView() {.treenetwork, .treeburn}
                    drivesnode = tree.Nodes.Add("Disk Drives", "Disk Drives")
                    For Each sdrive As String In Environment.GetLogicalDrives()
                        newnode = drivesnode.Nodes.Add(sdrive, sdrive)
                        newnode.Nodes.Add("[EMPTY]", "")
                    Next
                    drivesnode.Expand()
                Next
                loadtreenodes(.treenetwork)
            End With
            frmdisprogress.mediaProgressBar1.Value = 100
        Catch ex As Exception
            programissue(ex.Message.ToString, "filltreenetwork")
        End Try
    End Sub

    ' Adds to a tree the nodes that GetAllNodes_savefile kept in the file named after it, beside the
    ' program: one node a line, as level, key and text separated by tabs.
    Public Sub loadtreenodes(ByVal tree As TreeView)
        Dim sfile As String = Application.StartupPath & "\" & tree.Name & ".txt"
        Dim parents As New List(Of TreeNode)
        Dim fields() As String
        Dim ilevel As Integer
        If Not IO.File.Exists(sfile) Then Exit Sub
        For Each sline As String In IO.File.ReadAllLines(sfile)
            fields = sline.Split(CChar(vbTab))
            If fields.Length = 3 AndAlso Integer.TryParse(fields(0), ilevel) AndAlso ilevel <= parents.Count Then
                If parents.Count > ilevel Then parents.RemoveRange(ilevel, parents.Count - ilevel)
                If ilevel = 0 Then
                    parents.Add(tree.Nodes.Add(fields(1), fields(2)))
                Else
                    parents.Add(parents(ilevel - 1).Nodes.Add(fields(1), fields(2)))
                End If
            End If
        Next
    End Sub

    ' Fills the web tree with the bookmarks kept by GetAllNodes_savefile. The first root holds the
    ' recent visits (webfunctions), so an empty tree starts with that node.
    Public Sub Webfilltreenetwork()
        Try
            With MainForm.DefInstance
                loadtreenodes(.Treewebview)
                If .Treewebview.Nodes.Count = 0 Then .Treewebview.Nodes.Add("Recent Visits", "Recent Visits")
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "Webfilltreenetwork")
        End Try
    End Sub
End Module
