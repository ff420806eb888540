Imports System.IO
Imports System.Reflection

' The data files tab, the informational charts tab and the periodic table, as the user opens them
' in the start's edition (program_val 2).
Public Class DataFilesTests

    ' Starts the program if no test has yet, then opens the tab afresh as a click on it does.
    Private Shared Function Open(ByVal tab As String) As MainForm
        ' reg_key stays Nothing until the program has started, so the start happens once per run.
        ' Setting program_val to 2 opens the tabs under the start's edition.
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        program_val = 2
        form.Show()
        ' Selecting another tab first makes choosing the wanted one a change every time, so its
        ' setup runs as on a click. The periodic table is reached through the charts tab, and
        ' every other tab through the periodic table.
        Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages(If(tab = "tabperiodic", "Tabinfocharts", "tabperiodic")))
        Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages(tab))
        ' Lets pending window messages from the switch run so the tab is drawn and filled before
        ' any check.
        Application.DoEvents()
        Return form
    End Function

    ' Selects a node of the side tree as a click does; returns the messages shown.
    Private Shared Function Choose(ByVal node As TreeNode) As List(Of String)
        ' Setting SelectedNode raises the tree's selection event just as a click does.
        Return Dialogs.Answering(Sub() node.TreeView.SelectedNode = node)
    End Function

    ' Selects a node that opens a file dialog and picks the file in it as the user does; returns
    ' the messages shown after the dialog.
    Private Shared Function ChooseFile(ByVal node As TreeNode, ByVal file As String) As List(Of String)
        ' Clearing the selection first means choosing the same node again is still a change, so
        ' its file dialog opens.
        node.TreeView.SelectedNode = Nothing
        ' Inside the file dialog, the path goes into the editable plain ComboBox and the Open or
        ' Save button confirms it. The exact type check leaves out derived combo types. The first
        ' text caught is the file dialog's own title, which Skip(1) drops.
        Return Dialogs.Answering(Sub() node.TreeView.SelectedNode = node, DialogResult.OK,
                                 Sub(f)
                                     Dim all As List(Of Control) = Descendants(f)
                                     all.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                     all.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                                 End Sub).Skip(1).ToList()
    End Function

    ''' <summary>
    ''' Lists every control under c depth first, each child followed by its own descendants.
    ''' </summary>
    Private Shared Function Descendants(ByVal c As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In c.Controls
            all.Add(child)
            all.AddRange(Descendants(child))
        Next
        Return all
    End Function

    Private Shared Function Cells(ByVal grid As DataGridView, ByVal row As Integer) As String()
        ' Returns one row's cell values as strings, column 0 first.
        Return Enumerable.Range(0, grid.ColumnCount).Select(Function(c) CStr(grid(c, row).Value)).ToArray()
    End Function

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        ' Invokes the protected handler, such as OnMouseDown, whose single parameter type is
        ' exactly the runtime type of e, so the control reacts as to real input. GetMethod returns
        ' Nothing when no such overload exists, and the call then fails.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ' The text of the tool tip the program attached to a control.
    Private Shared Function ToolTipOf(ByVal c As Control) As String
        ' Reads the control's non-public event list and tries every static Object field of Control
        ' as an event key. The first handler whose target is a ToolTip supplies that ToolTip's
        ' text for c. Nothing comes back when no ToolTip has hooked the control.
        Dim events = CType(GetType(ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(c, Nothing), ComponentModel.EventHandlerList)
        For Each key As FieldInfo In GetType(Control).GetFields(BindingFlags.NonPublic Or BindingFlags.Static).Where(Function(f) f.FieldType Is GetType(Object))
            Dim handlers As [Delegate] = events(key.GetValue(Nothing))
            If handlers IsNot Nothing Then
                For Each h As [Delegate] In handlers.GetInvocationList()
                    If TypeOf h.Target Is ToolTip Then Return CType(h.Target, ToolTip).GetToolTip(c)
                Next
            End If
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub OpensThreeDataTables()
        Dim form As MainForm = Open("Tabdatafiles")
        Dim tables As TreeNode = form.treeView1.Nodes(1)
        ' The tab opens on the first table, so its description and first cell are checked before
        ' any choice.
        Assert.Equal("Acid and Base Dissociation Constants in Water at 298 K - Base Constants", form.lbFileDescription.Text)
        Assert.Equal("Ammonia", form.DataGridViewData(0, 0).Value)

        Assert.Empty(Choose(tables.Nodes(2)))
        Assert.StartsWith("Acid-Base Indicators.", form.lbFileDescription.Text)
        Assert.Equal("Indicator", form.DataGridViewData.Columns(0).HeaderText)
        ' Row 6 of the indicators table splits into exactly four cells.
        Assert.Equal({"Phenolphthalein", "8.2-10.0", "C", "R"}, Cells(form.DataGridViewData, 6))

        Assert.Empty(Choose(tables.Nodes(12)))
        Assert.Equal("Steam Tables SI", form.lbFileDescription.Text)
        ' Steam table row 3 shows the file's text as written, trailing zeros included, as in
        ' 1.6720.
        Assert.Equal({"100", "101.42", "0.001043", "1.6720", "419.17", "2256.4", "2675.6"}, Cells(form.DataGridViewData, 3))
    End Sub

    <Fact>
    Public Sub NewGridIsSavedOpenedAgainClearedAndMadeReadOnly()
        Dim form As MainForm = Open("Tabdatafiles")
        ' The operations branch is used here by index: 0 new grid, 1 open, 2 save, 3 clear and 4
        ' read-only.
        Dim ops As TreeNode = form.treeView1.Nodes(0)
        Dim file As String = Path.Combine(Path.GetTempPath(), "h5grid" & Guid.NewGuid().ToString("N") & ".csv")
        Try
            Choose(ops.Nodes(0))
            Assert.True(form.grpdatagrid.Visible)
            form.numColumns.Value = 2
            ' Builds a grid of two columns. Its first row is typed as headings, and one data row
            ' is added after it.
            Dialogs.Press(form.btnDataGrid)
            Dim grid As DataGridView = form.DataGridViewData
            grid(0, 0).Value = "Gas" : grid(1, 0).Value = "Mol Wt"
            grid.Rows.Add("Nitrogen", "28.01")

            Assert.Empty(ChooseFile(ops.Nodes(2), file))
            ' The save writes the first row as the file's header line and each further row as a
            ' comma-joined line.
            Assert.Equal({"Gas,Mol Wt", "Nitrogen,28.01"}, IO.File.ReadAllLines(file))

            Choose(ops.Nodes(3))
            ' Clearing removes the columns as well as the rows.
            Assert.Equal(0, grid.ColumnCount)

            Assert.Empty(ChooseFile(ops.Nodes(1), file))
            Assert.Equal("Mol Wt", grid.Columns(1).HeaderText)
            Assert.Equal({"Nitrogen", "28.01"}, Cells(grid, 0))
            ' Two rows: Nitrogen plus the grid's empty new row.
            Assert.Equal(2, grid.Rows.Count)

            ' The read-only entry sets ReadOnly. Chosen again after a clear, it leaves the grid
            ' editable.
            Choose(ops.Nodes(4))
            Assert.True(grid.ReadOnly)
            Choose(ops.Nodes(3))
            Choose(ops.Nodes(4))
            Assert.False(grid.ReadOnly)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub OpeningAFileThatIsNotATableShowsTheMessage()
        Dim form As MainForm = Open("Tabdatafiles")
        Dim file As String = Path.Combine(Path.GetTempPath(), "h5notes" & Guid.NewGuid().ToString("N") & ".txt")
        ' The first line has one field and the next has two, and the open refuses this with a
        ' single message.
        IO.File.WriteAllText(file, "Notes" & vbLf & "water, boils at 100 C" & vbLf)
        Try
            Dim seen As List(Of String) = ChooseFile(form.treeView1.Nodes(0).Nodes(1), file)
            Assert.Single(seen)
            Assert.StartsWith("An error has occured opening the file. Check the file contents/format to be correct and then try again.", seen(0))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ' Each table of the tree is read whole: its header gives the columns and every later line a row.
    <Theory>
    <InlineData(0, "Acid_and_Base_Dissociation_Constants_in_Water.csv")>
    <InlineData(1, "Acid_and_Base_Dissociation_Constants.csv")>
    <InlineData(2, "Acid-Base_Indicators.csv")>
    <InlineData(3, "Cation_Contributions.csv")>
    <InlineData(4, "Anion_Contributions_Entropies.csv")>
    <InlineData(5, "flowunitconversions.csv")>
    <InlineData(6, "Lattice_Energies.csv")>
    <InlineData(7, "Standard_ Electrode_ Potentials_Acidic.csv")>
    <InlineData(8, "Standard_Electrode_Potentials_Basic.csv")>
    <InlineData(9, "Standard_Heats_Free_Energies_Formation.csv")>
    <InlineData(10, "Standard_Heats_Free_Energies_Formation_Absolute_Entropies.csv")>
    <InlineData(11, "steamtables.csv")>
    <InlineData(12, "steamtables1.csv")>
    <InlineData(13, "organicdata.csv")>
    <InlineData(14, "CHEMDATA.csv")>
    <InlineData(15, "GASESDAT.csv")>
    <InlineData(16, "liquidsdat.csv")>
    <InlineData(17, "solidsdat.csv")>
    <InlineData(18, "THERM1.csv")>
    <InlineData(19, "THERM.csv")>
    <InlineData(20, "satsteamtables.csv")>
    <InlineData(21, "supsteampressbar.csv")>
    <InlineData(22, "satpressuresteamtables.csv")>
    <InlineData(23, "sattempsteamtables.csv")>
    <InlineData(24, "pressuresteamtables.csv")>
    Public Sub EveryTableIsReadWhole(ByVal index As Integer, ByVal file As String)
        Dim form As MainForm = Open("Tabdatafiles")
        ' Selecting the operations branch first makes the table's selection a change, even when
        ' the same table was shown before.
        form.treeView1.SelectedNode = form.treeView1.Nodes(0)
        Assert.Empty(Choose(form.treeView1.Nodes(1).Nodes(index)))
        Dim grid As DataGridView = form.DataGridViewData
        Dim lines() As String = IO.File.ReadAllLines(Path.Combine(Application.StartupPath, "DataGridFiles", file))
        ' The header line, split on commas, must equal the column headings in order.
        Assert.Equal(lines(0).Split(","c), grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText).ToArray())
        ' One less on each side: the header line is not a row, and the grid adds its empty new row
        ' at the end.
        Assert.Equal(lines.Length - 1, grid.Rows.Count - 1)
        For row As Integer = 1 To lines.Length - 1
            Assert.Equal(lines(row).Split(","c), Cells(grid, row - 1))
        Next
    End Sub

    <Fact>
    Public Sub ATableOfOnlyItsHeaderHasColumnsAndNoRows()
        Dim form As MainForm = Open("Tabdatafiles")
        Dim file As String = Path.Combine(Path.GetTempPath(), "h5head" & Guid.NewGuid().ToString("N") & ".csv")
        ' A header line alone gives two columns and, as its only row, the new row.
        IO.File.WriteAllText(file, "Gas,Formula" & vbLf)
        Try
            Assert.Empty(ChooseFile(form.treeView1.Nodes(0).Nodes(1), file))
            Assert.Equal(2, form.DataGridViewData.ColumnCount)
            Assert.True(form.DataGridViewData.Rows(0).IsNewRow)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub ShowsTwoChartsAndPansOne()
        Dim form As MainForm = Open("Tabinfocharts")
        Dim charts As TreeNode = form.treeView1.Nodes(0)
        Assert.Equal("Informational Charts", charts.Text)
        form.Show()
        ' A chart entry shows its image in pb1 inside the scrolling panel impan.
        Choose(charts.Nodes(1))
        Application.DoEvents()
        Assert.Equal("Tabinfocharts", form.tabmain.SelectedTab.Name)
        Assert.True(form.impan.Visible)
        Dim first As Image = form.pb1.Image
        Assert.NotNull(first)

        Assert.Empty(Choose(charts.Nodes(2)))
        Assert.NotSame(first, form.pb1.Image)
        ' The second chart is a different image and wider than the panel, so the panel can scroll
        ' it.
        Assert.True(form.pb1.Width > form.impan.ClientSize.Width)

        ' Dragging the chart 120 left and 80 up scrolls the panel by as much.
        Raise(form.pb1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 300, 300, 0))
        Raise(form.pb1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 180, 220, 0))
        ' A press at (300,300) then a move to (180,220) is a drag 120 left and 80 up.
        ' AutoScrollPosition reports the scroll offset as negatives, so (-120,-80) means the panel
        ' scrolled 120 across and 80 down.
        Assert.Equal(New Point(-120, -80), form.impan.AutoScrollPosition)

        ' Another chart starts at its corner.
        Choose(charts.Nodes(3))
        Assert.Equal(New Point(0, 0), form.impan.AutoScrollPosition)
    End Sub

    <Fact>
    Public Sub ClickingAndHoveringElementsShowsTheirProperties()
        Dim form As MainForm = Open("tabperiodic")
        ' Hovering or clicking an element attaches a tool tip listing its properties, and
        ' ToolTipOf reads that text back.
        Raise(form.zr, "OnMouseHover", EventArgs.Empty)
        Dim shown As String = ToolTipOf(form.zr)
        Assert.Contains("Element Name : ZIRCONIUM", shown)
        Assert.Contains("Atomic Mass : 91.224", shown)
        Assert.Contains("Melting Point, °C : 1855", shown)
        Assert.Contains("Thermal Conductivity (W/(m K)) : 22.6", shown)

        Raise(form.xe, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Contains("State at Room Temp : Gas", ToolTipOf(form.xe))
        ' Clicking works as hovering does, down to the table's last element.
        Raise(form.lbuuo, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Contains("Atomic Symbol : Uuo", ToolTipOf(form.lbuuo))
        Raise(form.fe, "OnMouseHover", EventArgs.Empty)
        Assert.Contains("Electron Configuration : [Ar] 3d6 4s2", ToolTipOf(form.fe))
    End Sub

    ' Every element of the table shows its own element: the one of the atomic number on its label.
    <Fact>
    Public Sub EveryElementLabelFindsItsOwnElement()
        Dim form As MainForm = Open("tabperiodic")
        Dim names As New Dictionary(Of String, String)
        ' The data file is separated by "|". Field 0 keys each line and is matched against the
        ' number on a label; field 5 is upper-cased to compare with the name in the tool tip.
        For Each line As String In IO.File.ReadAllLines(Path.Combine(Application.StartupPath, "datafiles", "tblperdatawc.txt"))
            names(line.Split("|"c)(0)) = line.Split("|"c)(5).ToUpper
        Next
        Dim wrong As New List(Of String)
        Dim count As Integer = 0
        For Each c As Control In form.tabperiodic.Controls
            ' Element labels read a number then a symbol, such as "40 Zr". Other controls on the
            ' tab fail either the pattern or the Label check and are passed over.
            Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(c.Text, "^\s*(\d+)\s+[A-Za-z]+\s*$")
            If TypeOf c Is Label AndAlso m.Success Then
                Raise(c, "OnMouseHover", EventArgs.Empty)
                Raise(c, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Dim shown As String = ToolTipOf(c)
                ' A label fails when it has no tool tip, or when its tip does not begin with its
                ' own element's name and a line break. Each failure is kept with the control's
                ' name for the report. A number absent from the file throws here instead.
                If shown Is Nothing OrElse Not shown.StartsWith("Element Name : " & names(m.Groups(1).Value) & ControlChars.NewLine) Then wrong.Add(c.Name & ": " & shown)
                count += 1
            End If
        Next
        Assert.Empty(wrong)
        ' A count of 118 labels means every element of the table was checked.
        Assert.Equal(118, count)
    End Sub

    <Fact>
    Public Sub AnElementWithNoDataSaysSo()
        Dim form As MainForm = Open("tabperiodic")
        ' Asked for the symbol zz, the lookup finds no data and shows exactly one message, with
        ' nothing else.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() form.getperiodic_data(1, "zz", form.zr))
        Assert.Equal({"Sorry, No Data Found"}, seen.ToArray())
    End Sub
End Class
