' Connects the Windows Media Player control to the form and manages three areas: playback status,
' a file tree with a play list, and CD ripping. Player state changes set the status text and start
' or stop a timer that refreshes the playing-item info. The file tree can be added to, renamed,
' removed or refreshed, and each change is saved through GetAllNodes_savefile. Ripping marks the
' chosen tracks on the drive's playlist, starts the rip, and lets timeripping poll progress until
' the rip ends. The handlers share the ihidemenu flag, arrayfileslist and enccoderval, and take
' the drive from ToolStripcmdcdrom's text.
Imports WMPLib
Imports System.IO
Imports System.Management
Imports System.Windows.Forms.ListView
Imports System.Threading

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' Started once a rip begins. Each tick polls rip state and progress, and the timer is stopped
    ''' when overall progress reaches 100 or the rip reports its finished state.
    ''' </summary>
    Friend WithEvents timeripping As System.Windows.Forms.Timer
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Auto-hide timer for panvidcontrols, used only when ihidemenu is 1. Playback and mouse moves
    ''' over the tree or list start it, its tick hides the panel, and a mouse move over the player
    ''' stops it and shows the panel.
    ''' </summary>
    Public WithEvents timermenu As System.Windows.Forms.Timer

    ''' <summary>
    ''' Runs while the player is stopped, paused, playing or scanning with a current item, so the
    ''' item info keeps refreshing. It is stopped on media ended (8) or transitioning (9).
    ''' </summary>
    Friend WithEvents timmusic As System.Windows.Forms.Timer

    ''' <summary>
    ''' Two separate selects run here. The first reads the control's playState and drives the
    ''' timers, and the second maps the event's newState to the status text.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_playstatechange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles AxWindowsMediaPlayer1.PlayStateChange

        Dim ienum As Integer
        ienum = AxWindowsMediaPlayer1.playState
        Try
            Select Case ienum

                ' Values 1 to 5 are stopped, paused, playing, scan forward and scan reverse. In
                ' each of these, the current item's info and file name are shown and the refresh
                ' timer starts.
                Case 1, 2, 3, 4, 5
                    If Not (IsNothing(AxWindowsMediaPlayer1.Ctlcontrols.currentItem.sourceURL)) Then
                        ' label current playing music
                        play_current_item_info()
                        timmusic.Start()
                        playingnow(rtnfilename(AxWindowsMediaPlayer1.Ctlcontrols.currentItem.sourceURL))
                        ' Restarts the countdown that hides the video controls once playback
                        ' changes state.
                        If ihidemenu = 1 Then timermenu.Start()
                    End If

                Case 9
                    ' transitioning 
                    timmusic.Stop()
                Case 8

                    timmusic.Stop()


                Case 10


            End Select

            Dim t As WMPPlayState = e.newState
            ' The numbers follow the player's WMPPlayState values, for example 6 is buffering and
            ' 11 is reconnecting. Any value with no case, such as 0, shows "....".
            Select Case e.newState

                Case 6
                    ToolStripstatuslb.Text = "Media Buffering Waiting"

                Case 8
                    ToolStripstatuslb.Text = "Media has Finished"

                Case 2
                    ToolStripstatuslb.Text = "Paused Playing"
                Case 3
                    ToolStripstatuslb.Text = "Playing ....  "


                Case 10
                    ToolStripstatuslb.Text = "Ready, Waiting"

                Case 11
                    ToolStripstatuslb.Text = "Wait Reconnecting"


                Case 4
                    ToolStripstatuslb.Text = "Forward Scannning"

                Case 5
                    ToolStripstatuslb.Text = "Reverse Scanning"

                Case 1
                    ToolStripstatuslb.Text = "Playing Stopped ! "

                Case 9
                    ToolStripstatuslb.Text = "Wait Transitioning Media"
                Case 7
                    ToolStripstatuslb.Text = "Waiting Status"

                Case Else
                    ToolStripstatuslb.Text = "...."
            End Select

        Catch ex As Exception
            ' Any error is reported through programissue with the message and the handler's name,
            ' so the status update never throws to the caller.
            programissue(ex.Message.ToString, "AxWindowsMediaPlayer1_playstatechange")
        End Try

    End Sub
    ''' <summary>
    ''' Each tick re-reads the current item, so the info display follows playback between state
    ''' changes.
    ''' </summary>
    Private Sub timmusic_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timmusic.Tick


        play_current_item_info()


    End Sub
    ''' <summary>
    ''' Zoom is offered only in state 3 (playing), the same condition ZoomToolStripMenuItem_Click
    ''' checks before going full screen.
    ''' </summary>
    Private Sub mnumediaplayer_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnumediaplayer.Opening
        Dim ienum As Integer
        ienum = AxWindowsMediaPlayer1.playState
        Select Case ienum
            Case 3
                ZoomToolStripMenuItem.Enabled = True

            Case Else
                ZoomToolStripMenuItem.Enabled = False

        End Select
    End Sub
    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter

    End Sub

    ''' <summary>
    ''' Cancels a pending hide and shows the controls. They are hidden only after timermenu is
    ''' started again and then fires.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_mousemove(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MouseMoveEvent) Handles AxWindowsMediaPlayer1.MouseMoveEvent

        If ihidemenu = 1 Then
            timermenu.Stop()
            panvidcontrols.Show()
        End If

    End Sub

    Private Sub AxWindowsMediaPlayer1_ModeChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_ModeChangeEvent) Handles AxWindowsMediaPlayer1.ModeChange

    End Sub

    Private Sub progbalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Only icase 1 has an effect: it copies the balance up-down value, times 10, to the player.
    ''' For example, an up-down value of -5 gives balance -50, so values -10 to 10 map onto the
    ''' player's -100 to 100 range.
    ''' </summary>
    Public Sub Set_play_settings(ByVal icase As Integer)

        Dim itot, iaccummedrat, iratio As Double
        itot = 0
        iratio = 0
        iaccummedrat = 0

        Try
            With AxWindowsMediaPlayer1
                Select Case icase

                    Case 0

                    Case 1
                        .settings.balance = Convert.ToInt32(balupdown.Value) * 10

                    Case 2

                    Case 3

                End Select
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, " Set_play_settings")
        End Try

    End Sub
    ''' <summary>
    ''' Walks drive indexes 0 to numDrives - 1 and compares letter plus ":" with each
    ''' driveSpecifier, so "E" matches "E:". The first match is returned; with no match, or on an
    ''' error, the result is 0, the same as the first drive.
    ''' </summary>
    Public Function rtncdromdriveinteger(ByVal scdromletter As String) As Integer
        Dim iumb As Integer
        Try
            For i As Integer = 0 To numDrives - 1
                If scdromletter + ":" = AxWindowsMediaPlayer1.cdromCollection.Item(i).driveSpecifier Then
                    iumb = i
                    Exit For
                End If
            Next
            Return iumb
        Catch ex As Exception
            programissue(ex.Message.ToString, " rtncdromdriveinteger")
            Return iumb
        End Try
    End Function
    ''' <summary>
    ''' Clears the music list only after the user answers Yes. Any other answer leaves the list
    ''' unchanged.
    ''' </summary>
    Private Sub YesClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesClearToolStripMenuItem.Click, ToolStripbtnclearmusiclist.Click
        Dim imsg As Integer = 0

        Try
            If lstmusicplay.Items.Count > 0 Then
                imsg = MsgBox("Are you sure you want to remove all files in the Music list below ?", MsgBoxStyle.YesNo)
                Select Case imsg
                    Case MsgBoxResult.Yes
                    Case MsgBoxResult.No
                        Exit Sub
                    Case Else
                        Exit Sub
                End Select

                ' Clean and clear the play window
                Select Case AxWindowsMediaPlayer1.playState
                    ' Playback is stopped first, when paused, playing or scanning, so the player
                    ' is not left running an item from the list being cleared.
                    Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanForward, WMPPlayState.wmppsScanReverse
                        AxWindowsMediaPlayer1.Ctlcontrols.stop()
                End Select

                ' Now we can remove songs from the play window
                lstmusicplay.Items.Clear()
                lstmusicplay.Refresh()

                ' The default playlist is also emptied, so the stored list matches the now empty
                ' view.
                clearremoveplaylist(sdefplaylist, False)


            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "YesClearToolStripMenuItem_Click")
        End Try

    End Sub

    Private Sub statsStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statsStripMenuItem11.Click, ToolStripMenuItem8.Click
        frminfo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Collects file paths into the shared arrayfileslist, then hands them to addfilestolistview. A
    ''' node's Name holds its path.
    ''' </summary>
    Private Sub AddFilesToPlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFilesToPlayToolStripMenuItem.Click, ToolStripBtnAddtoPlayNow.Click

        Dim iworknode As TreeNode = treenetwork.SelectedNode ' set node to work on
        Dim arrarynames As New ArrayList
        Dim arraynodecontent As New ArrayList

        Try
            If Not IsNothing(iworknode) Then
                ' The shared list is cleared both before and after use, so paths from an earlier
                ' add never carry over.
                arrayfileslist.Clear()

                Cursor.Current = Cursors.WaitCursor

                ' A folder node is expanded through getfileslist, and a file node adds itself. Any
                ' other node, such as a group, has each direct child added as a file or expanded
                ' as a folder.
                If Directory.Exists(iworknode.Name) = True Then
                    getfileslist(iworknode.Name, True)
                ElseIf File.Exists(iworknode.Name) = True Then
                    arrayfileslist.Add(iworknode.Name)
                Else
                    '======== work on the dir node 
                    For Each nodedir As TreeNode In iworknode.Nodes
                        If File.Exists(nodedir.Name) = True Then
                            arrayfileslist.Add(nodedir.Name)
                        ElseIf Directory.Exists(nodedir.Name) = True Then
                            getfileslist(nodedir.Name, True)
                        End If

                        For Each subdirnode As TreeNode In nodedir.Nodes

                        Next
                    Next
                End If

            Else
                MsgBox("Nothing selected to add ! Select a node.", MsgBoxStyle.Information)
            End If

            ' When nothing was found, the view is left untouched.
            If arrayfileslist.Count > 0 Then
                addfilestolistview(arrayfileslist)
                arrayfileslist.Clear()
            End If

            Cursor.Current = Cursors.Arrow
        Catch ex As Exception
            programissue(ex.Message.ToString, "AddFilesToPlayToolStripMenuItem_Click")
        End Try


    End Sub

    Private Sub RefreshViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshViewToolStripMenuItem.Click, ToolStripBtnrefreshview.Click

        Try

            ' The tree is saved before it is cleared, so edits made since the last save survive
            ' the rebuild by filltreenetwork.
            GetAllNodes_savefile(treenetwork)

            treenetwork.Nodes.Clear()
            treeburn.Nodes.Clear()
            filltreenetwork()


        Catch ex As Exception
            programissue(ex.Message.ToString, "RefreshViewToolStripMenuItem_Click")
        End Try

    End Sub

    Private Sub ToolStripadditem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripadditem.Click, ToolStripBtnadditem.Click

        Try

            ' The new node gets the key and text "New Item". Its first label edit replaces that
            ' key with the label in treenetwork_Afterlabeledit.
            treenetwork.Nodes.Add("New Item", "New Item")
            GetAllNodes_savefile(treenetwork)
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripadditem_Click")
        End Try

    End Sub

    Private Sub ToolStripremoveitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripremoveitem.Click, ToolStripBtnremoveitem.Click

        Dim nodtoremove As TreeNode = treenetwork.SelectedNode

        Try

            If Not IsNothing(nodtoremove) Then
                ' The Disk Drives node and every node under it are protected. The check uses upper
                ' case, so any casing of the name or path is caught.
                If Not nodtoremove.Name.ToUpper = "DISK DRIVES" And Not nodtoremove.FullPath.ToString.ToUpper.Contains("DISK DRIVES") Then

                    Select Case MsgBox("Are you sure you want to remove Node  : " + nodtoremove.Name + " ?", MsgBoxStyle.YesNo)
                        Case MsgBoxResult.Yes
                            nodtoremove.Remove()
                            treenetwork.Refresh()
                            ' Saved right after removal, so the stored tree matches the view.
                            GetAllNodes_savefile(treenetwork)
                        Case MsgBoxResult.No
                    End Select

                Else
                    MsgBox("Windows Folders can not be removed.", MsgBoxStyle.Information)

                End If
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripremoveitem_Click")
        End Try

    End Sub

    Private Sub treenetwork_Beforelabeledit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles treenetwork.BeforeLabelEdit
        ' Cancel editing if it is Disk Drive Nodes
        Try
            ' sender is the tree, reached late-bound. The node's own text is compared
            ' case-sensitively, while the full path is checked in upper case to catch its
            ' descendants.
            If Not IsNothing(sender.selectednode) Then
                If sender.selectednode.text = "Disk Drives" Or sender.selectednode.fullpath.ToString.ToUpper.Contains("DISK DRIVES") Then
                    e.CancelEdit = True
                End If
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "treenetwork_Beforelabeledit")
        End Try

    End Sub

    Private Sub treenetwork_Afterlabeledit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles treenetwork.AfterLabelEdit

        Dim arrext As New ArrayList
        Try
            ' e.Label is Nothing when the user leaves the edit without changing the text. In that
            ' case nothing is updated or saved.
            If Not IsNothing(e.Label) Then
                ' An empty or whitespace-only label is refused and the edit is cancelled, so a
                ' node never loses its visible name.
                If e.Label = "" Or e.Label.Trim.Length = 0 Then
                    MsgBox("Label name can not be empty! Please enter a non empty name.", MsgBoxStyle.Information)
                    e.CancelEdit = True
                    Exit Sub
                End If

                ' Ends the edit while keeping the change before Text is assigned from the label.
                e.Node.EndEdit(False)

                e.Node.Text = e.Label

                arrext = checkext(e.Node.Text)

                ' set a unique node name to the new label for uniqueness
                If e.Node.Name = "New Item" Then e.Node.Name = e.Label
                ' for folders.
                If Directory.Exists(e.Node.Text) Then
                    e.Node.Name = e.Label
                End If

                If File.Exists(e.Node.Text) Then
                    ' Only the first element of the checkext result decides whether a file label
                    ' also becomes the key.
                    If arrext(0) Then

                        e.Node.Name = e.Label
                    End If

                End If

                treenetwork.Refresh()

                GetAllNodes_savefile(treenetwork)

            End If
        Catch lferror As NullReferenceException

        Catch ex As Exception
            programissue(ex.Message.ToString, "treenetwork_Afterlabeledit")

        End Try

    End Sub

    Public Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click, ToolStripmnusettings.Click

        frmsettings.ShowDialog()

    End Sub

    ''' <summary>
    ''' The timer is not stopped here, so the panel is hidden again on each tick until a mouse move
    ''' over the player stops it.
    ''' </summary>
    Private Sub timermenu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timermenu.Tick

        panvidcontrols.Hide()

    End Sub

    Private Sub AxWindowsMediaPlayer1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Leave

        If ihidemenu = 1 Then
        End If

    End Sub

    Private Sub AxWindowsMediaPlayer1_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Move

    End Sub

    Private Sub AxWindowsMediaPlayer1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.LostFocus

        If ihidemenu = 1 Then


        End If

    End Sub

    Private Sub AxWindowsMediaPlayer1_MouseUpEvent(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MouseUpEvent) Handles AxWindowsMediaPlayer1.MouseUpEvent
        If ihidemenu = 1 Then

        End If

    End Sub

    ''' <summary>
    ''' Moving over the tree restarts the hide countdown for the video controls.
    ''' </summary>
    Private Sub treenetwork_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles treenetwork.MouseMove
        If ihidemenu = 1 Then
            timermenu.Start()
        End If

    End Sub

    ''' <summary>
    ''' Moving over the music list restarts the same hide countdown.
    ''' </summary>
    Private Sub lstmusicplay_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstmusicplay.MouseMove
        If ihidemenu = 1 Then
            timermenu.Start()
        End If

    End Sub
    Private Sub ZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomToolStripMenuItem.Click

        Try

            ' Full screen is entered only while playing. The context menu is enabled while
            ' switching to full UI mode and disabled again afterwards, and the cursor is made
            ' visible.
            If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsPlaying Then
                AxWindowsMediaPlayer1.enableContextMenu = True
                AxWindowsMediaPlayer1.uiMode = "full"
                AxWindowsMediaPlayer1.fullScreen = True
                Cursor.Show()
                AxWindowsMediaPlayer1.enableContextMenu = False
            Else
                MsgBox("No media is playing, so no Full Scrren available", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "ZoomToolStripMenuItem_Click")

        End Try

    End Sub

    ''' <summary>
    ''' Each change of the balance up-down is applied straight to the player through case 1.
    ''' </summary>
    Private Sub balupdown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles balupdown.ValueChanged
        Set_play_settings(1)
    End Sub

    ''' <summary>
    ''' The drive is taken from ToolStripcmdcdrom with its last character removed, for example "E:\"
    ''' becomes "E:". Each row of vwriptrackslist is matched to a disc track so that track's
    ''' SelectedForRip flag can be set before ripping.
    ''' </summary>
    Private Sub playstuff_Click(ByVal strcdrom As String)

        With AxWindowsMediaPlayer1.Ctlcontrols

            ' Cast the controls to use 
            Dim controls2 As IWMPControls2
            Dim controls3 As IWMPControls3
            controls2 = DirectCast(AxWindowsMediaPlayer1.Ctlcontrols, IWMPControls2)
            controls3 = DirectCast(AxWindowsMediaPlayer1.Ctlcontrols, IWMPControls3)

            Try

                Dim objdrive As IWMPCdrom

                ' Return the cdrom letter only, to choose the right drive
                objdrive = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier((ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1)))

                Dim actdrivemediacol As IWMPCdromRip
                ' The same drive object is used through its rip interface to start the rip.
                actdrivemediacol = objdrive

                Dim cdlist As IWMPPlaylist = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1)).Playlist

                Dim imed As IWMPMedia = Nothing

                Dim ipathval As String = ""
                Dim idriveexist As Boolean = False
                Dim cd_array_number As String = ""
                Dim lvi_index_number As String = ""
                Dim li As Integer = 0   ' track through the cdrom collection. index 

                ' Loop through each checked list view item and 
                ' retrieve the corresponding audio tracks
                ' on the cd so we can set their ripping status
                For Each lvi As ListViewItem In vwriptrackslist.Items


                    ' For each list row, the disc playlist is scanned from the start, and the
                    ' first track that matches ends the scan for that row.
                    For li = 0 To cdlist.count - 1


                        ' A row such as "Track 07" yields "07" from position 5 onward. The track
                        ' number is the part of sourceURL after its last "/", for example "7", and
                        ' the two compare equal as numbers.
                        If lvi.Text.ToUpper.Contains("TRACK") Then
                            cd_array_number = (cdlist.Item(li).sourceURL.Substring(cdlist.Item(li).sourceURL.LastIndexOf("/") + 1, (cdlist.Item(li).sourceURL.Length) - cdlist.Item(li).sourceURL.LastIndexOf("/") - 1))
                            lvi_index_number = (lvi.Text.Substring(5, (lvi.Text.Length - 5))).Trim
                        Else
                            ' Rows without "TRACK" get -99 and 99, which never compare equal, so
                            ' such a row can match only by name.
                            cd_array_number = "-99"
                            lvi_index_number = "99"
                        End If

                        ' If either number is not numeric, the row can only match by name.
                        If lvi.Text = cdlist.Item(li).name OrElse tracknumbersmatch(lvi_index_number, cd_array_number) Then
                            ' A checked row marks its track for ripping and records that at least
                            ' one track was chosen. An unchecked row clears the flag on its track.
                            If lvi.Checked Then

                                cdlist.Item(li).setItemInfo("SelectedForRip", "True")
                                idriveexist = True
                                Exit For

                            Else
                                cdlist.Item(li).setItemInfo("SelectedForRip", "false")

                                Exit For
                            End If
                        End If

                    Next

                Next

                ' Ripping starts only if at least one checked row matched a track. The timer then
                ' polls progress, the rip controls are switched off, and the button turns lime.
                If idriveexist = True Then
                    actdrivemediacol.startRip()
                    timeripping.Start()

                    refreshripcontrols(False)
                    ToolStripBtnripfiles.BackColor = Color.Lime
                Else
                    MsgBox("Problem ! No files selected or check/confirm Media Player ripping options before trying again.")
                End If

            Catch ex As Exception
                programissue(ex.Message.ToString, "playstuff_Click")
            End Try

        End With

    End Sub

    ''' <summary>
    ''' True only when both strings parse as integers and the values are equal. "07" and "7" match,
    ''' while "abc" and "7" do not.
    ''' </summary>
    Private Function tracknumbersmatch(ByVal snum1 As String, ByVal snum2 As String) As Boolean
        Dim inum1, inum2 As Integer
        Return Integer.TryParse(snum1, inum1) AndAlso Integer.TryParse(snum2, inum2) AndAlso inum1 = inum2
    End Function

    ' Method to handle the timer event. 
    Private Sub timeripping_Tick(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles timeripping.Tick

        ' Each tick looks up the drive and its playlist again from the combo text. The combo is
        ' disabled while ripping, so every tick reads the same drive.
        Dim theMedia As IWMPMedia
        Dim objdrive As IWMPCdrom
        Dim ripping As IWMPCdromRip
        Dim soutfile As String = ""
        Dim trackbeingripped As String = ""


        objdrive = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1))
        ripping = objdrive

        theMedia = AxWindowsMediaPlayer1.currentMedia
        Dim cdlist As WMPLib.IWMPPlaylist
        cdlist = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(ToolStripcmdcdrom.Text.Remove(ToolStripcmdcdrom.Text.Length - 1, 1)).Playlist

        Try
            ' Case 1 updates the overall and per-track progress, case 2 ends the polling, and case
            ' 0 only shows the setup message while the timer keeps running.
            Select Case ripping.ripState
                Case 1   ' ripping in progress
                    progriping.Value = ripping.ripProgress
                    ToolStripcmdcdrom.Enabled = False
                    lboverallprog.Text = ripping.ripProgress.ToString + "%"

                    ' The playlist reports the index of the track being ripped as text. It is
                    ' converted to pick that track's name and its own RipProgress value.
                    trackbeingripped = cdlist.getItemInfo("CurrentRipTrackIndex")

                    lbrip1.Text = cdlist.Item(CInt(trackbeingripped)).name

                    pbtrackrip.Value = CInt(cdlist.Item(CInt(trackbeingripped)).getItemInfo("RipProgress"))
                    txtripprogress.Text = cdlist.Item(CInt(trackbeingripped)).getItemInfo("RipProgress").ToString + "%"

                    ' Polling is also ended from the in-progress case once overall progress
                    ' reaches 100, without waiting for the finished state.
                    If ripping.ripProgress = 100 Then
                        timeripping.Stop()
                        refreshripcontrols(True)
                        resetripvalues()
                        lbpro1.Text = "Ripping Completed Successfully .... "
                        ToolStripBtnripfiles.BackColor = Control.DefaultBackColor
                    End If

                Case 2   ' complete
                    timeripping.Stop()

                    refreshripcontrols(True)

                    ' In the finished state, overall progress above 97 counts as success, so 98
                    ' reports success and 97 reports failure. Either way the rip values are reset.
                    If ripping.ripProgress > 97 Then      'can try to as it lags
                        resetripvalues()
                        lbpro1.Text = "Ripping Completed Successfully .... "
                    Else
                        resetripvalues()
                        lbpro1.Text = "Ripping Not Completed Successfully .... "
                    End If

                    ToolStripBtnripfiles.BackColor = Control.DefaultBackColor

                Case 0   ' being setup 
                    lbpro1.Text = "Ripping is setting up .... "

            End Select
        Catch ex As Exception
            programissue(ex.Message.ToString, "timeripping_Tick")

        End Try

    End Sub

    ''' <summary>
    ''' Opens a folder picker rooted at My Computer. If the dialog is cancelled, the save location
    ''' text is left unchanged.
    ''' </summary>
    Private Sub btnselfolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselfolder.Click

        Dim objfolderdlg As New FolderBrowserDialog
        Try

            objfolderdlg.Description = "Select the directory that you want to use As the default."
            objfolderdlg.ShowNewFolderButton = True
            objfolderdlg.RootFolder = Environment.SpecialFolder.MyComputer
            If objfolderdlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtsavelocation.Text = objfolderdlg.SelectedPath
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "btnselfolder_Click")
        End Try

    End Sub

    Private Sub radoptlame_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radoptlame.CheckedChanged
        ' CheckedChanged also fires when a radio button is cleared, so only the newly checked
        ' option writes enccoderval. This option writes 1.
        If sender.checked Then enccoderval = 1

    End Sub

    Private Sub radoptwav_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radoptwav.CheckedChanged
        ' When checked, this option sets enccoderval to 0.
        If sender.checked Then enccoderval = 0

    End Sub

    Private Sub radoptmed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radoptmed.CheckedChanged
        ' When checked, this option also sets enccoderval to 0, the same value as the wav option.
        If sender.checked Then enccoderval = 0

    End Sub

End Class
