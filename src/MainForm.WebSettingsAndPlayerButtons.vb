' Connects the form's toolbar buttons, menu items and mouse events to two WebBrowser controls, a
' tree of web links, a Windows Media Player control and a burn list view. Browser behaviour is set
' from integer settings flags, and selected tree nodes holding URLs are written out as .url
' shortcut files. Opened files are screened by checkext and then sent to the player, the web view,
' the network tree or the list view. Player buttons read playState to choose between play, pause,
' scanning, seeking or track skipping, and recolour the buttons to match; the shuffle, loop,
' auto-rewind and mute toggles keep their on/off state only in a button colour or image index.
' Browser status and encryption events feed two status menu items, and the burn buttons check,
' prune or clear lstvwburn before totals are recomputed.
Imports System.IO
Imports WMPLib

Partial Public Class MainForm
    Inherits Form
    Implements IWMPCdrom

    ''' <summary>
    ''' Only Enter acts, passing code 0 to webfunctions, the same dispatcher the Back, Forward and
    ''' Refresh menu items call with 1, 2 and 4.
    ''' </summary>
    Private Sub menuwebsearch_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles menuwebsearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            webfunctions(0)
        End If
    End Sub

    ''' <summary>
    ''' Applies the global flags isurscript, ichkshortcut and icache to whichever browser is passed
    ''' in, then refreshes it so the cache choice takes effect at once; any error is reported
    ''' through programissue with this method's name.
    ''' </summary>
    Public Sub setwebvalues(ByVal webcrlt As WebBrowser)
        Try
            '0 = No Error Message
            '1 = Error Message
            If isurscript = 1 Then
                ' A value of 1 suppresses script error dialogs; any other value, 0 included,
                ' leaves them on.
                webcrlt.ScriptErrorsSuppressed = True
            Else
                webcrlt.ScriptErrorsSuppressed = False
            End If

            ' With 1 the browser's own right-click menu is used; any other value disables it and
            ' attaches webbrowsercontmenu instead. The value-1 branch does not clear
            ' ContextMenuStrip, so a strip attached by an earlier call stays assigned.
            If ichkshortcut = 1 Then
                webcrlt.IsWebBrowserContextMenuEnabled = True
            Else
                webcrlt.ContextMenuStrip = webbrowsercontmenu
                webcrlt.IsWebBrowserContextMenuEnabled = False
            End If

            '0 = Refresh normal
            '1 = Clear cache and Refresh
            '2 = Use Previously cache and Refresh
            Select Case icache
                ' An icache value outside 0 to 2 matches no case, so the browser is not refreshed
                ' at all.
                Case 0
                    webcrlt.Refresh(WebBrowserRefreshOption.Normal)
                Case 1
                    ' Completely asks the server for fresh content, while IfExpired only reloads
                    ' content whose cached copy has expired.
                    webcrlt.Refresh(WebBrowserRefreshOption.Completely)
                Case 2
                    webcrlt.Refresh(WebBrowserRefreshOption.IfExpired)
            End Select
        Catch ex As Exception
            programissue(ex.Message.ToString, "setwebvalues")
        End Try
    End Sub
#Region "save IE favourite"

    ''' <summary>
    ''' Turns the selected Treewebview node into Internet Shortcut files in favouritesfolder(). A
    ''' leaf node gives one file named after sdisplayname; a node with children gives one numbered
    ''' file per direct child, so "News" with three children becomes News_0.url, News_1.url and
    ''' News_2.url. Grandchildren are not visited, and nothing happens when no node is selected.
    ''' </summary>
    Public Sub SaveIEFavourite(ByVal sdisplayname As String)
        Dim snode As TreeNode = Treewebview.SelectedNode
        Dim suri As Uri = Nothing, spath As String = "", st_int As Integer = 0
        Try
            If Not IsNothing(snode) Then
                If snode.Nodes.Count > 0 Then
                    For Each stn As TreeNode In snode.Nodes
                        ' Only absolute URIs pass this test, so plain text is rejected.
                        If Uri.TryCreate(stn.Text, UriKind.Absolute, suri) Then
                            spath = Path.Combine(favouritesfolder(), sdisplayname & "_" & st_int.ToString & ".url")
                            ' WritePrivateProfileString writes INI-style text, giving the
                            ' [InternetShortcut] section with a URL key that .url files use; if
                            ' the file already exists, only that key is replaced.
                            WritePrivateProfileString("InternetShortcut", "URL", suri.ToString(), spath)
                            st_int += 1
                        Else
                            Throw New ArgumentException("Please provide a valid url")
                        End If
                    Next
                Else
                    If Uri.TryCreate(snode.Text, UriKind.Absolute, suri) Then
                        spath = Path.Combine(favouritesfolder(), sdisplayname & ".url")
                        WritePrivateProfileString("InternetShortcut", "URL", suri.ToString(), spath)
                    Else
                        Throw New ArgumentException("Please provide a valid url")
                    End If
                End If
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "SaveIEFavourite")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Nodes named "DISK DRIVES" and any node whose path contains that text are protected, so the
    ''' check covers the whole branch beneath it. The ToUpper calls make both checks
    ''' case-insensitive.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        'check not windows tree properties
        Dim snode As TreeNode = Treewebview.SelectedNode
        Try
            If Not (snode.Name.ToUpper = "DISK DRIVES") And Not (snode.FullPath.ToString.ToUpper.Contains("DISK DRIVES")) Then

                ' The prompt shows the node's Name (its key), which can differ from the text shown
                ' in the tree.
                Select Case MsgBox("Are you sure you want to remove Node  : " & snode.Name & " ?", MsgBoxStyle.YesNo)
                    ' After the node is removed, the whole tree is saved again through
                    ' GetAllNodes_savefile, which makes the deletion last beyond this session.
                    Case MsgBoxResult.Yes
                        'remove node
                        snode.Remove()
                        'refresh treeview
                        Treewebview.Refresh()
                        'save all nodes
                        GetAllNodes_savefile(Treewebview)
                    Case MsgBoxResult.No
                        Exit Sub
                End Select
            Else
                MsgBox("Windows Folders can not be removed.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "DeleteToolStripMenuItem_Click")
        End Try
    End Sub
    Private Sub ToolStripMenuItemWritetoiefavs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemWritetoiefavs.Click
        frmiedialogfavs.ShowDialog()
    End Sub
    ''' <summary>
    ''' Three controls share this toggle. Only WebBrowser2.Visible is read, so if both views are
    ''' hidden, the next click shows the browser and hides the player.
    ''' </summary>
    Public Sub ToolStripBtnswitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnswitch.Click, ToolStripMnuItemswitchwebmedia.Click, ToolStripMenuItemswwebmedia.Click
        Try
            If WebBrowser2.Visible = True Then
                WebBrowser2.Visible = False
                AxWindowsMediaPlayer1.Visible = True
            Else

                WebBrowser2.Visible = True
                AxWindowsMediaPlayer1.Visible = False
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripBtnswitch_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Opens a multi-select file dialog and keeps only the paths whose checkext result has a true
    ''' first element. Nothing more happens unless iplaynow is 1. The third element of checkext's
    ''' result then decides whether a file goes to the web side or to the media side.
    ''' </summary>
    Public Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripbtnopen.Click
        Dim filechk As String = "", drecks As New ArrayList, streamss As New ArrayList
        Dim siduri As Uri = Nothing
        Try
            With OpenFileDialog1
                ' Clears the previous selection so the dialog opens without a preset file name.
                .FileName = ""
                .Title = "Select a media file to open"
                .Multiselect = True
                If .ShowDialog = DialogResult.OK Then
                    ' This inner handler is empty, so failures during screening or routing are
                    ' silently dropped and never reach programissue.
                    Try
                        For Each filechk In .FileNames
                            'for each file check
                            drecks = checkext(filechk)
                            'if correct type then add
                            If CBool(drecks(0)) Then
                                streamss.Add(filechk)
                            End If
                        Next

                        If iplaynow = 1 Then
                            If streamss.Count > 1 Then
                                ' drecks is set to the checkext result of the first queued
                                ' file, so the index-2 flag comes from that file.
                                ' And evaluates both sides, so TryCreate always runs.
                                drecks = checkext(CStr(streamss(0)))
                                If Uri.TryCreate(CStr(streamss(0)), UriKind.RelativeOrAbsolute, siduri) And drecks(2) Then
                                    ' The node's key and text are both the URI string.
                                    ' LaunchInWebrowserToolStripMenuItem_Click later navigates to
                                    ' the node's Name, which is this key. Only the first file
                                    ' reaches the tree on this path; the other selected files are
                                    ' not used.
                                    treenetwork.Nodes.Add(siduri.ToString(), siduri.ToString())
                                Else
                                    ' When the first file is not web-flagged, every accepted file,
                                    ' the first included, goes to the list view in selection
                                    ' order.
                                    addfilestolistview(streamss)
                                End If
                            ElseIf streamss.Count = 1 Then
                                'file
                                drecks = checkext(CStr(streamss(0)))
                                ' RelativeOrAbsolute accepts ordinary paths, and a local path such
                                ' as C:\music\a.mp3 parses as a file URI, so in practice
                                ' checkext's third element decides between the browser and the
                                ' player.
                                If Uri.TryCreate(CStr(streamss(0)), UriKind.RelativeOrAbsolute, siduri) And drecks(2) Then
                                    WebBrowser2.Navigate(siduri)
                                Else
                                    ' The raw path, not the URI, is given to the player.
                                    AxWindowsMediaPlayer1.URL = CStr(streamss(0))
                                End If
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripButton1_Click_1")
        End Try
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        'refresh
        webfunctions(4)
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        'go forward
        webfunctions(2)
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        'go back
        webfunctions(1)
    End Sub

    Private Sub LaunchInWebrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaunchInWebrowserToolStripMenuItem.Click
        Dim sp As Uri = Nothing, str As String = ""
        Try
            If Not IsNothing(treenetwork.SelectedNode) Then
                'Launch the selected Item in the web viewer
                AxWindowsMediaPlayer1.Visible = False
                WebBrowser2.Visible = True

                str = treenetwork.SelectedNode.Name
                If str.StartsWith("http://") Or str.StartsWith("https://") Or str.StartsWith("www") Then
                    WebBrowser2.Navigate(str)
                Else
                    ' EscapeDataString keeps spaces and ampersands from breaking the query: "cats
                    ' & dogs" becomes q=cats%20%26%20dogs.
                    WebBrowser2.Navigate("http://www.google.com/#hl=com&source=hp&q=" & Uri.EscapeDataString(str))
                End If
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "LaunchInWebrowserToolStripMenuItem_Click")
        End Try
    End Sub

#Region "Media Player"


    '''''' play video handlers
    Public Sub ToolStripavstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavstop.Click, StopToolStripMenuItem.Click
        ' Stops only from paused, playing or either scan state; other states fall through
        ' unchanged. The empty catch hides any failure from programissue.
        Try
            Select Case AxWindowsMediaPlayer1.playState
                Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanForward, WMPPlayState.wmppsScanReverse
                    AxWindowsMediaPlayer1.Ctlcontrols.stop()
                    ' Leaves the play button with image 4 and light green, the same look the play
                    ' handler gives after starting playback.
                    ToolStripavplay.ImageIndex = 4
                    ToolStripavplay.BackColor = Color.LightGreen
                Case Else
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Acts as a play/pause toggle chosen by playState. Undefined, scanning and ready states resume
    ''' or start the default playlist. Stopped does the same but tests the current item instead.
    ''' Paused resumes, and playing pauses. States not listed, such as buffering, are ignored.
    ''' </summary>
    Public Sub ToolStripavplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavplay.Click, PlayToolStripMenuItem1.Click
        Dim newCtl As IWMPControls3 = CType(AxWindowsMediaPlayer1.Ctlcontrols, IWMPControls3)
        Try
            With AxWindowsMediaPlayer1
                Select Case .playState
                    Case WMPPlayState.wmppsUndefined, WMPPlayState.wmppsScanForward, WMPPlayState.wmppsScanReverse, WMPPlayState.wmppsReady
                        ' An empty position string is taken to mean nothing is loaded, so
                        ' sdefplaylist is started instead of calling play on nothing. During a
                        ' scan, play returns the player to normal speed.
                        If newCtl.currentPositionString = "" Then
                            'get current playlist
                            play_the_playlist(sdefplaylist)
                        Else
                            newCtl.play()
                        End If
                        ToolStripavplay.ImageIndex = 4
                        ToolStripavplay.BackColor = Color.LightGreen
                        ' Starting playback clears any scan highlight left on the rewind and
                        ' fast-forward buttons.
                        ToolStripavrr.BackColor = Color.White
                        ToolStripavff.BackColor = Color.White
                    Case WMPPlayState.wmppsStopped
                        ' After a stop, the position string is not used to test for a loaded item;
                        ' an empty source URL on the current item is what triggers the default
                        ' playlist.
                        If newCtl.currentItem.sourceURL.Length = 0 Then
                            'get current playlist
                            play_the_playlist(sdefplaylist)
                        Else
                            newCtl.play()
                        End If
                        ToolStripavplay.ImageIndex = 4
                        ToolStripavplay.BackColor = Color.LightGreen
                        ToolStripavrr.BackColor = Color.White
                        ToolStripavff.BackColor = Color.White
                    Case WMPPlayState.wmppsPaused

                        newCtl.play()
                        ToolStripavplay.ImageIndex = 4
                        ToolStripavplay.BackColor = Color.LightGreen
                    ' Pausing switches the button to image 3 and sky blue, and the paused branch
                    ' above restores image 4 and green.
                    Case WMPPlayState.wmppsPlaying
                        newCtl.pause()
                        ToolStripavplay.ImageIndex = 3
                        ToolStripavplay.BackColor = Color.LightSkyBlue
                End Select
            End With

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavplay_Click")
        End Try

    End Sub


    ''' <summary>
    ''' Uses real reverse scanning when the player offers it. A second press while scanning
    ''' backwards returns to normal play, so the button toggles. The rewind button turns aqua while
    ''' scanning, and the other two buttons turn white.
    ''' </summary>
    Private Sub ToolStripavrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavrr.Click, frevStripMenuItem7.Click
        Dim newCtl As IWMPControls3 = CType(AxWindowsMediaPlayer1.Ctlcontrols, IWMPControls3)
        Try
            With AxWindowsMediaPlayer1
                If newCtl.isAvailable("fastReverse") Then
                    Select Case .playState
                        Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanForward
                            newCtl.fastReverse()
                            ToolStripavrr.BackColor = Color.Aqua
                            ToolStripavff.BackColor = Color.White
                            ToolStripavplay.BackColor = Color.White
                        Case WMPPlayState.wmppsScanReverse
                            ToolStripavrr.BackColor = Color.White
                            newCtl.play()
                            ToolStripavplay.BackColor = Color.LightGreen
                        Case Else
                    End Select
                Else
                    Select Case .playState
                        Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanForward
                            ' Without scan support, the handler jumps back 10 seconds, but only
                            ' when at least 20 seconds have played: from 25 s it moves to 15 s,
                            ' while at 15 s nothing happens.
                            If newCtl.currentPosition - 10 >= 10 Then
                                newCtl.currentPosition = newCtl.currentPosition - 10
                                ToolStripavrr.BackColor = Color.Aqua
                                ToolStripavff.BackColor = Color.White
                                ToolStripavplay.BackColor = Color.White
                            End If

                        Case WMPPlayState.wmppsScanReverse
                            ToolStripavrr.BackColor = Color.White
                            newCtl.play()
                            ToolStripavplay.BackColor = Color.LightGreen
                        Case Else
                    End Select
                End If
            End With

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavrr_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the previous item only when the player reports "previous" as available and playback
    ''' is active or scanning; otherwise the click does nothing.
    ''' </summary>
    Private Sub ToolStripavr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavr.Click, prevStripMenuItem7.Click
        Dim newCtl As IWMPControls3 = CType(AxWindowsMediaPlayer1.Ctlcontrols, IWMPControls3)
        Try
            With AxWindowsMediaPlayer1
                If newCtl.isAvailable("previous") Then
                    Select Case .playState
                        Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanForward, WMPPlayState.wmppsScanReverse
                            newCtl.previous()
                        Case Else
                    End Select
                End If
            End With

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavr_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the previous-track handler, for "next".
    ''' </summary>
    Private Sub ToolStripavf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavf.Click, nextStripMenuItem7.Click
        Dim newCtl As IWMPControls3 = CType(AxWindowsMediaPlayer1.Ctlcontrols, IWMPControls3)
        Try

            With AxWindowsMediaPlayer1
                If newCtl.isAvailable("next") Then

                    Select Case .playState
                        Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanForward, WMPPlayState.wmppsScanReverse
                            newCtl.next()
                        Case Else
                    End Select
                End If
            End With

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavf_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the rewind handler: forward scanning when supported, with a second press during a
    ''' forward scan returning to play.
    ''' </summary>
    Private Sub ToolStripavff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavff.Click, forwStripMenuItem7.Click
        Dim newCtl As IWMPControls3 = CType(AxWindowsMediaPlayer1.Ctlcontrols, IWMPControls3)
        Try


            With AxWindowsMediaPlayer1
                If newCtl.isAvailable("fastForward") Then
                    Select Case .playState
                        Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanReverse
                            newCtl.fastForward()
                            ToolStripavff.BackColor = Color.Aqua
                            ToolStripavrr.BackColor = Color.White
                            ToolStripavplay.BackColor = Color.White
                        Case WMPPlayState.wmppsScanForward
                            ToolStripavff.BackColor = Color.White
                            newCtl.play()
                            ToolStripavplay.BackColor = Color.LightGreen
                        Case Else
                    End Select
                Else
                    Select Case .playState
                        Case WMPPlayState.wmppsPaused, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsScanForward
                            ' The fallback skips ahead 10 seconds only when more than 10 seconds
                            ' remain: with a 180 s item at 165 s it moves to 175 s, and at 172 s
                            ' it does nothing.
                            If (newCtl.currentItem.duration - newCtl.currentPosition) > 10 Then
                                newCtl.currentPosition = newCtl.currentPosition + 10
                                ToolStripavff.BackColor = Color.Aqua
                                ToolStripavrr.BackColor = Color.White
                                ToolStripavplay.BackColor = Color.White
                            End If
                        Case Else
                    End Select
                End If
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavff_Click")
        End Try
    End Sub

    ''' <summary>
    ''' The player's shuffle mode is never read back, so the button colour alone decides which way
    ''' this toggles: green means on.
    ''' </summary>
    Private Sub ToolStripavrandom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavrandom.Click, randStripMenuItem7.Click
        Dim settingCtl As IWMPSettings = AxWindowsMediaPlayer1.settings
        Try
            If ToolStripavrandom.BackColor = Color.Green Then
                settingCtl.setMode("shuffle", False)
                ToolStripavrandom.BackColor = Color.White
            Else
                settingCtl.setMode("shuffle", True)
                ToolStripavrandom.BackColor = Color.Green
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavrandom_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Same colour-held toggle for the player's loop mode, with cyan meaning on.
    ''' </summary>
    Private Sub ToolStripavcplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavcplay.Click, cplayStripMenuItem7.Click
        Dim settingCtl As IWMPSettings = AxWindowsMediaPlayer1.settings
        Try
            If ToolStripavcplay.BackColor = Color.Cyan Then
                settingCtl.setMode("loop", False)
                ToolStripavcplay.BackColor = Color.White
            Else
                settingCtl.setMode("loop", True)
                ToolStripavcplay.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavcplay_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Same colour-held toggle for autoRewind, with dark salmon meaning on.
    ''' </summary>
    Private Sub ToolStriparwind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStriparwind.Click, rwindStripMenuItem7.Click
        Dim settingCtl As IWMPSettings = AxWindowsMediaPlayer1.settings
        Try
            If ToolStriparwind.BackColor = Color.DarkSalmon Then
                settingCtl.setMode("autoRewind", False)
                ToolStriparwind.BackColor = Color.White

            Else
                settingCtl.setMode("autoRewind", True)
                ToolStriparwind.BackColor = Color.DarkSalmon
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavcplay_Click")
        End Try
    End Sub

    Private Sub ToolStripavmute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavmute.Click, ToolStripMenuItem7.Click
        Dim settingCtl As IWMPSettings = AxWindowsMediaPlayer1.settings
        Try
            ' The image index holds the mute state: index 11 is set when muting, so a click while
            ' it shows 11 unmutes and switches to 12.
            If ToolStripavmute.ImageIndex = 11 Then
                settingCtl.mute = False
                ToolStripavmute.ImageIndex = 12

            Else
                settingCtl.mute = True
                ToolStripavmute.ImageIndex = 11
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripavmute_Click")
        End Try
    End Sub

    Private Sub ToolStripavopts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripavopts.Click
        frmsettings.ShowDialog()
    End Sub

    'Status bar12  - progressbar
    '-play positions
    Private Sub ToolStripPB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPB1.Click
        Dim s As Double = sender.value
    End Sub

    Private Sub ToolStripPB1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripPB1.MouseDown
        'set the value
        ToolStripPB1.Value = CInt(ToolStripPB1.Maximum / ToolStripPB1.Width * e.X)
        ' Only the press seeks the player; the MouseUp and MouseMove handlers just move the bar.
        Set_play_current_position(ToolStripPB1.Value)
    End Sub

    Private Sub ToolStripPB1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripPB1.MouseUp
        Dim pbX As Integer

        ' Values outside Minimum to Maximum, for example after releasing past the bar's right
        ' edge, are ignored rather than assigned.
        pbX = CInt(ToolStripPB1.Maximum / ToolStripPB1.Width * e.X)
        If pbX <= ToolStripPB1.Maximum AndAlso pbX >= ToolStripPB1.Minimum Then
            ToolStripPB1.Value = pbX
        End If
    End Sub

    Private Sub ToolStripPB1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripPB1.MouseMove
        Dim pbX As Integer
        ' While the left button is held, the bar follows the pointer on screen only; the playback
        ' position was already set on MouseDown.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            pbX = CInt(ToolStripPB1.Maximum / ToolStripPB1.Width * e.X)
            If pbX <= ToolStripPB1.Maximum AndAlso pbX >= ToolStripPB1.Minimum Then
                ToolStripPB1.Value = pbX
            End If
        End If
    End Sub

    'Statusbar - progress bar
    Private Sub ToolStripPBvolume_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripPBvolume.MouseDown
        ' Same pixel-to-value mapping as the seek bar: with Maximum 100 and Width 80, x = 40 gives
        ' 50, which Set_play_volume then receives.
        ToolStripPBvolume.Value = CInt(ToolStripPBvolume.Maximum / ToolStripPBvolume.Width * e.X)
        Set_play_volume(ToolStripPBvolume.Value)
    End Sub

    Private Sub ToolStripPBvolume_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripPBvolume.MouseUp
        Dim pbX As Integer

        ' As with the seek bar, release only adjusts the bar inside its range and does not change
        ' the volume again.
        pbX = CInt(ToolStripPBvolume.Maximum / ToolStripPBvolume.Width * e.X)
        If pbX <= ToolStripPBvolume.Maximum AndAlso pbX >= ToolStripPBvolume.Minimum Then
            ToolStripPBvolume.Value = pbX
        End If
    End Sub
#End Region
#Region "Web Events"
    Private Sub WebBrowser1_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.StatusTextChanged
        ' Both browsers write to the same status item, so it shows whichever browser reported
        ' last.
        mnuencrptstatus.Text = WebBrowser1.StatusText
    End Sub

    Private Sub WebBrowser2_EncryptionLevelChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser2.EncryptionLevelChanged
        ' Passes the level both as its integer value for the icon choice and as its enum name for
        ' the label text.
        encryptbrowser(WebBrowser2.EncryptionLevel, WebBrowser2.EncryptionLevel.ToString())
    End Sub

    ''' <summary>
    ''' The progress figures in the event are not used; each progress tick just copies the status
    ''' text again.
    ''' </summary>
    Private Sub WebBrowser2_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser2.ProgressChanged
        mnuencrptstatus.Text = WebBrowser2.StatusText
    End Sub

    Private Sub WebBrowser2_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser2.StatusTextChanged
        mnuencrptstatus.Text = WebBrowser2.StatusText
    End Sub

    ''' <summary>
    ''' These three handlers repeat the WebBrowser2 handlers for whichever browser is passed as
    ''' sender.
    ''' </summary>
    Public Sub Webbrowser_Progchages(ByVal sender As WebBrowser, ByVal e As System.EventArgs)
        mnuencrptstatus.Text = sender.StatusText
    End Sub
    Public Sub Webbrowser_Statchanges(ByVal sender As WebBrowser, ByVal e As System.EventArgs)
        mnuencrptstatus.Text = sender.StatusText
    End Sub
    Public Sub Webbrowser_Encrchanges(ByVal sender As WebBrowser, ByVal e As System.EventArgs)
        encryptbrowser(sender.EncryptionLevel, sender.EncryptionLevel.ToString())
    End Sub

    ''' <summary>
    ''' The four encrypted levels get image 48. Insecure, mixed, unknown and any other value all get
    ''' image 30, so Case Else matches the insecure look. The label shows the enum name, for example
    ''' "Bit128".
    ''' </summary>
    Public Sub encryptbrowser(ByVal ivalue As Integer, ByVal strencypt As String)
        Try
            Select Case ivalue
                Case WebBrowserEncryptionLevel.Bit40, WebBrowserEncryptionLevel.Bit56, WebBrowserEncryptionLevel.Fortezza, WebBrowserEncryptionLevel.Bit128
                    LbsurcitystatToolStripMenuItem.ImageIndex = 48
                Case WebBrowserEncryptionLevel.Insecure, WebBrowserEncryptionLevel.Mixed, WebBrowserEncryptionLevel.Unknown
                    LbsurcitystatToolStripMenuItem.ImageIndex = 30
                Case Else
                    LbsurcitystatToolStripMenuItem.ImageIndex = 30
            End Select

            LbsurcitystatToolStripMenuItem.Text = strencypt
        Catch ex As Exception
            programissue(ex.Message.ToString, "encryptbrowser")
        End Try
    End Sub

    Public Sub Get_CDRomFiles()
        Dim icdromnum As Integer = 0, tsp As IWMPCdrom, bplist As WMPLib.IWMPPlaylist = Nothing, strFile As String = ""
        Dim drecks As New ArrayList
        Try
            icdromnum = 0
            ' Each pass takes only that drive's tracks because drecks is recreated, and drives
            ' with an empty playlist add nothing. An exception on any drive ends the loop, so
            ' later drives are skipped.
            For icdromnum = 0 To numDrives - 1
                drecks = New ArrayList
                tsp = AxWindowsMediaPlayer1.cdromCollection.Item(icdromnum)
                bplist = tsp.Playlist
                With bplist
                    For i As Integer = 0 To .count - 1
                        drecks.Add(.Item(i).sourceURL.ToString())
                    Next
                End With
                If drecks.Count > 0 Then

                    addfilestolistview(drecks)
                End If
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, " Get_CDRomFiles")
        End Try
    End Sub

    Public Sub ToolStripBtnimportcdrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnimportcdrom.Click
        Get_CDRomFiles()
    End Sub

    Public Sub ToolStripBtnfileexplorer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnfileexplorer.Click, ToolStripbtnexplorer.Click, WindowsExploreToolStripMenuItem.Click, FileExplorerToolStripMenuItem.Click
        Try
            ' Starting explorer.exe with no arguments opens a new Explorer window at its default
            ' location.
            Call Process.Start("explorer.exe")
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripBtnfileexplorer_Click")
        End Try
    End Sub

    Private Sub ToolStripBtnselectallfilestburn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnselectallfilestburn.Click
        Dim i As Integer = 0
        Try
            ' Checks every burn item, then recomputes totals so the display includes the newly
            ' checked files.
            For i = 0 To lstvwburn.Items.Count - 1
                lstvwburn.Items(i).Checked = True
            Next
            burnfilesamountdisplay()
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripBtnselectallfilestburn_Click")
        End Try
    End Sub

    Private Sub ToolStripBtnremovefiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnremovefiles.Click
        Dim lvitem As ListViewItem
        Try
            ' Keeps checked items and removes unchecked ones, so this prunes the list down to the
            ' current selection before totals are recomputed.
            For Each lvitem In lstvwburn.Items
                If lvitem.Checked Then
                Else
                    lvitem.Remove()
                End If
            Next

            lstvwburn.Refresh()
            burnfilesamountdisplay()
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripBtnremovefiles_Click")
        End Try
    End Sub

    Private Sub ToolStripBtnclearfilelist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnclearfilelist.Click
        Try
            lstvwburn.Items.Clear()
            lstvwburn.Refresh()
            ' Besides emptying the list view, this also clears the stored burn playlist
            ' sdefburnlist, and the size label drops back to its bare prefix.
            clearremoveplaylist(sdefburnlist, False)
            lbfilesizes.Text = "Total Size : "
            refreshscreen()
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripBtnclearfilelist_Click")
        End Try
    End Sub

    Private Sub ToolStripBtnchkfilesize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnchkfilesize.Click
        ' Recomputes the burn totals on demand without changing the list.
        burnfilesamountdisplay()
    End Sub

#End Region
End Class
