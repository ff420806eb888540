Partial Public Class MainForm
    ''' <summary>
    ''' New gives every field from here to arrpump its starting value before InitializeComponent
    ''' runs.
    ''' </summary>
    Private MouseDownweb As Boolean
    Private m_point As Boolean
    Private mySelectedNode As System.Windows.Forms.TreeNode
    Private TabTarget As SizeF
    Private m_PanStartPoint As Point
    Private m_X1 As Integer
    Private m_Y1 As Integer
    Private m_X2 As Integer
    Private m_Y2 As Integer
    Private oDeltaX As Integer
    Private oDeltaY As Integer
    Private pro_path As String
    Private sb As System.Text.StringBuilder
    ''' <summary>
    ''' The single MainForm that DefInstance hands out. New and DefInstance both fill it, and it is
    ''' built again once the form is disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As MainForm
    ''' <summary>
    ''' True only while DefInstance's getter is constructing a form, so that New stores that form as
    ''' the default instance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Private arrpump As System.Collections.ArrayList

    Public Sub createcontectmnu()
        ' The context menus of the graph, the PROSIM grid and canvas and the chemical designer. Their
        ' dispatchers match the item texts, lower-cased.
        PChart1.ContextMenuStrip = newcontextmenu(AddressOf gphmenucnt_Click, "Save Graph", "Open File", "Save as Image", "Paste Data", "Data/Settings", "Print Graph", "Print Preview", "Print Setup Page")
        ' Each call builds new menus and assigns them, replacing whatever menu each control had
        ' before.
        grddata.ContextMenuStrip = newcontextmenu(AddressOf gphmenupros_Click, "Add Row", "Delete Selected Row")
        Splitprosim.Panel2.ContextMenuStrip = newcontextmenu(AddressOf promenu_Click, "Add New Item", "Select Tool", "Delete", "Line", "Square", "Circle", "Text", "Start Process", "Stop Process", "Settings", "Print", "PrintPreview")
        tabchemdesigner.ContextMenuStrip = newcontextmenu(AddressOf chemenucnt_Click, "Insert Image", "Select Tool", "Delete", "Line", "Square", "Circle", "Text", "Print", "PrintPreview")
    End Sub

    ''' <summary>
    ''' Builds a menu whose items appear in the order the texts are given, each with no image and
    ''' the same Click handler, which receives the clicked item as sender. With no texts the menu is
    ''' empty.
    ''' </summary>
    Private Function newcontextmenu(ByVal handler As EventHandler, ByVal ParamArray texts() As String) As ContextMenuStrip
        Dim menu As New ContextMenuStrip()
        For Each text As String In texts
            menu.Items.Add(text, Nothing, handler)
        Next
        Return menu
    End Function

    ''' <summary>
    ''' Shows the help text for a tab code. The codes are the ones tabmain_SelectedIndexChanged
    ''' passes, not tab positions. For example, itab 3 with topic "Area" puts "Area" on the first
    ''' line and the equation solvers text on the next.
    ''' </summary>
    Public Sub displayinstructions(ByVal itab As Integer, ByVal topic As String)
        Dim text As String
        Select Case itab
            Case 0
                text = "Unit conversions: choose a quantity in the tree, tick the unit of your value, type the value and tick the unit to convert to."
            Case 2
                text = "Chemical data: choose a topic in the tree. For data, pick a compound in the list to see its properties. For a calculation, open the group dialogs with the buttons, enter the group counts, then press Calculate."
            Case 3
                text = "Equation solvers: choose an equation in the tree, enter the known values and mark the unknown with ? (or tick its box), then press Calculate."
            Case 4
                text = "Informational charts: choose a chart in the tree. Drag the chart with the mouse to move around it."
            Case 6
                text = "Chemical data files: open a table from the Data Files branch, or use File Operations to make, open, save or clear a grid."
            Case 9
                text = "Situation solvers: choose a balance in the tree, fill in its streams or values and press the buttons of its panel in turn."
            Case 16
                text = "Spreadsheets: choose a spreadsheet in the tree to open it."
            Case 17, 18
                text = "The chemistry program is starting in its own window."
            Case 19
                text = "The units program is starting in its own window."
            Case 20
                text = "External programs: choose a program in the tree to start it."
            Case 21
                text = "Options: set the number format used for the results."
            Case 22
                text = "Media: browse the tree for media files, double-click to play, and build play lists and music lists."
            Case 23
                text = "CD ripping: list the tracks of the disc, tick the ones to rip, choose the output folder and rip."
            Case 24
                text = "CD burning: add files to the burn list, check the total size against the disc's free space, then burn."
            Case 25
                text = "Web: type an address and press Go. Bookmarks are kept in the tree on the left."
            Case 26
                text = "Calculator: enter an expression with the keys or the keyboard and press = to evaluate it."
            Case 27
                text = "PROSIM: add items in the grid, link them, set their values, then start the process from the canvas menu."
            Case 28
                text = "Chemical designer: insert structures and symbols from the menus, draw lines and shapes, and add labels."
            Case 29
                text = "Graphs: enter or paste data in the data window and plot it; save, open, export or print the graph."
            Case 30
                text = "Periodic table: click or hover over an element to read its properties."
            ' Codes without a case, such as 1, 5 or 7, give no text, so the box is cleared when
            ' topic is empty too.
            Case Else
                text = ""
        End Select
        ' With an unknown code and a topic, the box holds the topic followed by a bare line break.
        If topic <> "" Then text = topic & vbCrLf & text
        rtxt_instr.Text = text
    End Sub

    ''' <summary>
    ''' itab is not read, so every tab code gets the same result.
    ''' </summary>
    Public Sub setup_sidetree(ByVal itab As Integer)
        ' The media (1), web (0), calculator (2), PROSIM (3), designer (4), graphs (5) and periodic
        ' (6) tabs work on the tab itself: the side tree is emptied and hidden, and only the
        ' instructions show beside the tab.
        treeView1.Nodes.Clear()
        treeView1.Visible = False
    End Sub

    ''' <summary>
    ''' The key is opened read-only. If the key is missing, bol_register keeps whatever value it
    ''' already had.
    ''' </summary>
    Public Sub chk_user()
        ' Reads the registration marker again, so that a copy registered through frmpass is known
        ' as registered. The edition (program_val) is left as the start set it.
        Dim objreg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(reg_key, False)
        If Not IsNothing(objreg) Then
            ' Main makes the same comparison of the cstart value with chemchkjk, so both agree on
            ' what counts as registered.
            bol_register = (objreg.GetValue("cstart", "").ToString = chemchkjk)
            objreg.Close()
        End If
    End Sub

    ''' <summary>
    ''' Searches every nested control of the page and returns an empty array when none match. A tab
    ''' page name that tabmain lacks gives Nothing from the indexer, so Controls.Find then throws.
    ''' </summary>
    Public Function rtncontrols(ByVal name As String, ByVal tabname As String) As Control()
        ' The controls of that name anywhere on the tab page of that name.
        Return tabmain.TabPages(tabname).Controls.Find(name, True)
    End Function

    ''' <summary>
    ''' Processapps is one Process component reused for every launch, so each call overwrites its
    ''' StartInfo.
    ''' </summary>
    Public Sub process_start(ByVal path As String, ByVal args As String)
        ' Starts a program or opens a document with the system's handler.
        If Not System.IO.File.Exists(path) Then
            MsgBox("The file " & path & " can not be found. Reinstall " & program_name & " or check that the file is in the program's folder.", MsgBoxStyle.Information, program_name)
            Exit Sub
        End If
        Try
            ' Executables start directly with args and without the shell. The extension test
            ' ignores case through ToLower.
            If path.ToLower.EndsWith(".exe") Then
                Processapps.StartInfo.FileName = path
                Processapps.StartInfo.Arguments = args
                Processapps.StartInfo.UseShellExecute = False
            Else
                set_shell_open(Processapps.StartInfo, path, args)
            End If
            ' A failure to start is reported through programissue and not passed on to the caller.
            Processapps.Start()
        Catch ex As Exception
            programissue(ex.Message.ToString, "process_start")
        End Try
    End Sub

    ''' <summary>
    ''' True on the first open form whose Name equals name exactly, case included. False when none
    ''' does.
    ''' </summary>
    Public Function checkformopen(ByVal name As String) As Boolean
        For Each frm As Form In Application.OpenForms
            If frm.Name = name Then Return True
        Next
        Return False
    End Function

    Private Sub treeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeView1.AfterSelect
        ' The side tree serves the tab chosen last (mnuselect_previous). A child node is passed on
        ' with its parent's index and its own index, as the set-up routines number them.
        Dim node As TreeNode = e.Node
        Dim parentIndex As String = ""
        ' A root node leaves parentIndex empty. A child gets its parent's position among its
        ' siblings, as text.
        If Not IsNothing(node.Parent) Then parentIndex = node.Parent.Index.ToString
        Try
            ' Chemical data and charts take root nodes too, so they are handled before the
            ' child-only test below.
            Select Case mnuselect_previous.ToUpper
                Case "&CHEMICAL DATA"
                    Call Cchemical_Setup(node.Text, parentIndex, node.Index)
                Case "&INFORMATIONAL CHARTS"
                    Call Cinfocharts_Setup(node.Text, parentIndex, node.Index)
            End Select
            If IsNothing(node.Parent) Then Exit Sub
            ' mnuselect_previous is upper-cased, so values set in mixed or lower case, such as
            ' "&Informational Charts" or "extprograms", still match these labels.
            Select Case mnuselect_previous.ToUpper
                Case "&UNIT CONVERSIONS"
                    Call setup_units_options(node.Text)
                Case "&EQUATION SOLVERS"
                    ' Only this call takes the indexes as numbers and is handed the tree itself.
                    Call setup_equations(node.Text, node.Parent.Index, node.Index, treeView1)
                Case "&SITUATION SOLVERS"
                    Call setup_heat_options(node.Text, treeView1)
                Case "CHEMICAL DATA FILES"
                    Call CdataFiles_Setup(node.Text, parentIndex, node.Index)
                Case "EXTPROGRAMS"
                    Call Cextprograms(node.Text, parentIndex, node.Index)
                Case "SPREADSHEETS"
                    Call Cspreadsheet_Setup(node.Text, parentIndex, node.Index)
                Case "EXTUNITSET"
                    Call Cunitsprograms(node.Text, parentIndex, node.Index)
            End Select
        Catch ex As Exception
            programissue(ex.Message.ToString, "treeView1_AfterSelect")
        End Try
    End Sub

    Private Sub tabmain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tabmain.KeyPress
        ' On the calculator, keys typed while the tabs hold the focus go to the display, and Enter
        ' evaluates it as the = key does.
        If tabmain.SelectedTab.Name.ToLower <> "tabcalculator" Then Exit Sub
        ' Enter arrives as a carriage return and runs prom_solve. Printable characters go to
        ' AddExpM, and other control keys such as Backspace are dropped.
        If e.KeyChar = ControlChars.Cr Then
            Call prom_solve()
        ElseIf Not Char.IsControl(e.KeyChar) Then
            Call AddExpM(e.KeyChar)
        End If
        ' Every key on this tab is marked handled, the dropped ones included, which keeps it from
        ' default processing.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The handler casts sender to a TabControl, so tabmain itself is passed. The Shown event's
    ''' args go along unread.
    ''' </summary>
    Private Sub MainForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The tab that is open when the window first shows is set up as if it had been chosen.
        Call tabmain_SelectedIndexChanged(tabmain, e)
    End Sub
End Class
