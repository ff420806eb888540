Imports System.IO

Public Class MediaTests

    ' A WAV file of the given seconds (8 kHz, mono, 16 bit, silent).
    Friend Shared Sub MakeWav(ByVal path As String, ByVal seconds As Integer)
        ' The data size is 16000 bytes a second: 8000 samples of 2 bytes each in one channel. So 4
        ' seconds gives 64000 bytes of silent samples, and 6 seconds gives 96000.
        Dim data As Integer = 16000 * seconds
        Using w As New BinaryWriter(File.Create(path))
            ' The RIFF chunk size counts everything after its own 8-byte header: the 4-byte WAVE
            ' tag, the 24-byte fmt chunk and the 8-byte data header (36 in all), plus the samples.
            ' BinaryWriter writes integers little-endian, as the WAV format needs.
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + data) : w.Write(Text.Encoding.ASCII.GetBytes("WAVE"))
            ' The fmt chunk is 16 bytes. Format 1 is PCM, followed by one channel. CShort writes
            ' these two fields as the 2 bytes the format gives them, where a plain Integer would
            ' write 4 and shift every later field.
            w.Write(Text.Encoding.ASCII.GetBytes("fmt ")) : w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1))
            ' Sample rate 8000, byte rate 16000 (rate times block align), block align 2 and 16
            ' bits per sample. They agree with the 16000 used for the data size, so a 6 second
            ' file reports 6 seconds, as the "/ 00:06" checks expect.
            w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            ' New Byte(data - 1) holds data bytes, all zero, which is silence in 16-bit PCM. With
            ' seconds 0 it is an empty array and the file is a bare 44-byte header.
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(data) : w.Write(New Byte(data - 1) {})
        End Using
    End Sub

    ' A folder with two songs and a text file.
    Friend Shared Function MusicFolder() As String
        ' A GUID in the folder name gives each call its own folder, so tests that each build one
        ' do not see each other's files.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "h8music" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' The songs are 4 and 6 seconds long, so a test can tell them apart by length and by the
        ' time a seek lands on. The text file is there for the file-type filter to leave out.
        MakeWav(Path.Combine(dir, "Alpha.wav"), 4)
        MakeWav(Path.Combine(dir, "Beta.wav"), 6)
        File.WriteAllText(Path.Combine(dir, "notes.txt"), "not audio")
        Return dir
    End Function

    ' Opens the media tab as the user does; the player's settings and file types are the defaults.
    Friend Shared Function OpenMedia() As MainForm
        ' The program is started only while reg_key is still Nothing, so later tests reuse the one
        ' running program and its shared form.
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        ' The form is shown through Dialogs.Answering, which runs the action with any message
        ' boxes it raises answered and returns their texts, so no step blocks on a dialog.
        Dialogs.Answering(Sub() form.Show())
        ' These shared settings are set again on every open, so a test that changes them, as
        ' ExtensionCheck does with arrextensions, does not carry its list into the next test.
        bmediaplayer = True
        ' Each entry is a type followed by a digit. ExtensionCheck shows that ogg0 gives a type
        ' that is not played, so a 1 marks a type the player takes.
        arrextensions = "avi1|mp31|wav1|wma1".Split("|"c)
        arrprocolsweb = "http1|rtsp1".Split("|"c)
        Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages("tabmediaweb"))
        ' Play Now is emptied so that each test starts without rows left by an earlier one.
        ClearPlayNow(form)
        Return form
    End Function

    ''' <summary>
    ''' Polls done every 20 ms and pumps the message loop between polls, so the player's events and
    ''' the form's timers run on this thread. It returns when done is true or after ms (5000 by
    ''' default) without failing, so the assertions after it carry the check.
    ''' </summary>
    Friend Shared Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal ms As Integer = 5000)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(ms)
        While Not done() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ' Empties the Play Now view and list the way the user does.
    Private Shared Sub ClearPlayNow(ByVal form As MainForm)
        ' The clear asks for confirmation, which is answered Yes here. When the list is already
        ' empty, the click is skipped.
        If form.lstmusicplay.Items.Count > 0 Then Dialogs.Answering(Sub() form.YesClearToolStripMenuItem.PerformClick(), DialogResult.Yes)
    End Sub

    ''' <summary>
    ''' Adds the folder as a top node, keyed and labelled by its full path, and selects it. The
    ''' browse test expects the selection to fill the node with one child for each playable file.
    ''' </summary>
    Private Shared Function FolderNode(ByVal form As MainForm, ByVal dir As String) As TreeNode
        Dim node As TreeNode = form.treenetwork.Nodes.Add(dir, dir)
        form.treenetwork.SelectedNode = node
        Return node
    End Function

    <Fact>
    Public Sub BrowsePlayPauseNextSeekAndVolume()
        Dim form As MainForm = OpenMedia()
        Dim dir As String = MusicFolder()
        Dim node As TreeNode = FolderNode(form, dir)
        Try
            ' Children are keyed by full path, so they are cut to file names and sorted before
            ' comparing; notes.txt must not be among them.
            Assert.Equal({"Alpha.wav", "Beta.wav"}, node.Nodes.Cast(Of TreeNode).Select(Function(n) Path.GetFileName(n.Name)).OrderBy(Function(n) n).ToArray())
            ' imouseclick is set to 1 before a file node is selected, and set back to 0 in Finally
            ' because it is shared by all tests.
            imouseclick = 1
            form.AxWindowsMediaPlayer1.settings.autoStart = True
            ' With autoStart on, selecting Beta's node is expected to start it at once. Its track
            ' label is the file name without its extension.
            form.treenetwork.SelectedNode = node.Nodes.Cast(Of TreeNode).First(Function(n) n.Name.EndsWith("Beta.wav"))
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, form.AxWindowsMediaPlayer1.playState)
            Assert.Equal("Beta", form.labtrack.Text)
            Assert.Equal("/ 00:06", form.labtracktotaltime.Text)

            ' Pressed while a file plays, the play button pauses it, as the status text shows.
            form.ToolStripavplay.PerformClick()
            Assert.Equal("Paused Playing", form.ToolStripstatuslb.Text)

            ' The folder node is selected again so that Add Files takes its songs into Play Now.
            ' ToolStripMenuItem1 is clicked next, after which the player has a current item to
            ' compare against.
            form.treenetwork.SelectedNode = node
            form.AddFilesToPlayToolStripMenuItem.PerformClick()
            form.ToolStripMenuItem1.PerformClick()
            Dim first As String = form.AxWindowsMediaPlayer1.Ctlcontrols.currentItem.name
            ' ToolStripavf is expected to move the player to another item, so the current item's
            ' name must change.
            form.ToolStripavf.PerformClick()
            Assert.NotEqual(first, form.AxWindowsMediaPlayer1.Ctlcontrols.currentItem.name)

            ' A seek to 50 puts the progress bar at 50. It lands about 2 s into Alpha's 4 s or 3 s
            ' into Beta's 6 s, so the range 1.9 to 3.2 covers whichever item is current.
            form.Set_play_current_position(50)
            Assert.InRange(form.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition, 1.9, 3.2)
            Assert.Equal(50, form.ToolStripPB1.Value)
            form.Set_play_volume(30)
            Assert.Equal(30, form.AxWindowsMediaPlayer1.settings.volume)
        Finally
            ' The shared settings, the temporary node and Play Now are restored in Finally, so a
            ' failed assert does not leave them for the next test.
            imouseclick = 0
            form.AxWindowsMediaPlayer1.settings.autoStart = False
            node.Remove()
            ClearPlayNow(form)
        End Try
    End Sub

    <Fact>
    Public Sub ItemEndsAndTheNextPlays()
        Dim form As MainForm = OpenMedia()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "h8short" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' Both files last 1 second, so One ends and Two starts well inside WaitFor's default 5 s.
        MakeWav(Path.Combine(dir, "One.wav"), 1)
        MakeWav(Path.Combine(dir, "Two.wav"), 1)
        form.playmusiclist(New ArrayList({Path.Combine(dir, "One.wav"), Path.Combine(dir, "Two.wav")}))
        ' Items are named by file name without extension, so Two is matched by name. WaitFor does
        ' not fail on timeout, so the Assert after it makes the check.
        WaitFor(Function() form.AxWindowsMediaPlayer1.Ctlcontrols.currentItem.name = "Two")
        Assert.Equal("Two", form.AxWindowsMediaPlayer1.Ctlcontrols.currentItem.name)
        WaitFor(Function() form.AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped)
        ' After the last item ends, the player stops and the status shows the stop message,
        ' trailing space included.
        Assert.Equal("Playing Stopped ! ", form.ToolStripstatuslb.Text)
    End Sub

    <Fact>
    Public Sub NamedListIsSavedAndPlaysAfterARestart()
        Dim form As MainForm = OpenMedia()
        Dim dir As String = MusicFolder()
        Dim node As TreeNode = FolderNode(form, dir)
        ' Six hex characters of a GUID keep the name unique between runs, so a leftover list file
        ' from an earlier run is not picked up.
        Dim listname As String = "Trip " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' Add Files takes the songs of the node that FolderNode selected.
            form.AddFilesToPlayToolStripMenuItem.PerformClick()
            ' Save List asks for the name in its dialog.
            Dialogs.Answering(Sub() form.ToolStripMenuItem4.PerformClick(), DialogResult.OK,
                Sub(f)
                    ' The callback receives the dialog form. The name is typed in and OK is
                    ' pressed through Dialogs.Press, as a user would.
                    CType(f, frmplaylistname).txtplaylistname.Text = listname
                    Dialogs.Press(CType(f, frmplaylistname).btnok)
                End Sub)
            ' musiclistfile maps a list name to its .m3u path, as
            ' PlayListsAreKeptOnDiskBesideTheProgram checks.
            Assert.True(File.Exists(form.musiclistfile(listname)))

            ' A restart reads the lists back from disk.
            arrmuslist.Clear()
            ' arrmuslist and the combo are both emptied first, so every name found afterwards
            ' comes from genMain reading the files again.
            Dialogs.Answering(Sub()
                                  form.cmdmlists.Items.Clear()
                                  genfunctions.genMain()
                              End Sub)
            Assert.True(arrmuslist.Contains(listname))
            ' The default play list is expected to stay out of arrmuslist after the reread.
            Assert.False(arrmuslist.Contains(form.sdefplaylist))
            ' Choosing the list in the combo is expected to load its two songs into the player and
            ' start them.
            form.cmdmlists.SelectedItem = listname
            Assert.Equal(2, form.AxWindowsMediaPlayer1.currentPlaylist.count)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, form.AxWindowsMediaPlayer1.playState)
        Finally
            ' True deletes the list file as well as its name, so test lists do not pile up beside
            ' the program.
            form.clearremoveplaylist(listname, True)
            node.Remove()
            ClearPlayNow(form)
        End Try
    End Sub

    <Fact>
    Public Sub RemoveFromTheMusicListAndClearThePlayList()
        Dim form As MainForm = OpenMedia()
        Dim dir As String = MusicFolder()
        Dim node As TreeNode = FolderNode(form, dir)
        ' Gamma is written after the node was added, yet it is among the rows: 3 rows, less one
        ' taken from play and one taken from the list, leave the 1 that is checked below.
        MakeWav(Path.Combine(dir, "Gamma.wav"), 1)
        Try
            form.AddFilesToPlayToolStripMenuItem.PerformClick()
            form.ToolStripMenuItem1.PerformClick()
            ' The first row is taken out of play only and stays in the music list.
            form.lstmusicplay.Items(0).Selected = True
            Dim kept As String = form.lstmusicplay.Items(0).Text
            ' From Play takes the row out of the view but keeps its file in the default list.
            form.FromPlayToolStripMenuItem.PerformClick()
            form.lstmusicplay.Items(0).Selected = True
            Dim removed As String = form.lstmusicplay.Items(0).Text
            ' From Music List takes the row out and drops its file from the default list too.
            form.FromMusicListToolStripMenuItem.PerformClick()
            Assert.Equal(1, form.lstmusicplay.Items.Count)
            Dim left As String = String.Join("|", form.musiclistfiles(form.sdefplaylist).ToArray())
            ' The three files less the one removed from the music list gives 2. The row taken from
            ' play only still counts.
            Assert.Equal(2, form.musiclistfiles(form.sdefplaylist).Count)
            Assert.Contains(kept, left)
            Assert.DoesNotContain(removed, left)
            ' The player's own playlist also holds 2, following the default list rather than the
            ' single visible row.
            Assert.Equal(2, form.AxWindowsMediaPlayer1.currentPlaylist.count)

            ' Answering returns the texts of every message raised, so the list shows that exactly
            ' one confirmation was asked.
            Dim seen As List(Of String) = Dialogs.Answering(Sub() form.YesClearToolStripMenuItem.PerformClick(), DialogResult.Yes)
            Assert.Equal({"Are you sure you want to remove all files in the Music list below ?"}, seen)
            Assert.Equal(0, form.lstmusicplay.Items.Count)
            Assert.Equal(0, form.musiclistfiles(form.sdefplaylist).Count)
            ' Clearing empties both the view and the default list, and stops the player.
            Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, form.AxWindowsMediaPlayer1.playState)
        Finally
            node.Remove()
            ClearPlayNow(form)
        End Try
    End Sub

    <Fact>
    Public Sub StatsShowsTheItemPlaying()
        Dim form As MainForm = OpenMedia()
        Dim dir As String = MusicFolder()
        form.playmusiclist(New ArrayList({Path.Combine(dir, "Beta.wav")}))
        Dim shown As New List(Of String)
        ' The stats window is read inside the callback, while it is still open, and then closed
        ' with Cancel.
        Dialogs.Answering(Sub() form.statsStripMenuItem11.PerformClick(), DialogResult.Cancel,
            Sub(f)
                Dim info As frminfo = CType(f, frminfo)
                shown.AddRange({info.lbname.Text, info.lbduration.Text, info.lbstatus.Text, info.lblocation.Text})
            End Sub)
        Assert.Equal("Beta", shown(0))
        ' Beta was written as 6 seconds, so its duration reads 00:06. The status text is compared
        ' exactly, dots and trailing spaces included.
        Assert.Equal("00:06", shown(1))
        Assert.Equal("Playing ....  ", shown(2))
        Assert.EndsWith("Beta.wav", shown(3))
    End Sub

    <Fact>
    Public Sub AFileTypeThePlayerDoesNotTakeIsLeftOut()
        Dim form As MainForm = OpenMedia()
        Dim dir As String = MusicFolder()
        Dim node As TreeNode = FolderNode(form, dir)
        Try
            ' notes.txt is left out when the node is filled, and Add Files then takes only the two
            ' wav files into Play Now.
            Assert.DoesNotContain(node.Nodes.Cast(Of TreeNode), Function(n) n.Name.EndsWith("notes.txt"))
            form.AddFilesToPlayToolStripMenuItem.PerformClick()
            Assert.Equal({"Alpha.wav", "Beta.wav"}, form.lstmusicplay.Items.Cast(Of ListViewItem).Select(Function(li) li.Text).OrderBy(Function(t) t).ToArray())
        Finally
            node.Remove()
            ClearPlayNow(form)
        End Try
    End Sub

    ''' <summary>
    ''' checkext returns whether the path is played, its extension and whether it is a web address.
    ''' By the cases: the extension's case is ignored (MP3 gives mp3); ogg, listed with 0, is not
    ''' played; a path with no extension is not played; an http page with no extension plays as web;
    ''' an https song is judged by its extension; ftp is not played.
    ''' </summary>
    <Theory>
    <InlineData("C:\Music\Song.MP3", True, "mp3", False)>
    <InlineData("/home/user/clip.wav", True, "wav", False)>
    <InlineData("/home/user/notes.txt", False, "txt", False)>
    <InlineData("/home/user/track.ogg", False, "ogg", False)>
    <InlineData("/home/user/README", False, "", False)>
    <InlineData("http://example.org/page", True, "", True)>
    <InlineData("https://example.org/a/song.mp3", True, "mp3", False)>
    <InlineData("ftp://example.org/page", False, "", False)>
    Public Sub ExtensionCheck(ByVal path As String, ByVal played As Boolean, ByVal ext As String, ByVal web As Boolean)
        Dim form As MainForm = OpenMedia()
        ' This list replaces the one OpenMedia set, for this test only. The next OpenMedia puts
        ' the default list back.
        arrextensions = "mp31|wav1|ogg0".Split("|"c)
        Dim arr As ArrayList = form.checkext(path)
        Assert.Equal(played, CBool(arr(0)))
        Assert.Equal(ext, CStr(arr(1)))
        Assert.Equal(web, CBool(arr(2)))
    End Sub

    <Fact>
    Public Sub PlayListsAreKeptOnDiskBesideTheProgram()
        Dim form As MainForm = OpenMedia()
        Dim listname As String = "Keep " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' A second add under the same name appends to the file, so it holds three lines in the
            ' order they were added.
            form.Addplaymusiclist(listname, New ArrayList({"C:\a\one.mp3", "C:\a\two.mp3"}))
            form.Addplaymusiclist(listname, New ArrayList({"C:\b\three.mp3"}))
            Assert.Equal(Path.Combine(Application.StartupPath, "musiclists", listname & ".m3u"), form.musiclistfile(listname).Replace("\", "/"))
            Assert.Equal({"C:\a\one.mp3", "C:\a\two.mp3", "C:\b\three.mp3"}, File.ReadAllLines(form.musiclistfile(listname)))
            Assert.True(arrmuslist.Contains(listname))
            Assert.Contains(listname, form.cmdmlists.Items.Cast(Of Object).Select(Function(o) o.ToString))

            ' False empties the list but keeps its name in arrmuslist. True, below, deletes the
            ' file and the name.
            form.clearremoveplaylist(listname, False)
            Assert.Equal(0, form.musiclistfiles(listname).Count)
            Assert.True(arrmuslist.Contains(listname))

            form.clearremoveplaylist(listname, True)
            Assert.False(File.Exists(form.musiclistfile(listname)))
            Assert.False(arrmuslist.Contains(listname))
            ' Asking for the files of a deleted list gives an empty result rather than an error.
            Assert.Equal(0, form.musiclistfiles(listname).Count)
        Finally
            ' This runs again after the removal above when the test passes, so removing a list
            ' that is already gone must be accepted.
            form.clearremoveplaylist(listname, True)
        End Try
    End Sub

    <Fact>
    Public Sub UserNodesOfTheTreeAreSavedAndReadBack()
        Dim form As MainForm = OpenMedia()
        ' The tree's name picks the file that both the save and the load use, so the tree read
        ' back carries the same name.
        Dim tree As New TreeView With {.Name = "h8tree"}
        Dim root As TreeNode = tree.Nodes.Add("Disk Drives", "Disk Drives")
        root.Nodes.Add("/", "/")
        Dim mine As TreeNode = tree.Nodes.Add("Mine", "My music")
        mine.Nodes.Add("/m/a.mp3", "/m/a.mp3").Nodes.Add("[EMPTY]", "")
        mine.Nodes.Add("/m/b.mp3", "/m/b.mp3")
        ' The save is expected to skip the Disk Drives root and keep the user's nodes. The [EMPTY]
        ' child stands under a file node to be dropped.
        form.GetAllNodes_savefile(tree)
        Dim back As New TreeView With {.Name = "h8tree"}
        genfunctions.loadtreenodes(back)
        Assert.Equal(1, back.Nodes.Count)
        Assert.Equal("My music", back.Nodes(0).Text)
        Assert.Equal({"/m/a.mp3", "/m/b.mp3"}, back.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray())
        ' The [EMPTY] child does not come back, so the file node reads back with no children.
        Assert.Equal(0, back.Nodes(0).Nodes(0).Nodes.Count)
        ' The file the save wrote beside the program is deleted, so the next run starts without
        ' it.
        File.Delete(Path.Combine(Application.StartupPath, "h8tree.txt"))
    End Sub
End Class
