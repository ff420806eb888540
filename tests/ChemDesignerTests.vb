Imports System.IO

' The chemical designer tab, opened from behind the edition gate (program_val 3), as its toolbar,
' insert menus and page drive it.
Public Class ChemDesignerTests
    Implements IDisposable

    ''' <summary>
    ''' The one MainForm the whole run shares. xUnit builds a new instance of this class for each
    ''' test, and so a new shown list, and disposes it once the test ends.
    ''' </summary>
    Private ReadOnly f As MainForm
    Private ReadOnly page As TabPage
    ''' <summary>
    ''' These are the shared settings the designer draws with. The constructor sets colour, line
    ''' width and font before each test, so the recorded graphics strings read Black and width 1.
    ''' </summary>
    Private Shared ReadOnly AppSettings As Global.WindowsApplication4.My.MySettings = Global.WindowsApplication4.My.MySettings.Default
    ''' <summary>
    ''' Every message text caught by Quiet and WithFile lands here. Each test ends on
    ''' Assert.Empty(shown), so any unexpected box fails it even when the other checks pass.
    ''' </summary>
    Private ReadOnly shown As New List(Of String)

    ''' <summary>
    ''' The program starts once for the run, since reg_key stays Nothing until it has. program_val
    ''' is set to 3 before the tab is selected so the gate lets the designer open, and
    ''' clearchemdesign empties whatever an earlier test drew. The switch runs inside
    ''' Dialogs.Answering so any box it raises is answered instead of blocking.
    ''' </summary>
    Public Sub New()
        If reg_key Is Nothing Then StartTests.StartProgram()
        f = MainForm.DefInstance
        program_val = 3
        Dialogs.Answering(Sub()
                              If Not f.Visible Then f.Show()
                              f.tabmain.SelectedTab = f.tabchemdesigner
                              f.clearchemdesign()
                          End Sub)
        page = f.tabchemdesigner
        f.Cursor = Cursors.Default
        ' The drawing settings the tests read, as they are by default.
        AppSettings.colourchemdesgr = Color.Black
        AppSettings.linewidthchemdes = 1
        AppSettings.fontchemdes = New Font("Microsoft Sans Serif", 8.25)
        ' Lets pending window messages from the tab switch run before the test begins.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Puts program_val back to 2, the edition the other test classes open under. It then empties
    ''' the page and returns to the first tab, so later tests find the designer closed and blank.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        program_val = 2
        Dialogs.Answering(Sub()
                              f.clearchemdesign()
                              f.tabmain.SelectedIndex = 0
                          End Sub)
    End Sub

    ''' <summary>
    ''' Runs the action with every box it opens answered, and adds their texts to shown.
    ''' </summary>
    Private Sub Quiet(ByVal action As Action)
        shown.AddRange(Dialogs.Answering(action))
    End Sub

    ' Runs a step that opens a file dialog, answers it with the file, and keeps any message after it.
    Private Sub WithFile(ByVal action As Action, ByVal file As String)
        ' The first text caught is the file dialog's own title. Skip(1) drops it so it is not
        ' counted as a message.
        shown.AddRange(Dialogs.Answering(action, DialogResult.OK, Sub(d) ProsimTests.FillFileDialog(d, file)).Skip(1))
    End Sub

    ''' <summary>
    ''' A press on the page at page coordinates. Drawing tools and the select tool take two presses,
    ''' the first fixing the start and the second the end or far corner, as in MakeDesign's line
    ''' from (10,40) to (110,90).
    ''' </summary>
    Private Sub Click(ByVal x As Integer, ByVal y As Integer)
        Quiet(Sub() ProsimTests.Raise(page, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)))
    End Sub

    ' Hovers an insert menu (which reads its menu file) and clicks its entry of that text.
    Private Sub Insert(ByVal menu As ToolStripMenuItem, ByVal entry As String)
        Quiet(Sub()
                  ProsimTests.Raise(menu, "OnMouseHover", EventArgs.Empty)
                  ' First throws if the menu file gave no entry of that text, so the test fails at
                  ' this point.
                  menu.DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = entry).PerformClick()
              End Sub)
    End Sub

    ''' <summary>
    ''' Inserted structures, symbols and images sit on the page as PictureBoxes, and text items as
    ''' Labels, so these two lists count what the design holds.
    ''' </summary>
    Private Function Pictures() As List(Of PictureBox)
        Return page.Controls.OfType(Of PictureBox).ToList()
    End Function

    Private Function Labels() As List(Of Label)
        Return page.Controls.OfType(Of Label).ToList()
    End Function

    ' A small design: a benzene ring and an arrow, a line, a circle and a label "Benzene".
    Private Sub MakeDesign()
        Insert(f.StructuresToolStripMenuItem, "Benzene ring")
        Insert(f.SymbolsToolStripMenuItem, "Arrow")
        ' Moved well right and down so the selection box in SelectAndDeleteThenClear leaves it
        ' out.
        page.Controls("Arrow_2").Location = New Point(420, 260)
        Quiet(Sub() f.LineToolStripMenuItem1.PerformClick())
        Click(10, 40)
        Click(110, 90)
        Quiet(Sub() f.CircleToolStripMenuItem1.PerformClick())
        ' The presses at (2,320) and (62,380) are recorded as a corner plus a 60 by 60 size. The
        ' line, by contrast, keeps both of its end points.
        Click(2, 320)
        Click(62, 380)
        Quiet(Sub() f.AddTextToolStripMenuItem1.PerformClick())
        ' Add Text puts exactly one label on the page, which Single checks. A double-click opens
        ' txchemtyping for it, and Enter (character 13) writes the typed text to the label and
        ' hides the box.
        Dim lbl As Label = Labels().Single()
        Quiet(Sub() ProsimTests.Raise(lbl, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
        f.txchemtyping.Text = "Benzene"
        Quiet(Sub() ProsimTests.Raise(f.txchemtyping, "OnKeyPress", New KeyPressEventArgs(ChrW(13))))
    End Sub

    <Fact>
    Public Sub InsertStructureAndSymbolDrawAndLabel()
        MakeDesign()
        ' The structure entries are read from the menu file on hover, in file order.
        Assert.Equal({"Benzene ring", "Cyclohexane"}, f.StructuresToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
        Dim ring As PictureBox = page.Controls("Benzene ring_1")
        Assert.NotNull(ring.Image)
        ' An inserted picture lands at (100,200).
        Assert.Equal(New Point(100, 200), ring.Location)
        Assert.NotNull(page.Controls("Arrow_2"))
        ' Each graphics record joins its fields with |^|: the kind, the colour name, further
        ' fields, then the line's end points (10,40) and (110,90) or the circle's corner (2,320)
        ' and its size 60 by 60.
        Assert.Equal({"line|^|Black|^|0|^|1|^|10|^|40|^|110|^|90|^|0|^|0|^|0|^|1", "circle|^|Black|^|0|^|1|^|2|^|320|^|60|^|60|^|0|^|0|^|0|^|1"}, arrchemdesgcitem.ToArray())
        Dim lbl As Label = Labels().Single()
        Assert.Equal("Benzene", lbl.Text)
        Assert.False(f.txchemtyping.Visible)
        ' A double-click on a picture shows its resize handles.
        Quiet(Sub() ProsimTests.Raise(ring, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
        ' Renders the ring as it appears after the double-click and samples a pixel on its top
        ' edge, where a black handle is expected.
        Using bm As New Bitmap(ring.Width, ring.Height)
            ring.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
            Assert.Equal(Color.Black.ToArgb, bm.GetPixel(2, 0).ToArgb)
        End Using
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub SelectAndDeleteThenClear()
        MakeDesign()
        ' The box (5,5)-(305,305) holds the ring's and the label's top left corners (100,200) and
        ' the line; the arrow at (420,260) and the circle starting left of it at (2,320) stay.
        Quiet(Sub() f.SelectToolToolStripMenuItem1.PerformClick())
        Click(5, 5)
        Click(305, 305)
        ' Only the line is selected as a graphic, because the circle starts at y 320, beyond the
        ' box's far edge at 305.
        Assert.Single(arrchemdesselectgraphics)
        ' Delete removes the selected pictures, label and graphic both from the page and from the
        ' item lists, which the following checks compare one by one.
        Quiet(Sub() f.DeleteToolStripMenuItems1.PerformClick())
        Assert.Equal({"Arrow_2"}, Pictures().Select(Function(p) p.Name).ToArray())
        Assert.Empty(Labels())
        Assert.Equal({"Arrow_2"}, arrchemdesitem.ToArray())
        Assert.Empty(arrlabelchemdesitems)
        Assert.Empty(arrchemdesselectgraphics)
        Assert.Single(arrchemdesgcitem)
        Assert.StartsWith("circle", arrchemdesgcitem(0).ToString)

        ' Clear Screen empties the page and both lists, including the circle and the arrow that
        ' survived the delete.
        Quiet(Sub() f.ClearScreenToolStripMenuItems1.PerformClick())
        Assert.Empty(Pictures())
        Assert.Empty(arrchemdesitem)
        Assert.Empty(arrchemdesgcitem)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub SaveNewAndOpenTheSavedDesign()
        ' A GUID in the name keeps each run's file apart, and the Finally block deletes it
        ' whatever fails.
        Dim file As String = Path.Combine(Path.GetTempPath(), "chemdes_" & Guid.NewGuid().ToString("N") & ".des")
        MakeDesign()
        Dim lbl As Label = Labels().Single()
        ' Moving and recolouring the label checks that both its position and its colour survive a
        ' save and an open.
        lbl.Location = New Point(30, 330)
        lbl.ForeColor = Color.Blue
        Try
            WithFile(Sub() f.SaveToolStripMenuItem.PerformClick(), file)
            Dim lines() As String = IO.File.ReadAllLines(file)
            ' Five lines in order: the two pictures, the two graphics, then the label.
            Assert.Equal(5, lines.Length)
            ' An Item line holds an empty field, the control name, its Tag of entry^image path,
            ' then Y before X. So the location (100,200) is written as 200 then 100.
            Assert.Equal("Item:|^||^|Benzene ring_1|^|Benzene ring^app\benzene.bmp|^|200|^|100", lines(0))
            Assert.Equal("Item:|^||^|Arrow_2|^|Arrow^app\arrow.bmp|^|260|^|420", lines(1))
            Assert.Equal("Graphics:|^|line|^|Black|^|0|^|1|^|10|^|40|^|110|^|90|^|0|^|0|^|0|^|1", lines(2))
            Assert.StartsWith("Text:|^|chemlabel_", lines(4))
            ' The font is written as its TypeConverter string, so the expected line builds that
            ' same string. After it come the y 330, the x 30 and the colour as an ARGB integer.
            Dim font As String = ComponentModel.TypeDescriptor.GetConverter(GetType(Font)).ConvertToString(lbl.Font)
            Assert.EndsWith("|^|Benzene|^|" & font & "|^|330|^|30|^|" & Color.Blue.ToArgb, lines(4))

            ' New offers to save the design first (cancelled here), then clears the page.
            Dim asked As List(Of String) = Dialogs.Answering(Sub() f.ToolStripButton2chemnew.PerformClick(), DialogResult.Cancel)
            Assert.Equal({"Save Design File"}, asked.ToArray())
            Assert.Empty(Pictures())
            Assert.Empty(Labels())
            Assert.Empty(arrchemdesgcitem)

            WithFile(Sub() f.ToolStripButton3chemopen.PerformClick(), file)
            Assert.Equal(New Point(100, 200), page.Controls("Benzene ring_1").Location)
            Assert.Equal(New Point(420, 260), page.Controls("Arrow_2").Location)
            Assert.Equal("Arrow^app\arrow.bmp", page.Controls("Arrow_2").Tag)
            Assert.Equal(2, arrchemdesgcitem.Count)
            ' Substring(12) strips the nine characters of "Graphics:" and the three of the
            ' separator. What remains is exactly the record kept in arrchemdesgcitem.
            Assert.Equal(lines(2).Substring(12), arrchemdesgcitem(0))
            Dim back As Label = Labels().Single()
            Assert.Equal("Benzene", back.Text)
            Assert.Equal(New Point(30, 330), back.Location)
            Assert.Equal(Color.Blue.ToArgb, back.ForeColor.ToArgb)
            ' A label added after opening is numbered above the opened one.
            Quiet(Sub() f.AddTextToolStripMenuItem1.PerformClick())
            ' Two distinct names show that the label counter resumed past the opened label instead
            ' of reusing its number.
            Assert.Equal(2, Labels().Select(Function(l) l.Name).Distinct().Count())
        Finally
            IO.File.Delete(file)
        End Try
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsThePreviewWindow()
        MakeDesign()
        Dim previewed As PrintPreviewDialog = Nothing
        ' AnswerPreview hands back the preview dialog it caught and the texts of any other boxes.
        ' On a machine with no printer the only text allowed is the no-printers one, and an empty
        ' list passes too.
        Dim errors As List(Of String) = ProsimTests.AnswerPreview(Sub() f.Printpreviewchemdes.PerformClick(), previewed)
        Assert.NotNull(previewed)
        Assert.All(errors, Sub(t) Assert.Equal("No printers are installed.", t))
        Assert.Equal(Drawing.Printing.PrintAction.PrintToPreview, f.PrintForm1.PrintAction)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub OpeningAFileThatIsNotADesign()
        Dim text As String = Path.Combine(Path.GetTempPath(), "notes_" & Guid.NewGuid().ToString("N") & ".txt")
        Dim pro As String = Path.Combine(Path.GetTempPath(), "plant_" & Guid.NewGuid().ToString("N") & ".pro")
        IO.File.WriteAllLines(text, {"Benzene is a ring of six carbon atoms.", "It is not a design."})
        IO.File.WriteAllLines(pro, {"Item:|^|Pump_0|^|colitemname|Pump|^|colitemnumber|0|^|200|^|100"})
        Try
            ' Lines that begin with no tag of a design are passed over: nothing is added.
            WithFile(Sub() f.ToolStripButton3chemopen.PerformClick(), text)
            Assert.Empty(shown)
            Assert.Empty(Pictures())
            Assert.Empty(arrchemdesgcitem)
            ' A PROSIM design has Item lines of another layout: the open stops with a message.
            Dim seen As List(Of String) = Dialogs.Answering(Sub() f.ToolStripButton3chemopen.PerformClick(), DialogResult.OK, Sub(d) ProsimTests.FillFileDialog(d, pro))
            Assert.Contains(seen, Function(t) t.StartsWith("Cannot read file from disk. Original error:"))
            ' The failed open leaves no picture behind.
            Assert.Empty(Pictures())
        Finally
            IO.File.Delete(text)
            IO.File.Delete(pro)
        End Try
    End Sub

    <Fact>
    Public Sub AddImageInsertsItAndListsItInTheImageMenu()
        ' The user image list is the program's real menu file. Its lines are saved first and
        ' written back in Finally, because adding an image appends to it.
        Dim list As String = Path.Combine(Application.StartupPath, "menu", "chemdeuserimage.txt")
        Dim before() As String = IO.File.ReadAllLines(list)
        ' A short random name keeps the new menu entry distinct from those of earlier runs.
        Dim image As String = Path.Combine(Path.GetTempPath(), "flask" & Guid.NewGuid().ToString("N").Substring(0, 6) & ".bmp")
        Using bm As New Bitmap(20, 10)
            bm.Save(image, Imaging.ImageFormat.Bmp)
        End Using
        Try
            Quiet(Sub() ProsimTests.Raise(f.ImageToolStripMenuItem, "OnMouseHover", EventArgs.Empty))
            ' Add Image comes first and the built-in Beaker second, so a user image added now
            ' becomes entry 2.
            Assert.Equal({"Add Image", "Beaker"}, f.ImageToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
            WithFile(Sub() f.ImageToolStripMenuItem.DropDownItems(0).PerformClick(), image)
            Dim name As String = Path.GetFileName(image)
            Assert.NotNull(page.Controls(name & "_1"))
            ' The list gains one line: the file name and the full path joined by ^.
            Assert.Equal(name & "^" & image, IO.File.ReadAllLines(list).Last())
            Assert.Equal(name, f.ImageToolStripMenuItem.DropDownItems(2).Text)
            ' The user's image is offered again from the menu.
            Quiet(Sub() f.ImageToolStripMenuItem.DropDownItems(2).PerformClick())
            ' Inserting the same image again gives it the next number, _2.
            Assert.NotNull(page.Controls(name & "_2"))
        Finally
            IO.File.WriteAllLines(list, before)
            ' The clear runs through Quiet, so any box it raised would also fail the final check
            ' on shown.
            Quiet(Sub() f.clearchemdesign())
            IO.File.Delete(image)
        End Try
        Assert.Empty(shown)
    End Sub
End Class
