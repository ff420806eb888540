' Handlers on the main form for the CD rip and burn views, plus tree-view, browser-tab, layout and
' calculator buttons. Ripping works directly on the Windows Media Player control: a drive
' specifier taken from ToolStripcmdcdrom selects a CD-ROM object, whose playlist is flattened into
' caret-joined strings for addfilestoRipviewlist, or whose rip state is checked before stopping.
' Burning goes through cdburnfuncs, called with a numeric operation code and the drive taken from
' ToolStripcmdburncd, and refreshscreen turns its returned list into labels and the
' burndiscfreespace field. Tree selections are expanded into the shared arrayfileslist by the
' recursive getfileslist, which also adds every file's length to ltotalfilesize, so callers clear
' or zero those fields before each use.
Imports ManagedWifi
Imports System.Data.OleDb
Imports System.Array
Imports System.IO
Imports System.Security.Permissions
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports WMPLib
Imports ManagedWifi.Wlan
Imports System.Management

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements IWMPCdrom

    ''' <summary>
    ''' Hands the selected burn drive to cdburnfuncs with code 3; the returned list is kept in a
    ''' local and not read again.
    ''' </summary>
    Private Sub ToolStripbtnburnselectedburn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripbtnburnselectedburn.Click
        Dim arraydrivegather As New ArrayList

        Dim sdrivecontents As String = ""
        Dim arrrbincontents As New ArrayList


        Try

            ' The burn combo holds a placeholder containing "Select" while no drive is chosen;
            ' every cdburnfuncs call in this file is guarded this way, so the trimmed drive text
            ' is only built from a real entry.
            If ToolStripcmdburncd.Text.Contains("Select") = True Then
                ' no cd drive selected
            Else
                ' Removing the last character turns the combo entry into a drive specifier, for
                ' example "E:\" becomes "E:", the form compared against driveSpecifier in the
                ' media-change handler.
                arrrbincontents = cdburnfuncs(3, (ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1)))

            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripbtnburnselectedburn_Click")
        End Try


    End Sub

    ''' <summary>
    ''' Lists the tracks of the newly selected rip drive. Unlike ToolStripBtngetfiles_Click,
    ''' vwriptrackslist is not cleared first, so the rows it already holds are left to
    ''' addfilestoRipviewlist.
    ''' </summary>
    Private Sub ToolStripcmdcdrom_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripcmdcdrom.SelectedIndexChanged

        Dim myIWMPCdROM As IWMPCdrom
        Dim myIWMPPlaylist As IWMPPlaylist = Nothing

        Dim sdrivecontents As String = ""
        Dim lcount As Integer
        Dim arraycdfiles As New ArrayList

        ' The specifier is looked up before the Try, so empty combo text (where Remove gets a
        ' start index of -1) or a failed lookup is not routed to programissue.
        myIWMPCdROM = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier((ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1)))
        Try
            lcount = 0
            ' If no CD-ROM matched the specifier, this dereference fails and the Catch reports it.
            myIWMPPlaylist = myIWMPCdROM.Playlist
            With myIWMPPlaylist
                For lcount = 0 To .count - 1
                    ' Each track becomes one string of six caret-separated fields in a fixed
                    ' order: name, duration, Artist, genre, Rating and Style. Any consumer must
                    ' read them in that order.
                    arraycdfiles.Add(.Item(lcount).name.ToString & "^" & .Item(lcount).durationString.ToString & "^" & .Item(lcount).getItemInfo("Artist").ToString & "^" & .Item(lcount).getItemInfo("genre").ToString & "^" & .Item(lcount).getItemInfo("Rating").ToString & "^" & .Item(lcount).getItemInfo("Style").ToString)
                Next
            End With

            ' An empty disc or playlist adds nothing, which leaves the list as it was.
            If arraycdfiles.Count > 0 Then
                addfilestoRipviewlist(arraycdfiles)
            End If

            myIWMPCdROM = Nothing
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripcmdcdrom_SelectedIndexChanged")
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the rip list from the drive selected in ToolStripcmdcdrom, replacing its rows only
    ''' when the disc reports tracks.
    ''' </summary>
    Private Sub ToolStripBtngetfiles_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtngetfiles.Click
        Dim myIWMPCdROM As IWMPCdrom
        Dim myIWMPPlaylist As IWMPPlaylist = Nothing

        Dim sdrivecontents As String = ""
        Dim lcount As Integer
        Dim arraycdfiles As New ArrayList

        ' As in the selection handler, the specifier lookup sits outside the Try and needs
        ' non-empty combo text.
        myIWMPCdROM = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier((ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1)))
        Try
            lcount = 0
            myIWMPPlaylist = myIWMPCdROM.Playlist
            With myIWMPPlaylist

                ' The clear happens only when the playlist has at least one item, so an empty or
                ' unreadable disc leaves the previous track list visible rather than blanking it.
                If .count > 0 Then
                    vwriptrackslist.Items.Clear()
                End If

                For lcount = 0 To .count - 1
                    ' Builds the same six-field caret string as the selection handler, so both
                    ' paths feed addfilestoRipviewlist identical data.
                    arraycdfiles.Add(.Item(lcount).name.ToString & "^" & .Item(lcount).durationString.ToString & "^" & .Item(lcount).getItemInfo("Artist").ToString & "^" & .Item(lcount).getItemInfo("genre").ToString & "^" & .Item(lcount).getItemInfo("Rating").ToString & "^" & .Item(lcount).getItemInfo("Style").ToString)
                Next

            End With

            If arraycdfiles.Count > 0 Then
                addfilestoRipviewlist(arraycdfiles)
            End If

            myIWMPCdROM = Nothing
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripBtngetfiles_Click")
        End Try

    End Sub
    ''' <summary>
    ''' Ticks every row in the rip list. Checked rows presumably mark the tracks to rip.
    ''' </summary>
    Private Sub ToolStripBtnselectallfiles_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnselectallfiles.Click

        Dim lstViewitem As New ListViewItem

        For Each lstViewitem In vwriptrackslist.Items
            lstViewitem.Checked = True
        Next

    End Sub

    ''' <summary>
    ''' Unticks the rip list; only rows that are currently checked are written to.
    ''' </summary>
    Private Sub ToolStripBtnclearallselected_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnclearallselected.Click
        Dim lstViewitem As New ListViewItem

        For Each lstViewitem In vwriptrackslist.Items
            If lstViewitem.Checked = True Then
                lstViewitem.Checked = False
            End If
        Next

    End Sub
    ''' <summary>
    ''' Items.Clear drops the rows, and ListView.Clear then also removes the column headers, so the
    ''' view is left with neither rows nor columns.
    ''' </summary>
    Private Sub ToolStripBtnclearlistfiles_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnclearlistfiles.Click
        vwriptrackslist.Items.Clear()
        vwriptrackslist.Clear()
    End Sub

    ''' <summary>
    ''' Starts ripping through the shared playstuff_Click routine with argument 0.
    ''' </summary>
    Private Sub ToolStripBtnripfiles_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnripfiles.Click
        playstuff_Click(0)
    End Sub

    ''' <summary>
    ''' Stops an active rip on the drive selected in ToolStripcmdcdrom after asking the user to
    ''' confirm.
    ''' </summary>
    Private Sub ToolStripBtnstopripping_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnstopripping.Click
        Dim myIWMPCdROM As IWMPCdrom
        Dim myIWMPControls As IWMPControls = AxWindowsMediaPlayer1.Ctlcontrols
        Dim myIWMPControls3 As IWMPControls3 = myIWMPControls
        Dim lval As Integer

        myIWMPCdROM = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier((ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1)))

        Dim mycdromrip As IWMPCdromRip
        ' The CD-ROM object is converted to IWMPCdromRip by a late-bound interface cast. Like the
        ' drive lookup, this runs before the Try.
        mycdromrip = myIWMPCdROM

        Try
            ' Only a rip in progress triggers the prompt; in any other rip state the click does
            ' nothing.
            If mycdromrip.ripState = WMPRipState.wmprsRipping Then
                lval = MsgBox("Are you sure you want to stop ripping ?", MsgBoxStyle.YesNo, "Ripping in progress")
                ' MsgBox returns a MsgBoxResult, stored here as an Integer and compared with Yes.
                If lval = MsgBoxResult.Yes Then
                    mycdromrip.stopRip()
                    ' resetripvalues runs only after stopRip has been called, so rip state is
                    ' reset only for a rip the user chose to stop.
                    resetripvalues()
                End If
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripBtnstopripping_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the playlist context menu over the tab control with three entries hidden that do not
    ''' apply here.
    ''' </summary>
    Private Sub ToolStripBtnmusiclistmenu_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnmusiclistmenu.Click

        ToolStripMenuItem5.Visible = False
        PlaySelectedToolStripMenuItem.Visible = False
        statsStripMenuItem11.Visible = False

        ' Show takes coordinates relative to TabControl1, so the offset used is TabControl1's own
        ' Location value.
        mnuplaylistview.Show(Me.TabControl1, Me.TabControl1.Location.X, Me.TabControl1.Location.Y)
        mnuplaylistview.BringToFront()
    End Sub

    Private Sub ToolStripBtnstopburn_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnstopburn.Click

        Dim mydrives As New ArrayList

        If ToolStripcmdburncd.Text.Contains("Select") = True Then
            ' no cd drive selected
        Else
            ' Code 4 to cdburnfuncs for the selected burn drive; the returned list is not used.
            mydrives = cdburnfuncs(4, (ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1)))
        End If

    End Sub

    Private Sub btnejectcd_Click(sender As System.Object, e As System.EventArgs) Handles btnejectcd.Click
        Dim mydrives As New ArrayList

        If ToolStripcmdburncd.Text.Contains("Select") = True Then
            ' no cd drive selected
        Else
            ' Code 8 to cdburnfuncs for the selected burn drive, behind the same placeholder
            ' guard.
            mydrives = cdburnfuncs(8, (ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1)))
        End If

    End Sub
    Private Sub btnerasecd_Click(sender As System.Object, e As System.EventArgs) Handles btnerasecd.Click

        Dim mydrives As New ArrayList
        If ToolStripcmdburncd.Text.Contains("Select") = True Then
            ' no cd drive selected
        Else
            ' Code 0 to cdburnfuncs for the selected burn drive; nothing checks the result.
            mydrives = cdburnfuncs(0, (ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1)))
        End If

    End Sub

    Private Sub ToolStripcmdburncd_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripcmdburncd.SelectedIndexChanged
        ' Any change of burn drive reloads the disc details, free space and progress bars.
        refreshscreen()
    End Sub
    ''' <summary>
    ''' Enables or disables the burn controls as one group, usually around a long operation.
    ''' </summary>
    Public Sub refreshcontrols(ByVal bvalue As Boolean)

        btnejectcd.Enabled = bvalue
        ToolStripbtnburnselectedburn.Enabled = bvalue

        btnerasecd.Enabled = bvalue
        grpcdtypeburn.Enabled = bvalue

        ToolStripcmdburncd.Enabled = bvalue

        ToolStripBtnremovefiles.Enabled = bvalue
        ToolStripBtnclearfilelist.Enabled = bvalue
        ToolStripBtnchkfilesize.Enabled = bvalue
        ToolStripBtnselectallfilestburn.Enabled = bvalue

        ' The stop-burn button ignores bvalue and follows berase: it is disabled whenever berase
        ' is True and enabled otherwise, even when every other burn control is being disabled.
        If berase = True Then
            ToolStripBtnstopburn.Enabled = False
        Else
            ToolStripBtnstopburn.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fills the disc labels from cdburnfuncs code 1 and refreshes the free space used by the
    ''' file-size checks.
    ''' </summary>
    Public Sub refreshscreen()

        Dim arrrmeta As New ArrayList

        Try
            ' With the placeholder selected, every label shows zero and burndiscfreespace is reset
            ' to 0, so later size checks compare against an empty disc.
            If ToolStripcmdburncd.Text.Contains("Select") = True Then
                ' no cd drive selected
                lbdrivetime.Text = "Total Time (s): 0"
                lbsizeblank.Text = "Blank Disc inserted :  0"
                lbfreespace.Text = "Disc Free Space (bytes): 0"
                lbtotalspace.Text = "Total Disc Space (bytes): 0"
                lbdiscspacewarning.Text = ""
                burndiscfreespace = 0
            Else
                ' The returned list is read by position: 0 total time, 1 blank-disc flag, 2 free
                ' bytes, 3 total bytes. Fewer than four entries would throw and be reported by the
                ' Catch.
                arrrmeta = cdburnfuncs(1, (ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1)))
                lbdrivetime.Text = "Total Time (s): " & arrrmeta(0).ToString
                lbsizeblank.Text = "Blank Disc inserted :  " & arrrmeta(1).ToString
                lbfreespace.Text = "Disc Free Space (bytes): " & arrrmeta(2).ToString
                lbtotalspace.Text = "Total Disc Space (bytes): " & arrrmeta(3).ToString

                ' An empty free-space value leaves burndiscfreespace at whatever it was before,
                ' rather than zeroing it.
                If arrrmeta(2) <> "" Then
                    burndiscfreespace = arrrmeta(2)
                End If

                'Check to see if the amount of files to burn is not bigger than the disc can handle.
                burnfilesamountdisplay()
            End If

            ' Both progress bars are zeroed whichever branch ran.
            ProgressBarfilespercentage.Value = 0
            progburnbar.Value = 0

        Catch ex As Exception
            programissue(ex.Message.ToString, "refreshscreen")
        End Try

    End Sub

    ''' <summary>
    ''' Forces a reload of the current burn drive by moving the selection away and back, because
    ''' setting SelectedIndex to the value it already has raises no SelectedIndexChanged. For
    ''' example, with index 2 selected, going 2 to 0 to 2 runs refreshscreen twice, first for entry
    ''' 0 and then for the drive. With index 0 already selected, neither assignment changes anything
    ''' and no refresh happens.
    ''' </summary>
    Private Sub ToolStripbtnrefresh_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripbtnrefresh.Click
        Dim w As Integer = 0
        w = ToolStripcmdburncd.SelectedIndex
        ToolStripcmdburncd.SelectedIndex = 0
        ToolStripcmdburncd.SelectedIndex = w
    End Sub
    Private Sub AxWindowsMediaPlayer1_CdromMediaChange(sender As System.Object, e As AxWMPLib._WMPOCXEvents_CdromMediaChangeEvent) Handles AxWindowsMediaPlayer1.CdromMediaChange

        Try

            ' The event gives an index into cdromCollection. The screen refreshes only when that
            ' drive's specifier equals the trimmed burn-combo text, so a media change in any other
            ' drive is ignored.
            If ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1) = AxWindowsMediaPlayer1.cdromCollection.Item(e.cdromNum).driveSpecifier Then
                refreshscreen()
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "AxWindowsMediaPlayer1_CdromMediaChange")
        End Try


    End Sub

    ''' <summary>
    ''' Toggles the rip-view controls together. The stop-ripping button is not in this group, so it
    ''' stays usable while the others are disabled.
    ''' </summary>
    Public Sub refreshripcontrols(ByVal bvalue As Boolean)
        ToolStripcmdcdrom.Enabled = bvalue
        ToolStripBtngetfiles.Enabled = bvalue
        ToolStripBtnselectallfiles.Enabled = bvalue
        ToolStripBtnclearallselected.Enabled = bvalue
        ToolStripBtnclearlistfiles.Enabled = bvalue
        ToolStripBtnripfiles.Enabled = bvalue
    End Sub

    Private Sub HelpFilesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpFilesToolStripMenuItem.Click
        ' Opens the online help page in a new browser tab through optennewtab.
        optennewtab("http://www.helpcenter.example/helponline.aspx")
    End Sub

    ''' <summary>
    ''' Collects the selected burn-tree entry into arrayfileslist and passes it to the burn list.
    ''' </summary>
    Private Sub MoveToBurnViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveToBurnViewToolStripMenuItem.Click
        Dim lisurlfind As String
        Dim nothing1 As New TreeNode, nothing2 As TreeNode
        Dim arrrsearchdrive As String = ""
        Dim arrrmeta As New ArrayList

        Try
            ' arrayfileslist is shared with getfileslist, so it is emptied first to drop anything
            ' left from a previous call.
            arrayfileslist.Clear()
            Cursor.Current = Cursors.WaitCursor
            If IsNothing(treeburn.SelectedNode) = False Then
                ' A node's Name is expected to hold a path. A folder is expanded recursively
                ' without the extension filter, and a file is added as is.
                lisurlfind = treeburn.SelectedNode.Name
                If System.IO.Directory.Exists(lisurlfind) = True Then
                    getfileslist(lisurlfind, False)
                ElseIf System.IO.File.Exists(lisurlfind) = True Then
                    arrayfileslist.Add(lisurlfind)
                Else
                    ' When the Name is neither a file nor a folder, the node's direct children are
                    ' tried instead, using each child's Text as the path. Only that one level is
                    ' checked.
                    For Each nothing1 In treeburn.SelectedNode.Nodes
                        If System.IO.File.Exists(nothing1.Text) = True Then
                            arrayfileslist.Add(nothing1.Text)
                        ElseIf System.IO.Directory.Exists(nothing1.Text) = True Then
                            getfileslist(nothing1.Text, False)
                        End If
                        For Each nothing2 In nothing1.Nodes
                        Next
                    Next
                End If
            End If

            ' Nothing is sent to the burn view when no file was found. The shared list is cleared
            ' again after use.
            If arrayfileslist.Count > 0 Then
                addfilestoBurnview(arrayfileslist)
                burnfilesamountdisplay()
                arrayfileslist.Clear()
            End If
            Cursor.Current = Cursors.Arrow
        Catch ex As Exception
            programissue(ex.Message.ToString, "movesburntoviewlist")
        End Try


    End Sub

    ''' <summary>
    ''' Shows the total size of the selected burn-tree entry in a message box.
    ''' </summary>
    Private Sub FilesizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilesizeToolStripMenuItem.Click
        Dim lisurlfind As String = ""
        Dim arrrmeta As New ArrayList

        Dim filespecificarray As New ArrayList
        Dim fileinfo As System.IO.FileInfo
        Dim filespecificvalue As String = ""
        Dim filearrayreturn As New ArrayList

        Dim srcFolder As String = ""
        Dim lngfilesize As Long = 0
        Dim lcount As Long = 0

        Dim strcountres, strsize, strdetail As String

        Try


            ' getfileslist adds to ltotalfilesize rather than resetting it, so the total must be
            ' zeroed here or the sizes from earlier calls would be included.
            ltotalfilesize = 0
            arrayfileslist.Clear()
            Cursor.Current = Cursors.WaitCursor
            If IsNothing(treeburn.SelectedNode) = False Then
                lngfilesize = 0
                lisurlfind = treeburn.SelectedNode.Name

                ' A folder's size is summed recursively by getfileslist. A single file adds its
                ' own length directly.
                If System.IO.Directory.Exists(lisurlfind) = True Then
                    getfileslist(lisurlfind, False)
                ElseIf System.IO.File.Exists(lisurlfind) = True Then
                    fileinfo = My.Computer.FileSystem.GetFileInfo(lisurlfind)
                    ltotalfilesize += fileinfo.Length
                End If

                ' A zero total, such as an empty folder or a Name that is not a path, shows no
                ' message.
                If ltotalfilesize > 0 Then
                    ' convertfilestosize returns a list. Entries 0 and 2 are shown in the popup.
                    arrrmeta = convertfilestosize(ltotalfilesize)
                    'Add a popup to display the total file size transfer total files and total space needed.
                    MsgBox("Total File(s) is " & arrrmeta(0) & " (" & arrrmeta(2) & ")")
                Else

                End If
                ' The total is zeroed again so the shared field does not carry this selection's
                ' size into the next caller.
                ltotalfilesize = 0
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "filesizetoolmenu")
        End Try
    End Sub

    ''' <summary>
    ''' Walks strdir depth first, adding files to arrayfileslist and their lengths to
    ''' ltotalfilesize. Files of a folder are handled before its subfolders. With bextcheck True,
    ''' only files for which checkext returns a true first element are listed, but every file's
    ''' length is still added to the total.
    ''' </summary>
    Public Sub getfileslist(strdir As String, bextcheck As Boolean)
        Dim files(), direc As String
        Dim filespecificarray As New ArrayList
        Dim fileinfo As System.IO.FileInfo
        Dim filearrayreturn As New ArrayList


        Try
            files = System.IO.Directory.GetFiles(strdir)
            For Each item As String In files
                'Check to see if file is a selected file as per extensions supported.
                filearrayreturn = checkext(item)
                If bextcheck = True Then
                    If filearrayreturn(0) Then
                        arrayfileslist.Add(item)
                    End If
                Else
                    arrayfileslist.Add(item)
                End If

                fileinfo = My.Computer.FileSystem.GetFileInfo(item)
                ltotalfilesize += fileinfo.Length
            Next

            ' *** Get all directories.
            Dim directories() As String
            directories = System.IO.Directory.GetDirectories(strdir)
            ' ** Loop through each directory.

            For Each item As String In directories
                ' Each subfolder recurses with the same filter flag, so the whole tree below
                ' strdir is visited.
                getfileslist(item, bextcheck)

            Next

        Catch ex As System.UnauthorizedAccessException

            programissue(ex.Message.ToString, "getfileslist")
        End Try

    End Sub
    ''' <summary>
    ''' Adds a placeholder child under a top-level network-tree node and saves the tree.
    ''' </summary>
    Private Sub AddSubItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSubItemToolStripMenuItem.Click
        Try
            If IsNothing(treenetwork.SelectedNode) = False Then
                ' Level < 1 allows only root nodes as parents, which keeps the tree to two levels.
                ' The "Disk Drives" root is also excluded.
                If treenetwork.SelectedNode.Level < 1 And treenetwork.SelectedNode.Text <> "Disk Drives" Then
                    treenetwork.SelectedNode.Nodes.Add("New Sub Item")
                Else
                    MsgBox("Only 1 Sub level can exist and cannot create new items under Disk Drives node", MsgBoxStyle.Information, "Illegal Sub Item")
                End If
            End If
            ' The tree is saved even when no node was added.
            GetAllNodes_savefile(treenetwork)
        Catch ex As Exception
            programissue(ex.Message.ToString, "AddSubItemToolStripMenuItem_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-level rule for the web tree, with no excluded node, followed by a save.
    ''' </summary>
    Private Sub AddSubNodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSubNodeToolStripMenuItem.Click
        Try
            If IsNothing(Treewebview.SelectedNode) = False Then
                If Treewebview.SelectedNode.Level < 1 Then
                    Treewebview.SelectedNode.Nodes.Add("New Sub Node")
                Else
                    MsgBox("Only 1 Sub level can exist !", MsgBoxStyle.Information, "Illegal Sub Item")
                End If
            End If
            GetAllNodes_savefile(Treewebview)
        Catch ex As Exception
            programissue(ex.Message.ToString, "AddSubNodeToolStripMenuItem_Click")
        End Try
    End Sub

    Sub ToolStripMenuhome_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuhome.Click
        Try
            ' The home value is placed in menuwebsearch before webfunctions(0) is called.
            menuwebsearch.Text = strhome
            'Call routine to load webpage via Webview function.
            webfunctions(0)
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripMenuhome_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Closes a browser tab when the user releases the mouse over the right edge of a tab whose
    ''' caption ends with " x".
    ''' </summary>
    Private Sub tabmain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabmain.MouseUp
        Dim idx As Integer
        Dim tabr As Rectangle
        Dim foundControls() As Control
        Dim tmpWebBrowser As New WebBrowser

        Try


            With tabmain
                ' Only the selected tab is examined, so a click on the close area of an unselected
                ' tab does nothing.
                If .SelectedTab.Text.EndsWith(" x") Then
                    ' When MouseUp happens over tab which contains " x"
                    tabr = .GetTabRect(.SelectedIndex)
                    If tabr.Contains(e.Location) Then
                        ' If x is clicked over the selected tab, find its name
                        If e.Location.X > tabr.Right - TabTarget.Width Then
                            ' Get index of selected tab
                            idx = .SelectedTab.TabIndex
                            ' Find WebBrowser which is named after the index
                            foundControls = tabmain.SelectedTab.Controls.Find("WebBrowser1" & idx.ToString, True)
                            ' Make sure we actually found a WebBrowser
                            If foundControls.Length = 1 Then
                                ' Store location and make it Disposed
                                tmpWebBrowser = DirectCast(foundControls(0), WebBrowser)
                                ' The browser is disposed only when exactly one match is found.
                                ' The tab page is removed in either case.
                                tmpWebBrowser.Dispose()
                            End If
                            ' Remove associated tabpage
                            .TabPages.Remove(.SelectedTab)
                            ' reindex tabs 
                            .SelectedIndex = idx - 1

                            ' A collection is forced right after the browser is disposed and the
                            ' page removed.
                            GC.Collect()
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "tabmain_MouseUp")
        End Try
    End Sub
    ''' <summary>
    ''' Draws a red box over the close area while the pointer is above it on a closable selected
    ''' tab.
    ''' </summary>
    Private Sub tabmain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabmain.MouseMove
        Dim tabr As Rectangle
        Dim gc As Graphics


        Try

            With tabmain
                If .SelectedTab.Text.EndsWith(" x") Then
                    tabr = .GetTabRect(.SelectedIndex)
                    If tabr.Contains(e.Location) Then
                        If e.Location.X > tabr.Right - TabTarget.Width Then
                            gc = .CreateGraphics()

                            ' The box is 11 by 11 pixels, placed 15 pixels in from the tab's right
                            ' edge at a fixed y of 5. It is drawn with CreateGraphics, so it is
                            ' not kept: the next repaint of the tab control erases it.
                            gc.DrawRectangle(Pens.Red, New Rectangle(tabr.Right - 15, 5, 11, 11))

                            gc.Dispose()
                        End If
                    End If
                End If
            End With

        Catch ex As Exception
            programissue(ex.Message.ToString, "tabmain_MouseMove")
        End Try
    End Sub

    ''' <summary>
    ''' Switches between two split layouts. 0 gives a horizontal main split with a vertical inner
    ''' split; any other value swaps both orientations.
    ''' </summary>
    Public Sub setlayout(ByVal iorientvalue As Integer)

        If iorientvalue = 0 Then
            SplitContainermain.Orientation = Orientation.Horizontal
            SplitContainertreeviewinstru.Orientation = Orientation.Vertical
            ' The splitter is set to 65% of the form width, for example 650 pixels on a
            ' 1000-pixel-wide form. The inner container's own size is not used.
            SplitContainertreeviewinstru.SplitterDistance = 0.65 * Me.Width
        Else
            SplitContainermain.Orientation = Orientation.Vertical
            SplitContainertreeviewinstru.Orientation = Orientation.Horizontal

            ' In the other layout the same 65% is taken from the form height.
            SplitContainertreeviewinstru.SplitterDistance = 0.65 * Me.Height
        End If

    End Sub
    ''' <summary>
    ''' Recomputes the burn selection totals whenever a burn-list row is ticked or unticked.
    ''' </summary>
    Private Sub lstvwburn_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lstvwburn.ItemChecked
        'When user checks an item in the cd burn listview the limit of the amount selected is activated and
        'also the space limit on the disc itself. The selection amount menu is updated and the value of the 
        'total amount of the current size stored into the global variable.
        If e.Item.SubItems.Count > 1 Then
            ' Rows with only their main text and no subitems are skipped.
            burnfilesamountdisplay()
        End If
    End Sub
    Private Sub lstvwburn_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstvwburn.ItemCheck
        If e.NewValue = CheckState.Unchecked Then

        End If
    End Sub

    Private Sub SymbolsUsedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SymbolsUsedToolStripMenuItem.Click
        ' Opens the symbols help form without blocking the main form.
        frmDisplayhelp.Show()
    End Sub
    ''' <summary>
    ''' Loads the double-clicked web-tree node's text as the search or address when iwebdbclk is 1.
    ''' </summary>
    Private Sub Treewebview_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Treewebview.DoubleClick
        Dim lresults As DialogResult
        Dim nstring As String
        Dim lstrtemp, strname As String
        Dim uriadd As Uri
        Dim tview As New TreeView
        ' The selected node is read late bound before the Try; a double-click with no selected
        ' node does nothing.
        If sender.selectednode Is Nothing Then
            Exit Sub
        End If
        strname = sender.selectednode.text

        lstrtemp = tview.Name

        uriadd = Nothing

        Try
            'Content system
            If iwebdbclk = 1 Then
                menuwebsearch.Text = strname
                ' Call routine to load webpage via Webview function.
                webfunctions(0)
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "Treewebview_AfterSelect")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles between ldeg and lrad so that one of the two is visible after each click.
    ''' </summary>
    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        If ldeg.Visible = True Then
            ldeg.Visible = False
            lrad.Visible = True
        Else
            lrad.Visible = False
            ldeg.Visible = True
        End If
    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        ' Forwards operator code 5 to OperatorM_Click.
        OperatorM_Click(5)
    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        ' Forwards operator code 6 to OperatorM_Click.
        OperatorM_Click(6)
    End Sub

    ''' <summary>
    ''' Flips the visibility of inv on each press of btninv.
    ''' </summary>
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles btninv.Click
        If inv.Visible = True Then
            inv.Visible = False
        Else
            inv.Visible = True
        End If
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        ' Appends a power of one half, so an entry of 9 followed by this becomes 9^0.5, the square
        ' root, 3.
        AddExpM("^0.5")
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        ' Appends a square.
        AddExpM("^2")
    End Sub

    ''' <summary>
    ''' The toolbar button and the Yx menu item share this handler, which appends a bare power sign
    ''' for the user to complete.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click, YxToolStripMenuItem.Click
        AddExpM("^")
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        ' Appends scientific-notation text, so 3 then this then 5 reads 3*10^5.
        AddExpM("*10^")
    End Sub

    ''' <summary>
    ''' Each constant handler sets the caption in nlabel and then appends the value as expression
    ''' text. This one is 9.6485309 * 10 ^ 4, which is 96485.309.
    ''' </summary>
    Private Sub facon_Click(sender As System.Object, e As System.EventArgs) Handles FaradayConstantToolStripMenuItem.Click, facon.Click
        nlabel.Text = "Faraday constant (C/mol)"
        AddExpM("9.6485309 * 10 ^ 4")
    End Sub

    Private Sub btnce_Click(sender As System.Object, e As System.EventArgs) Handles ElementaryChargeToolStripMenuItem.Click, btnce.Click
        nlabel.Text = "Elementary charge (C)"
        ' Appended in the same "* 10 ^" form with a negative exponent.
        AddExpM("1.60217738 * 10 ^ -19")
    End Sub

    Private Sub cme_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles ELectronMassToolStripMenuItem.Click, cme.Click
        nlabel.Text = "Electron mass (kg)"
        AddExpM("9.1093897 * 10 ^ -31")
    End Sub

    Private Sub btnratio_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles RatiOProtonToElectronMassToolStripMenuItem.Click, btnratio.Click
        nlabel.Text = "Ratio proton mass to electron mass"
        ' A plain number with no exponent part.
        AddExpM("1836.152701")
    End Sub

    'Numbers conversion bar
    Private Sub ceng_Click(eventSender As System.Object, eventArgs As System.EventArgs)
        richcalcdisplay.Text = CStr(CDbl(richcalcdisplay.Text) / 1000)
    End Sub

End Class
