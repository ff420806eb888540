' Drives a data-file viewer on the main form: a tree of file operations and bundled CSV tables,
' and a DataGridView that shows or edits one table at a time. chemdatafiles_setup builds the tree.
' CdataFiles_Setup then routes a selection: it either passes a file-operation index to
' Cdatafiles_fileoperations, or picks a CSV under the DataGridFiles folder and loads it. Before
' each load in this module, ClearDataView empties the grid; FillTablePanel then sizes and fills it
' from the file. Saving writes the grid back as comma-separated lines. The position of each tree
' child must match the case number that handles it, since both dispatchers select by index.
Imports VB = Microsoft.VisualBasic
Imports System.IO

Module Cdatafiles
    ''' <summary>
    ''' Receives the index that Nodes.Add returns, so the node just added can be read back from
    ''' Nodes.
    ''' </summary>
    Dim n As Integer
    ''' <summary>
    ''' Top-level "File Operations" node; its children follow the order of the case numbers in
    ''' Cdatafiles_fileoperations.
    ''' </summary>
    Dim root1 As TreeNode
    ''' <summary>
    ''' Top-level "Data Files" node; its children follow the order of the case numbers in
    ''' CdataFiles_Setup.
    ''' </summary>
    Dim root2 As TreeNode
    Dim root3 As TreeNode
    Dim root4 As TreeNode
    Dim root5 As TreeNode
    Dim root6 As TreeNode
    Dim root7 As TreeNode
    Dim root8 As TreeNode
    Dim root9 As TreeNode
    Dim root10 As TreeNode
    Dim root11 As TreeNode
    Dim root12 As TreeNode
    Dim root13 As TreeNode
    Dim root14 As TreeNode
    Dim root15 As TreeNode
    Dim root16 As TreeNode
    Dim root17 As TreeNode
    Dim root18 As TreeNode
    Dim root19 As TreeNode
    Dim root20 As TreeNode
    Dim root21 As TreeNode
    Dim root22 As TreeNode
    Dim root23 As TreeNode
    Dim root24 As TreeNode
    Dim root25 As TreeNode
    Dim root26 As TreeNode
    Dim root27 As TreeNode
    Dim root28 As TreeNode
    Dim root29 As TreeNode
    Dim root30 As TreeNode
    Dim root31 As TreeNode

    ''' <summary>
    ''' Sizes and fills DataGridViewData from a comma-separated file whose first line holds the
    ''' column headers. Two readers open the same file. The first reads the headers and counts the
    ''' remaining lines, so RowCount is set before any cell is written. The second skips the header
    ''' and copies each field into the grid. Example: "A,B,C" then "1,2,3" and "4,5,6" gives 3
    ''' columns, qty 2 and RowCount 3, with cells filled in columns 0 to 2 of rows 0 and 1.
    ''' </summary>
    Public Sub FillTablePanel(ByVal sDataFilename As String)
        Dim sr1 As StreamReader
        Dim sr As StreamReader
        Dim rowindex As Integer
        Dim column1index As Integer
        Dim row1index As Integer
        Dim qty As Integer
        Dim CellData As String

        Dim strDefault As String = ""
        Dim array1() As String
        Dim colhdrindex As Integer
        Dim objcontrol As New Control

        CellData = ""
        row1index = 0
        column1index = 0
        qty = 0
        colhdrindex = 0

        ' Both readers are opened before the Try, so an error opening the file goes to the caller
        ' rather than to the message box below.
        sr = New StreamReader(sDataFilename)
        sr1 = New StreamReader(sDataFilename)

        Try

            With MainForm.DefInstance

                'First Row of CSV file contains the colum headers so dimension the DataGrid based on First row
                If Not sr.EndOfStream Then
                    ' Fields are split at every comma with no handling of quotes, so a header
                    ' containing a comma becomes two columns.
                    array1 = sr.ReadLine().Split(","c)
                    ' ColumnCount comes from the header alone. A later line with more fields
                    ' throws when it indexes past the last column, and the Catch reports it. A
                    ' shorter line leaves its remaining cells empty.
                    .DataGridViewData.ColumnCount = array1.Length()
                    .DataGridViewData.ColumnHeadersVisible = True
                    For Each colhdr As String In array1
                        CellData = colhdr
                        .DataGridViewData.Columns(colhdrindex).HeaderText = CellData
                        colhdrindex = colhdrindex + 1
                    Next

                    ' Peek returns -1 at the end of the stream, so this counts every remaining
                    ' line, blank ones included, without keeping them.
                    While sr.Peek > 0
                        strDefault = sr.ReadLine
                        qty = qty + 1
                    End While

                    sr.Close()
                    ' The grid's last row is its new-entry row, which holds no data, so one more.
                    .DataGridViewData.RowCount = qty + 1
                    ' Reads past the header line so the second reader starts at the first data
                    ' line.
                    strDefault = sr1.ReadLine()
                    ' Uses the same end test as the counting loop, so it visits the same lines the
                    ' row count was sized for.
                    While sr1.Peek > 0
                        strDefault = sr1.ReadLine
                        array1 = strDefault.Split(","c)
                        For Each cel As String In array1
                            CellData = cel
                            ' The DataGridView indexer takes the column first. row1index steps
                            ' across the fields of one line and so serves as the column;
                            ' column1index steps once per line and serves as the row.
                            .DataGridViewData(row1index, column1index).Value = CellData
                            row1index = row1index + 1
                        Next
                        ' Returns to the first column for the next line.
                        row1index = 0
                        column1index = column1index + 1
                    End While
                End If

                sr.Close()
                sr1.Close()

            End With
        Catch ex As Exception
            ' Any exception after the readers opened ends here; cells already written stay in the
            ' grid.
            MsgBox("An error has occured opening the file. Check the file contents/format to be correct and then try again. Error : " & ex.Message, MsgBoxStyle.Critical, Nothing)
            If Not IsNothing(sr) Then sr.Close()
            If Not IsNothing(sr1) Then sr1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the tree for the data-files tab. It hides the other panels, shows the data-files
    ''' panel and tree, keeps the grid hidden until a table is chosen, and adds the two top-level
    ''' nodes. Each child's position lines up with a case number in CdataFiles_Setup or
    ''' Cdatafiles_fileoperations. For example, the fifth data-file entry, "Anion Contributions to
    ''' Entropies", is case 4. Inserting or reordering an entry therefore needs the cases changed to
    ''' match.
    ''' </summary>
    Public Sub chemdatafiles_setup()
        ' set_invisible_panels also hides pan_datafiles, so it must run before the line that shows
        ' it again.
        set_invisible_panels()
        MainForm.DefInstance.pan_datafiles.Visible = True
        MainForm.DefInstance.treeView1.Visible = True
        MainForm.DefInstance.treeView1.Nodes.Clear()
        MainForm.DefInstance.treeView1.Refresh()
        MainForm.DefInstance.grpdatagrid.Visible = False
        MainForm.DefInstance.DataGridViewData.Visible = False
        With MainForm.DefInstance.treeView1
            .Visible = True
            .Nodes.Clear()
            .Refresh()
            ' The two numbers are the node's image indexes in the tree's image list, for the
            ' unselected and selected states.
            n = .Nodes.Add(New TreeNode("File Operations", 2, 2))
            root1 = .Nodes(n)

            root1.Nodes.Add(New TreeNode("New Grid Entry"))
            root1.Nodes.Add(New TreeNode("Open File"))
            root1.Nodes.Add(New TreeNode("Save File"))
            root1.Nodes.Add(New TreeNode("Clear Grid"))
            root1.Nodes.Add(New TreeNode("Read Only"))

            n = .Nodes.Add(New TreeNode("Data Files", 1, 1))
            root2 = .Nodes(n)
            root2.Nodes.Add(New TreeNode("Acid and Base Dissociation Constants in Water - Base Constants"))
            root2.Nodes.Add(New TreeNode("Acid and Base Dissociation Constants in Water - Acid Constants"))
            root2.Nodes.Add(New TreeNode("Acid-Base Indicators"))
            root2.Nodes.Add(New TreeNode("Cation Contributions to Entropies of Solids"))
            root2.Nodes.Add(New TreeNode("Anion Contributions to Entropies"))
            root2.Nodes.Add(New TreeNode("Common Fluid Flow conversion Units"))
            root2.Nodes.Add(New TreeNode("Lattice Energies (E) for Common Compounds"))
            root2.Nodes.Add(New TreeNode("Standard Electrode Potentials - Acidic"))
            root2.Nodes.Add(New TreeNode("Standard Electrode Potentials - Basic"))
            root2.Nodes.Add(New TreeNode("Standard Heats,Free Energies of Formation,Absolute Entropies of Organic Compounds"))
            root2.Nodes.Add(New TreeNode("Standard Heats,Free Energies of Formation,Absolute Entropies of Elements and Inorganic Compounds"))
            root2.Nodes.Add(New TreeNode("Steam Tables"))
            root2.Nodes.Add(New TreeNode("Steam Tables_SI"))
            root2.Nodes.Add(New TreeNode("Chemical Data - General"))
            root2.Nodes.Add(New TreeNode("Chemical Data - General 1"))
            root2.Nodes.Add(New TreeNode("Gases Data"))
            root2.Nodes.Add(New TreeNode("Liquid Data"))
            root2.Nodes.Add(New TreeNode("Solids Data"))
            root2.Nodes.Add(New TreeNode("Thermodyanic Data"))
            root2.Nodes.Add(New TreeNode("Thermodyanic Data 1"))
            root2.Nodes.Add(New TreeNode("SATURATED STEAM - TEMPERATURE"))
            root2.Nodes.Add(New TreeNode("SUPERHEATED STEAM - Pressure (bar)"))
            root2.Nodes.Add(New TreeNode("SATURATED STEAM - PRESSURE"))
            root2.Nodes.Add(New TreeNode("SUPERHEATED STEAM - Pressure (PSI)"))
            ' Same label as the entry two above it; the two are told apart only by position, as
            ' cases 22 and 24, which load different files.
            root2.Nodes.Add(New TreeNode("SATURATED STEAM - PRESSURE"))
        End With
        MainForm.DefInstance.treeView1.Refresh()
    End Sub

    ''' <summary>
    ''' Routes a tree selection. For sParentNode 0 it passes iCase to Cdatafiles_fileoperations. For
    ''' 1 it sets the description label and the path of a bundled CSV, then clears and refills the
    ''' grid. sParentNode is a String compared with the numbers 0 and 1, so it is converted to a
    ''' number and must hold a numeric string such as "1".
    ''' </summary>
    Public Sub CdataFiles_Setup(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Dim sFilename As String
        sFilename = ""
        With MainForm.DefInstance
            .grpdatagrid.Visible = False
            ' The grid is made visible for every selection, file operations included.
            .DataGridViewData.Visible = True
            .lbFileDescription.Visible = True
            .lbFileDescription.Text = ""
            Select Case sParentNode
                ' Each of the five cases forwards iCase unchanged; a value outside 0 to 4 does
                ' nothing.
                Case 0
                    'treenode file operations
                    Select Case iCase
                        Case 0
                            Cdatafiles_fileoperations(iCase)
                        Case 1
                            Cdatafiles_fileoperations(iCase)
                        Case 2
                            Cdatafiles_fileoperations(iCase)
                        Case 3
                            Cdatafiles_fileoperations(iCase)
                        Case 4
                            Cdatafiles_fileoperations(iCase)
                    End Select
                Case 1
                    'treenode chem data files
                    Select Case iCase
                        Case 0
                            .lbFileDescription.Text = "Acid and Base Dissociation Constants in Water at 298 K - Base Constants"
                            ' Every path is built from the folder the executable started from, so
                            ' the DataGridFiles folder must sit beside it.
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Acid_and_Base_Dissociation_Constants_in_Water.csv"
                        Case 1
                            .lbFileDescription.Text = "Acid and Base Dissociation Constants in Water at 298 K - Acid Constants"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Acid_and_Base_Dissociation_Constants.csv"
                        Case 2
                            .lbFileDescription.Text = "Acid-Base Indicators. Legend : * B = blue, C = colorless, O = orange, R = red, V = violet, Y = yellow"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Acid-Base_Indicators.csv"
                        Case 3
                            .lbFileDescription.Text = "Cation Contributions to Entropies to Entropies of Solids at 298 K"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Cation_Contributions.csv"
                        Case 4
                            .lbFileDescription.Text = "Anion Contributions to Entropies at 298 K"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Anion_Contributions_Entropies.csv"
                        Case 5
                            .lbFileDescription.Text = "Common Fluid Flow conversion Units"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\flowunitconversions.csv"
                        Case 6
                            .lbFileDescription.Text = "Lattice Energies (E) for Common Compounds"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Lattice_Energies.csv"
                        Case 7
                            .lbFileDescription.Text = "Standard Electrode Potentials - Acidic @ 298K"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Standard_ Electrode_ Potentials_Acidic.csv"
                        Case 8
                            .lbFileDescription.Text = "Standard Electrode Potentials - Basic @ 298K"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Standard_Electrode_Potentials_Basic.csv"
                        Case 9
                            .lbFileDescription.Text = "Standard Heats,Free Energies of Formation,Absolute Entropies of Organic Compounds"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Standard_Heats_Free_Energies_Formation.csv"
                        Case 10
                            .lbFileDescription.Text = "Standard Heats,Free Energies of Formation,Absolute Entropies of Elements and Inorganic Compounds"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\Standard_Heats_Free_Energies_Formation_Absolute_Entropies.csv"
                        Case 11
                            .lbFileDescription.Text = "Steam Tables"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\steamtables.csv"
                        Case 12
                            .lbFileDescription.Text = "Steam Tables SI"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\steamtables1.csv"
                        Case 13
                            .lbFileDescription.Text = "Chemical Data - General"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\organicdata.csv"
                        Case 14
                            .lbFileDescription.Text = "Chemical Data - General 1"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\CHEMDATA.csv"
                        Case 15
                            .lbFileDescription.Text = "Gases Data"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\GASESDAT.csv"
                        Case 16
                            .lbFileDescription.Text = "Liquid Data"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\liquidsdat.csv"
                        Case 17
                            .lbFileDescription.Text = "Solids Data"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\solidsdat.csv"
                        Case 18
                            .lbFileDescription.Text = "Thermodyanic Data"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\THERM1.csv"
                        Case 19
                            .lbFileDescription.Text = "Thermodyanic Data 1"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\THERM.csv"
                        Case 20
                            .lbFileDescription.Text = "SATURATED STEAM - TEMPERATURE"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\satsteamtables.csv"
                        Case 21
                            .lbFileDescription.Text = "SUPERHEATED STEAM - PRESSURE (bar)"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\supsteampressbar.csv"
                        Case 22
                            .lbFileDescription.Text = "SATURATED STEAM - PRESSURE"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\satpressuresteamtables.csv"
                        Case 23
                            .lbFileDescription.Text = "SUPERHEATED STEAM - Pressure (PSI)"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\sattempsteamtables.csv"
                        Case 24
                            .lbFileDescription.Text = "SATURATED STEAM - PRESSURE"
                            sFilename = System.Windows.Forms.Application.StartupPath & "\DataGridFiles\pressuresteamtables.csv"
                    End Select
            End Select
            ' Only the data-file branch loads a file here. ClearDataView runs first so the
            ' previous table's columns and rows are gone before FillTablePanel sets ColumnCount
            ' and RowCount.
            If sParentNode = 1 Then
                'treenode chem data files
                ClearDataView()
                FillTablePanel(sFilename)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Carries out the file operation at index icase: 0 starts a blank grid, 1 loads a chosen CSV,
    ''' 2 saves the grid as CSV, 3 clears it and 4 toggles read-only. Indices 0 to 4 follow the
    ''' order of the five "File Operations" children; 5 does nothing.
    ''' </summary>
    Public Sub Cdatafiles_fileoperations(ByVal icase As Integer)
        Dim x As Integer
        Dim y As Integer
        Dim DriveLoc As String
        Dim ws As String
        Dim myFSO As New Microsoft.VisualBasic.FileIO.FileSystem
        y = 0
        x = 0
        ws = ""
        DriveLoc = ""

        With MainForm.DefInstance
            Select Case icase
                Case 1
                    .dlgfile.Filter = "Data files (*.csv)|*.csv|All files (*.*)|*.*"
                    ' Cancelling the dialog leaves the grid as it was; only OK clears it and loads
                    ' the file.
                    If .dlgfile.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    Else
                        ClearDataView()
                        FillTablePanel(.dlgfile.FileName)
                    End If

                Case 2
                    .SaveFileDialog1.DefaultExt = "csv"
                    .SaveFileDialog1.Filter = "Data files (*.csv)|*.csv|All files (*.*)|*.*"
                    If .SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    Else
                        DriveLoc = .SaveFileDialog1.FileName
                        ' Makes sure the file exists without changing it. Create makes an empty
                        ' file when it is absent, and Append opens an existing one without
                        ' truncating it.
                        If Microsoft.VisualBasic.FileIO.FileSystem.FileExists(.SaveFileDialog1.FileName) = False Then
                            Dim mystream As New System.IO.FileStream(.SaveFileDialog1.FileName, IO.FileMode.Create)
                            mystream.Close()
                        Else
                            Dim mystream As New System.IO.FileStream(.SaveFileDialog1.FileName, IO.FileMode.Append)
                            mystream.Close()
                        End If

                        ' This StreamWriter constructor overwrites the whole file, so the saved
                        ' text replaces any earlier contents.
                        Dim myfilestream As New System.IO.StreamWriter(DriveLoc)
                        '' starting the process of 
                        ''writing down the data to the specified text file
                        ws = "" ''initialize the referece 
                        'variable to nothing
                        If .DataGridViewData.ColumnHeadersVisible Then
                            ' Headers are written only when visible. A grid from NewDataGrid hides
                            ' them, so its first saved line is data. Reopening that file makes
                            ' that first row the headers.
                            For x = 0 To (.DataGridViewData.Columns.Count - 1)
                                ws = ws & .DataGridViewData.Columns(x).HeaderText & ","
                            Next
                            If Len(ws) > 0 Then
                                ' Drops the trailing comma added after the last header.
                                ws = ws.Substring(0, Len(ws) - 1)
                                myfilestream.WriteLine(ws)
                            End If
                        End If
                        ws = ""
                        For y = 0 To (.DataGridViewData.Rows.Count - 1)
                            ' The grid's new-entry row holds no data.
                            If .DataGridViewData.Rows(y).IsNewRow Then Exit For
                            For x = 0 To .DataGridViewData.Columns.Count - 1
                                ' Concatenating an empty cell's Nothing value gives an empty
                                ' string. Cells 1, empty and 3 therefore save as "1,,3" once the
                                ' trailing comma is cut.
                                ws += .DataGridViewData(x, y).Value & ","
                            Next

                            ws = ws.Substring(0, Len(ws) - 1)

                            myfilestream.WriteLine(ws)
                            ws = ""
                        Next
                        myfilestream.Close()

                    End If
                    ' Runs after either outcome of the save dialog and disposes the open-file
                    ' dialog.
                    .dlgfile.Dispose()
                Case 3
                    ClearDataView()
                Case 4
                    ' Flips the grid between read-only and editable each time this operation is
                    ' chosen.
                    If .DataGridViewData.ReadOnly Then
                        .DataGridViewData.ReadOnly = False
                    Else
                        .DataGridViewData.ReadOnly = True
                    End If
                Case 0
                    NewDataGrid()
                Case 5
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Empties the grid completely. DataSource is cleared first because the grid does not allow
    ''' Rows.Clear while bound to a data source. Columns are removed too, so the next fill sets its
    ''' own column count.
    ''' </summary>
    Public Sub ClearDataView()
        With MainForm.DefInstance
            .DataGridViewData.DataSource = Nothing
            .DataGridViewData.Rows.Clear()
            .DataGridViewData.Columns.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Resets the grid to one column and a RowCount of 2. As in FillTablePanel, the count includes
    ''' the new-entry row, leaving one data row.
    ''' </summary>
    Public Sub NewDataFile()
        With MainForm.DefInstance
            .DataGridViewData.DataSource = Nothing
            .DataGridViewData.Rows.Clear()
            .DataGridViewData.Columns.Clear()
            .DataGridViewData.ColumnCount = 1
            .DataGridViewData.RowCount = 2
        End With
    End Sub

    ''' <summary>
    ''' Starts a blank grid for typing. It clears the grid as ClearDataView does, shows grpdatagrid,
    ''' and takes the column count from numColumns. RowCount is 2, the second row being the
    ''' new-entry row. Headers are hidden, which makes the save path skip the header line.
    ''' </summary>
    Public Sub NewDataGrid()
        With MainForm.DefInstance
            .DataGridViewData.DataSource = Nothing
            .DataGridViewData.Rows.Clear()
            .DataGridViewData.Columns.Clear()
            .grpdatagrid.Visible = True
            .DataGridViewData.ColumnHeadersVisible = False
            .DataGridViewData.ColumnCount = Convert.ToInt32(.numColumns.Value)
            .DataGridViewData.RowCount = 2
        End With
    End Sub

    ''' <summary>
    ''' Called first by chemdatafiles_setup, which then shows the data-files panel again.
    ''' </summary>
    Public Sub set_invisible_panels()
        ' Hides the panels of the data files and informational charts tabs until a node shows one.
        With MainForm.DefInstance
            .pan_datafiles.Visible = False
            .impan.Visible = False
        End With
    End Sub

End Module
