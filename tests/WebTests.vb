Imports System.IO
Imports System.Reflection

' The web tab: address bar, history, tabs, bookmarks and the user's Favorites (.url files). Mono's
' browser shows no page, so the tests read what the program keeps around it.
Public Class WebTests

    ' Starts the program if no test has yet, then opens the web tab as a click on it does.
    Private Shared Function OpenWeb() As MainForm
        ' This is the same once-only start check as in UnitsTests.
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        Dialogs.Answering(Sub()
                              form.Show()
                              ' Passing through the periodic tab makes the web tab selection a
                              ' real change, so the code that fills the bookmark tree runs again.
                              form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic")
                              form.tabmain.SelectedTab = form.tabmain.TabPages("TabWebPage")
                          End Sub)
        Return form
    End Function

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        ' The protected On... method is looked up by the exact runtime type of e and invoked, so
        ' the control raises its event as if the input had happened.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ' Types an address into the address bar and presses Enter; returns the messages shown.
    Private Shared Function Go(ByVal form As MainForm, ByVal address As String) As List(Of String)
        form.menuwebsearch.Text = address
        ' Enter in the address bar starts navigation; only the messages raised during it are
        ' returned.
        Return Dialogs.Answering(Sub() Raise(form.menuwebsearch, "OnKeyDown", New KeyEventArgs(Keys.Enter)))
    End Function

    Private Shared Function Texts(ByVal nodes As TreeNodeCollection) As String()
        Return nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray()
    End Function

    ' The user's Favorites folder as the program finds it.
    Private Shared Function Favorites() As String
        Dim folder As String = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        ' When the system reports no Favorites path, the profile's "Favorites" subfolder is used
        ' instead.
        If folder = "" Then folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Favorites")
        Return folder
    End Function

    ' Runs a test with the bookmark file and the web tree put back as they were afterwards.
    Private Shared Sub KeepingBookmarks(ByVal test As Action(Of MainForm))
        Dim form As MainForm = OpenWeb()
        ' Bookmarks are kept in Treewebview.txt beside the program; its text is kept here, or
        ' Nothing when the file does not exist.
        Dim file As String = Path.Combine(Application.StartupPath, "Treewebview.txt")
        Dim before As String = If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
        Try
            test(form)
        Finally
            ' A file that was absent is deleted rather than written empty; the tree is then
            ' cleared and refilled from the restored file.
            If before Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, before)
            form.Treewebview.Nodes.Clear()
            genfunctions.Webfilltreenetwork()
        End Try
    End Sub

    <Fact>
    Public Sub TypedAddressGoesWithHistoryBackForwardRefreshAndNewTab()
        KeepingBookmarks(
            Sub(form)
                ' A typed address raises no message, becomes the last child of the first root node
                ' and becomes the web tab's tooltip.
                Assert.Empty(Go(form, "http://www.example.org/chem"))
                Assert.Equal("http://www.example.org/chem", form.Treewebview.Nodes(0).LastNode.Text)
                Assert.Equal("http://www.example.org/chem", form.TabWebPage.ToolTipText)
                ' Every navigation button and menu item must run without raising a message, even
                ' when no page is loaded.
                For Each item As ToolStripItem In {form.ToolStripMenuItem10, form.webmenugoforward, form.menuwebrefresh, form.menuwebstop, form.BackToolStripMenuItem, form.ForwardToolStripMenuItem, form.RefreshToolStripMenuItem}
                    Assert.Empty(Dialogs.Answering(Sub() item.PerformClick()))
                Next

                ' The new tab becomes selected; its text ends in " x" as a close mark, and its
                ' browser is named "WebBrowser1" plus the tab's TabIndex.
                Dialogs.Answering(Sub() form.WebPageToolStripMenuItem.PerformClick())
                Dim page As TabPage = form.tabmain.SelectedTab
                Assert.EndsWith(" x", page.Text)
                Assert.Equal("WebBrowser1" & page.TabIndex, page.Controls.OfType(Of WebBrowser)().Single().Name)
                ' Navigating from the new tab keeps it selected and sets its own tooltip, and the
                ' visit is still added to history.
                Assert.Empty(Go(form, "www.example.net"))
                Assert.Same(page, form.tabmain.SelectedTab)
                Assert.Equal("www.example.net", page.ToolTipText)
                Assert.Equal("www.example.net", form.Treewebview.Nodes(0).LastNode.Text)

                ' A click on the x at the right of the tab closes it.
                Dim r As Rectangle = form.tabmain.GetTabRect(form.tabmain.SelectedIndex)
                ' The point is 2 pixels inside the right edge at mid-height of the tab, where the
                ' x sits; releasing the mouse there must remove the page.
                Dialogs.Answering(Sub() Raise(form.tabmain, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, r.Right - 2, r.Top + r.Height \ 2, 0)))
                Assert.False(form.tabmain.TabPages.Contains(page))
            End Sub)
    End Sub

    <Fact>
    Public Sub BookmarkIsFoundAfterARestartAndOpens()
        KeepingBookmarks(
            Sub(form)
                ' A new main entry is added as the last root node, and a sub node is then created
                ' under it.
                Dialogs.Answering(Sub() form.CreateNewMainEntryToolStripMenuItem.PerformClick())
                Dim folder As TreeNode = form.Treewebview.Nodes(form.Treewebview.Nodes.Count - 1)
                form.Treewebview.SelectedNode = folder
                Dialogs.Answering(Sub() form.AddSubNodeToolStripMenuItem.PerformClick())
                ' The user types the address over the new node's label.
                Raise(form.Treewebview, "OnAfterLabelEdit", New NodeLabelEditEventArgs(folder.Nodes(0), "http://bookmark.example/page"))

                ' At the next start the tree is empty until the web tab fills it.
                form.Treewebview.Nodes.Clear()
                ' OpenWeb refills the tree from the bookmark file, so finding the address proves
                ' that the label edit was saved.
                OpenWeb()
                ' Find with True searches the whole tree by node Name, not Text, so the reloaded
                ' node must carry the address as its name.
                Dim mark As TreeNode = form.Treewebview.Nodes.Find("http://bookmark.example/page", True).Single()
                Assert.Equal("New Node", mark.Parent.Text)
                Assert.Equal("Recent Visits", form.Treewebview.Nodes(0).Text)

                form.Treewebview.SelectedNode = mark
                ' Opening a bookmark puts its address in the address bar and records it as the
                ' latest visit.
                Assert.Empty(Dialogs.Answering(Sub() form.ToolStripMenuItemopenctab.PerformClick()))
                Assert.Equal("http://bookmark.example/page", form.menuwebsearch.Text)
                Assert.Equal("http://bookmark.example/page", form.Treewebview.Nodes(0).LastNode.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeletedBookmarkStaysDeleted()
        KeepingBookmarks(
            Sub(form)
                Dialogs.Answering(Sub() form.CreateNewMainEntryToolStripMenuItem.PerformClick())
                Dim mark As TreeNode = form.Treewebview.Nodes(form.Treewebview.Nodes.Count - 1)
                ' The address reaches the node through OnAfterLabelEdit, as a user's edit would.
                Raise(form.Treewebview, "OnAfterLabelEdit", New NodeLabelEditEventArgs(mark, "http://gone.example/"))
                form.Treewebview.SelectedNode = mark
                ' The removal prompt is answered Yes; the expected text has two spaces before the
                ' colon.
                Dim seen As List(Of String) = Dialogs.Answering(Sub() form.DeleteToolStripMenuItem.PerformClick(), DialogResult.Yes)
                Assert.Equal({"Are you sure you want to remove Node  : http://gone.example/ ?"}, seen.ToArray())

                form.Treewebview.Nodes.Clear()
                OpenWeb()
                ' After the refill the address is absent, so deleting the node also rewrote the
                ' bookmark file.
                Assert.Empty(form.Treewebview.Nodes.Find("http://gone.example/", True))
            End Sub)
    End Sub

    <Fact>
    Public Sub FavoritesAreImportedAndAFavouriteIsWritten()
        ' A GUID suffix keeps this test's folder and files apart from real favorites and from
        ' other runs.
        Dim name As String = "h5favs" & Guid.NewGuid().ToString("N")
        ' This records whether the test creates the Favorites folder, so it is removed afterwards
        ' only in that case.
        Dim made As Boolean = Not Directory.Exists(Favorites())
        Dim dir As String = Path.Combine(Favorites(), name)
        Directory.CreateDirectory(dir)
        IO.File.WriteAllText(Path.Combine(dir, "webbook.url"), "[InternetShortcut]" & vbCrLf & "URL=http://www.nist.example/webbook" & vbCrLf)
        ' One shortcut has a [DEFAULT] section before [InternetShortcut]; notes.txt is not a
        ' shortcut and must not become a node.
        IO.File.WriteAllText(Path.Combine(dir, "iupac.url"), "[DEFAULT]" & vbCrLf & "BASEURL=http://www.iupac.example/" & vbCrLf & "[InternetShortcut]" & vbCrLf & "URL=http://www.iupac.example/" & vbCrLf & "IconIndex=0" & vbCrLf)
        IO.File.WriteAllText(Path.Combine(dir, "notes.txt"), "no shortcut here")
        Try
            KeepingBookmarks(
                Sub(form)
                    Assert.Empty(Dialogs.Answering(Sub() form.ToolStripMenuItemiefavs.PerformClick()))
                    ' Import adds a root node named after the subfolder; its children are the URL=
                    ' values, sorted before comparing because file order is not fixed.
                    Dim folder As TreeNode = form.Treewebview.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = name)
                    Assert.Equal({"http://www.iupac.example/", "http://www.nist.example/webbook"}, Texts(folder.Nodes).OrderBy(Function(t) t).ToArray())

                    form.Treewebview.SelectedNode = folder.Nodes(0)
                    ' The dialog gets a display name and Save is clicked; the file is named after
                    ' the display name with ".url" in the Favorites root.
                    Dim seen As List(Of String) = Dialogs.Answering(Sub() form.ToolStripMenuItemWritetoiefavs.PerformClick(), DialogResult.OK,
                                                                    Sub(f)
                                                                        Dim dialog As frmiedialogfavs = CType(f, frmiedialogfavs)
                                                                        dialog.txtiedisplaynamefavs.Text = name & "one"
                                                                        dialog.btnsaveiebookmarks.PerformClick()
                                                                    End Sub)
                    Assert.Equal({"IE Favorites Addition"}, seen.ToArray())
                    ' A newly written shortcut holds exactly these two lines.
                    Assert.Equal({"[InternetShortcut]", "URL=" & folder.Nodes(0).Text}, IO.File.ReadAllLines(Path.Combine(Favorites(), name & "one.url")))
                End Sub)
        Finally
            Directory.Delete(dir, True)
            IO.File.Delete(Path.Combine(Favorites(), name & "one.url"))
            If made Then Directory.Delete(Favorites())
        End Try
    End Sub

    ' A node with children is written as one numbered shortcut a child; a shortcut already there
    ' keeps its other lines and gets the new address.
    <Fact>
    Public Sub FavouritesOfAFolderAreNumberedAndAnOldShortcutIsUpdated()
        Dim name As String = "h5favs" & Guid.NewGuid().ToString("N")
        ' Two children give two files numbered from 0 in child order: name_0.url and name_1.url.
        Dim written As String() = {name & "_0.url", name & "_1.url"}
        Dim made As Boolean = Not Directory.Exists(Favorites())
        Directory.CreateDirectory(Favorites())
        ' The second file already exists with extra lines, so writing must update it rather than
        ' replace it.
        IO.File.WriteAllLines(Path.Combine(Favorites(), written(1)), {"[DEFAULT]", "BASEURL=http://old.example/", "[InternetShortcut]", "URL=http://old.example/", "IconIndex=0"})
        Try
            KeepingBookmarks(
                Sub(form)
                    Dim folder As TreeNode = form.Treewebview.Nodes.Add("Chemistry")
                    folder.Nodes.Add("http://www.one.example/")
                    folder.Nodes.Add("http://www.two.example/")
                    form.Treewebview.SelectedNode = folder
                    ' SaveIEFavourite is called directly with the base name, without the dialog.
                    form.SaveIEFavourite(name)
                    Assert.Equal({"[InternetShortcut]", "URL=http://www.one.example/"}, IO.File.ReadAllLines(Path.Combine(Favorites(), written(0))))
                    ' Only the URL= line changes; the [DEFAULT] section and IconIndex stay as they
                    ' were.
                    Assert.Equal({"[DEFAULT]", "BASEURL=http://old.example/", "[InternetShortcut]", "URL=http://www.two.example/", "IconIndex=0"}, IO.File.ReadAllLines(Path.Combine(Favorites(), written(1))))
                End Sub)
        Finally
            For Each f As String In written
                IO.File.Delete(Path.Combine(Favorites(), f))
            Next
            If made Then Directory.Delete(Favorites())
        End Try
    End Sub

    <Fact>
    Public Sub ViewSourceShowsThePageTextInItsWindow()
        Dim form As MainForm = OpenWeb()
        Dim source As String = Nothing
        Dim seen As List(Of String) = Dialogs.Answering(Sub() form.ViewSourceToolStripMenuItem.PerformClick(), DialogResult.OK,
                                                        Sub(f) source = CType(f, frmviewsource).txtrichbox.Text)
        Assert.Equal({"View Source"}, seen.ToArray())
        ' The source window must show exactly the main browser's DocumentText, whatever it holds
        ' with no page loaded.
        Assert.Equal(form.WebBrowser1.DocumentText, source)
    End Sub

    <Fact>
    Public Sub EmptyAddressSearchesForNothingAndKeepsAnEmptyVisit()
        KeepingBookmarks(
            Sub(form)
                ' An empty address raises no message, yet it is still kept as an empty visit and
                ' an empty tooltip.
                Assert.Empty(Go(form, ""))
                Assert.Equal("", form.Treewebview.Nodes(0).LastNode.Text)
                Assert.Equal("", form.TabWebPage.ToolTipText)
            End Sub)
    End Sub

    <Fact>
    Public Sub HistoryKeepsTheLatestVisitsUpToItsLimit()
        ' irvists is a shared limit, restored in Finally so later tests keep the usual value.
        Dim limit As Integer = irvists
        Try
            KeepingBookmarks(
                Sub(form)
                    irvists = 2
                    ' History is emptied first, so only these three visits count.
                    form.Treewebview.Nodes(0).Nodes.Clear()
                    For Each address As String In {"http://a.example/", "http://b.example/", "http://c.example/"}
                        Assert.Empty(Go(form, address))
                    Next
                    ' With a limit of 2, three visits leave the last two in order; the oldest, a,
                    ' is dropped.
                    Assert.Equal({"http://b.example/", "http://c.example/"}, Texts(form.Treewebview.Nodes(0).Nodes))
                End Sub)
        Finally
            irvists = limit
        End Try
    End Sub
End Class
