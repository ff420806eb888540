' Drives the rip and burn tabs: tab switching, two folder trees (treeburn and treedrives) and the
' two list views they feed (lstvwburn and vwriptrackslist). Each tree is filled lazily: a folder
' node is keyed by its full path and gets a hidden "[EMPTY]" child when it has subfolders, and
' that child is swapped for real contents when the node is first selected or expanded. Dragging a
' tree node, or files from the shell, onto a list view collects paths in the shared
' arrayfileslist, mostly through getfileslist, then passes them to addfilestoBurnview or
' addfilestoRipview. Each handler reports unexpected errors through programissue along with its
' own name.
Imports WMPLib
Imports System.IO
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' WithEvents is what lets the Handles TabControl1.SelectedIndexChanged clause below attach to
    ''' this control.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    ''' <summary>
    ''' Runs on every tab change and checks the bmediaplayer flag each time, so the rip and burn
    ''' buttons are re-enabled or disabled to match whenever tab 1 or 2 is shown.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        Select Case TabControl1.SelectedIndex
            ' Tabs 1 and 2 share the Windows Media Player check; only the instruction number shown
            ' afterwards differs between them.
            Case 1, 2
                If bmediaplayer = False Then
                    MsgBox("Windows Media Player is not installed, so can not rip or burn CD's", MsgBoxStyle.Critical)
                    Me.ToolStriprip.Enabled = False
                    Me.ToolStripburn.Enabled = False
                Else
                    Me.ToolStriprip.Enabled = True
                    Me.ToolStripburn.Enabled = True
                End If

                ' Tab 1 shows instruction 23 and tab 2 shows instruction 24; an empty second
                ' argument is passed both times.
                If TabControl1.SelectedIndex = 1 Then

                    displayinstructions(23, "")
                Else
                    displayinstructions(24, "")
                End If

            ' Tab 0 calls webfunctions(19) and then shows instruction 22; any other index falls
            ' through the Select and does nothing.
            Case 0

                webfunctions(19)
                displayinstructions(22, "")
        End Select
    End Sub


    ''' <summary>
    ''' Loads a burn-tree folder when it is selected while still collapsed: subfolders are added
    ''' first and files after them, and then the node is expanded. Child keys are full paths, so a
    ''' folder that was already loaded is not duplicated. Unlike treedrives, every file is added
    ''' here, with no extension filter.
    ''' </summary>
    Private Sub treeburn_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeburn.AfterSelect

        Dim treeselect As System.Windows.Forms.TreeNode
        treeselect = e.Node
        Dim selectednode As String
        selectednode = sender.selectednode.name
        Dim newtreeview2 As New System.Windows.Forms.TreeView
        Dim selecteddirectorydata1 As String
        selecteddirectorydata1 = newtreeview2.Name
        Dim foundpath As Boolean = False
        Dim arrayext As New ArrayList
        Dim arrayrtn As New ArrayList
        Dim currentfile As String
        Dim dotposi As Integer
        Dim pathname As String
        Dim extension As String
        Dim currentdirectory As String
        Dim commonpath As String
        Dim currentfilepath As String
        Dim subdirectoryname As String
        Dim childnode As System.Windows.Forms.TreeNode
        Dim arraysplit() As String
        Dim selnodes() As TreeNode
        Try
            ' An expanded node is already loaded, so selecting it again does no disk work.
            If Not (sender.selectednode.isexpanded) Then

                ' The "[EMPTY]" placeholder only marks a folder with unread subfolders. It is
                ' cleared before real children are added, so it never shows beside them. If a node
                ' has no placeholder, its existing children are kept, and the Find checks below
                ' skip those children.
                selnodes = e.Node.Nodes.Find("[EMPTY]", False)
                If selnodes.Length > 0 Then
                    e.Node.Nodes.Clear()
                End If

                ' The node key holds the full path given to Nodes.Add; the displayed text is used
                ' only when Name is Nothing.
                If IsNothing(e.Node.Name) Then
                    currentdirectory = e.Node.Text
                Else
                    currentdirectory = e.Node.Name
                End If

                ' A leading "PC" is removed before the path is tested with Directory.Exists; "PC"
                ' elsewhere in the path is part of a folder name and stays.
                If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)
                ' A key that is not an existing folder, such as a file node, is left alone without
                ' an error.
                If (Directory.Exists(currentdirectory)) Then
                    Try
                        ' Subfolders are processed before files, so folders come first among the
                        ' children in enumeration order.
                        For Each currentfilepath In Directory.GetDirectories(currentdirectory)
                            ' Find matches on the node key, which is the full path, so a subfolder
                            ' that is already present is skipped. For example, a second load of
                            ' C:\Music does not add C:\Music\Rock again.
                            selnodes = e.Node.Nodes.Find(currentfilepath, False)
                            If selnodes.Length = 0 Then
                                ' The text shown is the last path segment. For example,
                                ' "C:\Music\Rock" splits into "C:", "Music" and "Rock", so the
                                ' node shows "Rock" while its key keeps the whole path.
                                arraysplit = currentfilepath.Split("\")
                                If arraysplit.Length > 0 Then
                                    subdirectoryname = arraysplit((arraysplit.Length - 1))
                                    commonpath = currentfilepath
                                Else
                                    subdirectoryname = currentfilepath
                                    commonpath = currentfilepath
                                End If

                                childnode = e.Node.Nodes.Add(commonpath, subdirectoryname)
                                childnode.ImageIndex = 0

                                Try
                                    ' Nothing converts to 0 when compared with an Integer, so the
                                    ' placeholder is added only when the subfolder has subfolders
                                    ' of its own. Without it, the node would show no expand sign.
                                    ' An access error on that subfolder is swallowed, so the node
                                    ' is still added, just without a placeholder.
                                    If Directory.GetDirectories(currentfilepath).Length <> Nothing Then
                                        childnode.Nodes.Add("[EMPTY]", "")
                                    End If
                                Catch ex As Exception
                                End Try
                                childnode = Nothing
                            End If
                        Next


                        ' Recomputed from the same node, so this yields the same folder path as
                        ' above and the files come from the folder whose subfolders were just
                        ' listed.
                        If IsNothing(e.Node.Name) Then
                            currentdirectory = e.Node.Text
                        Else
                            currentdirectory = e.Node.Name
                        End If

                        If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)
                        For Each currentfile In Directory.GetFiles(currentdirectory)

                            arraysplit = currentfile.Split("\")
                            If arraysplit.Length > 0 Then

                                pathname = arraysplit((arraysplit.Length - 1))
                                commonpath = currentfile
                            Else
                                pathname = currentfile
                                commonpath = currentfile
                            End If

                            dotposi = pathname.LastIndexOf(".")
                            extension = pathname.Substring(dotposi + 1, pathname.Length - (dotposi + 1))

                            arrayext = checkext(pathname)
                            ' A file node uses the same key scheme as a folder node (full path as
                            ' key, name as text), so the Find check stops a repeated selection
                            ' from adding the file twice.
                            If e.Node.Nodes.Find(commonpath, False).Length = 0 Then
                                childnode = e.Node.Nodes.Add(commonpath, pathname)
                                childnode.ImageIndex = 31
                                childnode.Expand()
                            End If
                        Next
                        ' The node is expanded only after its children are in place. That
                        ' expansion raises BeforeExpand, which skips loading because this node is
                        ' now selected.
                        sender.selectednode.expand()
                    Catch ex As UnauthorizedAccessException
                    End Try
                End If
            End If

        Catch ex As Exception
            ' An UnauthorizedAccessException from a protected folder is caught by the inner Try
            ' and leaves whatever children were already added; only other exceptions reach this
            ' report.
            programissue(ex.Message.ToString(), "treeburn_AfterSelect")
        End Try
    End Sub

    ''' <summary>
    ''' Loads a burn-tree folder when it is expanded through its expand sign rather than by
    ''' selection. It uses the same placeholder, key and duplicate rules as treeburn_AfterSelect.
    ''' </summary>
    Private Sub treeburn_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles treeburn.BeforeExpand
        Dim commonpath As String
        Dim currentfile As String
        Dim currentdirectory As String
        Dim subdirectoryname As String
        Dim currentfilepath As String
        Dim childnode As System.Windows.Forms.TreeNode
        Dim arraysplit() As String
        Dim pathname As String
        Dim selnodes() As System.Windows.Forms.TreeNode
        Try


            selnodes = e.Node.Nodes.Find("[EMPTY]", False)
            ' A selected node is skipped because AfterSelect has already loaded it and calls
            ' Expand itself. This keeps the same folder from being read twice in one gesture.
            If Not e.Node.IsSelected Then
                If selnodes.Length > 0 Then
                    e.Node.Nodes.Clear()
                End If

                If IsNothing(e.Node.Name) Then
                    currentdirectory = e.Node.Text
                Else
                    currentdirectory = e.Node.Name
                End If

                If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)
                If (Directory.Exists(currentdirectory)) Then
                    Try

                        For Each currentfilepath In Directory.GetDirectories(currentdirectory)

                            selnodes = e.Node.Nodes.Find(currentfilepath, False)
                            If selnodes.Length = 0 Then
                                arraysplit = currentfilepath.Split("\")
                                If arraysplit.Length > 0 Then
                                    subdirectoryname = arraysplit((arraysplit.Length - 1))
                                    commonpath = currentfilepath
                                Else
                                    subdirectoryname = currentfilepath
                                    commonpath = currentfilepath
                                End If

                                childnode = e.Node.Nodes.Add(commonpath, subdirectoryname)
                                childnode.ImageIndex = 0

                                Try
                                    ' As in AfterSelect, the placeholder goes only on a subfolder
                                    ' that has subfolders. An access error there only drops the
                                    ' placeholder.
                                    If Directory.GetDirectories(currentfilepath).Length <> Nothing Then
                                        childnode.Nodes.Add("[EMPTY]", "")
                                    End If
                                Catch ex As Exception
                                End Try
                                childnode = Nothing

                            End If

                        Next


                        If IsNothing(e.Node.Name) Then
                            currentdirectory = e.Node.Text
                        Else
                            currentdirectory = e.Node.Name
                        End If

                        If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)
                        For Each currentfile In Directory.GetFiles(currentdirectory)

                            arraysplit = currentfile.Split("\")
                            If arraysplit.Length > 0 Then

                                pathname = arraysplit((arraysplit.Length - 1))
                                commonpath = currentfile
                            Else
                                pathname = currentfile
                                commonpath = currentfile
                            End If

                            ' Every file is added here too, with image index 31 like files added
                            ' on selection. Unlike AfterSelect, the node is not expanded.
                            If e.Node.Nodes.Find(commonpath, False).Length = 0 Then
                                childnode = e.Node.Nodes.Add(commonpath, pathname)
                                childnode.ImageIndex = 31
                            End If
                        Next
                    Catch ex As UnauthorizedAccessException
                    End Try
                End If

            End If

        Catch ex As Exception
            programissue(ex.Message.ToString(), "treeburn_BeforeExpand")
        End Try
    End Sub


    ''' <summary>
    ''' The dragged tree node is the drag data, so lstvwburn_DragEnter accepts it through its
    ''' TreeNode format check. The drag is started on lstvwburn with the Move effect.
    ''' </summary>
    Public Sub treeburn_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles treeburn.ItemDrag
        lstvwburn.DoDragDrop(e.Item, System.Windows.Forms.DragDropEffects.Move)

    End Sub

    ''' <summary>
    ''' Offering Move keeps the cursor valid while a drag started from this tree passes back over
    ''' it.
    ''' </summary>
    Public Sub treeburn_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeburn.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub


    ''' <summary>
    ''' Intentionally empty, so the effect chosen in DragEnter stays in force while dragging over
    ''' the tree.
    ''' </summary>
    Public Sub treeburn_Dragover(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeburn.DragOver
        Exit Sub
    End Sub

    ''' <summary>
    ''' Setting Checked on each child raises AfterCheck for that child, so a tick spreads down
    ''' through every loaded level. Children that have not been loaded yet are not affected.
    ''' </summary>
    Private Sub treeburn_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeburn.AfterCheck
        Dim node As System.Windows.Forms.TreeNode
        For Each node In e.Node.Nodes
            node.Checked = e.Node.Checked
        Next

    End Sub

    ''' <summary>
    ''' Accepts shell file drops and dragged TreeNode objects with every effect; any other data is
    ''' refused, so DragDrop sees only these two kinds.
    ''' </summary>
    Private Sub lstvwburn_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstvwburn.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            ElseIf e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then
                e.Effect = DragDropEffects.All
            Else
                e.Effect = DragDropEffects.None
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString(), "lstvwburn_DragEnter")
        End Try
    End Sub
    ''' <summary>
    ''' Turns a drop on the burn list into file paths in arrayfileslist and passes them to
    ''' addfilestoBurnview. A dropped tree node is resolved from its key, and a shell drop from its
    ''' path array; folders are expanded through getfileslist with False as the second argument.
    ''' </summary>
    Private Sub lstvwburn_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstvwburn.DragDrop
        Dim dragfiles As New ArrayList
        Dim eachnod As Integer = 0
        Dim topname As String
        Dim currentnode As System.Windows.Forms.TreeNode
        Dim childnode As System.Windows.Forms.TreeNode
        Dim grandchild As System.Windows.Forms.TreeNode
        Dim fileList() As [String]

        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' arrayfileslist is shared with getfileslist, which appends to it. It is cleared first
            ' so that paths left over from an earlier drop are not added again.
            arrayfileslist.Clear()
            If e.Data.GetDataPresent(GetType(System.Windows.Forms.TreeNode)) Then

                currentnode = CType(e.Data.GetData(GetType(System.Windows.Forms.TreeNode)), System.Windows.Forms.TreeNode)

                ' A tree node key is a full path, so it can be tested directly as a folder or a
                ' file.
                topname = currentnode.Name

                If Directory.Exists(topname) Then

                    getfileslist(topname, False)
                ElseIf File.Exists(topname) Then
                    arrayfileslist.Add(topname)
                Else

                    ' Runs when the key is neither a folder nor a file; the node's children are
                    ' then tried by their displayed text instead of their keys.
                    For Each childnode In currentnode.Nodes
                        If File.Exists(childnode.Text) Then
                            arrayfileslist.Add(childnode.Text)
                        ElseIf Directory.Exists(childnode.Text) Then

                            getfileslist(childnode.Text, False)
                        End If

                        For Each grandchild In childnode.Nodes

                        Next
                    Next
                End If
            Else

                ' A shell drop holds a string array of full paths. Files are added as they are,
                ' and folders are expanded through getfileslist.
                fileList = e.Data.GetData("FileDrop", False)

                For x As Integer = 0 To fileList.Length - 1
                    If File.Exists(fileList(x)) Then
                        arrayfileslist.Add(fileList(x))
                    ElseIf Directory.Exists(fileList(x)) Then
                        getfileslist(fileList(x), False)
                    End If
                Next
            End If
            ' The list view and the count display are updated only when something was collected,
            ' so an empty drop leaves the burn list unchanged.
            If arrayfileslist.Count > 0 Then
                addfilestoBurnview(arrayfileslist)
                burnfilesamountdisplay()
                arrayfileslist.Clear()
            End If
            Cursor.Current = System.Windows.Forms.Cursors.Arrow
        Catch ex As Exception
            programissue(ex.Message.ToString(), "lstvwburn_DragDrop")
        End Try
    End Sub
    ''' <summary>
    ''' Starts a Move drag of the list item from the form. DoDragDrop blocks until the drop
    ''' finishes, so the lines after it run only once the drag is over.
    ''' </summary>
    Public Sub lstvwburn_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lstvwburn.ItemDrag

        DoDragDrop(e.Item, DragDropEffects.Move)
        Dim theitem As String = Nothing
        theitem &= e.Item.name.ToString
    End Sub

    ''' <summary>
    ''' Loads a rip-tree folder when it is selected while collapsed, in the same way as
    ''' treeburn_AfterSelect. In addition, the parent's tick is copied to each new child, and only
    ''' files that pass checkext are added. Each child's Tag holds its check state at the time it is
    ''' added.
    ''' </summary>
    Private Sub treedrives_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treedrives.AfterSelect

        Dim treeselect As System.Windows.Forms.TreeNode
        treeselect = e.Node
        Dim selectednode As String
        selectednode = sender.selectednode.name
        Dim newtreeview2 As New System.Windows.Forms.TreeView
        Dim selecteddirectorydata1 As String
        selecteddirectorydata1 = newtreeview2.Name
        Dim foundpath As Boolean = False
        Dim arrayext As New ArrayList
        Dim arrayrtn As New ArrayList
        Dim currentfile As String
        Dim dotposi As Integer
        Dim pathname As String
        Dim extension As String
        Dim currentdirectory As String
        Dim commonpath As String
        Dim currentfilepath As String
        Dim subdirectoryname As String
        Dim childnode As System.Windows.Forms.TreeNode
        Dim arraysplit() As String
        Dim selnodes() As TreeNode
        Try
            If Not (sender.selectednode.isexpanded) Then

                selnodes = e.Node.Nodes.Find("[EMPTY]", False)
                If selnodes.Length > 0 Then
                    e.Node.Nodes.Clear()
                End If

                If IsNothing(e.Node.Name) Then
                    currentdirectory = e.Node.Text
                Else
                    currentdirectory = e.Node.Name
                End If

                If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)
                If (Directory.Exists(currentdirectory)) Then
                    Try
                        For Each currentfilepath In Directory.GetDirectories(currentdirectory)
                            selnodes = e.Node.Nodes.Find(currentfilepath, False)
                            If selnodes.Length = 0 Then
                                arraysplit = currentfilepath.Split("\")
                                If arraysplit.Length > 0 Then
                                    subdirectoryname = arraysplit((arraysplit.Length - 1))
                                    commonpath = currentfilepath
                                Else
                                    subdirectoryname = currentfilepath
                                    commonpath = currentfilepath
                                End If

                                childnode = e.Node.Nodes.Add(commonpath, subdirectoryname)
                                ' New subfolders take the parent's check state, because AfterCheck
                                ' reached only the children that existed when the parent was
                                ' ticked.
                                childnode.Checked = e.Node.Checked
                                ' Tag keeps the check state as it was when the node was created.
                                ' File nodes store their own default state because nothing copies
                                ' the parent tick to them.
                                childnode.Tag = childnode.Checked
                                childnode.ImageIndex = 0


                                Try
                                    If Directory.GetDirectories(currentfilepath).Length <> Nothing Then
                                        childnode.Nodes.Add("[EMPTY]", "")
                                    End If
                                Catch ex As Exception
                                End Try
                                childnode = Nothing

                            End If

                        Next


                        If IsNothing(e.Node.Name) Then
                            currentdirectory = e.Node.Text
                        Else
                            currentdirectory = e.Node.Name
                        End If

                        If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)

                        For Each currentfile In Directory.GetFiles(currentdirectory)

                            arraysplit = currentfile.Split("\")
                            If arraysplit.Length > 0 Then

                                pathname = arraysplit((arraysplit.Length - 1))
                                commonpath = currentfile
                            Else
                                pathname = currentfile
                                commonpath = currentfile
                            End If


                            dotposi = pathname.LastIndexOf(".")
                            extension = pathname.Substring(dotposi + 1, pathname.Length - (dotposi + 1))

                            arrayext = checkext(pathname)
                            ' The first element returned by checkext is used as a Boolean; a file
                            ' whose result is False is left out of the tree. The Find check still
                            ' prevents duplicates.
                            If arrayext(0) AndAlso e.Node.Nodes.Find(commonpath, False).Length = 0 Then
                                childnode = e.Node.Nodes.Add(commonpath, pathname)
                                childnode.Tag = childnode.Checked
                                childnode.ImageIndex = 1
                                childnode.Expand()
                            End If

                        Next
                        ' The expansion raises treedrives_BeforeExpand, which skips this node
                        ' because it is selected, so the folder is read only once.
                        sender.selectednode.expand()
                    Catch ex As UnauthorizedAccessException
                        Exit Sub
                    End Try
                Else
                    ' Reached when the key is not a folder, for example a file node. The extension
                    ' is worked out and checkext is called on the path, but the tree is not
                    ' changed.
                    dotposi = currentdirectory.LastIndexOf(".")
                    extension = currentdirectory.Substring(dotposi + 1, currentdirectory.Length - (dotposi + 1))

                    arrayext = checkext(currentdirectory)
                End If
            End If


        Catch ex As Exception
            programissue(ex.Message.ToString(), "treedrives_AfterSelect")
        End Try
    End Sub
    ''' <summary>
    ''' Loads a rip-tree folder when it is expanded by its expand sign. Subfolders inherit the
    ''' parent tick as in AfterSelect, but files are filtered against arrextensions here instead of
    ''' through checkext.
    ''' </summary>
    Public Sub treedrives_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles treedrives.BeforeExpand
        Dim z As Integer = 0
        Dim dotposi As Integer
        Dim extension As String
        Dim commonpath As String
        Dim currentfile As String
        Dim currentdirectory As String
        Dim subdirectoryname As String
        Dim currentfilepath As String
        Dim childnode As System.Windows.Forms.TreeNode
        Dim arraysplit() As String
        Dim pathname As String
        Dim selnodes() As System.Windows.Forms.TreeNode
        Try

            selnodes = e.Node.Nodes.Find("[EMPTY]", False)
            ' A selected node is left to treedrives_AfterSelect, which has already loaded it
            ' before calling Expand.
            If Not e.Node.IsSelected Then
                If selnodes.Length > 0 Then
                    e.Node.Nodes.Clear()
                End If


                If IsNothing(e.Node.Name) Then
                    currentdirectory = e.Node.Text
                Else
                    currentdirectory = e.Node.Name
                End If

                If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)
                If (Directory.Exists(currentdirectory)) Then
                    Try
                        For Each currentfilepath In Directory.GetDirectories(currentdirectory)

                            selnodes = e.Node.Nodes.Find(currentfilepath, False)
                            If selnodes.Length = 0 Then
                                arraysplit = currentfilepath.Split("\")
                                If arraysplit.Length > 0 Then
                                    subdirectoryname = arraysplit((arraysplit.Length - 1))
                                    commonpath = currentfilepath
                                Else
                                    subdirectoryname = currentfilepath
                                    commonpath = currentfilepath
                                End If

                                childnode = e.Node.Nodes.Add(commonpath, subdirectoryname)
                                ' The parent's check state is copied onto each new subfolder, so
                                ' ticking a collapsed folder still marks subfolders that load
                                ' later.
                                childnode.Checked = e.Node.Checked
                                childnode.Tag = childnode.Checked
                                childnode.ImageIndex = 0


                                Try
                                    If Directory.GetDirectories(currentfilepath).Length <> Nothing Then
                                        childnode.Nodes.Add("[EMPTY]", "")
                                    End If
                                Catch ex As Exception
                                End Try
                                childnode = Nothing

                            End If

                        Next


                        If IsNothing(e.Node.Name) Then
                            currentdirectory = e.Node.Text
                        Else
                            currentdirectory = e.Node.Name
                        End If

                        If currentdirectory.StartsWith("PC") Then currentdirectory = currentdirectory.Substring(2)
                        For Each currentfile In Directory.GetFiles(currentdirectory)

                            arraysplit = currentfile.Split("\")
                            If arraysplit.Length > 0 Then

                                pathname = arraysplit((arraysplit.Length - 1))
                                commonpath = currentfile
                            Else
                                pathname = currentfile
                                commonpath = currentfile
                            End If


                            ' The extension is the text after the last dot; for example,
                            ' "song.MP3" gives a dot position of 4 and Substring(5, 3) returns
                            ' "MP3", which is then lowercased before comparison.
                            dotposi = pathname.LastIndexOf(".")
                            extension = pathname.Substring(dotposi + 1, pathname.Length - (dotposi + 1))

                            ' The extension with a "1" flag must equal an entry of arrextensions,
                            ' as "mp31" for a ticked mp3. Exit For stops at the first match, so
                            ' each file is added once.
                            For z = 0 To arrextensions.Length - 1
                                If extension.ToLower & "1" = arrextensions(z) AndAlso e.Node.Nodes.Find(commonpath, False).Length = 0 Then

                                    childnode = e.Node.Nodes.Add(commonpath, pathname)
                                    childnode.Tag = childnode.Checked
                                    childnode.ImageIndex = 1
                                    Exit For
                                End If
                            Next
                        Next
                    Catch ex As UnauthorizedAccessException
                        ' A protected folder ends the handler and keeps any children added before
                        ' the error.
                        Exit Sub
                    End Try
                End If

            End If

        Catch ex As Exception
            programissue(ex.Message.ToString(), "treedrives_beforeexpand")
        End Try
    End Sub


    ''' <summary>
    ''' The tree node is the drag data, so vwriptrackslist_DragEnter accepts it through its TreeNode
    ''' format check; the drag is started on vwriptrackslist.
    ''' </summary>
    Public Sub treedrives_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles treedrives.ItemDrag
        vwriptrackslist.DoDragDrop(e.Item, System.Windows.Forms.DragDropEffects.Move)

    End Sub

    Public Sub treedrives_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treedrives.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub
    Public Sub treedrives_Dragover(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treedrives.DragOver
        Exit Sub
    End Sub

    ''' <summary>
    ''' As on the burn tree, each child whose tick is set raises AfterCheck in turn, so the state
    ''' reaches every loaded descendant.
    ''' </summary>
    Private Sub treedrives_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treedrives.AfterCheck
        Dim node As System.Windows.Forms.TreeNode
        For Each node In e.Node.Nodes
            node.Checked = e.Node.Checked
        Next

    End Sub

    ''' <summary>
    ''' Accepts the same two data kinds as the burn list: shell file drops and dragged tree nodes.
    ''' </summary>
    Private Sub vwriptrackslist_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles vwriptrackslist.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            ElseIf e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then
                e.Effect = DragDropEffects.All
            Else
                e.Effect = DragDropEffects.None
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString(), "vwriptrackslist_DragEnter")
        End Try
    End Sub
    ''' <summary>
    ''' Turns a drop on the rip list into paths and passes them to addfilestoRipview. It calls
    ''' getfileslist with True as the second argument. Unlike the burn drop, it does not call
    ''' burnfilesamountdisplay.
    ''' </summary>
    Private Sub vwriptrackslist_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles vwriptrackslist.DragDrop
        Dim dragfiles As New ArrayList
        Dim eachnod As Integer = 0
        Dim topname As String
        Dim currentnode As System.Windows.Forms.TreeNode
        Dim childnode As System.Windows.Forms.TreeNode
        Dim grandchild As System.Windows.Forms.TreeNode
        Dim fileList() As [String]
        Try

            arrayfileslist.Clear()
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            If e.Data.GetDataPresent(GetType(System.Windows.Forms.TreeNode)) Then

                currentnode = CType(e.Data.GetData(GetType(System.Windows.Forms.TreeNode)), System.Windows.Forms.TreeNode)

                topname = currentnode.Name

                If Directory.Exists(topname) Then

                    ' A dropped folder node is expanded by getfileslist into arrayfileslist, with
                    ' the flag set to True.
                    getfileslist(topname, True)
                ElseIf File.Exists(topname) Then

                    ' A single file dropped from the tree is added only when the first element
                    ' returned by checkext is true. Files from a shell drop and file children
                    ' below are added without that check.
                    dragfiles = checkext(topname)
                    If dragfiles(0) Then
                        arrayfileslist.Add(topname)
                    End If
                Else

                    ' As on the burn side, this fallback handles a node whose key is neither a
                    ' folder nor a file by trying each child's displayed text as a path.
                    For Each childnode In currentnode.Nodes
                        If File.Exists(childnode.Text) Then
                            arrayfileslist.Add(childnode.Text)
                        ElseIf Directory.Exists(childnode.Text) Then

                            getfileslist(childnode.Text, True)
                        End If

                        For Each grandchild In childnode.Nodes

                        Next
                    Next
                End If
            Else

                ' Each shell path is added directly if it is a file and expanded if it is a
                ' folder. Paths that are neither are skipped.
                fileList = e.Data.GetData("FileDrop", False)
                For x As Integer = 0 To fileList.Length - 1
                    If File.Exists(fileList(x)) Then
                        arrayfileslist.Add(fileList(x))
                    ElseIf Directory.Exists(fileList(x)) Then
                        getfileslist(fileList(x), True)
                    End If
                Next
            End If
            ' The shared list is cleared after it has been handed to addfilestoRipview, so the
            ' next drop starts empty even if the clear at the top were skipped.
            If arrayfileslist.Count > 0 Then
                addfilestoRipview(arrayfileslist)
                arrayfileslist.Clear()
            End If
            Cursor.Current = System.Windows.Forms.Cursors.Arrow

        Catch ex As Exception
            programissue(ex.Message.ToString(), "vwriptrackslist_DragDrop")

        End Try
    End Sub
    ''' <summary>
    ''' Starts a Move drag of the rip list item from the form; the call blocks until the drop
    ''' completes.
    ''' </summary>
    Public Sub vwriptrackslist_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles vwriptrackslist.ItemDrag

        DoDragDrop(e.Item, DragDropEffects.Move)
        Dim theitem As String = Nothing
        theitem &= e.Item.name.ToString
    End Sub

End Class
