Imports System.IO

Partial Public Class MainForm
    ' The Play Now list and the burn list are kept like the named music lists, but not shown among them.
    Friend sdefplaylist As String = "PlayNow"
    Friend sdefburnlist As String = "BurnList"
    Friend numDrives As Integer
    Private ltotalfilesize As Long
    Private burndiscfreespace As Double
    Private berase As Boolean
    Private arrayfileslist As New ArrayList
    Private arrdontplay As New ArrayList

    ' Music lists are kept beside the program in the folder musiclists, one file a list, one path a line.
    Friend Function musiclistfile(ByVal listname As String) As String
        Return Application.StartupPath & "\musiclists\" & listname & ".m3u"
    End Function

    Friend Function musiclistfiles(ByVal listname As String) As ArrayList
        Dim files As New ArrayList
        If File.Exists(musiclistfile(listname)) Then files.AddRange(File.ReadAllLines(musiclistfile(listname)))
        Return files
    End Function

    Private Sub savemusiclist(ByVal listname As String, ByVal files As ArrayList)
        Directory.CreateDirectory(Application.StartupPath & "\musiclists")
        File.WriteAllLines(musiclistfile(listname), CType(files.ToArray(GetType(String)), String()))
    End Sub

    ' Splits a path or address at its last "\" or "/": element 0 the folder, 1 the name.
    Private Function splitpath(ByVal path As String) As String()
        Dim ipos As Integer = path.LastIndexOfAny(New Char() {"\"c, "/"c})
        Return New String() {path.Substring(0, Math.Max(ipos, 0)), path.Substring(ipos + 1)}
    End Function

    ' Saves the user's own nodes of a tree (all but the Disk Drives node) beside the program, in
    ' the file named after the tree (treenetwork.txt, Treewebview.txt): one node a line, as its
    ' level, key and text separated by tabs. genfunctions.loadtreenodes reads it back.
    Public Sub GetAllNodes_savefile(ByVal tree As TreeView)
        Dim lines As New List(Of String)
        Try
            For Each node As TreeNode In tree.Nodes
                If node.Name <> "Disk Drives" Then savenodes(node, lines)
            Next
            File.WriteAllLines(Application.StartupPath & "\" & tree.Name & ".txt", lines.ToArray())
        Catch ex As Exception
            programissue(ex.Message.ToString, "GetAllNodes_savefile")
        End Try
    End Sub

    Private Sub savenodes(ByVal node As TreeNode, ByVal lines As List(Of String))
        If node.Name = "[EMPTY]" Then Exit Sub
        lines.Add(node.Level.ToString & vbTab & node.Name & vbTab & node.Text)
        For Each child As TreeNode In node.Nodes
            savenodes(child, lines)
        Next
    End Sub

    ' Element 0: the file is played (its extension is ticked in the settings) or is an address of
    ' a web protocol ticked there; 1: the extension in lower case; 2: it is an address for the
    ' browser, not a media file.
    Public Function checkext(ByVal path As String) As ArrayList
        Dim arr As New ArrayList
        Dim ext As String = splitpath(path)(1)
        Dim bmedia As Boolean = False
        Dim bweb As Boolean = False

        ext = If(ext.Contains("."), ext.Substring(ext.LastIndexOf(".") + 1).ToLower, "")
        For Each stype As String In arrextensions
            If ext <> "" And stype = ext & "1" Then bmedia = True
        Next
        For Each sprotocol As String In arrprocolsweb
            If sprotocol.EndsWith("1") AndAlso path.ToLower.StartsWith(sprotocol.Substring(0, sprotocol.Length - 1)) AndAlso path.Contains("://") Then bweb = True
        Next
        arr.Add(bmedia Or bweb)
        arr.Add(ext)
        arr.Add(bweb And Not bmedia)
        Return arr
    End Function

    ' Adds files to the Play Now view and to its stored list.
    Public Sub addfilestolistview(ByVal files As ArrayList)
        Dim li As ListViewItem
        Dim parts() As String
        Dim media As IWMPMedia
        Dim finfo As FileInfo
        Dim arrlisted As New ArrayList
        Try
            For Each fpath As String In files
                parts = splitpath(fpath)
                ' Stored as the view gives it back: folder, "\" and name.
                arrlisted.Add(parts(0) & "\" & parts(1))
                media = AxWindowsMediaPlayer1.newMedia(fpath)
                li = lstmusicplay.Items.Add(parts(1))
                li.SubItems.Add(media.durationString)
                li.SubItems.Add(checkext(fpath)(1).ToString)
                li.SubItems.Add(parts(0))
                If File.Exists(fpath) Then
                    finfo = New FileInfo(fpath)
                    li.SubItems.Add(convertfilestosize(finfo.Length)(0).ToString)
                    li.SubItems.Add(media.getItemInfo("WM/AlbumTitle"))
                    li.SubItems.Add(media.getItemInfo("Bitrate"))
                    li.SubItems.Add(finfo.LastAccessTime.ToString)
                    li.SubItems.Add(finfo.LastWriteTime.ToString)
                    li.SubItems.Add(media.getItemInfo("UserRating"))
                End If
            Next
            Addplaymusiclist(sdefplaylist, arrlisted)
        Catch ex As Exception
            programissue(ex.Message.ToString, "addfilestolistview")
        End Try
    End Sub

    ' Plays the files in the order given.
    Public Sub playmusiclist(ByVal files As ArrayList)
        Dim plist As IWMPPlaylist
        Try
            If files.Count = 0 Then Exit Sub
            plist = AxWindowsMediaPlayer1.newPlaylist(sdefplaylist, "")
            For Each fpath As String In files
                plist.appendItem(AxWindowsMediaPlayer1.newMedia(fpath))
            Next
            AxWindowsMediaPlayer1.currentPlaylist = plist
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            ToolStripavplay.ImageIndex = 4
            ToolStripavplay.BackColor = Color.LightGreen
        Catch ex As Exception
            programissue(ex.Message.ToString, "playmusiclist")
        End Try
    End Sub

    ' Plays a named music list.
    Public Sub pmusiclist(ByVal listname As String)
        Dim files As ArrayList = musiclistfiles(listname)
        If files.Count = 0 Then
            MsgBox("The MusicList " & listname & " has no files to play.", MsgBoxStyle.Information)
        Else
            playmusiclist(files)
        End If
    End Sub

    ' Adds files to a stored list; a new list name joins the music lists (not the Play Now and burn lists).
    Public Sub Addplaymusiclist(ByVal listname As String, ByVal files As ArrayList)
        Dim arr As ArrayList = musiclistfiles(listname)
        Try
            arr.AddRange(files)
            savemusiclist(listname, arr)
            If listname <> sdefplaylist And listname <> sdefburnlist And Not arrmuslist.Contains(listname) Then
                arrmuslist.Add(listname)
                cmdmlists.Items.Add(listname)
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "Addplaymusiclist")
        End Try
    End Sub

    ' Takes files out of the stored Play Now list and out of the list now playing.
    Public Sub removeplaymusiclist(ByVal files As ArrayList)
        Dim arr As ArrayList = musiclistfiles(sdefplaylist)
        Dim plist As IWMPPlaylist = AxWindowsMediaPlayer1.currentPlaylist
        Try
            For Each fpath As String In files
                arr.Remove(fpath)
            Next
            savemusiclist(sdefplaylist, arr)
            If Not IsNothing(plist) Then
                For i As Integer = plist.count - 1 To 0 Step -1
                    If files.Contains(plist.Item(i).sourceURL) Then plist.removeItem(plist.Item(i))
                Next
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "removeplaymusiclist")
        End Try
    End Sub

    ' Shows the position and length of the item playing, and fills the information window if open.
    Public Sub play_current_item_info()
        Dim media As IWMPMedia = AxWindowsMediaPlayer1.Ctlcontrols.currentItem
        Dim info As frminfo = CType(Application.OpenForms("frminfo"), frminfo)
        Try
            If IsNothing(media) Then Exit Sub
            labtrack.Text = media.name
            labtimeprogress.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString
            labtracktotaltime.Text = "/ " & media.durationString
            If media.duration > 0 Then
                ToolStripPB1.Value = CInt(Math.Min(AxWindowsMediaPlayer1.Ctlcontrols.currentPosition / media.duration, 1) * ToolStripPB1.Maximum)
            End If
            If Not IsNothing(info) Then
                info.lbname.Text = media.name
                info.lblocation.Text = media.sourceURL
                info.lbduration.Text = media.durationString
                info.lbposition.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString
                info.lbartist.Text = media.getItemInfo("Author")
                info.lbalbum.Text = media.getItemInfo("WM/AlbumTitle")
                info.lbgenre.Text = media.getItemInfo("WM/Genre")
                info.lbstatus.Text = ToolStripstatuslb.Text
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "play_current_item_info")
        End Try
    End Sub

    ' Empties a stored list; with bremove the list itself is deleted.
    Public Sub clearremoveplaylist(ByVal listname As String, ByVal bremove As Boolean)
        Try
            If bremove Then
                If File.Exists(musiclistfile(listname)) Then File.Delete(musiclistfile(listname))
                arrmuslist.Remove(listname)
                cmdmlists.Items.Remove(listname)
            Else
                savemusiclist(listname, New ArrayList)
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "clearremoveplaylist")
        End Try
    End Sub

    ' Plays a stored list, less the files taken out of play.
    Public Sub play_the_playlist(ByVal listname As String)
        Dim files As ArrayList = musiclistfiles(listname)
        For Each fpath As String In arrdontplay
            files.Remove(fpath)
        Next
        If files.Count = 0 Then
            ToolStripstatuslb.Text = "Nothing to play"
        Else
            playmusiclist(files)
        End If
    End Sub

    ' Marks the row of the Play Now view that is playing.
    Public Sub playingnow(ByVal name As String)
        For Each li As ListViewItem In lstmusicplay.Items
            If li.Text = name Then
                li.BackColor = Color.LightGreen
                li.EnsureVisible()
            Else
                li.BackColor = lstmusicplay.BackColor
            End If
        Next
    End Sub

    Public Function rtnfilename(ByVal path As String) As String
        Return splitpath(path)(1)
    End Function

    ' Adds files to the burn view: name, folder, type and size.
    Public Sub addfilestoBurnview(ByVal files As ArrayList)
        Dim li As ListViewItem
        Dim parts() As String
        Try
            For Each fpath As String In files
                parts = splitpath(fpath)
                li = lstvwburn.Items.Add(parts(1))
                li.SubItems.Add(parts(0))
                li.SubItems.Add(checkext(fpath)(1).ToString)
                li.SubItems.Add(convertfilestosize(New FileInfo(fpath).Length)(0).ToString)
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "addfilestoBurnview")
        End Try
    End Sub

    ' Lists dropped files in the rip view, in the form the CD tracks are listed.
    Public Sub addfilestoRipview(ByVal files As ArrayList)
        Dim arr As New ArrayList
        Dim media As IWMPMedia
        For Each fpath As String In files
            media = AxWindowsMediaPlayer1.newMedia(fpath)
            arr.Add(media.name & "^" & media.durationString & "^" & media.getItemInfo("Artist") & "^" & media.getItemInfo("genre") & "^" & media.getItemInfo("Rating") & "^" & media.getItemInfo("Style"))
        Next
        addfilestoRipviewlist(arr)
    End Sub

    ' The files of the stored list; ltotalfilesize becomes their total size, shown against the
    ' free space of the disc in the burn drive.
    Public Function rtnplaylistdata(ByVal listname As String) As ArrayList
        Dim files As ArrayList = musiclistfiles(listname)
        Try
            ltotalfilesize = 0
            For Each fpath As String In files
                If File.Exists(fpath) Then ltotalfilesize += New FileInfo(fpath).Length
            Next
            lbfilesizes.Text = "Total Size : " & convertfilestosize(ltotalfilesize)(0).ToString
            If burndiscfreespace > 0 Then
                ProgressBarfilespercentage.Value = CInt(Math.Min(ltotalfilesize / burndiscfreespace, 1) * 100)
            End If
            If ltotalfilesize > burndiscfreespace Then
                lbdiscspacewarning.Text = "Warning ! The files selected (" & convertfilestosize(ltotalfilesize)(0).ToString & ") need more than the free space on the disc (" & convertfilestosize(CLng(burndiscfreespace))(0).ToString & ")."
            Else
                lbdiscspacewarning.Text = ""
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "rtnplaylistdata")
        End Try
        Return files
    End Function

    ' Under Mono a tool strip's progress bar keeps its mouse presses from the item, so the position
    ' and volume bars also take them from the bar itself.
    Friend Sub joinplayerbars()
        If IsNothing(Type.GetType("Mono.Runtime")) Then Exit Sub
        AddHandler ToolStripPB1.ProgressBar.MouseDown, AddressOf ToolStripPB1_MouseDown
        AddHandler ToolStripPBvolume.ProgressBar.MouseDown, AddressOf ToolStripPBvolume_MouseDown
    End Sub

    ' Position bar value (0 to its maximum) to a place in the item playing.
    Public Sub Set_play_current_position(ByVal position As Integer)
        Try
            With AxWindowsMediaPlayer1.Ctlcontrols
                If Not IsNothing(.currentItem) Then
                    .currentPosition = .currentItem.duration * position / ToolStripPB1.Maximum
                    play_current_item_info()
                End If
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "Set_play_current_position")
        End Try
    End Sub

    ' Volume bar value (0 to its maximum) to the player's volume (0 to 100).
    Public Sub Set_play_volume(ByVal volume As Integer)
        AxWindowsMediaPlayer1.settings.volume = CInt(volume * 100 / ToolStripPBvolume.Maximum)
        ToolStripPBvolume.ToolTipText = "Volume : " & AxWindowsMediaPlayer1.settings.volume.ToString
    End Sub

    ' Each entry is "name^duration^artist^genre^rating^style": the name goes in the checked first
    ' column and each field in the column of its title.
    Public Sub addfilestoRipviewlist(ByVal files As ArrayList)
        Dim li As ListViewItem
        Dim fields() As String
        Try
            If vwriptrackslist.Columns.Count = 0 Then
                vwriptrackslist.Columns.AddRange(New ColumnHeader() {colchkrip, coltrackname, coltpye, colfext, coltag, colgood, colstyle})
            End If
            For Each sentry As String In files
                fields = sentry.Split("^"c)
                li = vwriptrackslist.Items.Add(fields(0))
                For Each sfield As String In fields
                    li.SubItems.Add(sfield)
                Next
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "addfilestoRipviewlist")
        End Try
    End Sub

    ' The burn tab's operations on the drive: 0 erase, 1 disc information (time in seconds, blank,
    ' free and total space in bytes), 3 burn the checked files, 4 stop the burn, 8 eject.
    Public Function cdburnfuncs(ByVal op As Integer, ByVal drive As String) As ArrayList
        Dim arr As New ArrayList
        Dim cdburn As IWMPCdromBurn = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(drive)
        Dim plist As IWMPPlaylist
        Try
            Select Case op
                Case 0
                    If MsgBox("Are you sure you want to erase the disc in " & drive & " ?", MsgBoxStyle.YesNo, "Erase Disc") = MsgBoxResult.Yes Then
                        cdburn.erase()
                    End If
                Case 1
                    arr.Add(cdburn.getItemInfo("TotalTime"))
                    arr.Add((cdburn.getItemInfo("UsedSpace") = "0").ToString)
                    arr.Add(cdburn.getItemInfo("FreeSpace"))
                    arr.Add(cdburn.getItemInfo("TotalSpace"))
                Case 3
                    arr = burnfilesamountdisplay()
                    If arr.Count = 0 Then
                        MsgBox("No files are checked to burn.", MsgBoxStyle.Information)
                    ElseIf ltotalfilesize > burndiscfreespace Then
                        MsgBox("The files checked (" & convertfilestosize(ltotalfilesize)(0).ToString & ") will not fit in the free space on the disc (" & convertfilestosize(CLng(burndiscfreespace))(0).ToString & "). Uncheck some files before burning.", MsgBoxStyle.Exclamation)
                    Else
                        plist = AxWindowsMediaPlayer1.newPlaylist(sdefburnlist, "")
                        For Each fpath As String In arr
                            plist.appendItem(AxWindowsMediaPlayer1.newMedia(fpath))
                        Next
                        cdburn.burnPlaylist = plist
                        cdburn.startBurn()
                        timburning.Start()
                        ToolStripbtnburnselectedburn.BackColor = Color.Lime
                    End If
                Case 4
                    cdburn.stopBurn()
                Case 8
                    CType(cdburn, IWMPCdrom).eject()
                    lbstatusburn.Text = "Disc ejected ..... "
            End Select
        Catch ex As Exception
            programissue(ex.Message.ToString, "cdburnfuncs")
        End Try
        Return arr
    End Function

    ' Element 0: the size in the largest unit it reaches, e.g. "1.50 MB"; 1: that unit; 2: the size in bytes.
    Public Function convertfilestosize(ByVal size As Long) As ArrayList
        Dim arr As New ArrayList
        Dim units() As String = {"bytes", "KB", "MB", "GB", "TB"}
        Dim value As Double = size
        Dim iunit As Integer = 0
        While value >= 1024 And iunit < units.Length - 1
            value = value / 1024
            iunit = iunit + 1
        End While
        arr.Add(If(iunit = 0, size.ToString, value.ToString("0.00")) & " " & units(iunit))
        arr.Add(units(iunit))
        arr.Add(size.ToString("#,##0") & " bytes")
        Return arr
    End Function
End Class
