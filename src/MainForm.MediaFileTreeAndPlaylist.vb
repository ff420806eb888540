' Drives the folder tree and the play list view of the main form. Tree nodes are keyed by full
' path and filled lazily: a folder gets its subfolders and media files when it is selected
' (AfterSelect) or expanded while not selected (BeforeExpand), and an "[EMPTY]" child marks a
' folder whose contents are not loaded yet. A file picked in the tree plays in
' AxWindowsMediaPlayer1 or opens in WebBrowser2, while files dropped on lstmusicplay are gathered
' in arrayfileslist and handed to addfilestolistview. The list handlers rebuild each full path as
' SubItems(3) & "\" & Text, and closing the form is checked against any rip or burn running on the
' drives named in the two drive combo boxes.
Imports AxWMPLib
Imports WMPLib

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    Private a As Integer
    ''' <summary>
    ''' Choosing an entry here passes that list name to pmusiclist.
    ''' </summary>
    Public WithEvents cmdmlists As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' Its drop-down is rebuilt from arrmuslist on each click or hover, and each entry opens that
    ''' list through mylist_Click.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its drop-down is rebuilt from arrmuslist on hover, and each entry adds the selected rows to
    ''' that list through mylistAdd_Click.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A folder node is filled with its subfolders and media files, then expanded. Any other node
    ''' is treated as a file path and, when the click flags allow it, is played or shown.
    ''' </summary>
    Private Sub treenetwork_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treenetwork.AfterSelect
        Dim ip As New TreeView
        Dim startnode As TreeNode
        Dim spos As Integer
        Dim fname, fpath, ext As String
        Dim splitfname As String()
        Dim splitfpath As String()
        Dim exisst As Boolean
        Dim arr, arr2 As New ArrayList
        Dim smallurl As Uri = Nothing

        startnode = e.Node

        Dim nditem As String = sender.selectednode.name

        Dim ipname As String = ip.Name

        exisst = False
        Try
            ' Work is done only for a collapsed node, so selecting a folder that is already open
            ' leaves its children as they are.
            If Not sender.selectednode.isexpanded Then
                ' The placeholder means the real children were never loaded, so all children are
                ' cleared before the listing is built.
                Dim foundpa As TreeNode() = e.Node.Nodes.Find("[EMPTY]", False)
                If foundpa.Length > 0 Then
                    e.Node.Nodes.Clear()
                End If

                If IsNothing(e.Node.Name) Then
                    fpath = e.Node.Text
                Else
                    fpath = e.Node.Name
                End If
                ' Every "MYPC" in the key is removed, not only a leading one, so a key such as
                ' "MYPCC:\" becomes "C:\".
                fpath = fpath.Replace("MYPC", "")

                If IO.Directory.Exists(fpath) Then

                    Try

                        For Each directory As String In System.IO.Directory.GetDirectories(fpath)

                            ' Find matches node keys only among the direct children, so a
                            ' subfolder that already has a node is not added twice.
                            Dim foundpath As TreeNode() = e.Node.Nodes.Find(directory, False)

                            If foundpath.Length = 0 Then

                                ' The last segment becomes the node text, for example
                                ' "C:\Music\Rock" gives "Rock".
                                splitfname = directory.Split("\")

                                If splitfname.Length > 0 Then
                                    fname = splitfname(splitfname.Length - 1)
                                    fpath = directory
                                Else
                                    fname = directory
                                    fpath = directory
                                End If

                                'end begin spliting paths and extensions

                                Dim newnode As TreeNode


                                ' The key is the full path, which later Find calls, the "MYPC"
                                ' lookups and the drop handler read back through Name.
                                newnode = e.Node.Nodes.Add(fpath, fname)

                                newnode.ImageIndex = 0

                                Try

                                    ' Only subfolders are probed, so a folder holding only files
                                    ' gets no placeholder and shows no expand glyph. A folder that
                                    ' cannot be read is left without one, because the error is
                                    ' swallowed.
                                    If IO.Directory.GetDirectories(directory).Length <> 0 Then
                                        newnode.Nodes.Add("[EMPTY]", "")
                                    End If

                                Catch

                                End Try

                                newnode = Nothing
                            End If


                        Next


                        ' fpath was overwritten with each subfolder in the loop above, so the
                        ' folder path is read from the node again before its files are listed.
                        If IsNothing(e.Node.Name) Then
                            fpath = e.Node.Text
                        Else
                            fpath = e.Node.Name
                        End If
                        fpath = fpath.Replace("MYPC", "")

                        '----------------------------ADD FILESLIST-----------------------------------------
                        For Each filename As String In System.IO.Directory.GetFiles(fpath)

                            splitfpath = filename.Split("\")

                            If splitfpath.Length > 0 Then
                                fname = splitfpath(splitfpath.Length - 1)
                                fpath = filename
                            Else
                                fname = filename
                                fpath = filename
                            End If

                            spos = fname.LastIndexOf(".")
                            ext = fname.Substring(spos + 1, fname.Length - (spos + 1))


                            ' begin spliting paths and extensions
                            arr = checkext(fname)

                            ' The first entry of checkext's result decides whether the file is
                            ' listed at all, and the third entry picks icon 5 or icon 8.
                            If arr(0) Then

                                Dim newnode As TreeNode

                                'make the root node.
                                newnode = e.Node.Nodes.Add(fpath, fname)
                                If arr(2) Then
                                    newnode.ImageIndex = 5
                                Else
                                    newnode.ImageIndex = 8
                                End If

                            End If


                        Next

                        ' Expanding raises BeforeExpand, but that handler skips a selected node,
                        ' so the children just added are not built a second time.
                        sender.selectednode.expand()

                    Catch er As UnauthorizedAccessException

                    End Try
                Else

                    ' Any key that is not an existing folder is handled as a file path.
                    spos = fpath.LastIndexOf(".")
                    ext = fpath.Substring(spos + 1, fpath.Length - (spos + 1))


                    ' begin spliting paths and extensions
                    arr = checkext(fpath)

                    If arr(0) Then
                        exisst = True
                    End If

                    ' The file is opened only when imouseclick or imousedclick is 1, so selecting
                    ' a node in any other way only fills folders.
                    If exisst = True And (imouseclick = 1 Or imousedclick = 1) Then
                        ' VB's And evaluates both operands, so TryCreate always runs and fills
                        ' smallurl before arr(2) is checked. When both are true the file opens in
                        ' WebBrowser2, which replaces the player on screen.
                        If Uri.TryCreate(fpath, UriKind.RelativeOrAbsolute, smallurl) And arr(2) Then
                            WebBrowser2.Navigate(smallurl)
                            If WebBrowser2.Visible = True Then
                            Else
                                WebBrowser2.Visible = True
                                AxWindowsMediaPlayer1.Visible = False
                            End If
                        Else
                            ' With iplaynow = 1 the file is also appended to the play list, and
                            ' only then is the player shown again in place of the browser.
                            AxWindowsMediaPlayer1.URL = fpath
                            If iplaynow = 1 Then
                                arr2.Add(fpath)
                                addfilestolistview(arr2)
                                If WebBrowser2.Visible = True Then
                                    WebBrowser2.Visible = False
                                    AxWindowsMediaPlayer1.Visible = True
                                End If
                            End If
                        End If

                    End If
                End If
            End If

            Exit Sub
        Catch ex As Exception
            ' Every handler reports failures through programissue, passing its own name.
            programissue(ex.Message.ToString, "treenetwork_AfterSelect")
        End Try
    End Sub

    ''' <summary>
    ''' Fills a folder node when it is expanded by the user while not selected. Files are matched
    ''' against arrextensions here instead of checkext.
    ''' </summary>
    Private Sub treenetwork_BeforeExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles treenetwork.BeforeExpand
        Dim fname, fpath, ext As String
        Dim i, spos As Integer

        Dim startnode As TreeNode
        Dim splitfname As String()
        Dim splitfpath As String()
        Dim exisst As Boolean

        i = 0

        Try

            Dim foundpa As TreeNode() = e.Node.Nodes.Find("[EMPTY]", False)
            ' Selected nodes are left to AfterSelect, which fills them and then calls Expand
            ' itself.
            If Not e.Node.IsSelected Then

                ' Only a node that still holds the placeholder is cleared, so a folder expanded
                ' again keeps the children it already has.
                If foundpa.Length > 0 Then
                    e.Node.Nodes.Clear()
                End If

                If IsNothing(e.Node.Name) Then
                    fpath = e.Node.Text
                Else
                    fpath = e.Node.Name
                End If
                fpath = fpath.Replace("MYPC", "")

                If IO.Directory.Exists(fpath) Then

                    Try

                        For Each directory As String In System.IO.Directory.GetDirectories(fpath)

                            Dim foundpath As TreeNode() = e.Node.Nodes.Find(directory, False)

                            If foundpath.Length = 0 Then

                                splitfname = directory.Split("\")

                                If splitfname.Length > 0 Then
                                    fname = splitfname(splitfname.Length - 1)
                                    fpath = directory
                                Else
                                    fname = directory
                                    fpath = directory
                                End If

                                'end begin spliting paths and extensions

                                Dim newnode As TreeNode


                                newnode = e.Node.Nodes.Add(fpath, fname)
                                ' New subfolders take the parent's check state, so checking a
                                ' folder before it is loaded also marks what loads later. Tag
                                ' keeps a copy of that state.
                                newnode.Checked = e.Node.Checked
                                newnode.Tag = newnode.Checked

                                newnode.ImageIndex = 0

                                Try

                                    If IO.Directory.GetDirectories(directory).Length <> 0 Then
                                        newnode.Nodes.Add("[EMPTY]", "")
                                    End If

                                Catch

                                End Try

                                newnode = Nothing

                            End If

                        Next


                        If IsNothing(e.Node.Name) Then
                            fpath = e.Node.Text
                        Else
                            fpath = e.Node.Name
                        End If
                        fpath = fpath.Replace("MYPC", "")

                        '----------------------------ADD FILESLIST-----------------------------------------
                        For Each filename As String In System.IO.Directory.GetFiles(fpath)

                            splitfpath = filename.Split("\")

                            If splitfpath.Length > 0 Then
                                fname = splitfpath(splitfpath.Length - 1)
                                fpath = filename
                            Else
                                fname = filename
                                fpath = filename
                            End If

                            spos = fname.LastIndexOf(".")
                            ' ext is the text after the last dot, for example "song.MP3" gives
                            ' spos 4 and ext "MP3", which becomes "mp31" in the test below. A name
                            ' with no dot gives spos -1, so the whole name is used.
                            ext = fname.Substring(spos + 1, fname.Length - (spos + 1))


                            ' begin spliting paths and extensions

                            For i = 0 To arrextensions.Length - 1

                                ' Unlike AfterSelect, files are matched against arrextensions
                                ' (entries end in the "1" of a ticked type) and all get icon 1.
                                If ext.ToLower & "1" = arrextensions(i) Then

                                    Dim newnode As TreeNode

                                    newnode = e.Node.Nodes.Add(fpath, fname)
                                    ' File nodes are not given the parent's check state, so Tag
                                    ' records the default unchecked value.
                                    newnode.Tag = newnode.Checked

                                    newnode.ImageIndex = 1
                                    ' The loop stops at the first match, so each file is added
                                    ' only once.
                                    Exit For
                                End If

                            Next

                        Next

                    Catch er As UnauthorizedAccessException

                    End Try

                End If

            End If


        Catch ex As Exception
            programissue(ex.Message.ToString, "treenetwork_BeforeExpand")
        End Try

    End Sub

    ''' <summary>
    ''' Setting Checked on a child raises AfterCheck for that child as well, so the new state
    ''' cascades through every loaded descendant. This includes "[EMPTY]" placeholders.
    ''' </summary>
    Private Sub treenetwork_AfterCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treenetwork.AfterCheck
        For Each node As TreeNode In e.Node.Nodes

            node.Checked = e.Node.Checked
        Next
    End Sub


    Private Sub treenetwork_AfterExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treenetwork.AfterExpand

    End Sub

    Private Sub mainform_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim icdrom As IWMPCdrom = Nothing
        Dim icdburn As IWMPCdromBurn
        Dim icdrip As IWMPCdromRip = Nothing
        Dim confirmation As Integer

        icdburn = Nothing
        confirmation = 0

        ' The last character of the combo text is dropped before the drive lookup, so a text such
        ' as "E:\" is looked up as "E:".
        If ToolStripcmdcdrom.Text.Length > 0 Then
            icdrom = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1))
            ' The same drive object is used through its rip interface to read ripState.
            icdrip = icdrom
            If IsNothing(icdrom) = False Then
                If icdrip.ripState = WMPRipState.wmprsRipping Then
                    ' Yes stops the rip and lets the form close, and No cancels the close.
                    confirmation = MsgBox("You are currently Ripping/Burning a CDRom are you sure you want to exit ?", MsgBoxStyle.YesNo)
                    Select Case confirmation
                        Case MsgBoxResult.Yes
                            icdrip.stopRip()
                            e.Cancel = False
                            Exit Select

                        Case MsgBoxResult.No
                            e.Cancel = True
                    End Select
                End If
            End If
        End If

        If ToolStripcmdburncd.Text.Length > 0 Then
            ' A text containing "Select" means no burn drive has been picked, so no check is made.
            If ToolStripcmdburncd.Text.Contains("Select") = False Then
                icdburn = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1))
                If IsNothing(icdburn) = False Then
                    ' Both burning and erasing count as busy, and the burn answer is written to
                    ' e.Cancel after the rip answer. When both prompts appear, the burn answer
                    ' decides.
                    If icdburn.burnState = WMPBurnState.wmpbsBurning Or icdburn.burnState = WMPBurnState.wmpbsErasing Then
                        confirmation = MsgBox("You are currently Ripping/Burning a CDRom are you sure you want to exit ?", MsgBoxStyle.YesNo)
                        Select Case confirmation
                            Case MsgBoxResult.Yes
                                icdburn.stopBurn()
                                e.Cancel = False
                                Exit Select

                            Case MsgBoxResult.No
                                e.Cancel = True
                        End Select
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub lstmusicplay_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstmusicplay.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Only Explorer file drops and dragged tree nodes are accepted. Anything else, including a row
    ''' dragged from this list, gets no drop effect.
    ''' </summary>
    Private Sub lstmusicplay_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstmusicplay.DragEnter
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = System.Windows.Forms.DragDropEffects.All
            ElseIf e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then
                e.Effect = System.Windows.Forms.DragDropEffects.All
            Else
                e.Effect = System.Windows.Forms.DragDropEffects.None
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "lstmusicplay_DragEnter")
        End Try
    End Sub

    ''' <summary>
    ''' Collects paths from a dropped tree node or from Explorer files into arrayfileslist, and then
    ''' adds them to the play list in one call.
    ''' </summary>
    Private Sub lstmusicplay_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstmusicplay.DragDrop
        Dim arr As New ArrayList
        Dim i As Integer = 0
        Dim exis As Boolean
        Dim path As String

        Try

            ' The files from this drop are gathered in arrayfileslist, so earlier contents are
            ' cleared first.
            arrayfileslist.Clear()

            Cursor.Current = Cursors.WaitCursor

            If (e.Data.GetDataPresent(GetType(TreeNode))) Then

                Dim nods As TreeNode = e.Data.GetData(GetType(TreeNode))

                ' Tree nodes built here are keyed by their full path, so Name gives the file or
                ' folder to add.
                path = nods.Name

                If IO.Directory.Exists(path) Then
                    getfileslist(path, True)
                ElseIf IO.File.Exists(path) Then
                    ' A single file from the tree is added only when the first entry of checkext's
                    ' result is true.
                    arr = checkext(path)
                    If arr(0) Then
                        arrayfileslist.Add(path)
                    End If
                Else

                    ' For a node whose key is neither a file nor a folder, its children are tried
                    ' by their Text instead of their Name.
                    For Each ndsc As TreeNode In nods.Nodes
                        If IO.File.Exists(ndsc.Text) Then
                            arrayfileslist.Add(ndsc.Text)
                        ElseIf IO.Directory.Exists(ndsc.Text) Then
                            getfileslist(ndsc.Text, True)
                        End If

                        For Each ndsc1 As TreeNode In ndsc.Nodes
                        Next

                    Next
                End If

            Else
                ' Files dropped from Explorer are added without the checkext test, while dropped
                ' folders go through getfileslist.
                Dim files() As String = e.Data.GetData("FileDrop", False)
                For i = 0 To files.Length - 1

                    If IO.File.Exists(files(i)) Then
                        arrayfileslist.Add(files(i))
                    ElseIf IO.Directory.Exists(files(i)) Then
                        getfileslist(files(i), True)
                    End If

                Next

            End If

            ' addfilestolistview is called only when something was found, and the shared list is
            ' emptied again afterwards.
            If arrayfileslist.Count > 0 Then
                addfilestolistview(arrayfileslist)
                arrayfileslist.Clear()
            End If

            Cursor.Current = Cursors.Arrow

        Catch ex As Exception
            programissue(ex.Message.ToString, "lstmusicplay_DragDrop")
        End Try
    End Sub

    Public Sub lstmusicplay_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lstmusicplay.ItemDrag
        ' DoDragDrop blocks until the drag ends. A ListViewItem is not a format that
        ' lstmusicplay_DragEnter accepts, so it cannot be dropped back onto this list.
        Me.DoDragDrop(e.Item, DragDropEffects.Move)
        Dim msg As String = Nothing
        msg += e.Item.name.ToString
    End Sub

    Private Sub lstmusicplay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstmusicplay.DoubleClick
        Dim i As Integer
        Dim filen As String = ""
        Dim fpath As String = ""

        Try

            If lstmusicplay.SelectedItems.Count > 0 Then
                ' Each pass overwrites filen and fpath, so only the last selected row is played.
                For i = 0 To lstmusicplay.SelectedItems.Count - 1
                    filen = lstmusicplay.SelectedItems(i).Text
                    fpath = lstmusicplay.SelectedItems(i).SubItems(3).Text

                Next
                ' The row's folder and file name are joined, for example "C:\Music" and "a.mp3"
                ' give "C:\Music\a.mp3".
                AxWindowsMediaPlayer1.URL = fpath & "\" & filen
            End If


        Catch ex As Exception
            programissue(ex.Message.ToString, "lstmusicplay_DoubleClick")
        End Try
    End Sub


    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim arrmus As New ArrayList
        Dim li As ListViewItem
        Dim filen As String = ""

        Try

            With AxWindowsMediaPlayer1

                ' Rows are read in their current display order, so the play order follows any
                ' sorting that has been applied.
                For Each li In lstmusicplay.Items
                    arrmus.Add(li.SubItems(3).Text & "\" & li.Text)
                Next


                playmusiclist(arrmus)


            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripMenuItem1_Click")
        End Try
    End Sub

    Private Sub PlaySelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlaySelectedToolStripMenuItem.Click
        Dim i As Integer
        Dim filen As String = ""
        Dim fpath As String = ""
        Dim arr As New ArrayList

        Try

            ' Nothing happens when no row is selected, and the selected rows are passed to
            ' playmusiclist in order.
            If lstmusicplay.SelectedItems.Count > 0 Then
                For i = 0 To lstmusicplay.SelectedItems.Count - 1
                    filen = lstmusicplay.SelectedItems(i).Text
                    fpath = lstmusicplay.SelectedItems(i).SubItems(3).Text

                    arr.Add(fpath & "\" & filen)
                Next

                playmusiclist(arr)
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "PlaySelectedToolStripMenuItem_Click")
        End Try
    End Sub

    ''' <summary>
    ''' The order is toggled on any column click. ListView's built-in sorting compares only the item
    ''' text, which is the file name.
    ''' </summary>
    Private Sub lstmusicplay_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstmusicplay.ColumnClick
        Try
            If lstmusicplay.Sorting = SortOrder.Ascending Then
                Me.lstmusicplay.Sorting = SortOrder.Descending
            Else
                Me.lstmusicplay.Sorting = SortOrder.Ascending
            End If

            lstmusicplay.Sort()
        Catch ex As Exception
            programissue(ex.Message.ToString, "lstmusicplay_ColumnClick")
        End Try
    End Sub

    Private Sub cmdmlists_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmlists.SelectedIndexChanged
        Dim ipp As ToolStripComboBox
        Dim str As String

        Try
            ipp = cmdmlists
            ' Removing the selected list (Mono raises this event then) leaves nothing to play.
            If IsNothing(ipp.SelectedItem) Then Exit Sub
            str = ipp.SelectedItem.ToString

            pmusiclist(str)
        Catch ex As Exception
            programissue(ex.Message.ToString, "SelectedIndexChanged")
        End Try
    End Sub


    ''' <summary>
    ''' Handles both Click and MouseHover, so the list names are current whenever the menu is
    ''' opened.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click, ToolStripMenuItem6.MouseHover
        Dim itemMenu As New ToolStripMenuItem
        Dim str As String
        Dim i As Integer

        Try
            i = 0
            ' Clearing drops the old entries along with their handlers, so each rebuild attaches
            ' exactly one Click handler to each new entry.
            ToolStripMenuItem6.DropDownItems.Clear()
            For Each str In arrmuslist
                ToolStripMenuItem6.DropDownItems.Add(str)
                ' Add appends at the end, so index i is the entry just added.
                AddHandler ToolStripMenuItem6.DropDownItems(i).Click, AddressOf mylist_Click
                i = i + 1
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripMenuItem6_Click")
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub mylist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' ToolStripItem.ToString returns the item's Text, which is the list name the menu was
            ' built from.
            Dim str As String = sender.ToString

            pmusiclist(str)
        Catch ex As Exception
            programissue(ex.Message.ToString, "mylist_Click")
        End Try
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Rebuilds the add-to-list drop-down in the same way as ToolStripMenuItem6, but only on hover,
    ''' and routes clicks to mylistAdd_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Hoover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.MouseHover
        Dim itemMenu As New ToolStripMenuItem
        Dim str As String
        Dim i As Integer

        Try
            i = 0
            ToolStripMenuItem3.DropDownItems.Clear()
            For Each str In arrmuslist
                ToolStripMenuItem3.DropDownItems.Add(str)
                AddHandler ToolStripMenuItem3.DropDownItems(i).Click, AddressOf mylistAdd_Click
                i = i + 1
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripMenuItem3_Hoover")
        End Try

    End Sub

    Public Sub mylistAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer
        Dim filen As String = ""
        Dim fpath As String = ""
        Dim arr As New ArrayList
        Dim musiclistname As String

        Try

            ' The clicked menu entry's text is the name of the target list.
            musiclistname = sender.ToString

            If lstmusicplay.SelectedItems.Count > 0 Then
                For i = 0 To lstmusicplay.SelectedItems.Count - 1
                    filen = lstmusicplay.SelectedItems(i).Text
                    fpath = lstmusicplay.SelectedItems(i).SubItems(3).Text

                    arr.Add(fpath & "\" & filen)
                Next

            End If

            ' Addplaymusiclist is called even when no row is selected, in which case it receives
            ' an empty list.
            Addplaymusiclist(musiclistname, arr)
        Catch ex As Exception
            programissue(ex.Message.ToString, "mylistAdd_Click")
        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Try
            ' The playlist-name form is shown modally, so this menu stays blocked until that
            ' dialog closes.
            My.Forms.frmplaylistname.ShowDialog()
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripMenuItem4_Click")
        End Try
    End Sub

    Private Sub FromPlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromPlayToolStripMenuItem.Click
        Dim i As Integer
        Dim filen As String = ""
        Dim fpath As String = ""
        Dim arr As New ArrayList


        Try
            If lstmusicplay.SelectedItems.Count > 0 Then
                ' Removing a selected row shrinks SelectedItems, so the loop runs from the last
                ' index down and the lower indices stay valid.
                For i = lstmusicplay.SelectedItems.Count - 1 To 0 Step -1
                    filen = lstmusicplay.SelectedItems(i).Text
                    fpath = lstmusicplay.SelectedItems(i).SubItems(3).Text

                    ' The rows are recorded in arrdontplay and taken off the screen only, and the
                    ' saved music lists are not changed.
                    arrdontplay.Add(fpath & "\" & filen)
                    lstmusicplay.SelectedItems(i).Remove()

                Next
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "FromPlayToolStripMenuItem_Click")
        End Try

    End Sub

    Private Sub FromMusicListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromMusicListToolStripMenuItem.Click
        Dim i As Integer
        Dim filen As String = ""
        Dim fpath As String = ""
        Dim arr As New ArrayList
        Dim removed As New ArrayList
        Dim j As Integer

        Try

            If lstmusicplay.SelectedItems.Count > 0 Then
                For j = 0 To lstmusicplay.SelectedItems.Count - 1
                    filen = lstmusicplay.SelectedItems(j).Text
                    fpath = lstmusicplay.SelectedItems(j).SubItems(3).Text

                    arrdontplay.Add(fpath & "\" & filen)
                    removed.Add(fpath & "\" & filen)
                    ' Row indices are stored so the rows can be removed after every path has been
                    ' read.
                    arr.Add(lstmusicplay.SelectedItems(j).Index)
                Next
                ' Only the rows selected now leave the music list; arrdontplay also holds the
                ' earlier removals from play only.
                removeplaymusiclist(removed)

                ' Sorting and then reversing removes rows from the highest index down, for example
                ' 5, 2, 7 become 7, 5, 2, so no earlier removal shifts a later index.
                arr.Sort()
                arr.Reverse()
                For Each i In arr
                    lstmusicplay.Items(i).Remove()
                Next
                lstmusicplay.Refresh()
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "FromMusicListToolStripMenuItem_Click")
        End Try
    End Sub


    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)

    End Sub


End Class
