Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms.DataVisualization.Charting

' The Graphs tab: its toolbar, the chart's series menu, the graph data window and the point window,
' driven as the program joins them. Each test starts from a new graph with x values on.
Public Class GraphsTests
    Implements IDisposable

    ''' <summary>
    ''' The main form from MainForm.DefInstance. Every test drives the Graphs tab, the chart PChart1
    ''' and the toolbar buttons through it.
    ''' </summary>
    Private ReadOnly f As MainForm
    ''' <summary>
    ''' Settings shared with the program. gphxvalues decides whether the grid's first column gives
    ''' the x values. With it on, the tests expect the other series to be plotted against that
    ''' column, and the column itself to become a disabled series. A graph file carries the flag,
    ''' and opening one sets it.
    ''' </summary>
    Private Shared ReadOnly AppSettings As Global.WindowsApplication4.My.MySettings = Global.WindowsApplication4.My.MySettings.Default

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. The program is
    ''' started when reg_key is still Nothing, the Graphs tab is selected, x values are switched on
    ''' and New Graph is clicked, so each test starts from an empty chart.
    ''' </summary>
    Public Sub New()
        If reg_key Is Nothing Then StartTests.StartProgram()
        f = MainForm.DefInstance
        ' Show runs inside Dialogs.Answering, as do the other steps in this file that can open a
        ' window.
        If Not f.Visible Then Dialogs.Answering(Sub() f.Show())
        f.tabmain.SelectedTab = f.TabPgraphs
        AppSettings.gphxvalues = True
        f.ToolStripButton2newgraph.PerformClick()
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test. New Graph empties the chart and closes the data window, as
    ''' NewGraphEmptiesTheChart asserts. x values are switched on again because several tests turn
    ''' them off, and the first tab is selected again.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        f.ToolStripButton2newgraph.PerformClick()
        AppSettings.gphxvalues = True
        f.tabmain.SelectedIndex = 0
    End Sub

    ' --- helpers

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        ' Calls a protected On… method of a control by reflection, found by its name and the
        ' argument's type, so a test can raise hover, click, drag and mouse events without real
        ' input. If nothing matches, GetMethod returns Nothing and Invoke throws a
        ' NullReferenceException.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {args.GetType()}, Nothing).Invoke(target, New Object() {args})
    End Sub

    ' Types the name into a file dialog and presses its Save or Open button.
    Private Shared Sub FillFileDialog(ByVal dialogform As Form, ByVal path As String)
        ' The window handed in is the dialog's form, and its private owner field gives the
        ' FileDialog behind it. Any window not owned by a FileDialog is skipped, so the same
        ' callback can be given to Dialogs.Answering whatever windows it meets.
        Dim dlg As Object = dialogform.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogform)
        If Not TypeOf dlg Is FileDialog Then Return
        ' Both controls are private fields of FileDialog read by name. If a field is not found,
        ' GetField returns Nothing and the call throws.
        CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox).Text = path
        CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' A new name in the temp folder on each call. The GUID in "N" format is 32 hex digits without
    ''' hyphens, so two tests never share a file. The tests that create the file delete it in
    ''' Finally.
    ''' </summary>
    Private Shared Function TempFile(ByVal ext As String) As String
        Return Path.Combine(Path.GetTempPath(), "graphs_" & Guid.NewGuid().ToString("N") & ext)
    End Function

    ''' <summary>
    ''' Clicks Data on the main form and returns the graph data window. Single throws unless exactly
    ''' one frmGraphData is open, so opening none or a second copy fails the test here.
    ''' </summary>
    Private Function OpenDataWindow() As frmGraphData
        f.DataToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of frmGraphData)().Single()
    End Function

    ' Types into a grid cell as a user does.
    Private Shared Sub EditCell(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer, ByVal text As String)
        g.CurrentCell = g(col, row)
        ' BeginEdit(True) selects the whole cell text. The editing control's text is then replaced
        ' and committed by EndEdit, so the value reaches the cell through the grid's own edit path
        ' rather than by setting Value.
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    ' Fills the data window's grid through its Insert Column and Insert Row buttons, then plots.
    Private Function EnterAndPlot(ByVal ParamArray rows As String()()) As frmGraphData
        Dim d As frmGraphData = OpenDataWindow()
        Dim g As DataGridView = d.graphdataview
        While g.Columns.Count < rows(0).Length
            d.ToolStripButton2insertcolumn.PerformClick()
        End While
        While g.Rows.Count - 1 < rows.Length
            d.ToolStripButton1insertrow.PerformClick()
        End While
        For r As Integer = 0 To rows.Length - 1
            For c As Integer = 0 To rows(r).Length - 1
                EditCell(g, c, r, rows(r)(c))
            Next
        Next
        ' Plot is clicked only after every cell is committed. The window is returned still open,
        ' and several tests fetch it again from Application.OpenForms.
        d.ToolStripbtnplotdata.PerformClick()
        Return d
    End Function

    ''' <summary>
    ''' Points of the named series in plotting order. The series is looked up by the name the grid's
    ''' header cell gave it.
    ''' </summary>
    Private Function Xs(ByVal name As String) As Double()
        Return f.PChart1.Series(name).Points.Select(Function(p) p.XValue).ToArray()
    End Function

    ''' <summary>
    ''' Only the first y value of each point is read. Empty points are still listed.
    ''' </summary>
    Private Function Ys(ByVal name As String) As Double()
        Return f.PChart1.Series(name).Points.Select(Function(p) p.YValues(0)).ToArray()
    End Function

    Private Shared Function SubItem(ByVal menu As ToolStripMenuItem, ByVal text As String) As ToolStripMenuItem
        ' The text must match exactly. OfType skips separators and other non-menu items, and First
        ' throws if no item has that text, so the test fails at the missing entry.
        Return menu.DropDownItems.OfType(Of ToolStripMenuItem)().First(Function(i) i.Text = text)
    End Function

    ' Opens Tools > Series Data > series > entry by hovering, as the menu is built.
    Private Function SeriesMenu(ByVal series As String, ByVal entry As String) As ToolStripMenuItem
        ' Each level is hovered before its children are looked up, since SubItem can only find
        ' items that exist at that moment. The returned item is hovered too, so its own choices
        ' can be found by the caller.
        Raise(f.SeriesdataToolStripMenuItem, "OnMouseHover", EventArgs.Empty)
        Dim item As ToolStripMenuItem = SubItem(f.SeriesdataToolStripMenuItem, series)
        Raise(item, "OnMouseHover", EventArgs.Empty)
        Dim sub1 As ToolStripMenuItem = SubItem(item, entry)
        Raise(sub1, "OnMouseHover", EventArgs.Empty)
        Return sub1
    End Function

    ''' <summary>
    ''' Header x, Flow, Heat and three rows. With x values on, Flow is plotted as (1,5), (2,7),
    ''' (3,4) and Heat as (1,2), (2,3), (3,6).
    ''' </summary>
    Private Shared ReadOnly Plant As String()() = {New String() {"x", "Flow", "Heat"}, New String() {"1", "5", "2"}, New String() {"2", "7", "3"}, New String() {"3", "4", "6"}}

    ' --- the jobs

    <Fact>
    Public Sub TwoSeriesEnteredInTheDataWindowArePlottedThenGivenATypeAndColour()
        ' Plot draws both series as columns. ChartType from the series menu changes only Heat, and
        ' the colour link on the settings tab changes only the series chosen in ComboBox1series.
        Dim d As frmGraphData = EnterAndPlot(Plant)
        Assert.Equal({1.0, 2, 3}, Xs("Flow"))
        Assert.Equal({5.0, 7, 4}, Ys("Flow"))
        Assert.Equal({2.0, 3, 6}, Ys("Heat"))
        Assert.False(f.PChart1.Series("x").Enabled)

        ' Heat > ChartType > Line is clicked after the hover path has built it. HideDropDown then
        ' closes the menus those hovers opened.
        SubItem(SeriesMenu("Heat", "ChartType"), "Line").PerformClick()
        f.SeriesdataToolStripMenuItem.HideDropDown()
        Assert.Equal(SeriesChartType.Line, f.PChart1.Series("Heat").ChartType)
        Assert.Equal(SeriesChartType.Column, f.PChart1.Series("Flow").ChartType)

        d.tabgraphsettings.SelectedTab = d.TabPagegraphsettings
        d.ComboBox1series.SelectedItem = "Flow"
        ' ColorDialog1 belongs to the main form and already holds red when the link is clicked
        ' inside Dialogs.Answering. The test expects the series chosen in the combo to take that
        ' colour.
        f.ColorDialog1.Color = Color.Red
        Dialogs.Answering(Sub() Raise(d.llpointcolor, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(d.llpointcolor.Links(0))))
        Assert.Equal(Color.Red.ToArgb(), f.PChart1.Series("Flow").Color.ToArgb())
        ' Heat was never given a colour, so its Color is still empty: only the selected series
        ' changed.
        Assert.True(f.PChart1.Series("Heat").Color.IsEmpty)
    End Sub

    ''' <summary>
    ''' Line with nNum1 = 2 and nNum2 = 1, from x = 0 to 3 in steps of 1, gives 1, 3, 5, 7, matching
    ''' 2x + 1. With chkcleargraphdata checked, the Flow and Heat columns are replaced, leaving an x
    ''' column and one generated column. The test expects the names seriesaddgaph_1 and, for the
    ''' disabled x column, series_0.
    ''' </summary>
    <Fact>
    Public Sub GeneratedFunctionReplacesTheDataAndIsPlottedAgainstItsXValues()
        EnterAndPlot(Plant)
        ' EnterAndPlot leaves the window open, so the same one is fetched again, and Single checks
        ' that no second one appeared.
        Dim d As frmGraphData = Application.OpenForms.OfType(Of frmGraphData)().Single()
        d.tabgraphsettings.SelectedTab = d.TabPage1pregraphs
        d.boxGraphOptions.SelectedItem = "Line"
        d.nNum1.Value = 2
        d.nNum2.Value = 1
        d.minxaxis.Value = 0
        d.maxxaxis.Value = 3
        d.numstep.Value = 1
        d.chkcleargraphdata.Checked = True
        d.btnaddgraph.PerformClick()
        d.ToolStripbtnplotdata.PerformClick()
        Assert.Equal(2, d.graphdataview.Columns.Count)
        Assert.Equal({0.0, 1, 2, 3}, Xs("seriesaddgaph_1"))
        Assert.Equal({1.0, 3, 5, 7}, Ys("seriesaddgaph_1"))
        Assert.False(f.PChart1.Series("series_0").Enabled)
    End Sub

    <Fact>
    Public Sub SavedGraphOpensAgainAfterANewGraph()
        Dim d As frmGraphData = EnterAndPlot(Plant)
        d.tabgraphsettings.SelectedTab = d.TabPage1titles
        d.txtboxgraphtitle.Text = "Plant data"
        f.PChart1.Series("Flow").Color = Color.Blue
        Dim file As String = TempFile(".chg")
        Try
            ' Dialogs.Answering answers the save dialog with OK and types the temp path through
            ' FillFileDialog. The same pattern opens the file below.
            Dialogs.Answering(Sub() f.ToolStripButton3savegraph.PerformClick(), DialogResult.OK, Sub(w) FillFileDialog(w, file))
            f.ToolStripButton2newgraph.PerformClick()
            ' Between saving and opening, the chart holds no series and no data window is open, so
            ' everything seen afterwards can only come from the file.
            Assert.Equal(0, f.PChart1.Series.Count)
            Assert.Empty(Application.OpenForms.OfType(Of frmGraphData)())

            Dialogs.Answering(Sub() f.ToolStripButton2opengraph.PerformClick(), DialogResult.OK, Sub(w) FillFileDialog(w, file))
            ' The series come back in the order they were saved, the disabled x column first.
            Assert.Equal({"x", "Flow", "Heat"}, f.PChart1.Series.Select(Function(s) s.Name).ToArray())
            Assert.Equal({5.0, 7, 4}, Ys("Flow"))
            Assert.Equal({1.0, 2, 3}, Xs("Heat"))
            Assert.Equal(Color.Blue.ToArgb(), f.PChart1.Series("Flow").Color.ToArgb())
            Assert.Equal("Plant data", f.PChart1.Titles("top").Text)
            ' The data window opens again on the graph read.
            Dim grid As DataGridView = Application.OpenForms.OfType(Of frmGraphData)().Single().graphdataview
            ' Cell (column 1, row 0) is Flow's header, and row 2 is the second data row, whose
            ' Flow value is 7.
            Assert.Equal("Flow", grid(1, 0).Value)
            Assert.Equal("7", grid(1, 2).Value)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' Export goes through ToolStripButton2copygraph's save dialog. The file's first four bytes
    ''' must equal the fixed signature below, and the image must match the chart control's size and
    ''' contain the red Flow series.
    ''' </summary>
    <Fact>
    Public Sub ChartIsExportedAsAPngImageOfTheChart()
        EnterAndPlot(Plant)
        f.PChart1.Series("Flow").Color = Color.Red
        Dim file As String = TempFile(".Png")
        Try
            Dialogs.Answering(Sub() f.ToolStripButton2copygraph.PerformClick(), DialogResult.OK, Sub(w) FillFileDialog(w, file))
            Dim head(3) As Byte
            Using s As FileStream = IO.File.OpenRead(file)
                s.Read(head, 0, 4)
            End Using
            Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, head)
            Using bmp As New Bitmap(file)
                Assert.Equal(f.PChart1.Size, bmp.Size)
                Dim red As Integer = 0
                ' Every third pixel in each direction is sampled, about one in nine, and only
                ' exact matches with pure red count. More than 100 such samples are required.
                For x As Integer = 0 To bmp.Width - 1 Step 3
                    For y As Integer = 0 To bmp.Height - 1 Step 3
                        If bmp.GetPixel(x, y).ToArgb() = Color.Red.ToArgb() Then red += 1
                    Next
                Next
                Assert.True(red > 100, "the red series is drawn in the image")
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' The pasted text is tab-separated with CRLF line ends and a header row, so Level is plotted
    ''' against time as (0, 2.5) and (10, 4). The drop afterwards uses comma-separated text with LF
    ''' ends.
    ''' </summary>
    <Fact>
    Public Sub ClipboardDataIsPastedOntoTheChartAndDroppedDataReplacesIt()
        Clipboard.SetText("time" & vbTab & "Level" & vbCrLf & "0" & vbTab & "2.5" & vbCrLf & "10" & vbTab & "4" & vbCrLf)
        f.ToolStripButton2pastegraph.PerformClick()
        Assert.Equal({0.0, 10}, Xs("Level"))
        Assert.Equal({2.5, 4}, Ys("Level"))

        Dim dropped As New DataObject(DataFormats.Text, "time,Depth" & vbLf & "1,3" & vbLf & "2,9")
        ' DragOver is raised with Effect at None and Copy allowed. The chart must set Effect to
        ' Copy for text.
        Dim over As New DragEventArgs(dropped, 0, 10, 10, DragDropEffects.Copy, DragDropEffects.None)
        Raise(f.PChart1, "OnDragOver", over)
        Assert.Equal(DragDropEffects.Copy, over.Effect)
        ' The paste opened the data window. Clearing its current cell makes the dropped text fill
        ' the grid from the first cell, so Depth replaces Level, and Level's series stays but
        ' loses its points.
        Application.OpenForms.OfType(Of frmGraphData)().Single().graphdataview.CurrentCell = Nothing
        Raise(f.PChart1, "OnDragDrop", New DragEventArgs(dropped, 0, 10, 10, DragDropEffects.Copy, DragDropEffects.Copy))
        Assert.Equal({1.0, 2}, Xs("Depth"))
        Assert.Equal({3.0, 9}, Ys("Depth"))
        Assert.Empty(f.PChart1.Series("Level").Points)
    End Sub

    <Fact>
    Public Sub DroppedGraphFileIsOpenedOnTheChart()
        Dim file As String = TempFile(".chg")
        ' The file is written line by line as key:value pairs, with one Points line per y value.
        ' Dropping it must plot Level at 4 and 6 as a Line and, because of Xvalue:False, switch x
        ' values off.
        IO.File.WriteAllLines(file, {"serriesname:Level", "Xvalue:False", "plot3d:False", "Points:4", "Points:6", "graphtype:12", "grapharea:ChartArea1", "Enabled:True"})
        Try
            ' The same DragEventArgs carries the FileDrop list to both DragOver and DragDrop.
            Dim over As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {file}), 0, 1, 1, DragDropEffects.Copy, DragDropEffects.None)
            Raise(f.PChart1, "OnDragOver", over)
            Assert.Equal(DragDropEffects.Copy, over.Effect)
            Raise(f.PChart1, "OnDragDrop", over)
            Assert.Equal({4.0, 6}, Ys("Level"))
            Assert.Equal(SeriesChartType.Line, f.PChart1.Series("Level").ChartType)
            Assert.False(AppSettings.gphxvalues)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickedPointIsShownAndItsValueChanged()
        EnterAndPlot(Plant)
        ' The chart is redrawn and events are pumped, so its layout exists before HitTest is used.
        f.PChart1.Refresh()
        Application.DoEvents()
        Dim at As Point = Point.Empty
        ' Every second pixel is hit-tested, and the last one over Flow's point 1, the point (2,
        ' 7), is kept. Point.Empty afterwards means none was found.
        For x As Integer = 0 To f.PChart1.Width - 1 Step 2
            For y As Integer = 0 To f.PChart1.Height - 1 Step 2
                Dim hit As HitTestResult = f.PChart1.HitTest(x, y)
                If hit.ChartElementType = ChartElementType.DataPoint AndAlso hit.Series.Name = "Flow" AndAlso hit.PointIndex = 1 Then at = New Point(x, y)
            Next
        Next
        Assert.NotEqual(Point.Empty, at)

        Dim shown As String = ""
        ' The double-click opens the point window. The callback reads what it shows, sets y to 9.5
        ' and presses Apply, which must change only that point's y.
        Dialogs.Answering(Sub() Raise(f.PChart1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, at.X, at.Y, 0)), DialogResult.OK,
                          Sub(w)
                              Dim p As frmgraphdisplay = CType(w, frmgraphdisplay)
                              shown = p.Lb1graseries.Text & " " & p.Lb2grachrtarea.Text & " " & p.txtxvaluept.Text & " " & p.txtyvaluept.Text
                              p.txtyvaluept.Text = "9.5"
                              p.btnapplygraph.PerformClick()
                          End Sub)
        ' Series name, chart area, x and y of the clicked point, joined with spaces.
        Assert.Equal("Flow ChartArea1 2 7", shown)
        Assert.Equal({5.0, 9.5, 4}, Ys("Flow"))
        Assert.Equal({1.0, 2, 3}, Xs("Flow"))

        ' A value that is not a number is reported and changes nothing.
        Dim again As New frmgraphdisplay()
        again.Show()
        again.txtyvaluept.Text = "nine"
        Dim seen As List(Of String) = Dialogs.Answering(Sub() again.btnapplygraph.PerformClick())
        again.Close()
        Assert.Single(seen)
        Assert.StartsWith("An error has occurred in btnapplygraph_Click", seen(0))
        Assert.Equal({5.0, 9.5, 4}, Ys("Flow"))
    End Sub

    ' The print jobs the printer has been sent, done or waiting.
    Private Shared Function PrintJobs() As Integer
        ' Runs lpstat -W all -o, which lists both completed and waiting jobs, and counts the
        ' non-empty output lines as one job each. lpstat must be on the path.
        Using p As Process = Process.Start(New ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim jobs As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return jobs.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Using
    End Function

    ' Preview, print, preview, print in one run: each preview draws the chart on its pages, and each
    ' print draws it for the printer and sends a job.
    <Fact>
    Public Sub PreviewAndPrintEachDoWhatTheySay()
        EnterAndPlot(Plant)
        Dim doc As Drawing.Printing.PrintDocument = f.PChart1.Printing.PrintDocument
        Dim drawn As New List(Of Boolean)
        ' For each page drawn, records whether the chart's PrintDocument is going through a
        ' preview controller.
        Dim page As Drawing.Printing.PrintPageEventHandler = Sub(s, e) drawn.Add(doc.PrintController.IsPreview)
        AddHandler doc.PrintPage, page
        Try
            ' Preview and print alternate twice, so both a print after a preview and a preview
            ' after a print are checked.
            For Each preview As Boolean In {True, False, True, False}
                ' Cleared each round, so each round must draw exactly one page whose preview flag
                ' matches its button.
                drawn.Clear()
                Dim jobs As Integer = PrintJobs()
                Dim button As ToolStripButton = If(preview, f.ToolStripButton1graphprintpreview, f.ToolStripButton2printgraph)
                ' A second answerer runs beside the first: a window may report while it is being closed.
                Dim seen As List(Of String) = Dialogs.Answering(Sub() Dialogs.Answering(Sub() button.PerformClick()))
                ' Only texts starting with the program's error prefix fail the round; other texts
                ' are allowed.
                Assert.DoesNotContain(seen, Function(t) t.StartsWith("An error has occurred"))
                Assert.Equal({preview}, drawn.ToArray())
                ' Preview must leave the job count unchanged, and print must add exactly one job.
                Assert.Equal(If(preview, jobs, jobs + 1), PrintJobs())
            Next
        Finally
            ' Removed in Finally because the document belongs to the chart, which outlives this
            ' test.
            RemoveHandler doc.PrintPage, page
        End Try
    End Sub

    ' An empty or text cell becomes an empty point, with or without x values.
    <Fact>
    Public Sub EmptyOrTextCellIsAnEmptyPointWithoutXValues()
        ' Set before the grid is filled. Dispose switches it back on.
        AppSettings.gphxvalues = False
        ' With x values off, both columns become series. B's blank and abc cells give empty
        ' points, and the last point keeps 8.
        EnterAndPlot(New String() {"A", "B"}, New String() {"1", "5"}, New String() {"2", ""}, New String() {"3", "abc"}, New String() {"4", "8"})
        Dim b As Series = f.PChart1.Series("B")
        Assert.Equal(4, b.Points.Count)
        Assert.Equal({False, True, True, False}, b.Points.Select(Function(p) p.IsEmpty).ToArray())
        Assert.Equal(8.0, b.Points(3).YValues(0))
    End Sub

    ' The data window, opened again on the chart, gives each series one column whatever its name.
    <Fact>
    Public Sub ASeriesNameWithACommaKeepsOneColumnWhenTheDataWindowOpensAgain()
        ' The window is closed after plotting, then opened again from the chart with no messages
        ' expected. The name Flow, kg/s must stay one header cell, and its data one column.
        EnterAndPlot(New String() {"x", "Flow, kg/s"}, New String() {"1", "5"}, New String() {"2", "7"}).Close()
        Dim d As frmGraphData = Nothing
        Assert.Empty(Dialogs.Answering(Sub() d = OpenDataWindow()))
        Dim g As DataGridView = d.graphdataview
        Assert.Equal(2, g.Columns.Count)
        Assert.Equal("Flow, kg/s", g(1, 0).Value)
        Assert.Equal("7", g(1, 2).Value)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("abc")>
    Public Sub EmptyOrTextCellIsAnEmptyPointWithXValues(ByVal cell As String)
        ' With x values on, a blank or text y cell gives an empty point that keeps its x of 2. No
        ' message may appear, and the next point still has x 3 and y 8.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() EnterAndPlot(New String() {"x", "B"}, New String() {"1", "5"}, New String() {"2", cell}, New String() {"3", "8"}))
        Assert.Empty(seen)
        Dim b As Series = f.PChart1.Series("B")
        Assert.Equal({False, True, False}, b.Points.Select(Function(p) p.IsEmpty).ToArray())
        Assert.Equal({1.0, 2.0, 3.0}, b.Points.Select(Function(p) p.XValue).ToArray())
        Assert.Equal(8.0, b.Points(2).YValues(0))
    End Sub

    ' --- the rules the jobs rest on

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub GraphFileKeepsEverySettingItWrites(ByVal xvalues As Boolean)
        ' The same round trip is run with x values on and off. The file must restore the flag as
        ' well as the chart.
        AppSettings.gphxvalues = xvalues
        Dim c As Chart = f.PChart1
        Dim d As frmGraphData = EnterAndPlot(Plant)
        d.tabgraphsettings.SelectedTab = d.TabPage1titles
        d.txtboxgraphtitle.Text = "Top"
        d.txtboxgraphtitleleft.Text = "Left: units"
        d.txtboxgraphtitlebottom.Text = "Bottom"
        ' The titles looked up here exist only once the text boxes above have set them, so these
        ' lines must follow those entries.
        c.Titles("bottom").ForeColor = Color.Green
        c.Titles("top").Font = New Font(FontFamily.GenericSerif, 14, FontStyle.Bold)
        Dim s As Series = c.Series("Heat")
        s.ChartType = SeriesChartType.Area
        s.Palette = ChartColorPalette.Fire
        s.BackHatchStyle = ChartHatchStyle.Weave
        s.BorderDashStyle = ChartDashStyle.DashDot
        s.BorderWidth = 3
        s.BorderColor = Color.Navy
        s.MarkerStyle = MarkerStyle.Diamond
        s.MarkerSize = 9
        s.MarkerStep = 2
        s.MarkerColor = Color.Orange
        s.MarkerBorderColor = Color.Purple
        s.AxisLabel = "hours"
        s.IsVisibleInLegend = False
        c.Series("Flow").Enabled = False
        ' A second chart area is added, Flow is moved into it and 3D is turned on, so the file
        ' must keep area names and each area's 3D flag.
        c.ChartAreas.Add("Second")
        c.Series("Flow").ChartArea = "Second"
        c.ChartAreas("Second").Area3DStyle.Enable3D = True
        ' Taken before saving; the same string must come back after opening.
        Dim before As String = Describe(c)
        Dim file As String = TempFile(".chg")
        Try
            Dialogs.Answering(Sub() f.ToolStripButton3savegraph.PerformClick(), DialogResult.OK, Sub(w) FillFileDialog(w, file))
            f.ToolStripButton2newgraph.PerformClick()
            ' Flipped before opening, so the check below shows the flag came from the file.
            AppSettings.gphxvalues = Not xvalues
            ' opengraphfile is called directly, with no open dialog.
            f.opengraphfile(file)
            Assert.Equal(xvalues, AppSettings.gphxvalues)
            Assert.Equal(before, Describe(c))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' One line per title, then one per series, with fields joined by |. Fonts go through the Font
    ''' type converter, so equal fonts give equal text. Points are x,y pairs joined by ;, using only
    ''' the first y value. The 3D flag is read from the area the series sits in.
    ''' </summary>
    Private Shared Function Describe(ByVal c As Chart) As String
        Dim fc As ComponentModel.TypeConverter = ComponentModel.TypeDescriptor.GetConverter(GetType(Font))
        Dim parts As New List(Of String)
        For Each t As Title In c.Titles
            parts.Add(String.Join("|", t.Name, t.Text, t.Docking, t.ForeColor.ToArgb(), fc.ConvertToString(t.Font)))
        Next
        For Each s As Series In c.Series
            parts.Add(String.Join("|", s.Name, s.ChartType, s.ChartArea, c.ChartAreas(s.ChartArea).Area3DStyle.Enable3D, s.Enabled, s.IsVisibleInLegend,
                                  s.Color.ToArgb(), s.Palette, s.BackHatchStyle, s.BorderDashStyle, s.BorderWidth, s.BorderColor.ToArgb(), s.MarkerStyle,
                                  s.MarkerSize, s.MarkerStep, s.MarkerColor.ToArgb(), s.MarkerBorderColor.ToArgb(), s.AxisLabel, fc.ConvertToString(s.Font),
                                  String.Join(";", s.Points.Select(Function(p) p.XValue & "," & p.YValues(0)))))
        Next
        Return String.Join(vbLf, parts)
    End Function

    ' One x value (min = max) of each function of the generator, against its displayed equation.
    <Theory>
    <InlineData("Absolute", 2, 3, 0, 0, 0, 2, 1)>
    <InlineData("Line", 2, 1, 0, 0, 0, 3, 7)>
    <InlineData("Cubic", 1, 2, 3, 4, 0, 2, 26)>
    <InlineData("Cosine", 2, 1, 4, 0, 0, 2, -1)>
    <InlineData("Sine", 2, 1, 4, 1, 0, 2, 3)>
    <InlineData("parabola", 1, 2, 3, 0, 0, 2, 11)>
    <InlineData("Exponential", 2, 0, 0, 0, 0, 1, 7.38905609893065)>
    <InlineData("Square Root (positive)", 9, 0, 0, 0, 0, 4, 5)>
    <InlineData("Square Root (negative)", 25, 0, 0, 0, 0, 3, 4)>
    <InlineData("Log Natural", 2, 0, 0, 0, 0, 10, 4.60517018598809)>
    <InlineData("Log Base 10", 3, 0, 0, 0, 0, 100, 6)>
    <InlineData("Power", 1, 2, 1, 2, 5, 1, 14)>
    <InlineData("Square Root", 2, 0, 0, 0, 0, 8, 4)>
    <InlineData("sinh(x)", 0, 0, 0, 0, 0, 1, 1.1752011936438)>
    <InlineData("cosh(x)", 0, 0, 0, 0, 0, 0, 1)>
    Public Sub GeneratorComputesTheDisplayedEquation(ByVal graph As String, ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d4 As Double, ByVal e5 As Double, ByVal x As Double, ByVal y As Double)
        ' Each case picks one function, gives a, b, c, d4, e5 to its visible inputs and sets min =
        ' max = x, so exactly one row is generated. For Line, 2 and 1 at x = 3 give 7 = 2·3 + 1.
        ' For parabola, 1, 2, 3 at x = 2 give 11 = 4 + 4 + 3. For Cubic, 1, 2, 3, 4 at x = 2 give
        ' 26 = 8 + 8 + 6 + 4.
        Dim d As frmGraphData = OpenDataWindow()
        d.tabgraphsettings.SelectedTab = d.TabPage1pregraphs
        d.boxGraphOptions.SelectedItem = graph
        ' The inputs an equation does not show keep values that must not count.
        For Each n As NumericUpDown In {d.nNum1, d.nNum2, d.nNum3, d.nNum4, d.nNum5}
            n.Value = 7
        Next
        Dim values As Double() = {a, b, c, d4, e5}
        ' Only the inputs the chosen function shows are filled, taking a, b, … in the order the
        ' boxes stand. A function showing two boxes therefore gets a and b, whichever boxes those
        ' are.
        Dim shown As NumericUpDown() = {d.nNum1, d.nNum2, d.nNum3, d.nNum4, d.nNum5}.Where(Function(n) n.Visible).ToArray()
        For i As Integer = 0 To shown.Length - 1
            shown(i).Value = CDec(values(i))
        Next
        d.minxaxis.Value = CDec(x)
        d.maxxaxis.Value = CDec(x)
        d.numstep.Value = 1
        d.chkcleargraphdata.Checked = True
        d.btnaddgraph.PerformClick()
        Dim g As DataGridView = d.graphdataview
        ' Grid row 1 is the only data row. Column 0 holds x, and the last column holds y, compared
        ' to 9 decimal places.
        Assert.Equal(x, CDbl(g(0, 1).Value))
        Assert.Equal(y, CDbl(g(g.Columns.Count - 1, 1).Value), 9)
    End Sub

    ' Row and column -1: no current cell, so the paste starts at the first cell.
    <Theory>
    <InlineData("a" & vbTab & "b" & vbCrLf & "1" & vbTab & "2" & vbCrLf, -1, -1, "a,b|1,2")>
    <InlineData("a,b" & vbLf & "1,2", -1, -1, "a,b|1,2")>
    <InlineData(" 1.5 , 2 " & vbLf & vbLf, -1, -1, "1.5,2|old,old")>
    <InlineData("7" & vbTab & "8" & vbLf & "9" & vbTab & "10", 1, 1, "old,old,|old,7,8|,9,10")>
    Public Sub PastedTextFillsTheGridFromItsCurrentCell(ByVal text As String, ByVal row As Integer, ByVal col As Integer, ByVal expected As String)
        ' The cases are: tab and CRLF text, comma and LF text, padded values followed by blank
        ' lines, and tab text pasted at cell (1, 1). Padding is trimmed and the blank lines add
        ' nothing, so row 1 stays old. Pasting at (1, 1) grows the grid to three columns and three
        ' rows, and the cells never filled read back empty.
        Dim d As frmGraphData = OpenDataWindow()
        Dim g As DataGridView = d.graphdataview
        ' After one inserted column and two inserted rows, the test expects a 2 × 2 block, which
        ' is filled with old before the paste.
        d.ToolStripButton2insertcolumn.PerformClick()
        d.ToolStripButton1insertrow.PerformClick()
        d.ToolStripButton1insertrow.PerformClick()
        For r As Integer = 0 To 1
            For c As Integer = 0 To 1
                EditCell(g, c, r, "old")
            Next
        Next
        ' Set after the edits, because EditCell moves the current cell.
        g.CurrentCell = If(row < 0, Nothing, g(col, row))
        Clipboard.SetText(text)
        d.ToolStrippastedata.PerformClick()
        Dim lines As New List(Of String)
        ' Rows.Count - 2 leaves out the grid's last row. A cell never set holds Nothing, which
        ' CStr turns into an empty string.
        For r As Integer = 0 To g.Rows.Count - 2
            ' The loop variable is copied into a local for the lambda.
            Dim row1 As Integer = r
            lines.Add(String.Join(",", Enumerable.Range(0, g.Columns.Count).Select(Function(c) CStr(g(c, row1).Value))))
        Next
        Assert.Equal(expected.Split("|"c), lines.ToArray())
    End Sub

    <Fact>
    Public Sub GridRowsAndColumnsAreInsertedDeletedAndCopied()
        Dim d As frmGraphData = EnterAndPlot(Plant)
        Dim g As DataGridView = d.graphdataview
        ' Add new Row inserts a blank row above the one selected.
        g.ClearSelection()
        ' Grid row 2 holds x = 2. Inserting puts an empty row above it, so its Flow cell is
        ' Nothing and 7 moves down to row 3.
        g.Rows(2).Selected = True
        d.InsertRowToolStripMenuItem.PerformClick()
        Assert.Null(g(1, 2).Value)
        Assert.Equal("7", g(1, 3).Value)
        ' Delete Row removes the selected rows.
        g.ClearSelection()
        g.Rows(2).Selected = True
        ' Deleting that empty row brings 7 back to row 2.
        d.ToolStripMenuItem1deleterow.PerformClick()
        Assert.Equal("7", g(1, 2).Value)
        ' Copy then Insert Row(s) puts a copy of the copied row's shape above the selected one.
        g.ClearSelection()
        g.Rows(3).Selected = True
        ' Row 3 is copied. Pasting with row 1 selected must then add exactly one row.
        d.CopyToClipboardToolStripMenuItem.PerformClick()
        Dim rows As Integer = g.Rows.Count
        g.ClearSelection()
        g.Rows(1).Selected = True
        d.PasteRowsToolStripMenuItem.PerformClick()
        Assert.Equal(rows + 1, g.Rows.Count)
        ' Delete Column drops the column clicked last and empties its series.
        Raise(g, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(2, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        d.ToolStripMenuItem1deletecolumn.PerformClick()
        Assert.Equal(2, g.Columns.Count)
        Assert.Equal("Flow", g(1, 0).Value)
        Assert.Empty(f.PChart1.Series("Heat").Points)
        ' Add new Column and Clear Graph.
        d.AddNewColumnToolStripMenuItem.PerformClick()
        Assert.Equal(3, g.Columns.Count)
        ' A cell is left in edit mode while Clear Graph runs. No message may appear, and both the
        ' grid and the chart must end empty.
        g.CurrentCell = g(1, 2)
        g.BeginEdit(True)
        Assert.Empty(Dialogs.Answering(Sub() d.ToolStripMenuItem1cleardata.PerformClick()))
        Assert.Equal(0, g.Columns.Count)
        Assert.Equal(0, f.PChart1.Series.Count)
    End Sub

    <Fact>
    Public Sub NewGraphEmptiesTheChartAndClosesTheDataWindowWhileACellIsEdited()
        ' New Graph is pressed with a cell still in edit mode. It must raise no message, close the
        ' data window and leave no series, no titles and only ChartArea1.
        Dim d As frmGraphData = EnterAndPlot(Plant)
        d.graphdataview.CurrentCell = d.graphdataview(1, 2)
        d.graphdataview.BeginEdit(True)
        Assert.Empty(Dialogs.Answering(Sub() f.ToolStripButton2newgraph.PerformClick()))
        Assert.Empty(Application.OpenForms.OfType(Of frmGraphData)())
        Assert.Equal(0, f.PChart1.Series.Count)
        Assert.Equal(0, f.PChart1.Titles.Count)
        Assert.Equal({"ChartArea1"}, f.PChart1.ChartAreas.Select(Function(a) a.Name).ToArray())
    End Sub

    <Fact>
    Public Sub SeriesMenuSetsHatchBorderPaletteLegendAndVisibility()
        ' Hatch, border and palette go through the hover path. Legend and Series Visible are then
        ' found without hovering again, since the earlier hovers built Heat's menu. Their texts
        ' must switch to Legend - Off and InVisible, and Flow must stay enabled.
        EnterAndPlot(Plant)
        Dim s As Series = f.PChart1.Series("Heat")
        SubItem(SeriesMenu("Heat", "HatchType"), "Weave").PerformClick()
        SubItem(SeriesMenu("Heat", "BorderStyle"), "DashDot").PerformClick()
        SubItem(SeriesMenu("Heat", "Palette"), "SeaGreen").PerformClick()
        Dim legend As ToolStripMenuItem = SubItem(SubItem(f.SeriesdataToolStripMenuItem, "Heat"), "Legend - On")
        legend.PerformClick()
        Dim visible As ToolStripMenuItem = SubItem(SubItem(f.SeriesdataToolStripMenuItem, "Heat"), "Series Visible")
        visible.PerformClick()
        f.SeriesdataToolStripMenuItem.HideDropDown()
        Assert.Equal(ChartHatchStyle.Weave, s.BackHatchStyle)
        Assert.Equal(ChartDashStyle.DashDot, s.BorderDashStyle)
        Assert.Equal(ChartColorPalette.SeaGreen, s.Palette)
        Assert.False(s.IsVisibleInLegend)
        Assert.Equal("Legend - Off", legend.Text)
        Assert.False(s.Enabled)
        Assert.Equal("InVisible", visible.Text)
        Assert.True(f.PChart1.Series("Flow").Enabled)
    End Sub
End Class
