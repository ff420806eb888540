Imports System.IO
Imports System.Reflection

' The process simulator tab, opened from behind the edition gate (program_val 3), as its own
' toolbar, grid, canvas and menus drive it.
Public Class ProsimTests
    Implements IDisposable

    ''' <summary>
    ''' Set to MainForm.DefInstance in the constructor, so every test drives the one shared form.
    ''' </summary>
    Private ReadOnly f As MainForm
    ''' <summary>
    ''' The program's settings object. Tests set drawing and logging values through it and put them
    ''' back, since settings outlive a test.
    ''' </summary>
    Private Shared ReadOnly AppSettings As Global.WindowsApplication4.My.MySettings = Global.WindowsApplication4.My.MySettings.Default
    ''' <summary>
    ''' Set from the form's grddata in the constructor. AddItem, EditCell and Cell all work on its
    ''' rows.
    ''' </summary>
    Private ReadOnly g As DataGridView

    ''' <summary>
    ''' xUnit creates the class anew for each test, so this runs before every test: it sets
    ''' program_val to 3, opens the prosim tab, and clears the display and the selection box, all
    ''' with messages answered.
    ''' </summary>
    Public Sub New()
        If reg_key Is Nothing Then StartTests.StartProgram()
        f = MainForm.DefInstance
        program_val = 3
        Dialogs.Answering(Sub()
                              If Not f.Visible Then f.Show()
                              f.tabmain.SelectedTab = f.tabprosim
                              f.deletedisplay(True)
                              f.btnclearprosimselbox.PerformClick()
                          End Sub)
        f.Cursor = Cursors.Default
        ' The drawing settings the tests read, as they are by default.
        AppSettings.colourprosimgr = Color.Black
        ' Black and width 1 are what the graphics records below expect in their colour and last
        ' field.
        AppSettings.linewidthprosim = 1
        ' DoEvents lets the tab switch and the clearing finish before the grid is read.
        Application.DoEvents()
        g = f.grddata
    End Sub

    ''' <summary>
    ''' Runs after each test. It stops the simulation timer so that no step ticks into the next
    ''' test, sets program_val back to 2, and returns to the first tab.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        f.Tprosim.Stop()
        program_val = 2
        Dialogs.Answering(Sub()
                              f.deletedisplay(True)
                              f.tabmain.SelectedIndex = 0
                          End Sub)
    End Sub

    ' Messages shown by the steps of a test (Quiet answers them).
    Private ReadOnly shown As New List(Of String)

    ''' <summary>
    ''' Every message text goes into shown, which is why the tests end with Assert.Empty(shown) to
    ''' prove that no step raised a message.
    ''' </summary>
    Private Sub Quiet(ByVal action As Action)
        shown.AddRange(Dialogs.Answering(action))
    End Sub

    ' --- helpers: the form's private state and events, reached as the program itself reaches them

    Friend Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        ' Reads a field of the instance by name, public or not. GetField gives Nothing for an
        ' unknown name, so a wrong name fails here with a NullReferenceException.
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(target)
    End Function

    ' Raises a control's event (OnMouseDown, OnPaint, ...) so the joined handlers run.
    Friend Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        ' Finds the non-public On... method that takes exactly the argument's type and invokes it,
        ' so the event fires and its handlers run as for real input.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {args.GetType()}, Nothing).Invoke(target, New Object() {args})
    End Sub

    Private Sub Click(ByVal target As Control, ByVal x As Integer, ByVal y As Integer)
        ' Only a left press at (x, y) is sent, with no move or release. The drawing and selection
        ' tools take two such presses as their two corners or ends.
        Quiet(Sub() Raise(target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)))
    End Sub

    ' Answers a file dialog as a user does: types the name and presses Save or Open.
    Friend Shared Sub FillFileDialog(ByVal dialogform As Form, ByVal path As String)
        ' The form passed to the callback is the dialog's window. Its private owner field leads to
        ' the FileDialog, whose private name box and Save/Open button are then used.
        Dim dlg As Object = dialogform.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogform)
        Dim combo As ComboBox = GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
        Dim button As Button = GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
        combo.Text = path
        button.PerformClick()
    End Sub

    ' Adds a grid row with the New Item button and picks the item kind in its name cell.
    Private Function AddItem(ByVal kind As String) As Integer
        Quiet(Sub() f.ToolStripButton1NewDesign.PerformClick())
        ' The grid keeps an empty new row last, so the item just added is at Count - 2. After
        ' clearing, Count is 1.
        Dim r As Integer = g.Rows.Count - 2
        EditCell(r, "colitemname", kind)
        Return r
    End Function

    Private Sub EditCell(ByVal r As Integer, ByVal col As String, ByVal value As String)
        Quiet(Sub()
                  ' Making the cell current and beginning the edit yields its editing control, so
                  ' the value goes in as if typed or picked, and EndEdit runs the grid's edit
                  ' handlers.
                  g.CurrentCell = g.Rows(r).Cells(col)
                  g.BeginEdit(True)
                  ' A combo cell takes the value through SelectedItem, which must name one of its
                  ' items; any other cell takes it as text.
                  If TypeOf g.EditingControl Is ComboBox Then
                      CType(g.EditingControl, ComboBox).SelectedItem = value
                  Else
                      g.EditingControl.Text = value
                  End If
                  g.EndEdit()
              End Sub)
    End Sub

    Private Function Cell(ByVal r As Integer, ByVal col As String) As Object
        Return g.Rows(r).Cells(col).Value
    End Function

    Private Function ItemIcon(ByVal name As String) As Control
        ' Icons in Panel2 are named after their kind and number, such as Pump_0. Controls(name)
        ' gives Nothing when no icon has that name, which the delete checks rely on.
        Return f.Splitprosim.Panel2.Controls(name)
    End Function

    Private Function Graphics() As ArrayList
        ' arrgraphics holds one string per drawn shape, its fields joined by |^|.
        Return Field(f, "arrgraphics")
    End Function

    ' --- jobs

    <Fact>
    Public Sub PlacedItemsGetIconsAndLinkBothWays()
        Dim pump As Integer = AddItem("Pump")
        Dim valve As Integer = AddItem("Two Way Valve")
        Dim vessel As Integer = AddItem("Vessel")
        ' The first item of each kind gets number 0, so its icon is named kind_0.
        Assert.NotNull(ItemIcon("Pump_0"))
        Assert.NotNull(ItemIcon("Two Way Valve_0"))
        Assert.NotNull(ItemIcon("Vessel_0"))
        Assert.Equal("0", Cell(vessel, "colitemnumber"))
        ' A vessel takes its second inflow from its manual value, so its second input is locked.
        Assert.True(g.Rows(vessel).Cells("colItemInput1").ReadOnly)
        ' Vessel volume can be edited only on a vessel row.
        Assert.False(g.Rows(vessel).Cells("colvesselvolume").ReadOnly)
        Assert.True(g.Rows(pump).Cells("colvesselvolume").ReadOnly)

        ' Setting an item's input also fills the first output of the row that feeds it, so each
        ' link shows from both ends.
        EditCell(valve, "coliteminput", "Pump_0")
        EditCell(vessel, "coliteminput", "Two Way Valve_0")
        EditCell(vessel, "colvesselvolume", "500")
        Assert.Equal("Two Way Valve_0", Cell(pump, "colitemoutput1"))
        Assert.Equal("Vessel_0", Cell(valve, "colitemoutput1"))
        Assert.Equal("500", Cell(vessel, "colvesselvolume"))
        ' The pump's tank-number list gains the vessel's number 0 after its first entry.
        Assert.Equal("0", CType(g.Rows(pump).Cells("coltanknumber"), DataGridViewComboBoxCell).Items(1))
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub IconsMoveWithTheMouseAndResizeByTheirHandles()
        AddItem("Pump")
        Dim pump As Control = ItemIcon("Pump_0")
        Dim start As Point = pump.Location
        ' A press away from the handles drags: the icon follows the mouse.
        Quiet(Sub()
                  ' A drag from (40,20) to (50,25) is 10 right and 5 down, and the icon moves by
                  ' the same amount.
                  Raise(pump, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 20, 0))
                  Raise(pump, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 50, 25, 0))
                  Raise(pump, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 50, 25, 0))
              End Sub)
        Assert.Equal(New Point(start.X + 10, start.Y + 5), pump.Location)
        ' A double-click shows the handles; pulling the bottom right one grows the icon.
        Quiet(Sub()
                  Raise(pump, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 40, 20, 0))
                  ' (98,48) lies at the bottom right handle. The pull is 20 right and 10 down, and
                  ' the size expected after it is 120 by 60, with the location left where the drag
                  ' put it.
                  Raise(pump, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 98, 48, 0))
                  Raise(pump, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 118, 58, 0))
                  Raise(pump, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 118, 58, 0))
              End Sub)
        Assert.Equal(New Size(120, 60), pump.Size)
        Assert.Equal(New Point(start.X + 10, start.Y + 5), pump.Location)
        ' Pressing on the icon is expected to select its grid row, row 0 for the only item.
        Assert.True(g.Rows(0).Selected)
        ' Its tooltip reads the item's flows from the grid.
        Quiet(Sub() Raise(pump, "OnMouseHover", EventArgs.Empty))
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub RunFillsTheVesselTurnsItRedStopsAndLogs()
        ' A fresh log path for each run, deleted in Finally.
        Dim log As String = Path.Combine(Path.GetTempPath(), "prosim_" & Guid.NewGuid().ToString("N") & ".txt")
        Dim meter As Integer = AddItem("Flowmeter")
        Dim vessel As Integer = AddItem("Vessel")
        EditCell(vessel, "coliteminput", "Flowmeter_0")
        ' A manual value of 0 leaves the flowmeter as the vessel's only inflow.
        EditCell(vessel, "coltxtmanualvalue", "0")
        EditCell(vessel, "colvesselvolume", "150")
        Try
            ' The settings dialog is filled in its callback and closed with OK, which is expected
            ' to store saveprosimfile.
            Dialogs.Answering(Sub() f.btnsettingsgo.PerformClick(), DialogResult.OK,
                              Sub(d)
                                  CType(d, processsettings).chksavefile.Checked = True
                                  CType(d, processsettings).txtfilename.Text = log
                              End Sub)
            Assert.True(AppSettings.saveprosimfile)
            f.ToolStripTextBox1processtime.Text = "1"
            Quiet(Sub() f.btnstartgo.PerformClick())
            Assert.True(f.Tprosim.Enabled)
            ' The interval is cut after start so that steps come every 10 ms. The loop waits until
            ' the vessel turns red, or for at most 10 s.
            f.Tprosim.Interval = 10
            Quiet(Sub()
                      Dim until As Date = Now.AddSeconds(10)
                      Do While ItemIcon("Vessel_0").BackColor <> Color.Red And Now < until
                          Application.DoEvents()
                      Loop
                  End Sub)
            Quiet(Sub() f.ToolStripButton1stop.PerformClick())
            Assert.False(f.Tprosim.Enabled)
            ' 100 flows in from the flowmeter's manual value and 1 % flows out each step: 99 a step,
            ' so the 150 vessel is over 100 % after the second step and red after the third.
            Assert.Equal(Color.Red, ItemIcon("Vessel_0").BackColor)
            Assert.Equal(100.0, CDbl(Cell(meter, "colflowout")))
            Assert.Equal(1.0, CDbl(Cell(vessel, "colflowout")))
            Dim volume As Double = CDbl(Cell(vessel, "coltotvolume"))
            ' The stop can land a few steps late, so the volume may be any multiple of 99 from 297
            ' up.
            Assert.True(volume >= 297 And volume Mod 99 = 0, volume.ToString)
            ' The percent is the volume over the capacity times 100; for example, 297 / 150 × 100
            ' = 198.
            Assert.Equal(volume / 150 * 100, CDbl(Cell(vessel, "colpervolume")), 6)
            Dim lines() As String = File.ReadAllLines(log)
            ' The log's first line is the header with the start time. A Vessel row shows its
            ' capacity, 150, with four decimals.
            Assert.Contains("Start time :", lines(0))
            Assert.StartsWith("Item Name", lines(0))
            Assert.Contains(lines, Function(l) l.StartsWith("Vessel") And l.Contains("150.0000"))
        Finally
            ' Both settings outlive the test, so they are set back to no logging and the default
            ' file name.
            AppSettings.saveprosimfile = False
            AppSettings.prosimdatfilename = "prosimdata.txt"
            If File.Exists(log) Then File.Delete(log)
        End Try
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub DrawLabelSelectAndDelete()
        Dim pump As Integer = AddItem("Pump")
        Dim vessel As Integer = AddItem("Vessel")
        ' Moving the vessel to x 400 keeps its corner out of the selection box used later.
        ItemIcon("Vessel_0").Left = 400
        Dim panel As Control = f.Splitprosim.Panel2

        ' With the line tool, two presses give the start (10,20) and the end (110,70).
        Quiet(Sub() f.LineToolStripMenuItem.PerformClick())
        Click(panel, 10, 20)
        Click(panel, 110, 70)
        ' Hovering fills the colour menu with its four items.
        Raise(f.ColorToolStripMenuItem, "OnMouseHover", EventArgs.Empty)
        Assert.Equal({"Black", "Red", "Blue", "Green"}, f.ColorToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
        Try
            ' The item's colour is what its click saves as the drawing colour.
            Assert.Equal(Color.Red, f.ColorToolStripMenuItem.DropDownItems(1).BackColor)
            ' The setting is given the value a click on Red saves, so the circle drawn next is
            ' red.
            AppSettings.colourprosimgr = Color.Red
            Quiet(Sub() f.CircleToolStripMenuItem.PerformClick())
            ' The circle from (2,300) to (62,360) is stored as its corner (2,300) and a size of 60
            ' by 60.
            Click(panel, 2, 300)
            Click(panel, 62, 360)
        Finally
            AppSettings.colourprosimgr = Color.Black
        End Try
        ' Record fields are: shape, colour, 0, 1, the first point, then the end point for a line
        ' or the size for a circle, and four style fields that ShapesKeepTheLineStyleChosen shows
        ' turning from 0, 0, 0, 1 into 4, 1, 2, 3.
        Assert.Equal({"line|^|Black|^|0|^|1|^|10|^|20|^|110|^|70|^|0|^|0|^|0|^|1", "circle|^|Red|^|0|^|1|^|2|^|300|^|60|^|60|^|0|^|0|^|0|^|1"}, Graphics().ToArray())
        Using bm As New Bitmap(panel.Width, panel.Height)
            panel.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
            ' (60,45) is the midpoint of the line from (10,20) to (110,70). (32,300) is the top of
            ' the circle, at its centre x of 2 + 30.
            Assert.Equal(Color.Black.ToArgb, bm.GetPixel(60, 45).ToArgb)
            Assert.Equal(Color.Red.ToArgb, bm.GetPixel(32, 300).ToArgb)
        End Using

        Quiet(Sub() f.AddTextToolStripMenuItem.PerformClick())
        ' Add Text puts a new label on the canvas, and it is the last label among the panel's
        ' controls.
        Dim lbl As Label = panel.Controls.OfType(Of Label).Last()
        ' A double-click opens the typing box. Return (character 13) then writes its text into the
        ' label and hides the box.
        Raise(lbl, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
        Assert.True(f.txttyping.Visible)
        f.txttyping.Text = "Feed line"
        Raise(f.txttyping, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("Feed line", lbl.Text)
        Assert.False(f.txttyping.Visible)

        ' A box from (5,5) to (305,305) takes everything whose top left lies in it: the line, the
        ' label and the pump at (100,200), not the vessel moved to the right nor the circle.
        Quiet(Sub() f.SelectToolToolStripMenuItem.PerformClick())
        Click(panel, 5, 5)
        Click(panel, 305, 305)
        ' Deleting removes the pump's icon and grid row, the label and the line, which leaves the
        ' vessel in row 0 and the circle as the one record.
        Quiet(Sub() f.DeleteToolStripMenuItemprosim.PerformClick())
        Assert.Null(ItemIcon("Pump_0"))
        Assert.NotNull(ItemIcon("Vessel_0"))
        Assert.False(panel.Controls.Contains(lbl))
        Assert.Equal(1, Graphics().Count)
        Assert.StartsWith("circle", Graphics()(0).ToString)
        Assert.Equal("Vessel", Cell(0, "colitemname"))
        ' Two rows remain: the vessel and the grid's empty new row.
        Assert.Equal(2, g.Rows.Count)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub SavedDesignClearsAndOpensAgain()
        Dim file As String = Path.Combine(Path.GetTempPath(), "prosim_" & Guid.NewGuid().ToString("N") & ".pro")
        Dim meter As Integer = AddItem("Flowmeter")
        Dim vessel As Integer = AddItem("Vessel")
        EditCell(vessel, "coliteminput", "Flowmeter_0")
        ' Volume 750 and the moved vessel give the save values that differ from a new item's.
        EditCell(vessel, "colvesselvolume", "750")
        ItemIcon("Vessel_0").Location = New Point(320, 140)
        Quiet(Sub() f.LineToolStripMenuItem.PerformClick())
        Click(f.Splitprosim.Panel2, 5, 6)
        Click(f.Splitprosim.Panel2, 50, 60)
        Quiet(Sub() f.AddTextToolStripMenuItem.PerformClick())
        Dim lbl As Label = f.Splitprosim.Panel2.Controls.OfType(Of Label).Last()
        ' The first label gets its text and place directly, and both are checked after reopening.
        lbl.Text = "Tank farm"
        lbl.Location = New Point(40, 250)
        ' A second label is being edited while the design is saved, so it is saved empty.
        Quiet(Sub() f.AddTextToolStripMenuItem.PerformClick())
        Dim edited As Label = f.Splitprosim.Panel2.Controls.OfType(Of Label).Last()
        ' The double-click opens the second label for editing, and the save below happens while
        ' the typing box is still open.
        Raise(edited, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
        Dim saved As New List(Of String)
        ' getsaveitemdata gives a row's values as they are saved. Both rows are recorded before
        ' the save so they can be compared after reopening.
        For r As Integer = 0 To 1
            saved.Add(String.Join(",", f.getsaveitemdata(r, False, Nothing).ToArray()))
        Next
        Try
            ' FillFileDialog types the path into the save dialog and presses Save.
            Dialogs.Answering(Sub() f.ToolStripButton1savedesign.PerformClick(), DialogResult.OK, Sub(d) FillFileDialog(d, file))
            Assert.True(IO.File.Exists(file))
            ' Return after the save still writes the typed text back to the edited label.
            f.txttyping.Text = "Pump house"
            Raise(f.txttyping, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            Assert.Equal("Pump house", edited.Text)
            ' Clearing everything leaves only the new row, no icons and no graphics, so everything
            ' checked next comes from the file.
            Quiet(Sub() f.ToolStripButton2cleareverything.PerformClick())
            Assert.Equal(1, g.Rows.Count)
            Assert.Null(ItemIcon("Vessel_0"))
            Assert.Empty(Graphics())

            ' A failed read shows a message starting "Cannot read", so none may be among the
            ' messages seen.
            Dim seen As List(Of String) = Dialogs.Answering(Sub() f.ToolStripButton2OpenDesign.PerformClick(), DialogResult.OK, Sub(d) FillFileDialog(d, file))
            Assert.DoesNotContain(seen, Function(t) t.StartsWith("Cannot read"))
            For r As Integer = 0 To 1
                Assert.Equal(saved(r), String.Join(",", f.getsaveitemdata(r, False, Nothing).ToArray()))
            Next
            Assert.Equal(New Point(320, 140), ItemIcon("Vessel_0").Location)
            Assert.NotNull(ItemIcon("Flowmeter_0"))
            Assert.Equal({"line|^|Black|^|0|^|1|^|5|^|6|^|50|^|60|^|0|^|0|^|0|^|1"}, Graphics().ToArray())
            ' The labels come back in saved order: "Tank farm", then the one saved while it was
            ' being edited, with no text.
            Dim back As Label() = f.Splitprosim.Panel2.Controls.OfType(Of Label).ToArray()
            Assert.Equal({"Tank farm", ""}, back.Select(Function(l) l.Text).ToArray())
            Assert.Equal(New Point(40, 250), back(0).Location)
        Finally
            IO.File.Delete(file)
        End Try
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub ATankInADesignFileOpensAsABox()
        Dim file As String = Path.Combine(Path.GetTempPath(), "prosim_" & Guid.NewGuid().ToString("N") & ".pro")
        AddItem("Flowmeter")
        Try
            Dialogs.Answering(Sub() f.ToolStripButton1savedesign.PerformClick(), DialogResult.OK, Sub(d) FillFileDialog(d, file))
            Quiet(Sub() f.ToolStripButton2cleareverything.PerformClick())
            ' Every Flowmeter_0 in the saved design becomes tank_0, which makes a file whose item
            ' is a tank.
            IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("Flowmeter_0", "tank_0"))
            Dim seen As List(Of String) = Dialogs.Answering(Sub() f.ToolStripButton2OpenDesign.PerformClick(), DialogResult.OK, Sub(d) FillFileDialog(d, file))
            Assert.DoesNotContain(seen, Function(t) t.StartsWith("Cannot read"))
            ' The tank is expected to open as an icon with no image, while its name still joins
            ' arritems.
            Assert.Null(CType(ItemIcon("tank_0"), PictureBox).Image)
            Assert.Contains("tank_0", CType(Field(f, "arritems"), ArrayList).Cast(Of String))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsThePreviewWindow()
        AddItem("Pump")
        Dim previewed As PrintPreviewDialog = Nothing
        ' AnswerPreview closes the preview window and collects any messages, so the click does not
        ' block.
        Dim errors As List(Of String) = AnswerPreview(Sub() f.ToolStripButton1printpreview.PerformClick(), previewed)
        Assert.NotNull(previewed)
        Assert.NotNull(previewed.Document)
        ' The only message allowed is the no-printer one, so the test passes with or without a
        ' printer installed.
        Assert.All(errors, Sub(t) Assert.Equal("No printers are installed.", t))
        Assert.Same(f, f.PrintForm1.Form)
        Assert.Equal(Drawing.Printing.PrintAction.PrintToPreview, f.PrintForm1.PrintAction)
        Assert.Empty(shown)
    End Sub

    ' Answers a print preview: the preview window is closed first, then any message it raised
    ' (with no printer installed the preview reports that it can not print), returned.
    Friend Shared Function AnswerPreview(ByVal action As Action, ByRef previewed As PrintPreviewDialog) As List(Of String)
        Dim seen As New List(Of String)
        Dim found As PrintPreviewDialog = Nothing
        ' A WinForms timer ticks on this thread, so its ticks run inside the modal loops that the
        ' action opens.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' A copy of OpenForms is walked, since hiding and closing forms
                                   ' changes the collection during the loop.
                                   For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' The preview is handled first: it is hidden, given OK to
                                       ' end its modal loop, and kept in found.
                                       If TypeOf w Is PrintPreviewDialog AndAlso w.Visible Then
                                           found = w
                                           w.Hide()
                                           w.DialogResult = DialogResult.OK
                                       End If
                                   Next
                                   For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Any other open modal form is taken as a message. Its text
                                       ' comes from a msgbox_text field when the form has one, and
                                       ' from its title otherwise.
                                       If w.Modal AndAlso w.Visible AndAlso Not TypeOf w Is PrintPreviewDialog Then
                                           Dim field = w.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           seen.Add(If(field IsNot Nothing, CStr(field.GetValue(w)), w.Text))
                                           ' DialogResult is set through BeginInvoke, so the form
                                           ' closes only after this tick has returned.
                                           w.BeginInvoke(Sub() w.DialogResult = DialogResult.OK)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            ' The timer is stopped and disposed even if the action throws, so it cannot answer
            ' forms in later tests.
            timer.Stop()
            timer.Dispose()
        End Try
        previewed = found
        Return seen
    End Function

    <Fact>
    Public Sub WrongValuesAreRefusedOrReported()
        ' A process time that is not a number must be refused before the timer starts.
        f.ToolStripTextBox1processtime.Text = "ten"
        Dim seen As List(Of String) = Dialogs.Answering(Sub() f.btnstartgo.PerformClick())
        Assert.Equal({"Invalid Process time enter! Enter a valid Processing Time and then retry!"}, seen.ToArray())
        Assert.False(f.Tprosim.Enabled)
        f.ToolStripTextBox1processtime.Text = "10"

        ' A vessel's manual flow that is not a number stops its step with an error report, and
        ' leaves its volume as it was.
        Dim vessel As Integer = AddItem("Vessel")
        ' "lots" as the vessel's manual flow, which cannot be read as a number.
        EditCell(vessel, "coltxtmanualvalue", "lots")
        ' vessel_start is called directly with the row's saved values, as one step of a run would
        ' call it.
        seen = Dialogs.Answering(Sub() f.vessel_start(f.getsaveitemdata(vessel, False, Nothing), vessel))
        Assert.Single(seen)
        Assert.StartsWith("An error has occurred in vessel_start", seen(0))
        ' The volume stays at 0, the value a new vessel starts with.
        Assert.Equal("0", Cell(vessel, "coltotvolume"))

        ' A flowmeter's manual flow that is not a number stops the run with an error report.
        Dim meter As Integer = AddItem("Flowmeter")
        EditCell(meter, "coltxtmanualvalue", "lots")
        seen = Dialogs.Answering(Sub()
                                     f.btnstartgo.PerformClick()
                                     ' The run is left to tick every 10 ms until the error stops
                                     ' the timer, or for at most 5 s.
                                     f.Tprosim.Interval = 10
                                     Dim until As Date = Now.AddSeconds(5)
                                     Do While f.Tprosim.Enabled And Now < until
                                         Application.DoEvents()
                                     Loop
                                 End Sub)
        Assert.False(f.Tprosim.Enabled)
        Assert.Contains(seen, Function(t) t.StartsWith("An error has occurred in Tprosim_Tick"))
        Assert.Empty(shown)
    End Sub

    ' --- the rules and branches the jobs rest on

    <Theory>
    <InlineData("Flowmeter")>
    <InlineData("Pump")>
    <InlineData("Two Way Valve")>
    <InlineData("Three Way Valve")>
    Public Sub ManualOpenPercentPassesThatShareOfTheInflow(ByVal kind As String)
        ' A flowmeter's 20 feeds the item; open at 30 % it passes 6, a three way valve sends the
        ' other 14 out of its second output.
        Dim meter As Integer = AddItem("Flowmeter")
        Dim item As Integer = AddItem(kind)
        ' The value is set on the cell directly. flowmeter_start then gives the meter an outflow
        ' of 20 to feed the item.
        g.Rows(meter).Cells("coltxtmanualvalue").Value = "20"
        Quiet(Sub() f.flowmeter_start(f.getsaveitemdata(meter, False, Nothing), meter))
        EditCell(item, "coliteminput", "Flowmeter_0")
        ' A flowmeter item adds its own manual value to its inflow, so 0 keeps the inflow at the
        ' first meter's 20.
        If kind = "Flowmeter" Then g.Rows(item).Cells("coltxtmanualvalue").Value = "0"
        g.Rows(item).Cells("colmanual").Value = True
        g.Rows(item).Cells("colopenpercent").Value = "30"
        Dim values As ArrayList = f.getsaveitemdata(item, False, Nothing)
        ' Each kind has its own step method, and the test calls the one for this kind with the
        ' row's saved values.
        Select Case kind
            Case "Flowmeter" : Quiet(Sub() f.flowmeter_start(values, item))
            Case "Pump" : Quiet(Sub() f.pump_start(values, item))
            Case "Two Way Valve" : Quiet(Sub() f.control_start(values, item))
            Case "Three Way Valve" : Quiet(Sub() f.valve_start(values, item))
        End Select
        Assert.Equal(20.0, CDbl(Cell(item, "colflowin")))
        ' 20 × 30 % = 6.
        Assert.Equal(6.0, CDbl(Cell(item, "colflowout")), 6)
        If kind = "Three Way Valve" Then Assert.Equal(14.0, CDbl(Cell(item, "colflowout1")), 6)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub TwoWayValveWithManualInputTakesItsManualFlow()
        Dim valve As Integer = AddItem("Two Way Valve")
        ' "manual" as the input makes the manual value 30 the inflow, and 50 % open passes 15.
        EditCell(valve, "coliteminput", "manual")
        g.Rows(valve).Cells("coltxtmanualvalue").Value = "30"
        g.Rows(valve).Cells("colmanual").Value = True
        g.Rows(valve).Cells("colopenpercent").Value = "50"
        Quiet(Sub() f.control_start(f.getsaveitemdata(valve, False, Nothing), valve))
        Assert.Equal(30.0, CDbl(Cell(valve, "colflowin")))
        Assert.Equal(15.0, CDbl(Cell(valve, "colflowout")))
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub VesselKeepsInflowLessItsOutflowPercent()
        ' 50 in at 40 % out gives 20 out, so 100 held becomes 130, 65 % of a 200 vessel.
        Dim meter As Integer = AddItem("Flowmeter")
        Dim vessel As Integer = AddItem("Vessel")
        g.Rows(meter).Cells("coltxtmanualvalue").Value = "50"
        Quiet(Sub() f.flowmeter_start(f.getsaveitemdata(meter, False, Nothing), meter))
        EditCell(vessel, "coliteminput", "Flowmeter_0")
        g.Rows(vessel).Cells("coltxtmanualvalue").Value = "0"
        g.Rows(vessel).Cells("colvesselvolume").Value = "200"
        g.Rows(vessel).Cells("coltotvolume").Value = "100"
        g.Rows(vessel).Cells("colvessflowoutpercent").Value = "40"
        Quiet(Sub() f.vessel_start(f.getsaveitemdata(vessel, False, Nothing), vessel))
        ' 50 × 40 % = 20 flows out, so 100 + 50 − 20 = 130, and 130 / 200 = 65 %, below the red
        ' mark.
        Assert.Equal(20.0, CDbl(Cell(vessel, "colflowout")))
        Assert.Equal(130.0, CDbl(Cell(vessel, "coltotvolume")))
        Assert.Equal(65.0, CDbl(Cell(vessel, "colpervolume")))
        Assert.NotEqual(Color.Red, ItemIcon("Vessel_0").BackColor)
        Assert.Empty(shown)
    End Sub

    <Theory>
    <InlineData("Flowmeter", 40, 30.0)>
    <InlineData("Flowmeter", 160, 160.0)>
    <InlineData("Three Way Valve", 40, 0.0)>
    <InlineData("Three Way Valve", 160, 160.0)>
    <InlineData("Pump", 40, 0.0)>
    <InlineData("Pump", 160, 160.0)>
    Public Sub HighLevelResetsTheVesselOnlyBelowItsLevelPercent(ByVal kind As String, ByVal held As Integer, ByVal expected As Double)
        ' The vessel (200, level 50 %) is reset to the item's inflow times the vessel's open
        ' percent (10 % of the flowmeter's 300 here) while it is at most half full.
        Dim vessel As Integer = AddItem("Vessel")
        Dim item As Integer = AddItem(kind)
        g.Rows(vessel).Cells("colvesselvolume").Value = "200"
        g.Rows(vessel).Cells("coltotvolume").Value = held.ToString
        g.Rows(vessel).Cells("colvessflowoutpercent").Value = "50"
        g.Rows(vessel).Cells("colopenpercent").Value = "10"
        g.Rows(vessel).Cells("colhighpercentage").Value = "50"
        If kind = "Flowmeter" Then g.Rows(item).Cells("coltxtmanualvalue").Value = "300"
        g.Rows(item).Cells("colhlevel").Value = True
        ' Tank number 0 ties the item to Vessel_0, the first row.
        EditCell(item, "coltanknumber", "0")
        Dim values As ArrayList = f.getsaveitemdata(item, False, Nothing)
        Select Case kind
            Case "Flowmeter" : Quiet(Sub() f.flowmeter_start(values, item))
            Case "Pump" : Quiet(Sub() f.pump_start(values, item))
            Case "Three Way Valve" : Quiet(Sub() f.valve_start(values, item))
        End Select
        ' The flowmeter's 300 × 10 % = 30 resets a vessel holding 40 (20 %). The valve and the
        ' pump have no input, so their inflow of 0 resets it to 0. A vessel holding 160 (80 %) is
        ' above 50 % and is left alone.
        Assert.Equal(expected, CDbl(Cell(vessel, "coltotvolume")), 6)
        Assert.Empty(shown)
    End Sub

    <Theory>
    <InlineData(40, 10.0)>
    <InlineData(100, 100.0)>
    Public Sub LowLevelResetsTheVesselOnlyAtOrBelowItsLowPercent(ByVal held As Integer, ByVal expected As Double)
        ' The vessel (200, low level 30 %) is reset to the pump's inflow of 20 times the vessel's
        ' low output percent (50) while it is at most 30 % full; its level percent (10) is not it.
        Dim vessel As Integer = AddItem("Vessel")
        Dim meter As Integer = AddItem("Flowmeter")
        Dim pump As Integer = AddItem("Pump")
        g.Rows(meter).Cells("coltxtmanualvalue").Value = "20"
        Quiet(Sub() f.flowmeter_start(f.getsaveitemdata(meter, False, Nothing), meter))
        EditCell(pump, "coliteminput", "Flowmeter_0")
        g.Rows(vessel).Cells("colvesselvolume").Value = "200"
        g.Rows(vessel).Cells("coltotvolume").Value = held.ToString
        g.Rows(vessel).Cells("colvessflowoutpercent").Value = "10"
        g.Rows(vessel).Cells("Collowpercentage").Value = "30"
        g.Rows(vessel).Cells("Coloutlowpercent").Value = "50"
        g.Rows(pump).Cells("collowlevel").Value = True
        EditCell(pump, "coltanknumber", "0")
        Quiet(Sub() f.pump_start(f.getsaveitemdata(pump, False, Nothing), pump))
        ' A vessel holding 40 is 20 %, which is at most 30 %, so it becomes 20 × 50 % = 10. A
        ' vessel holding 100 is 50 % and is left.
        Assert.Equal(expected, CDbl(Cell(vessel, "coltotvolume")), 6)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub TimedOpenPercentOverridesTheManualOneWhileItLasts()
        Dim meter As Integer = AddItem("Flowmeter")
        g.Rows(meter).Cells("coltxtmanualvalue").Value = "40"
        g.Rows(meter).Cells("colmanual").Value = True
        g.Rows(meter).Cells("colopenpercent").Value = "50"
        g.Rows(meter).Cells("coltime").Value = True
        g.Rows(meter).Cells("coltimetxt").Value = "5"
        g.Rows(meter).Cells("coltxttimeopenper").Value = "25"
        Quiet(Sub() f.flowmeter_start(f.getsaveitemdata(meter, False, Nothing), meter))
        ' 40 at the timed 25 % gives 10, not the 20 that the manual 50 % would give.
        Assert.Equal(10.0, CDbl(Cell(meter, "colflowout")))
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub LinkingAnOutputFillsTheTargetsInputAndSecondSlotsOnlyWhereOpen()
        Dim valve As Integer = AddItem("Three Way Valve")
        Dim pump As Integer = AddItem("Pump")
        Dim vessel As Integer = AddItem("Vessel")
        ' Setting each of the valve's outputs fills the first input of its target.
        EditCell(valve, "colitemoutput1", "Pump_0")
        EditCell(valve, "colitemoutput2", "Vessel_0")
        Assert.Equal("Three Way Valve_0", Cell(pump, "coliteminput"))
        Assert.Equal("Three Way Valve_0", Cell(vessel, "coliteminput"))
        ' A second link into the pump goes to its open second input; the vessel's is locked.
        Dim meter As Integer = AddItem("Flowmeter")
        ' The pump's first input is taken, so the meter goes into its open second input.
        EditCell(meter, "colitemoutput1", "Pump_0")
        Assert.Equal("Flowmeter_0", Cell(pump, "colItemInput1"))
        EditCell(meter, "colitemoutput1", "Vessel_0")
        ' The vessel's second input is locked, so the link is not made and the cell stays at
        ' <select>.
        Assert.Equal("<select>", Cell(vessel, "colItemInput1"))
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub DeletingARowTakesItsItemOutOfTheLinks()
        Dim pump As Integer = AddItem("Pump")
        Dim vessel As Integer = AddItem("Vessel")
        EditCell(vessel, "coliteminput", "Pump_0")
        g.ClearSelection()
        g.Rows(pump).Selected = True
        ' The menu handler is called with an item whose text names the action, as the grid's
        ' context menu would pass it.
        f.gphmenupros_Click(New ToolStripMenuItem("Delete Selected Row"), EventArgs.Empty)
        Assert.Null(ItemIcon("Pump_0"))
        Assert.Equal("Vessel", Cell(0, "colitemname"))
        Assert.Equal("<select>", Cell(0, "coliteminput"))
        ' The pump's name is also gone from the choices left in the vessel's input cell.
        Assert.DoesNotContain("Pump_0", CType(g.Rows(0).Cells("coliteminput"), DataGridViewComboBoxCell).Items.Cast(Of Object).Select(Function(o) o.ToString))
        Assert.Empty(shown)
    End Sub

    <Theory>
    <InlineData("square", "square|^|Black|^|0|^|1|^|110|^|70|^|100|^|50|^|4|^|1|^|2|^|3")>
    <InlineData("line", "line|^|Black|^|0|^|1|^|110|^|70|^|10|^|20|^|4|^|1|^|2|^|3")>
    Public Sub ShapesKeepTheLineStyleChosen(ByVal shape As String, ByVal record As String)
        ' Dash, an arrow at the start, a round end and width 3 make the record's last four fields
        ' 4, 1, 2 and 3.
        Quiet(Sub() f.DashToolStripMenuItem.PerformClick())
        Quiet(Sub() f.ArrowAnchorSTToolStripMenuItem.PerformClick())
        Quiet(Sub() f.RoundAnchorENToolStripMenuItem.PerformClick())
        f.ToolStriplinewidthprosim.Text = "3"
        Try
            Dim tool As ToolStripMenuItem = If(shape = "square", f.SquareToolStripMenuItem, f.LineToolStripMenuItem)
            Quiet(Sub() tool.PerformClick())
            ' Pressed from (110,70) to (10,20). The line keeps the points in that order; the
            ' square is stored as (110,70) with a size of 100 by 50.
            Click(f.Splitprosim.Panel2, 110, 70)
            Click(f.Splitprosim.Panel2, 10, 20)
            Assert.Equal({record}, Graphics().ToArray())
            ' The dashed width-3 outline is drawn on the canvas.
            Using bm As New Bitmap(f.Splitprosim.Panel2.Width, f.Splitprosim.Panel2.Height)
                f.Splitprosim.Panel2.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
                If shape = "square" Then
                    ' The dashes leave gaps, so the check looks for any black pixel along the top
                    ' edge, y 70, from x 112 over 90 pixels.
                    Assert.Contains(Enumerable.Range(112, 90), Function(x) bm.GetPixel(x, 70).ToArgb = Color.Black.ToArgb)
                Else
                    ' Along the line, y rises by half of x's rise from (10,20). For example, x 50
                    ' gives y 40.
                    Assert.Contains(Enumerable.Range(12, 90), Function(x) bm.GetPixel(x, 20 + (x - 10) \ 2).ToArgb = Color.Black.ToArgb)
                End If
            End Using
        Finally
            ' Solid, no anchors and width 1 are put back, because the other tests' records expect
            ' 0, 0, 0 and 1.
            Quiet(Sub() f.SolidToolStripMenuItem.PerformClick())
            Quiet(Sub() f.NoneToolStripMenuItem.PerformClick())
            Quiet(Sub() f.NoneToolStripMenuItem1.PerformClick())
            f.ToolStriplinewidthprosim.Text = "1"
        End Try
        Assert.Empty(shown)
    End Sub

    <Theory>
    <InlineData("20")>
    <InlineData("60")>
    <InlineData("90")>
    <InlineData("600")>
    Public Sub EndTimeIsTheStartPlusTheProcessTime(ByVal minutes As String)
        f.ToolStripTextBox1processtime.Text = minutes
        Quiet(Sub() f.btnstartgo.PerformClick())
        f.Tprosim.Stop()
        Dim started As Date = CDate(f.lbcurrenttime.Text)
        Dim endtime() As String = f.ldstarttime.Text.Split(":"c)
        ' End time is the start in minutes plus the process time, wrapped at 24 hours. For
        ' example, 23:30 plus 90 gives 1500 minutes, which is hour 25 mod 24 = 01, minute 00.
        Dim total As Integer = started.Hour * 60 + started.Minute + CInt(minutes)
        Assert.Equal(((total \ 60) Mod 24).ToString("00"), endtime(0))
        Assert.Equal((total Mod 60).ToString("00"), endtime(1))
        ' The process time goes back to 10, the value the other tests leave it at.
        f.ToolStripTextBox1processtime.Text = "10"
        Assert.Empty(shown)
    End Sub
End Class
