Imports System.IO

Public Class BurnRipTests

    ''' <summary>
    ''' Each call makes a new folder under the temp path, named by the prefix plus a 32-digit GUID
    ''' without dashes, so no two tests share a disc or output folder.
    ''' </summary>
    Private Shared Function NewFolder(ByVal prefix As String) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), prefix & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ' Opens the burn tab with the stand-in drive in a new folder and the drive chosen.
    Private Shared Function OpenBurn(ByVal cdrom As String) As MainForm
        ' The disc folder is passed through DATAPRO_CDROM, and Reset clears it again so later
        ' tests do not inherit it.
        Environment.SetEnvironmentVariable("DATAPRO_CDROM", cdrom)
        Dim form As MainForm = MediaTests.OpenMedia()
        form.TabControl1.SelectedTab = form.tabburn
        ' Choosing index 0 first makes the move to index 1 a real change, so the selection handler
        ' runs even when an earlier test on the shared form already left index 1 chosen.
        form.ToolStripcmdburncd.SelectedIndex = 0
        form.ToolStripcmdburncd.SelectedIndex = 1
        Return form
    End Function

    ' Puts the files of a folder in the burn view through the burn tree, and checks them all.
    Private Shared Sub AddToBurnView(ByVal form As MainForm, ByVal dir As String)
        Dim node As TreeNode = form.treeburn.Nodes.Add(dir, dir)
        form.treeburn.SelectedNode = node
        form.MoveToBurnViewToolStripMenuItem.PerformClick()
        ' The folder node is removed once its files are moved, so the shared tree does not keep
        ' temp folders from one test to the next.
        node.Remove()
        form.ToolStripBtnselectallfilestburn.PerformClick()
    End Sub

    ''' <summary>
    ''' Clears the burn list and both environment variables; every test calls it in Finally, so a
    ''' failing assertion still leaves the shared form and the process state empty for the next
    ''' test.
    ''' </summary>
    Private Shared Sub Reset(ByVal form As MainForm)
        form.ToolStripBtnclearfilelist.PerformClick()
        Environment.SetEnvironmentVariable("DATAPRO_CDROM", Nothing)
        Environment.SetEnvironmentVariable("DATAPRO_RIP", Nothing)
    End Sub

    <Fact>
    Public Sub BurnShowsSizeAndProgressAndWritesTheFilesToTheDisc()
        Dim cdrom As String = NewFolder("h8cd")
        Dim form As MainForm = OpenBurn(cdrom)
        Dim music As String = MediaTests.MusicFolder()
        Try
            ' 737280000 bytes is the free space reported for an empty disc folder;
            ' convertfilestosize shows it as 703.13 MB (737280000 / 1048576 = 703.125).
            Assert.Equal("Disc Free Space (bytes): 737280000", form.lbfreespace.Text)
            Assert.Equal("Blank Disc inserted :  True", form.lbsizeblank.Text)
            AddToBurnView(form, music)
            ' The three items are Alpha.wav, Beta.wav and notes.txt, the same names checked on the
            ' disc after the burn.
            Assert.Equal(3, form.lstvwburn.Items.Count)
            Dim total As Long = Directory.GetFiles(music).Sum(Function(f) New FileInfo(f).Length)
            ' Element 0 of convertfilestosize is the shown size text, such as "1.50 KB" for 1536
            ' bytes.
            Assert.Equal("Total Size : " & form.convertfilestosize(total)(0).ToString, form.lbfilesizes.Text)
            Assert.Equal("", form.lbdiscspacewarning.Text)

            Dim progress As New List(Of Integer)
            ' Answering returns the texts of any messages shown during the burn, so the Empty
            ' check below means the burn ran without a message; the WaitFor predicate records the
            ' bar value on each call.
            Dim seen As List(Of String) = Dialogs.Answering(Sub()
                                                                form.ToolStripbtnburnselectedburn.PerformClick()
                                                                MediaTests.WaitFor(Function()
                                                                                       progress.Add(form.progburnbar.Value)
                                                                                       Return form.lbstatusburn.Text.StartsWith("Operation")
                                                                                   End Function)
                                                            End Sub)
            Assert.Empty(seen)
            Assert.Equal("Operation is now completed .. Disc will eject after burning ..... ", form.lbstatusburn.Text)
            ' A sample strictly between 0 and 100 shows the bar passed through an intermediate
            ' value rather than jumping from empty to full.
            Assert.Contains(progress, Function(p) p > 0 And p < 100)
            Assert.Equal({"Alpha.wav", "Beta.wav", "notes.txt"}, Directory.GetFiles(cdrom).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
            form.ToolStripbtnrefresh.PerformClick()
            ' After refresh the free space is lower by exactly the total bytes of the burnt files.
            Assert.Equal("Disc Free Space (bytes): " & (737280000 - total).ToString, form.lbfreespace.Text)
        Finally
            Reset(form)
        End Try
    End Sub

    <Fact>
    Public Sub AFolderWithPCInItsNameIsListed()
        Dim form As MainForm = OpenBurn(NewFolder("h8cd"))
        Dim dir As String = NewFolder("h8PC")
        MediaTests.MakeWav(Path.Combine(dir, "Gamma.wav"), 1)
        ' The node's key and text are the full folder path; selecting it fills its children with
        ' file entries, here only Gamma.wav, even though the folder name contains "PC".
        Dim node As TreeNode = form.treeburn.Nodes.Add(dir, dir)
        Try
            form.treeburn.SelectedNode = node
            Assert.Equal({"Gamma.wav"}, node.Nodes.Cast(Of TreeNode).Select(Function(n) Path.GetFileName(n.Name)).ToArray())
        Finally
            node.Remove()
            Reset(form)
        End Try
    End Sub

    <Fact>
    Public Sub EraseEmptiesTheDiscAndEjectReportsIt()
        Dim cdrom As String = NewFolder("h8cd")
        MediaTests.MakeWav(Path.Combine(cdrom, "Old.wav"), 1)
        Dim form As MainForm = OpenBurn(cdrom)
        Try
            Assert.Equal("Blank Disc inserted :  False", form.lbsizeblank.Text)
            ' Answering No must leave Old.wav in place; only the Yes answer below erases the disc.
            Dim seen As List(Of String) = Dialogs.Answering(Sub() form.btnerasecd.PerformClick(), DialogResult.No)
            Assert.Equal(1, Directory.GetFiles(cdrom).Length)
            seen = Dialogs.Answering(Sub() form.btnerasecd.PerformClick(), DialogResult.Yes)
            Assert.Equal({"Are you sure you want to erase the disc in " & form.ToolStripcmdburncd.Text.TrimEnd("\"c) & " ?"}, seen)
            Assert.Empty(Directory.GetFiles(cdrom))
            Assert.Equal("Erase Operation is now completed ..  ", form.lbstatusburn.Text)
            form.ToolStripbtnrefresh.PerformClick()
            ' Once the folder is empty, a refresh reports a blank disc again.
            Assert.Equal("Blank Disc inserted :  True", form.lbsizeblank.Text)

            form.btnejectcd.PerformClick()
            Assert.Equal("Disc ejected ..... ", form.lbstatusburn.Text)
        Finally
            Reset(form)
        End Try
    End Sub

    <Fact>
    Public Sub RipTwoTracksIntoTheOutputFolder()
        Dim cdrom As String = NewFolder("h8cd")
        Dim rip As String = NewFolder("h8rip")
        For i As Integer = 1 To 3
            ' The second argument of 2 shows up as "00:02" in the length column (subitem 2) of
            ' each track row.
            MediaTests.MakeWav(Path.Combine(cdrom, "Track " & i & ".wav"), 2)
        Next
        Environment.SetEnvironmentVariable("DATAPRO_CDROM", cdrom)
        Environment.SetEnvironmentVariable("DATAPRO_RIP", rip)
        Dim form As MainForm = MediaTests.OpenMedia()
        Try
            form.TabControl1.SelectedTab = form.tabrip
            form.ToolStripBtngetfiles.PerformClick()
            Assert.Equal({"Track 1", "Track 2", "Track 3"}, form.vwriptrackslist.Items.Cast(Of ListViewItem).Select(Function(li) li.Text).ToArray())
            Assert.Equal("00:02", form.vwriptrackslist.Items(0).SubItems(2).Text)
            ' Only the checked rows 0 and 2 are ripped, so the output folder ends up with Track
            ' 1.wav and Track 3.wav and no Track 2.wav.
            form.vwriptrackslist.Items(0).Checked = True
            form.vwriptrackslist.Items(2).Checked = True
            Dim seen As List(Of String) = Dialogs.Answering(Sub()
                                                                form.ToolStripBtnripfiles.PerformClick()
                                                                MediaTests.WaitFor(Function() form.lbpro1.Text.StartsWith("Ripping"))
                                                            End Sub)
            Assert.Empty(seen)
            Assert.Equal("Ripping Completed Successfully .... ", form.lbpro1.Text)
            Assert.Equal({"Track 1.wav", "Track 3.wav"}, Directory.GetFiles(rip).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
            ' The rip button must be enabled again once ripping completes.
            Assert.True(form.ToolStripBtnripfiles.Enabled)
        Finally
            ' The rip list is cleared here because Reset only clears the burn list.
            form.ToolStripBtnclearlistfiles.PerformClick()
            Reset(form)
        End Try
    End Sub

    <Fact>
    Public Sub AListLargerThanTheDiscIsWarnedAndNotBurnt()
        Dim cdrom As String = NewFolder("h8cd")
        Dim music As String = NewFolder("h8big")
        Using big As FileStream = File.Create(Path.Combine(music, "Big.wav"))
            ' 800 * 1024 * 1024 = 838860800 bytes, shown as 800.00 MB, which is more than the
            ' 737280000 bytes (703.13 MB) free on the disc.
            big.SetLength(800L * 1024 * 1024)
        End Using
        Dim form As MainForm = OpenBurn(cdrom)
        Try
            AddToBurnView(form, music)
            Assert.Equal("Warning ! The files selected (800.00 MB) need more than the free space on the disc (703.13 MB).", form.lbdiscspacewarning.Text)
            ' The bar reads 100 even though the files need about 114% of the free space (838860800
            ' / 737280000).
            Assert.Equal(100, form.ProgressBarfilespercentage.Value)
            Dim seen As List(Of String) = Dialogs.Answering(Sub() form.ToolStripbtnburnselectedburn.PerformClick())
            ' The burn is refused with a single message, and the disc folder stays empty.
            Assert.Equal({"The files checked (800.00 MB) will not fit in the free space on the disc (703.13 MB). Uncheck some files before burning."}, seen)
            Assert.Empty(Directory.GetFiles(cdrom))
        Finally
            Reset(form)
            ' The 800 MB file is deleted so it does not stay in the temp folder after the test.
            File.Delete(Path.Combine(music, "Big.wav"))
        End Try
    End Sub

    <Theory>
    <InlineData(0L, "0 bytes", "bytes", "0 bytes")>
    <InlineData(1023L, "1023 bytes", "bytes", "1,023 bytes")>
    <InlineData(1536L, "1.50 KB", "KB", "1,536 bytes")>
    <InlineData(737280000L, "703.13 MB", "MB", "737,280,000 bytes")>
    <InlineData(5368709120L, "5.00 GB", "GB", "5,368,709,120 bytes")>
    Public Sub SizeArithmetic(ByVal size As Long, ByVal shown As String, ByVal unit As String, ByVal bytes As String)
        ' The list holds shown text, unit and grouped byte count; 1023 stays in bytes because it
        ' is below 1024, 1536 / 1024 = 1.5 gives "1.50 KB", and 5368709120 / 1073741824 = 5 gives
        ' "5.00 GB".
        Dim arr As ArrayList = MainForm.DefInstance.convertfilestosize(size)
        Assert.Equal({shown, unit, bytes}, arr.Cast(Of String).ToArray())
    End Sub

    <Theory>
    <InlineData("Intro^03:10^Band^Rock^80^Live", "Intro|Intro|03:10|Band|Rock|80|Live")>
    <InlineData("Track 4^00:45^^^^", "Track 4|Track 4|00:45||||")>
    <InlineData("A^B^01:00^Band^Pop^5^Studio", "A|A|B|01:00|Band|Pop|5|Studio")>
    Public Sub RipListParsing(ByVal entry As String, ByVal cells As String)
        Dim form As MainForm = MainForm.DefInstance
        form.ToolStripBtnclearlistfiles.PerformClick()
        ' Each entry is split on ^; the row text repeats the first field and every field becomes a
        ' subitem, so "Track 4^00:45^^^^" gives four empty cells, and the seven-field entry gives
        ' eight cells while the column count stays 7.
        form.addfilestoRipviewlist(New ArrayList({entry}))
        Dim row As ListViewItem = form.vwriptrackslist.Items(0)
        Assert.Equal(cells, String.Join("|", row.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)))
        Assert.Equal(7, form.vwriptrackslist.Columns.Count)
        ' The list is cleared again so later tests on the shared form start with no rip rows.
        form.ToolStripBtnclearlistfiles.PerformClick()
    End Sub
End Class
