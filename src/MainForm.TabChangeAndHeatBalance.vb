' Handles switching between the main tabs and runs a step-by-step heat balance entry. On a tab
' change, the handler clears the result display and prepares that tab's side tree, menu marker and
' instruction page. Several tabs are gated on program_val, and the user is sent back to the first
' tab when the value isn't accepted. Periodic-table lines are loaded once from a pipe-delimited
' text file into arrperidc, and getperiodic_data searches them by atomic symbol to build a balloon
' tooltip. For the heat balance, en_okay sizes the feed, prod and heat arrays; next_comp then
' collects feed components, prod_comp collects product components and h_change collects heat
' changes before hsolution runs. Each button enables the next, and they share form-level counters
' (comp_count, nstream, t_rows, prow, ghcols, h_count); Command1 resets all of it and Command2
' saves.
Imports System.IO
Imports AxWMPLib
Imports WMPLib
Imports System.Math
Imports System.Security.Cryptography
Imports System.Data.OleDb


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch matches the selected tab's lower-cased Name, records mnuselect_previous, builds
    ''' that area and shows an instruction page by index. Gated branches show a message and set
    ''' SelectedIndex to 0 when program_val isn't listed, which selects the first tab and so runs
    ''' this handler again for it.
    ''' </summary>
    Private Sub tabmain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabmain.SelectedIndexChanged
        Call cleardisplayres()
        Dim tabmain As New TabControl
        Dim Atree1 As TreeNode
        Try
            ' The local tabmain shadows the form's own field; the cast makes the code read
            ' whichever TabControl raised the event.
            tabmain = DirectCast(sender, TabControl)
            If Not IsNothing(tabmain) Then
                Select Case tabmain.SelectedTab.Name.ToLower
                    Case "tabunits"
                        mnuselect_previous = "&UNIT CONVERSIONS"
                        Call setup_units()
                        Call setup_units_options("Area")
                        treww = Me.treeView1
                        ' treww is pointed at treeView1 so code reading treww sees this tab's
                        ' tree; Nodes(0).Nodes(0) needs setup_units to have built a child under
                        ' the first root, otherwise the index throws and ends in the Catch.
                        treww.SelectedNode = treeView1.Nodes(0).Nodes(0)
                        Call displayinstructions(0, "")
                    Case "tabdatafiles"
                        Call chk_user()
                        Select Case program_val
                            Case 0, 2
                                mnuselect_previous = UCase("chemical data files")
                                Call chemdatafiles_setup()
                                treww = Me.treeView1
                                ' Data files select the first child of the second root, so
                                ' chemdatafiles_setup must leave at least two root nodes.
                                treww.SelectedNode = treeView1.Nodes(1).Nodes(0)
                                Call displayinstructions(6, "")
                            Case Else
                                MsgBox("This function is not available for this program For further information visit www.vendor.example")
                                Me.tabmain.SelectedIndex = 0
                        End Select
                    Case "tabchemical"
                        Call chk_user()
                        Select Case program_val
                            Case 0, 2
                                mnuselect_previous = "&CHEMICAL DATA"
                                Call chemical_setup("INORGANIC")
                                treww = Me.treeView1
                                ' Unlike the other tabs, chemical data selects a root node itself
                                ' rather than one of its children.
                                treww.SelectedNode = treeView1.Nodes(0)
                                Call displayinstructions(2, "")

                            Case Else
                                MsgBox("This function is not available for this program For further information visit www.vendor.example")
                                Me.tabmain.SelectedIndex = 0
                        End Select

                    Case "tabequations"
                        Call chk_user()
                        Select Case program_val
                            Case 0, 1
                                mnuselect_previous = "&EQUATION SOLVERS"
                                Call equation_solvers_setup()
                                treww = Me.treeView1
                                Atree1 = Me.treeView1.Nodes(0)
                                treww.SelectedNode = treeView1.Nodes(0).Nodes(0)
                                ' The first equation node is loaded at once by passing its text
                                ' and treww to setup_equations, so the tab opens with an equation
                                ' already set up rather than an empty panel.
                                Call setup_equations(treww.SelectedNode.Text, 0, 0, treww)
                                Call displayinstructions(3, "")
                                Call removechks(False)
                                Me.Chk_Lab_equs1.Checked = True
                            Case Else
                                MsgBox("This function is not available for this program For further information visit www.vendor.example")
                                Me.tabmain.SelectedIndex = 0
                        End Select
                    Case "tabunits"
                        Call chk_user()
                        mnuselect_previous = "&UNIT CONVERSIONS"
                        Call setup_units()
                        Call setup_units_options("Area")
                        treww = Me.treeView1
                        treww.SelectedNode = treeView1.Nodes(0).Nodes(0)
                        Call displayinstructions(0, "")
                    Case "tabinfocharts"
                        Select Case program_val
                            ' Informational charts accept program_val 0, 1 or 2, a wider set than
                            ' the other gated tabs, and no chk_user call is made here.
                            Case 0, 1, 2
                                mnuselect_previous = "&Informational Charts"
                                Call info_chart_setup()
                                treww = Me.treeView1
                                treww.SelectedNode = treeView1.Nodes(0).Nodes(0)
                                Call displayinstructions(4, "")
                            Case Else
                                MsgBox("This function is not available for this program For further information visit www.vendor.example")
                                Me.tabmain.SelectedIndex = 0
                        End Select
                    Case "taboptions"
                        ' Options and external programs set no tree selection, so treww keeps
                        ' whatever the previous tab left in it.
                        mnuselect_previous = "extunitset"
                        Call unitsset_setup()
                        Call displayinstructions(21, "")
                    Case "tabextprograms"
                        Select Case program_val
                            Case 0, 3
                                mnuselect_previous = "extprograms"
                                Call programs_setup()
                                Call displayinstructions(20, "")
                            Case Else
                                MsgBox("This function is not available for this program For further information visit www.vendor.example")
                                Me.tabmain.SelectedIndex = 0

                        End Select

                    Case "tabmediaweb"
                        ' The media tree is built under the progress form only when
                        ' ToolStripavstop's ImageIndex is not 10; frmdisprogress.Close is reached
                        ' either way.
                        If Me.ToolStripavstop.ImageIndex <> 10 Then
                            frmdisprogress.Show()
                            frmdisprogress.BringToFront()
                            frmdisprogress.TopMost = True
                            Me.cmdmlists.Enabled = True
                            Call genfunctions.genMain()
                            Call genfunctions.filltreenetwork()

                        End If
                        frmdisprogress.Close()
                        mnuselect_previous = "&MEDIA"
                        Call setup_sidetree(1)
                        treww = Me.treeView1
                        Call displayinstructions(22, "")
                        Call chk_user()

                    Case "tabwebpage"
                        ' The web tree is filled only while Treewebview is empty, so later visits
                        ' reuse the nodes already built.
                        If Me.Treewebview.Nodes.Count = 0 Then
                            Call genfunctions.Webfilltreenetwork()
                        End If
                        mnuselect_previous = "&WEB"
                        Call setup_sidetree(0)
                        treww = Me.treeView1
                        Call displayinstructions(25, "")
                    Case "tabcalculator"
                        mnuselect_previous = "C&ALCULATOR"
                        Call setup_sidetree(2)
                        treww = Me.treeView1
                        Call displayinstructions(26, "")
                        Call chk_user()
                    Case "tabprosim"
                        Select Case program_val
                            Case 0, 3
                                mnuselect_previous = "&PROSIM"
                                Call setup_sidetree(3)
                                Call displayinstructions(27, "")
                            Case Else
                                MsgBox("This function is not available for this program. For further information visit www.vendor.example")
                                Me.tabmain.SelectedIndex = 0
                        End Select
                    Case "tabchemdesigner"
                        Select Case program_val
                            Case 0, 3
                                mnuselect_previous = "CHEMICAL &DESIGNER"
                                Call setup_sidetree(4)
                                Call displayinstructions(28, "")
                            Case Else
                                MsgBox("This function is not available for this program. For further information visit www.vendor.example")
                                Me.tabmain.SelectedIndex = 0
                        End Select

                    ' Graphs, like the calculator, have no program_val gate.
                    Case "tabpgraphs"
                        mnuselect_previous = "&GRAPHS"
                        Call setup_sidetree(5)
                        Call displayinstructions(29, "")
                    Case "tabperiodic"
                        ' The data file is read only on the first visit, when arrperidc is still
                        ' empty; later visits reuse the loaded lines.
                        If arrperidc.Count < 1 Then
                            Call getperdicdata()
                        End If
                        mnuselect_previous = "&periodic"
                        Call setup_sidetree(6)
                        Call displayinstructions(30, "")

                End Select
            End If
' Any exception while setting up a tab is reported through programissue, though a half-built side
' tree can still be left on screen.
exitpro:

        Catch ex As Exception
            ' Any failure in a branch is reported under this handler's name, and the tab stays
            ' selected.
            Call programissue(ex.Message.ToString, "tabmain_SelectedIndexChanged")
        End Try


    End Sub
    ''' <summary>
    ''' Reads tblperdatawc.txt from the datafiles folder under the startup path one line at a time,
    ''' appending each raw line to arrperidc unparsed. A second call would append duplicates, which
    ''' is why the periodic tab calls it only when the list is empty. On a read failure a message
    ''' box appears, and any lines already added stay in the list.
    ''' </summary>
    Public Sub getperdicdata()
        Dim sLine As String = ""
        Dim objread As StreamReader
        Dim temp As String = ""
        Dim filename As String = ""

        Dim filepath As Stream = Nothing
        Dim curInstance As String = ""

        filename = Application.StartupPath & "\datafiles\tblperdatawc.txt"
        Try

            objread = New StreamReader(filename)
            If Not IsNothing(objread) Then
                sLine = objread.ReadLine()
                Do While (Not sLine Is Nothing)
                    arrperidc.Add(sLine)
                    temp = ""
                    sLine = objread.ReadLine()
                Loop
                objread.Close()
            End If
        Catch Ex As Exception
            MessageBox.Show("Cannot read file from disk. Original error: " + Ex.Message)
        Finally
            If Not filepath Is Nothing Then
                ' Make sure to close file from disk
                filepath.Close()
            End If
        End Try
    End Sub
    ' One ToolTip serves every element, so repeated lookups add no new components.
    Private ToolTipList As New ToolTip
    ''' <summary>
    ''' With ioption 1, finds the first line of arrperidc whose third pipe field equals selementname
    ''' ignoring case. It builds a description from fixed field positions and attaches it as a
    ''' tooltip to the control rtncontrols returns for the sender's name on tabperiodic. sender is
    ''' used late-bound through .name, so passing Nothing raises an error that ends in the Catch; a
    ''' matched line with fewer than 35 fields fails at t_arr(34) the same way.
    ''' </summary>
    Public Sub getperiodic_data(ByVal ioption As Integer, ByVal selementname As String, Optional ByVal sender As System.Object = Nothing)
        Dim sLine As String = ""
        Dim t_arr() As String = Nothing

        Dim displaymessage As String = ""
        Dim aretuned As Integer = 0
        Dim astored As Integer = 0
        Dim sele1 As String = ""
        Dim bfound As Boolean = False
        Dim capcontrols() As System.Windows.Forms.Control
        Try

            ' The cursor is put back to default both after exitpro and in the Catch, so neither
            ' path leaves the wait cursor showing.
            Me.Cursor = Cursors.WaitCursor
            ' With an empty list nothing happens at all: no tooltip and no "No Data Found"
            ' message.
            If arrperidc.Count > 0 Then
                Select Case ioption
                    Case 0
                        For Each sLine In arrperidc
                            sele1 = sLine
                            t_arr = sele1.Split("|")
                        Next
                    Case 1
                        For Each sLine In arrperidc
                            sele1 = sLine
                            t_arr = sele1.Split("|")
                            ' Example: a line whose third field is Fe splits with t_arr(2) = "Fe",
                            ' and a selementname of "fe" or "FE" matches it.
                            If t_arr(2).ToString.ToLower = selementname.ToString.ToLower Then
                                bfound = True
                                Exit For
                            End If
                        Next
                        ' Exit For leaves t_arr holding the matched line, which the display below
                        ' reads; when nothing matched, t_arr holds the last line but is not used.
                        If bfound Then
                            capcontrols = rtncontrols(sender.name, "tabperiodic")
                            ' If rtncontrols finds no control, nothing is shown and no message is
                            ' given.
                            If capcontrols.Length > 0 Then
                                ' Each label is tied to a fixed column index, not taken in column
                                ' order, so a change to the file's column layout needs these
                                ' indexes changed to match.
                                displaymessage = "Element Name : " & t_arr(5).ToString.ToUpper & ControlChars.NewLine
                                displaymessage += "Atomic Symbol : " & t_arr(2) & ControlChars.NewLine
                                displaymessage += "Atomic Mass : " & t_arr(6) & ControlChars.NewLine
                                displaymessage += "Electron Configuration : " & t_arr(15) & ControlChars.NewLine
                                displaymessage += "Year Discovered : " & t_arr(34) & ControlChars.NewLine
                                displaymessage += "Color : " & t_arr(28) & ControlChars.NewLine
                                displaymessage += "Structure : " & t_arr(30) & ControlChars.NewLine
                                displaymessage += "Group : " & t_arr(3) & ControlChars.NewLine
                                displaymessage += "Period : " & t_arr(4) & ControlChars.NewLine
                                displaymessage += "Melting Point, °C : " & t_arr(7) & ControlChars.NewLine
                                displaymessage += "Boiling Point, °C : " & t_arr(8) & ControlChars.NewLine
                                displaymessage += "State at Room Temp : " & t_arr(9) & ControlChars.NewLine
                                displaymessage += "Density g/mL : " & t_arr(10) & ControlChars.NewLine
                                displaymessage += "Electron Negativity(Pauling) : " & t_arr(11) & ControlChars.NewLine
                                displaymessage += "Electron Affinity(eV) : " & t_arr(12) & ControlChars.NewLine
                                displaymessage += "Specific Heat (J/g K) : " & t_arr(22) & ControlChars.NewLine
                                displaymessage += "Heat of Fusion (kJ/mol) : " & t_arr(23) & ControlChars.NewLine
                                displaymessage += "Heat of Vaporization (kJ/mol) : " & t_arr(24) & ControlChars.NewLine
                                displaymessage += "Thermal Conductivity (W/(m K)) : " & t_arr(25) & ControlChars.NewLine


                                ' The form's one ToolTip takes this element's title and text, on
                                ' the first control that rtncontrols returns.
                                With ToolTipList
                                    .ShowAlways = True
                                    .ToolTipTitle = "Item Name : " & t_arr(5).ToString.ToUpper
                                    .IsBalloon = True
                                    .UseAnimation = True
                                    .UseFading = True
                                    .SetToolTip(capcontrols(0), displaymessage)
                                End With

                            End If
                        Else
                            MsgBox("Sorry, No Data Found", MsgBoxStyle.Information)
                        End If
                End Select
            End If
exitpro:
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Call programissue(ex.Message.ToString, "getperiodic_data")
        End Try
    End Sub

    Private Sub en_okay_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles en_okay.Click
        ' Val gives 0 for empty or non-numeric text, so such entries are rejected along with zero
        ' or negative counts.
        If Val(pstreams.Text) > 0 And Val(fstreams.Text) > 0 Then
            next_comp.Enabled = True
            ' h_count takes the number of heat changes; h_change_Click_1 counts it down to decide
            ' when to solve.
            h_count = Val(Me.pchange.Text)
            ' ReDim uses Val of the text, so these boxes should hold whole numbers. For 3 feed
            ' streams feed becomes (0..1, 0..3), so stream indexes 1 to 3 can be used.
            ReDim feed(1, Val(Me.fstreams.Text))
            ReDim prod(1, Val(Me.pstreams.Text))
            ' A heat-change count of 0 still gives a valid array of (0..1, 0..0).
            ReDim heat(1, Val(Me.pchange.Text))
            Me.n_num_lab.Enabled = True
            Me.Label21.Enabled = True
            Me._Label10_1.Enabled = True
            Me.nstream.Enabled = True
            Me.Label22.Enabled = True
            Me._Label7_0.Enabled = True
            Me._Label8_0.Enabled = True
            Me.Label43.Enabled = True
            Me.ncomp.Enabled = True
            Me.Text4.Enabled = True
            Me.com_name.Enabled = True
            Me._Text5_1.Enabled = True
            Me._Text5_2.Enabled = True
            Me.Temp_change.Enabled = True
            Me.Label38.Enabled = True
            Me.Label39.Enabled = True
            ' Turning en_okay off keeps the arrays from being resized mid-entry; of the handlers
            ' here, only Command1 turns it back on.
            Me.en_okay.Enabled = False
        Else
            MsgBox("Error !, The values of feed & product streams must be greater than 0,(> 0), Please adjust the stream values before continuing.", MsgBoxStyle.Information, program_name & " - " & "Heat Cal.")
        End If
    End Sub

    ''' <summary>
    ''' Each click records one feed component. comp_count holds the components still to enter for
    ''' the current stream: a grid row is added only while the label shows more than zero, and the
    ''' count drops by one per click. When it reaches 0, the next click moves to the next feed
    ''' stream or, after the last one, hands over to product entry.
    ''' </summary>
    Private Sub next_comp_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles next_comp.Click
        On Error GoTo errpro

        ' A component count of 0 stops the click before any counter changes.
        If Val(ncomp.Text) = 0 Then
            MsgBox("Number of components for a stream must be greater then 0. Enter a value, greater then 0, for the number of components for this stream, both proceeding. ")
            Exit Sub
        End If
        Me.n_num_lab.Text = (comp_count)
        ghcols = ghcols + 1
        prow = prow + 1
        t_rows = t_rows + 1
        If Me.n_num_lab.Text > 0 Then
            grid_display()
        End If
        ' Example: with 2 feed streams, stream 1 and comp_count 0, this branch moves to stream 2,
        ' sets ncomp and comp_count to 0, and the decrement below leaves comp_count at -1 with the
        ' label showing 0.
        If comp_count = 0 And Val(fstreams.Text) <> Val(nstream.Text) Then
            nstream.Text = nstream.Text + 1
            ncomp.Text = 0
            comp_count = ncomp.Text
            MsgBox("Enter new data for stream No. = " & Val(nstream.Text))
            coltotal = coltotal + 1
            Me._Text5_5.Text = 0

        ElseIf comp_count = 0 And Val(fstreams.Text) = Val(nstream.Text) Then
            next_comp.Enabled = False
            nstream.Text = 1
            comp_count = 0
            Me.n_num_lab.Text = (comp_count)
            MsgBox("Enter product data for stream " & Val(nstream.Text))

            Label21.Text = "PRODUCT STREAM"
            prod_comp.Enabled = True
            Me.ncomp.Text = (comp_count)
        End If
        comp_count = comp_count - 1
        ' comp_count may go to -1, but the label shows 0 instead.
        If comp_count <> -1 Then
            Me.n_num_lab.Text = (comp_count)
        Else
            Me.n_num_lab.Text = 0
        End If
        ' The name box is cleared and both value boxes are reset to 1, ready for the next
        ' component.
        com_name.Text = ""
        Me._Text5_1.Text = 1
        Me._Text5_2.Text = 1
        Exit Sub
' error_pro handles any runtime error; counters already incremented before the failure keep their
' new values.
errpro:
        Call error_pro()
    End Sub

    ''' <summary>
    ''' Works like next_comp_Click_1 for product streams, using gridprod for the rows and also
    ''' incrementing fz. Moving to the next product stream only advances nstream and zeroes
    ''' _Text5_6; comp_count and ncomp are not reset here.
    ''' </summary>
    Private Sub prod_comp_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles prod_comp.Click
        On Error GoTo errpro

        If Val(ncomp.Text) = 0 Then
            MsgBox("Number of components for a stream must be greater then 0. Enter a value, greater then 0, for the number of components for this stream, both proceeding. ")
            Exit Sub
        End If
        Me.n_num_lab.Text = (comp_count)
        t_rows = t_rows + 1
        ghcols = ghcols + 1
        fz = fz + 1
        prow = prow + 1
        If Me.n_num_lab.Text > 0 Then
            gridprod()
        End If
        If comp_count = 0 And Val(pstreams.Text) <> Val(nstream.Text) Then
            nstream.Text = Val(nstream.Text) + 1
            MsgBox("Enter new data for stream No. = " & Val(nstream.Text))
            Me._Text5_6.Text = 0
        End If
        com_name.Text = ""
        Me._Text5_1.Text = 1
        Me._Text5_2.Text = 1
        ' With the last product stream done, prod_comp turns off. Once both entry buttons are off,
        ' a positive heat-change count switches the form to heat-change entry and enables
        ' h_change; a count of 0 runs hsolution at once.
        If comp_count = 0 And Val(pstreams.Text) = Val(nstream.Text) Then prod_comp.Enabled = False
        If Val(pchange.Text) > 0 And next_comp.Enabled = False And prod_comp.Enabled = False Then
            MsgBox("Enter heat change for Heat Change No. = " & (h_count))
            _Label7_0.Text = "Heat Evolved + or -"
            _Label8_0.Text = "Flowrate (kmol/hr)"
            com_name.Enabled = False
            Label21.Enabled = False
            ncomp.Enabled = False
            nstream.Enabled = False
            Label38.Enabled = False
            Label39.Enabled = False
            h_change.Enabled = True
        ElseIf Val(pchange.Text) = 0 And next_comp.Enabled = False And prod_comp.Enabled = False Then
            Call hsolution()
        End If
        comp_count = comp_count - 1
        If comp_count <> -1 Then
            Me.n_num_lab.Text = (comp_count)
        Else
            Me.n_num_lab.Text = 0
        End If
        Exit Sub
errpro:
        Call error_pro()
    End Sub
    Private Sub h_change_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles h_change.Click
        On Error GoTo errpro

        ' Adds the product of the two value boxes to the running total in _Text5_7; for example, 5
        ' and 200 on a total of 0 give 1000.
        _Text5_7.Text = Val(_Text5_7.Text) + ((Val(_Text5_2.Text)) * (Val(_Text5_1.Text)))
        colk = colk + 1
        h_count = h_count - 1
        ' h_count started at the heat-change count, so the last entry disables the button and
        ' hsolution runs once through this path.
        If h_count <= 0 Then
            h_change.Enabled = False
        Else
            MsgBox("Enter heat change for Heat Change No. = " & (h_count))
        End If
        If h_change.Enabled = False Then Call hsolution()
        Exit Sub
errpro:
        Call error_pro()
    End Sub

    Private Sub Command2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command2.Click
        ' heat_total_rows is set to t_rows plus 8 before gensave; for example, 6 entered rows give
        ' 14.
        heat_total_rows = t_rows + 8
        general_print = 1
        Call gensave()

    End Sub

    ''' <summary>
    ''' Resets the heat balance to its start: the arrays are shrunk to (0..1, 0..1) and zeroed, and
    ''' all three entry buttons are disabled. Labels and input boxes get their starting text, the
    ''' shared counters return to their starting values and the grid is emptied. en_okay is enabled
    ''' again so the sequence can restart.
    ''' </summary>
    Private Sub Command1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command1.Click
        On Error GoTo errpro

        ReDim feed(1, 1)
        ReDim prod(1, 1)
        ReDim heat(1, 1)
        feed(1, 1) = 0
        prod(1, 1) = 0
        heat(1, 1) = 0
        next_comp.Enabled = False
        prod_comp.Enabled = False
        h_change.Enabled = False
        Label39.Text = "Number of components"
        Label21.Text = "For Feed Stream :"
        Label22.Text = "Temperature"
        Label22.Enabled = False
        Label38.Text = "Component Name"
        Label38.Enabled = False
        _Label7_0.Text = "Component Flowrate"
        _Label7_0.Enabled = False
        _Label8_0.Text = "Component Heat Capacity"
        _Label8_0.Enabled = False
        Label43.Enabled = False
        Me.ncomp.Text = 0
        Me.Text4.Text = 0
        Me.Text4.Enabled = True
        Me._Text5_5.Text = 0
        Me._Text5_6.Text = 0
        Me._Text5_7.Text = 0
        Temp_change.Enabled = False
        Temp_change.Text = 1
        fstreams.Text = 1
        pstreams.Text = 1
        pchange.Text = 1
        nstream.Text = 1
        ' ghcols and prow start at 2, while colk, coltotal and t_rows start at 1; the entry
        ' handlers increment these from here.
        ghcols = 2
        prow = 2
        zf = 0
        colk = 1
        HTOTALS = 0
        htotal = 0
        hhtotal = 0
        pptotal = 0
        coltotal = 1
        t_rows = 1
        wid_col = 0
        Me.en_okay.Enabled = True
        DataGridHeat.Rows.Clear()
        DataGridHeat.Refresh()
        Exit Sub
errpro:
        ' Error numbers 1 to 1000 show a message and then resume at the next statement, so the
        ' reset goes on. 3009, 30010 and 30014 resume silently, and any other number ends the sub
        ' with the reset only partly done.
        Select Case Err.Number
            Case 1 To 1000
                MsgBox("An undetermined error has occured, close & restart this program !")
                Resume Next
            Case 3009
                Resume Next
            Case 30010
                Resume Next
            Case 30014
                Resume Next

        End Select

    End Sub

End Class
