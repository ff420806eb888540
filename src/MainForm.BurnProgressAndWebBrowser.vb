' Drives a disc burn through the Windows Media Player control and runs the form's tabbed web
' browsing. A timer polls the burn state of the chosen drive. It updates a progress bar, status
' labels and control enabling until the burn or erase stops, and a shared flag, berase, carries an
' erase across ticks. For browsing, menu handlers pass an integer command to webfunctions, which
' finds the browser on the current tab and acts on it. optennewtab creates browser tabs whose
' names webfunctions can find again, and bookmarks and Internet Explorer favourites are kept as
' nodes in tree views that are saved after each edit.
Imports System
Imports System.ComponentModel
Imports system.Drawing
Imports System.Drawing.Imaging.ImageFormat
Imports System.Drawing.Text
imports System.IO
imports System.IO.Path
Imports System.IO.Directory
Imports System.net.Sockets
imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.AppDomain
imports System.Security.Cryptography
imports System.Windows.Forms
imports System.Drawing.Rectangle
imports System.Collections
Imports WMPLib
Imports System.Resources
Imports AxWMPLib
imports system.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.DataVisualization
imports System.Management



Partial Public Class MainForm
    Inherits Form
    Implements WMPLib.IWMPCdrom





    'Progess and status of Burning
    Private Sub timburning_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timburning.Tick
        ' Runs on every timer tick and maps the drive's current burn state to status text, so the
        ' label follows the burn only while timburning is running.
        Dim mcdromburn As WMPLib.IWMPCdromBurn
        ' The drive specifier is the tool strip text minus its last character, so a text of "D:"
        ' is looked up as "D".
        mcdromburn = AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1))

        Dim mclistburnlist As New ArrayList
        Dim mccurr As IWMPPlaylist = Nothing

        With mcdromburn
            Select Case .burnState
                Case WMPBurnState.wmpbsBurning
                    ' burnProgress is copied straight into the bar, which suits a 0 to 100
                    ' percentage; the controls stay disabled while the burn runs.
                    Me.progburnbar.Value = .burnProgress
                    Call refreshcontrols(False)
                    ' Reaching 100 ends polling and re-enables the controls, but the label below
                    ' is still updated on this tick and shows "100 %".
                    If (Me.progburnbar.Value = 100) Then
                        timburning.Stop()
                        Call refreshcontrols(True)
                        Me.ToolStripbtnburnselectedburn.BackColor = DefaultBackColor

                    End If
                    Me.lbstatusburn.Text = "Burning Disc ..... " + .burnProgress.ToString + " %"
                    'it had multiple processes , when it does the drive is busy
                Case WMPBurnState.wmpbsBusy
                    Me.lbstatusburn.Text = "Disc is Busy ..... "
                Case WMPBurnState.wmpbsDownloading
                    Me.lbstatusburn.Text = "Disc is downloading ..... "
                Case WMPBurnState.wmpbsErasing
                    Me.lbstatusburn.Text = "Disc is Erasing ..... "
                    ' berase carries across ticks so that the later Stopped state can be reported
                    ' as the end of an erase rather than a burn.
                    berase = True

                    Call refreshcontrols(False)
                Case WMPBurnState.wmpbsPreparingToBurn
                    Me.lbstatusburn.Text = "Disc is preparing to burn ..... "
                Case WMPBurnState.wmpbsReady
                    Me.lbstatusburn.Text = "Disc is Ready ..... "
                Case WMPBurnState.wmpbsRefreshStatusPending
                    Me.lbstatusburn.Text = "Refresh Waiting ..... "
                ' Stopped always re-enables the controls. After an erase the timer keeps running
                ' and the bar is forced to 100; after a burn the timer stops.
                Case WMPBurnState.wmpbsStopped
                    'done
                    Call refreshcontrols(True)
                    If (berase = True) Then
                        berase = False
                        Me.lbstatusburn.Text = "Erase Operation is now completed ..  "
                        Me.progburnbar.Value = 100
                    Else
                        timburning.Stop()
                        Me.ToolStripbtnburnselectedburn.BackColor = DefaultBackColor

                        ' The last progress seen decides the message. For example, a last tick at
                        ' 98 reports completion, while one at 60 reports that the burn may have
                        ' failed.
                        If (Me.progburnbar.Value > 97) Then

                            Me.lbstatusburn.Text = "Operation is now completed .. Disc will eject after burning ..... "
                            Me.ToolStripbtnburnselectedburn.BackColor = DefaultBackColor
                        Else
                            Me.lbstatusburn.Text = "Operation Burn may have failed .. Disc will eject after burning ..... "
                        End If


                    End If
                Case WMPBurnState.wmpbsWaitingForDisc
                    Me.lbstatusburn.Text = "Waiting for Disc ..... "

            End Select
            ' lbspacerqd mirrors whatever status text this tick produced, including text left over
            ' from an earlier tick when the state matched no case.
            lbspacerqd.Text = lbstatusburn.Text


        End With


    End Sub

    Private Sub AxWindowsMediaPlayer1_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles AxWindowsMediaPlayer1.OpenStateChange
        Try
            ' The player reports its open state as a raw number; each listed value gets its own
            ' status text, and any other value shows "....".
            Select Case e.newState

                Case 14
                    ToolStripstatuslb.Text = "Getting codec Wait"
                Case 18
                    ToolStripstatuslb.Text = "Beginning individualization..."
                Case 16
                    ToolStripstatuslb.Text = "Getting license Wait"
                Case 8
                    ToolStripstatuslb.Text = "Changing Media"
                Case 10
                    ToolStripstatuslb.Text = "Connecting to Media"
                Case 11
                    ToolStripstatuslb.Text = "Loading Media"
                Case 9
                    ToolStripstatuslb.Text = "Finding Media"
                Case 13
                    ToolStripstatuslb.Text = "Opening Media"
                Case 20
                    ToolStripstatuslb.Text = "Waiting"
                Case 21
                    ToolStripstatuslb.Text = "Opening Unknown URL"

                Case 7
                    ToolStripstatuslb.Text = "Change in Playlist"
                Case 1
                    ToolStripstatuslb.Text = "Changing Playlist"
                Case 3
                    ToolStripstatuslb.Text = "Connecting to Playlist"
                Case 4
                    ToolStripstatuslb.Text = "Loading in Playlist"
                Case 2
                    ToolStripstatuslb.Text = "Finding Playlist"
                Case 5
                    ToolStripstatuslb.Text = "Opening Playlist"
                Case 6
                    ToolStripstatuslb.Text = "No Media to Play"
                Case Else
                    ToolStripstatuslb.Text = "...."
            End Select


        Catch ex As Exception
            programissue(ex.Message.ToString, "AxWindowsMediaPlayer1_OpenStateChange")

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the burn playlist from the checked rows of lstvwburn and returns the playlist data
    ''' that rtnplaylistdata reads back from it.
    ''' </summary>
    Public Function burnfilesamountdisplay() As Collections.ArrayList
        Dim mylistview As ListViewItem
        Dim lisitem As String
        Dim foldlitem As String
        Dim templist As New ArrayList
        Dim tempmc As New ArrayList
        Try


            For Each mylistview In Me.lstvwburn.CheckedItems
                lisitem = mylistview.Text
                ' The row text is the file name and sub-item 1 is its folder, so a row "track.mp3"
                ' in folder "C:\Music" gives "C:\Music\track.mp3".
                foldlitem = mylistview.SubItems(1).Text
                templist.Add(foldlitem + "\" + lisitem)
            Next

            ' The playlist sdefburnlist is cleared and refilled only when something is checked.
            ' With nothing checked it is left as it was and an empty list is returned.
            If (templist.Count > 0) Then
                Call clearremoveplaylist(sdefburnlist, False)
                Call Addplaymusiclist(sdefburnlist, templist)
                tempmc = rtnplaylistdata(sdefburnlist)
            End If


            burnfilesamountdisplay = tempmc


        Catch ex As Exception
            programissue(ex.Message.ToString, "burnfilesamountdisplay")


            ' On an error the caller still gets a list: either the empty one, or the data already
            ' read if the failure came after rtnplaylistdata.
            burnfilesamountdisplay = tempmc

        End Try



    End Function

    ''' <summary>
    ''' Sets both rip progress bars to zero and blanks all four rip status labels, ready for a new
    ''' rip.
    ''' </summary>
    Public Sub resetripvalues()
        progriping.Value = 0
        pbtrackrip.Value = 0
        lbrip1.Text = ""
        txtripprogress.Text = ""
        lbpro1.Text = ""
        lboverallprog.Text = ""

    End Sub

    ''' <summary>
    ''' Each browser menu handler below only forwards a command number to webfunctions, which holds
    ''' the actual browser logic.
    ''' </summary>
    Public Sub ToolStripMenuItem10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem10.Click

        Call webfunctions(1)


    End Sub

    Public Sub webmenugoforward_Click(ByVal sender As Object, ByVal e As EventArgs) Handles webmenugoforward.Click
        Call webfunctions(2)

    End Sub

    Private Sub menuwebsearch_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles menuwebsearch.DragEnter

    End Sub



    ''' <summary>
    ''' Records that a press began and where the caret was, for the drag and selection handling in
    ''' MouseMove and MouseUp.
    ''' </summary>
    Private Sub menuwebsearch_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles menuwebsearch.MouseDown

        MouseDownweb = True
        istrtext = menuwebsearch.SelectionStart


    End Sub

    Private Sub menuwebsearch_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles menuwebsearch.MouseMove
        ' A copy drag of the whole box text starts only if the button went down in this box and
        ' ichkdrag is 1. The flag is then cleared, so one press starts at most one drag.
        If MouseDownweb And ichkdrag = 1 Then
            sender.DoDragDrop(sender.Text, DragDropEffects.Copy)
        End If
        MouseDownweb = False


    End Sub

    Private Sub menuwebsearch_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles menuwebsearch.MouseUp
        Try
            ' Puts the selection back using the caret position saved at MouseDown; any error from
            ' Select is swallowed so a click can never raise here.
            If istrtext > menuwebsearch.SelectionLength Then
                menuwebsearch.Select(menuwebsearch.SelectionLength, istrtext)
            Else
                menuwebsearch.Select(istrtext, menuwebsearch.SelectionLength)
            End If

        Catch ex As Exception

        End Try


    End Sub

    Public Sub menuwebgo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuwebgo.Click
        Call webfunctions(0)

    End Sub

    Public Sub menuwebrefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuwebrefresh.Click
        Call webfunctions(4)

    End Sub
    Public Sub menuwebstop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuwebstop.Click
        Call webfunctions(3)

    End Sub

    Private Sub Treewebview_BeforeLabelEdit(ByVal sender As Object, ByVal e As NodeLabelEditEventArgs) Handles Treewebview.BeforeLabelEdit
        Try
            ' Any node named "Favs", or any node whose full path contains "FAVS" in any letter
            ' case, cannot be renamed; the edit is cancelled before it starts.
            If sender.selectednode.text = "Favs" Or sender.selectednode.fullpath.ToString.ToUpper.Contains("FAVS") Then
                MsgBox("You can not change this label node. Windows folders can not be renamed.", MsgBoxStyle.Information)

                e.CancelEdit = True
                Exit Sub
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "Treewebview_BeforeLabelEdit")
        End Try

    End Sub

    Public Sub WebPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WebPageToolStripMenuItem.Click
        Call optennewtab(strhome)

    End Sub
    ''' <summary>
    ''' Central command dispatcher for the browser tabs. ivalue picks the action, and 0 to 19 are
    ''' handled, with 0 for navigate or search, 1 and 2 for back and forward, 3 for stop, 4 for
    ''' refresh, 5 to bookmark, 6 to 10 for print, dialogs and source, 11 to 13 for clipboard, 14 to
    ''' 16 for refresh modes, 17 to configure, 18 to open the status text in a new tab, and 19 for
    ''' encryption status.
    ''' </summary>
    Private Sub webfunctions(ByVal ivalue As Integer)
        Dim mytabindex As Integer
        Dim mycolwebsearch() As Control
        Dim Browse1 As New WebBrowser
        Dim myarray As New ArrayList
        Dim MyFilesBrowse As New WebBrowser
        Dim mytabref As String = ""
        Dim mytabpath As String = ""

        Dim orguri As Uri = Nothing
        Dim networktrue As Boolean = False
        Try

            ' When the media-web page and its inner media tab are both selected, the target is
            ' WebBrowser2 inside TabControl1, and networktrue routes tooltips and tab text to
            ' TabControl1.
            If tabmain.SelectedTab.Name.ToLower = "tabmediaweb" And TabControl1.SelectedTab.Name.ToLower = "tabmedia" Then

                mycolwebsearch = TabControl1.SelectedTab.Controls.Find("WebBrowser2", True)
                networktrue = True
            Else
                mycolwebsearch = tabmain.SelectedTab.Controls.Find("WebBrowser1", True)
                If mycolwebsearch.Length = 0 Then
                    ' Tabs made by optennewtab name their browser "WebBrowser1" plus the tab's
                    ' TabIndex, so this second lookup finds them.
                    mycolwebsearch = tabmain.SelectedTab.Controls.Find("WebBrowser1" + tabmain.SelectedTab.TabIndex.ToString, True)


                End If
                If (mycolwebsearch.Length = 0) Then
                    ' With no browser on the current tab, the main web page tab is selected and
                    ' its browser is used instead, so a command never silently goes nowhere.
                    tabmain.SelectedTab = tabmain.TabPages.Item("tabwebpage")
                    mycolwebsearch = tabmain.SelectedTab.Controls.Find("WebBrowser1", True)


                End If

            End If
            If mycolwebsearch.Length > 0 Then

                If networktrue Then
                    mytabindex = TabControl1.SelectedIndex
                    ' mytabpath holds the selected tab's caption.
                    mytabpath = TabControl1.TabPages.Item(mytabindex).Text
                Else
                    mytabindex = tabmain.SelectedIndex
                    mytabpath = tabmain.TabPages.Item(mytabindex).Text
                End If
                Browse1 = CType(mycolwebsearch(0), WebBrowser)
                ' Script errors are left visible on each command.
                Browse1.ScriptErrorsSuppressed = False

                Select Case ivalue
                    Case 0
                        ' TryCreate accepts almost any text as a relative URI, so the real choice
                        ' between address and search is made by the prefix and dot test below.
                        If Uri.TryCreate(menuwebsearch.Text, UriKind.RelativeOrAbsolute, orguri) = True Then
                            Try

                                ' Text with an http or https prefix or containing a dot is
                                ' navigated to as typed, while a plain word such as "cats" has no
                                ' dot and goes to a Google search.
                                If orguri.ToString.StartsWith("http://") = True Or orguri.ToString.StartsWith("https://") Or orguri.ToString.Contains(".") Or orguri.ToString.StartsWith("wwww") Then

                                    Browse1.Navigate(menuwebsearch.Text)
                                Else

                                    ' The query is URL-encoded: "cats & dogs" is sent as
                                    ' q=cats+%26+dogs.
                                    Browse1.Navigate("http://www.google.com/search?hl=en&q=" & System.Net.WebUtility.UrlEncode(menuwebsearch.Text) & "&aq=f&oq=")

                                End If

                                ' After navigating, the encryption indicator and status text are
                                ' refreshed from the same browser.
                                encryptbrowser(Browse1.EncryptionLevel, Browse1.EncryptionLevel.ToString)


                                mnuencrptstatus.Text = Browse1.StatusText
                            Catch ex As UriFormatException

                            End Try


                            ' The tab's tooltip shows the address or text that was entered, on
                            ' whichever tab control owns the browser.
                            If networktrue Then
                                TabControl1.SelectedTab.ToolTipText = orguri.ToString
                            Else
                                tabmain.SelectedTab.ToolTipText = orguri.ToString
                            End If

                            ' Visited addresses go under the first root node of Treewebview.
                            ' irvists caps how many are kept; the oldest goes first.
                            If Treewebview.Nodes(0).Nodes.Count < irvists Then

                                Treewebview.Nodes(0).Nodes.Add(orguri.ToString)

                            Else
                                Treewebview.Nodes(0).Nodes.RemoveAt(0)
                                Treewebview.Nodes(0).Nodes.Add(orguri.ToString)


                            End If

                        Else
                            ' Text that does not parse as a URI navigates to a fixed start page.
                            Browse1.Navigate("www.startpage.example")

                        End If
                        ' Using the embedded WebBrowser2 swaps it in for the media player, so the
                        ' page is shown in place of the video area.
                        If Browse1.Name = "WebBrowser2" Then
                            If WebBrowser2.Visible = True Then
                            Else
                                WebBrowser2.Visible = True
                                AxWindowsMediaPlayer1.Visible = False

                            End If
                        End If

                    Case 1
                        ' Back and forward are checked with CanGoBack and CanGoForward first, so
                        ' an empty history is a no-op.
                        If Browse1.CanGoBack Then
                            Browse1.GoBack()
                        End If
                    Case 2
                        If Browse1.CanGoForward Then

                            Browse1.GoForward()
                        End If
                    Case 3
                        Browse1.Stop()
                    Case 4
                        Browse1.Refresh()
                    Case 5

                        ' Bookmarking adds the current address under the selected node, or as a
                        ' new root node keyed by the address when nothing is selected; an empty
                        ' address adds nothing.
                        If IsNothing(Treewebview.SelectedNode) = False And Browse1.Url.OriginalString.ToString.Length > 0 Then
                            Treewebview.SelectedNode.Nodes.Add(Browse1.Url.OriginalString.ToString)

                        Else


                            If Browse1.Url.OriginalString.ToString.Length > 0 Then
                                Treewebview.Nodes.Add(Browse1.Url.OriginalString.ToString, Browse1.Url.OriginalString.ToString)
                            End If

                        End If
                        ' The tree is saved after every bookmark, so the stored file matches what
                        ' is shown.
                        GetAllNodes_savefile(Treewebview)
                        ' For the embedded browser the same address is also bookmarked into
                        ' treenetwork with the same rules and saved separately.
                        If Browse1.Name.ToUpper = "WEBBROWSER2" Then
                            If IsNothing(treenetwork.SelectedNode) = False And Browse1.Url.OriginalString.ToString.Length > 0 Then
                                treenetwork.SelectedNode.Nodes.Add(Browse1.Url.OriginalString.ToString)

                            Else

                                If Browse1.Url.OriginalString.ToString.Length > 0 Then
                                    treenetwork.Nodes.Add(Browse1.Url.OriginalString.ToString, Browse1.Url.OriginalString.ToString)
                                End If

                            End If
                            GetAllNodes_savefile(treenetwork)

                        End If


                    Case 6
                        Browse1.Print()
                    Case 7
                        Browse1.ShowPrintPreviewDialog()
                    Case 8
                        Browse1.ShowPrintDialog()
                    Case 9
                        Browse1.ShowSaveAsDialog()
                    Case 10
                        ' The page source is copied into the viewer's rich text box before the
                        ' modal dialog opens.
                        frmviewsource.txtrichbox.Text = Browse1.DocumentText
                        frmviewsource.ShowDialog()
                    Case 11
                        ' Clipboard commands go through the loaded document's ExecCommand, so they
                        ' act on the page's current selection.
                        Browse1.Document.ExecCommand("Copy", False, vbNull)

                    Case 12
                        Browse1.Document.ExecCommand("Paste", False, vbNull)

                    Case 13
                        Browse1.Document.ExecCommand("Cut", False, vbNull)

                    Case 14
                        ' 14 to 16 differ only in the refresh option passed, from Normal through
                        ' Completely to IfExpired.
                        Browse1.Refresh(WebBrowserRefreshOption.Normal)

                    Case 15
                        Browse1.Refresh(WebBrowserRefreshOption.Completely)
                    Case 16
                        Browse1.Refresh(WebBrowserRefreshOption.IfExpired)
                    Case 17

                        ' setwebvalues receives the browser just found; optennewtab uses this
                        ' command to set up a new tab.
                        Call setwebvalues(Browse1)

                    Case 18
                        ' Opens the browser's status text, which is often the address under the
                        ' mouse, in a new tab.
                        Call optennewtab(Browse1.StatusText)

                    Case 19
                        encryptbrowser(Browse1.EncryptionLevel, Browse1.EncryptionLevel.ToString)

                        mnuencrptstatus.Text = Browse1.StatusText
                End Select


            End If



        Catch ex As Exception
            ' A failed relative navigation is answered by sending the browser to its search page;
            ' any other error is reported through programissue.
            If ex.Message.ToString = "Navigation to a relative URL unsuccessful." Then
                Browse1.GoSearch()
            Else
                programissue(ex.Message.ToString, "Webfunctions")
            End If

        End Try

    End Sub




    ''' <summary>
    ''' A press on treenetwork starts a label edit on the selected node unless it is the "Disk
    ''' Drives" node, and keeps that node in mySelectedNode.
    ''' </summary>
    Private Sub treenetwork_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles treenetwork.MouseDown
        Try
            If IsNothing(sender.selectednode) = False Then
                If sender.selectednode.text <> "Disk Drives" Then


                    mySelectedNode = sender.selectednode

                    If mySelectedNode.IsEditing = False Then
                        mySelectedNode.BeginEdit()
                    End If

                End If
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "treenetwork_MouseDown")

        End Try

    End Sub

    Private Sub AddCurrentWebPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddCurrentWebPageToolStripMenuItem.Click
        Call webfunctions(5)
    End Sub

    Private Sub CreateNewMainEntryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CreateNewMainEntryToolStripMenuItem.Click
        Try
            ' Adds a root node whose key and text are both "New Node", then saves the tree at
            ' once.
            Treewebview.Nodes.Add("New Node", "New Node")
            GetAllNodes_savefile(Treewebview)

        Catch ex As Exception
            programissue(ex.Message.ToString, "CreateNewMainEntryToolStripMenuItem_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the selected web tree node after a yes or no prompt, but refuses nodes named or
    ''' under "Disk Drives"; a No answer leaves the tree as it was.
    ''' </summary>
    Private Sub MainEntryAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim myselnode As TreeNode
        myselnode = Treewebview.SelectedNode
        Try
            ' The name test upper-cases the node's Name, while the path test checks the whole
            ' FullPath, so descendants of that node are protected too.
            If myselnode.Name.ToUpper <> "DISK DRIVES" And myselnode.FullPath.ToString.ToUpper.Contains("DISK DRIVES") = False Then
                Select Case MsgBox("Are you sure you want to remove Node  : " + myselnode.Name + " ?", MsgBoxStyle.YesNo)


                    Case vbYes


                        myselnode.Remove()
                        Treewebview.Refresh()
                        ' The tree is saved only after a confirmed removal.
                        GetAllNodes_savefile(Treewebview)

                    Case vbNo

                End Select
            Else
                MsgBox("Windows Folders can not be removed.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "MainEntryAllToolStripMenuItem_Click")
        End Try

    End Sub


    Private Sub ToolStripMenuItemiefavs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemiefavs.Click
        GetFavourites()
    End Sub

    ''' <summary>
    ''' Adds one node for each file in di that holds a URL key in its InternetShortcut section, the
    ''' layout of Windows .url files; other files are skipped.
    ''' </summary>
    Private Sub GetFavouritesForDirectory(ByVal di As DirectoryInfo, ByVal dirNode As TreeNode)
        Dim fi As FileInfo
        Dim newInternetSC As TreeNode
        Try
            For Each fi In di.GetFiles
                ' GetPrivateProfileString returns the number of characters copied into sb, so 0
                ' means the key was missing or empty and the file is passed over.
                result = GetPrivateProfileString("InternetShortcut", "URL", "", sb, CUInt(sb.Capacity), fi.FullName)

                If result > 0 Then

                    newInternetSC = New TreeNode
                    newInternetSC.Text = sb.ToString

                    ' With no directory node the URLs go under the tree's selected node instead.
                    If dirNode Is Nothing Then

                        Treewebview.SelectedNode.Nodes.Add(newInternetSC)
                    Else

                        dirNode.Nodes.Add(newInternetSC)
                    End If
                End If

            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "GetFavouritesForDirectory")

        End Try

    End Sub


    ''' <summary>
    ''' Loads Internet Explorer favourites one level deep: each subfolder of the favourites folder
    ''' becomes a root node, and its shortcut URLs become children.
    ''' </summary>
    Private Sub GetFavourites()
        Dim di As DirectoryInfo
        Dim newTN As TreeNode
        Dim stringarray1 As String
        Dim newInternetSC As TreeNode
        Dim fi As FileInfo
        Try

            ' Only subfolders are read here, so shortcuts placed directly in the favourites folder
            ' itself are not added.
            For Each stringarray1 In System.IO.Directory.GetDirectories(favouritesfolder())

                di = New DirectoryInfo(stringarray1)
                newTN = New TreeNode
                newTN.Text = di.Name
                ' The node's Tag keeps the folder's full path, while its Text shows only the
                ' folder name.
                newTN.Tag = di.FullName
                Treewebview.Nodes.Add(newTN)

                For Each fi In di.GetFiles
                    result = GetPrivateProfileString("InternetShortcut", "URL", "", sb, CUInt(sb.Capacity), fi.FullName)

                    If result > 0 Then

                        newInternetSC = New TreeNode
                        newInternetSC.Text = sb.ToString

                        newTN.Nodes.Add(newInternetSC)



                    End If

                Next
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "GetFavourites")

        End Try

    End Sub

    ''' <summary>
    ''' Opens the selected node's text in the current tab by putting it into the search box and
    ''' running command 0, so it follows the same address or search rule.
    ''' </summary>
    Private Sub ToolStripMenuItemopenctab_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemopenctab.Click
        Try
            If IsNothing(Treewebview.SelectedNode) = False Then

                menuwebsearch.Text = Treewebview.SelectedNode.Text

                Call webfunctions(0)

            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripMenuItemopenctab_Click")

        End Try

    End Sub

    ''' <summary>
    ''' Same as above, but the text is opened in a new tab through optennewtab.
    ''' </summary>
    Private Sub ToolStripMenuItemOpenNewtab_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemOpenNewtab.Click
        Try
            If IsNothing(Treewebview.SelectedNode) = False Then

                menuwebsearch.Text = Treewebview.SelectedNode.Text
                Call optennewtab(menuwebsearch.Text)

            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripMenuItemOpenNewtab_Click")

        End Try

    End Sub

    ''' <summary>
    ''' Creates a new tab holding a filled WebBrowser, navigates it, selects it, hooks its events
    ''' and then configures it.
    ''' </summary>
    Public Sub optennewtab(ByVal surl As String)
        Dim tabpage As TabPage
        Dim webbrowser As WebBrowser

        Dim url As Uri = Nothing
        Try

            ' The caption ends in a space and "x", and that " x" is what gets measured into
            ' TabTarget below.
            tabpage = New TabPage("New Page  " & Chr(32) & "x")
            webbrowser = New WebBrowser
            tabmain.TabPages.Add(tabpage)
            tabpage.Controls.Add(webbrowser)
            ' The browser name pairs "WebBrowser1" with the tab's TabIndex, the same pattern
            ' webfunctions searches for, and the name is also kept in webcontrolsnames.
            webbrowser.Name = "WebBrowser1" & tabpage.TabIndex.ToString
            webbrowser.Dock = DockStyle.Fill
            webcontrolsnames.Add(webbrowser.Name)
            ' An empty or unparsable address falls back to strhome, so every new tab loads some
            ' page.
            If Uri.TryCreate(surl, UriKind.RelativeOrAbsolute, url) = True And surl <> "" Then

                webbrowser.Navigate(url)
            Else
                webbrowser.Navigate(strhome)
            End If
            webbrowser.ScriptErrorsSuppressed = False
            tabpage.Show()
            tabpage.Focus()

            ' The tab is selected before webfunctions(17) runs, because webfunctions acts on
            ' whichever tab is selected; in the other order the new browser would be skipped.
            tabmain.SelectedTab = tabpage

            Using g As Graphics = Me.CreateGraphics
                ' TabTarget receives the size of " x" in the tab font, measured with a temporary
                ' Graphics that is disposed straight away.
                TabTarget = g.MeasureString(Chr(32) & "x", tabmain.Font)
            End Using
            ' Each new browser gets the shared encryption, progress and status handlers, since
            ' only the designer's WebBrowser1 has Handles clauses.
            AddHandler webbrowser.EncryptionLevelChanged, AddressOf Webbrowser_Encrchanges
            AddHandler webbrowser.ProgressChanged, AddressOf Webbrowser_Progchages
            AddHandler webbrowser.StatusTextChanged, AddressOf Webbrowser_Statchanges

            Call webfunctions(17)

        Catch ex As Exception

            programissue(ex.Message.ToString, "optennewtab")
        End Try
    End Sub



    ''' <summary>
    ''' Removes the tab page that contains the clicked button from its parent; sender must be a
    ''' Button placed directly on a TabPage.
    ''' </summary>
    Private Sub closetab(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim butwebtab As Button = CType(sender, Button)

        Dim tabstring As TabPage = CType(butwebtab.Parent, TabPage)
        Try
            tabstring.Parent.Controls.Remove(tabstring)
        Catch ex As Exception
            programissue(ex.Message.ToString, "closetab")

        End Try

    End Sub

    Private Sub OpenInNewTabToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenInNewTabToolStripMenuItem.Click
        Call webfunctions(18)
    End Sub

    Private Sub AddToFavsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddToFavsToolStripMenuItem.Click
        Call webfunctions(5)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripMenuItem.Click
        Call webfunctions(6)
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Call webfunctions(7)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        Call webfunctions(9)
    End Sub

    ''' <summary>
    ''' Keeps the encryption indicator current for the designer's WebBrowser1 only; dynamically
    ''' added browsers use Webbrowser_Encrchanges.
    ''' </summary>
    Private Sub WebBrowser1_EncryptionLevelChanged(ByVal sender As Object, ByVal e As EventArgs) Handles WebBrowser1.EncryptionLevelChanged
        Try
            encryptbrowser(WebBrowser1.EncryptionLevel, WebBrowser1.EncryptionLevel.ToString)


        Catch ex As Exception
            programissue(ex.Message.ToString, "WebBrowser1_EncryptionLevelChanged")

        End Try
    End Sub

    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' Each progress step copies WebBrowser1's status text into the encryption status item.
        mnuencrptstatus.Text = WebBrowser1.StatusText
    End Sub

    Private Sub ViewSourceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ViewSourceToolStripMenuItem.Click
        Call webfunctions(10)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The three refresh menu items map to commands 16, 15 and 14, that is IfExpired, Completely
    ''' and Normal.
    ''' </summary>
    Private Sub mnuRegainIfExpired_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRegainIfExpired.Click
        Call webfunctions(16)

    End Sub

    Private Sub mnuRegainPageAgain_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRegainPageAgain.Click
        Call webfunctions(15)

    End Sub

    Private Sub mnuUseCachePage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUseCachePage.Click
        Call webfunctions(14)
    End Sub

    Private Sub mnucopyweb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnucopyweb.Click
        Call webfunctions(11)
    End Sub

    Private Sub mnupasteweb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnupasteweb.Click
        Call webfunctions(12)
    End Sub

    Private Sub mnucutweb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnucutweb.Click
        Call webfunctions(13)
    End Sub

    Private Sub mnuprintdialog_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuprintdialog.Click
        Call webfunctions(8)
    End Sub
End Class
