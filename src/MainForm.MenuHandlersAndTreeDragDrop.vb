' Runs the main form's menu and toolbar commands, the media player's disc burn feedback, and drag
' and drop onto two tree views. Mode commands record a menu caption in mnuselect and
' mnuselect_previous, run a setup routine and then select a node of treeView1; the setup must run
' first because the selection indexes into the nodes it leaves. tcal_Click_1 reads
' mnuselect_previous later to decide whether the selected node is an equation. Launch commands
' write the shared appname and appargs fields and then call process_start. Burn state events drive
' a status label, a progress bar and the berase flag, which carries an erase forward to the later
' Stopped event.
Imports System.IO
Imports System.Management

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' Declaring these controls WithEvents is what lets the Handles clauses below bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents Tabextprograms As System.Windows.Forms.TabPage
    Friend WithEvents menuwebsearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripbtnburnselectedburn As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbstatusburn As System.Windows.Forms.ToolStripLabel
    Friend WithEvents timburning As System.Windows.Forms.Timer
    Public WithEvents mnumediaplayer As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabWebPage As System.Windows.Forms.TabPage
    Friend WithEvents Treewebview As System.Windows.Forms.TreeView
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

    ''' <summary>
    ''' Holds a menu caption including its &amp; access-key marker, such as "&amp;EQUATION SOLVERS";
    ''' some handlers upper-case it and some do not, so compare it case-insensitively.
    ''' </summary>
    Public mnuselect As String
    ''' <summary>
    ''' treww only ever refers to treeView1, so setting treww.SelectedNode changes the selection of
    ''' treeView1 itself.
    ''' </summary>
    Dim treww As TreeView
    ''' <summary>
    ''' Every launch handler sets both appname and appargs before calling process_start, so one
    ''' launch never passes on the arguments of an earlier one.
    ''' </summary>
    Dim appname As String
    Dim appargs As String

#Region "Menu setups"
    ''' <summary>
    ''' Acts only while the stored mode, upper-cased, is "&amp;EQUATION SOLVERS"; in any other mode
    ''' the click does nothing. A node must be selected. A root node has no parent, so selecting one
    ''' shows a message instead of loading an equation.
    ''' </summary>
    Private Sub tcal_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcal.Click
        Dim treeparent As TreeNode
        Dim equ As String

        treeparent = treeView1.SelectedNode.Parent

        ' ToUpper lets a caption stored in mixed case still match the upper-case Case label.
        equ = mod_common.mnuselect_previous.ToUpper
        Select Case equ
            Case "&EQUATION SOLVERS"
                If Not IsNothing(treeparent) Then

                    Call chk_user()

                    ' Passes the node text, the parent's index among the roots and the node's
                    ' index among its siblings; for example, the third child of the first root
                    ' gives (text, 0, 2, sender).
                    Call setup_equations(treeView1.SelectedNode.Text, treeView1.SelectedNode.Parent.Index, treeView1.SelectedNode.Index, sender)

                Else
                    MsgBox("No Equation\Selection has been made !", MsgBoxStyle.Information)
                End If
        End Select
    End Sub


    ''' <summary>
    ''' Opens the clicked link in the embedded browser and then brings the web page tab forward so
    ''' that the page can be seen.
    ''' </summary>
    Private Sub rtxt_instr_TextLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs)
        MainForm.DefInstance.WebBrowser1.Navigate(e.LinkText.ToString)
        MainForm.DefInstance.tabmain.SelectTab("TabWebPage")
    End Sub

    ''' <summary>
    ''' Maps a tree node's text to a workbook in the spreadsheets folder and opens it. Both sides
    ''' are upper-cased, so "XPIPING" and "xPiping" both match, and the text must carry the leading
    ''' x. Text with no match opens nothing.
    ''' </summary>
    Public Sub Cspreadsheet_Setup(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Dim textline As String
        textline = ""

        With MainForm.DefInstance
            Select Case sNode.ToUpper
                Case UCase("xHeat Transfer")
                    Call chk_user()
                    ' The path is plain string concatenation; with a startup folder of C:\App it
                    ' becomes C:\App\spreadsheets\HeatTransfer.xls.
                    appname = Application.StartupPath + "\spreadsheets\HeatTransfer.xls"
                    appargs = ""
                    Call process_start(appname, appargs)

                Case UCase("xPiping")
                    Call chk_user()
                    appname = Application.StartupPath + "\spreadsheets\Pipeinstr.xls"
                    appargs = ""
                    Call process_start(appname, appargs)

                Case UCase("xCosting")
                    Call chk_user()
                    appname = Application.StartupPath + "\spreadsheets\Costing.xls"
                    appargs = ""
                    Call process_start(appname, appargs)

                Case UCase("xFluid Transfer")
                    Call chk_user()
                    appname = Application.StartupPath + "\spreadsheets\fluidtransferht.xls"
                    appargs = ""
                    Call process_start(appname, appargs)

            End Select
        End With

    End Sub

    ''' <summary>
    ''' Sets the spreadsheets mode, rebuilds the tree and selects the first child of the first root.
    ''' The selection indexes into the nodes that spreadsheet_setup leaves, so the order of these
    ''' two calls matters.
    ''' </summary>
    Private Sub btnspreadsheets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnspreadsheets.Click
        mnuselect_previous = UCase("spreadsheets")
        Call spreadsheet_setup()
        With Me
            treww = treeView1
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
        End With
        Call displayinstructions(16, "")
    End Sub


    ''' <summary>
    ''' Starts the chemistry executable with "15," followed by strindex; for example, a strindex of
    ''' "3" gives the argument string "15,3". Cextprograms calls this with Nothing for both
    ''' arguments, and the body never reads them.
    ''' </summary>
    Private Sub btnchemdesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call chk_user()
        appname = Application.StartupPath + "\chemmaths1.exe"
        appargs = "15," + strindex
        Call displayinstructions(17, "")
        Call process_start(appname, appargs)
    End Sub

    ''' <summary>
    ''' Launches the units executable with no arguments after showing instruction set 19.
    ''' </summary>
    Private Sub btnunitspro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnunitspro.Click
        Call chk_user()
        appname = Application.StartupPath + "\units.exe"
        appargs = ""
        Call displayinstructions(19, "")
        Call process_start(appname, appargs)
    End Sub

    ''' <summary>
    ''' Starts the same executable as btnchemdesign_Click, but with a leading 20 instead of 15; for
    ''' example, a strindex of "3" gives "20,3".
    ''' </summary>
    Private Sub btnprosim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call chk_user()
        appname = Application.StartupPath + "\chemmaths1.exe"
        appargs = "20," + strindex
        Call displayinstructions(18, "")
        Call process_start(appname, appargs)
    End Sub


    ''' <summary>
    ''' Dispatches on the upper-cased node text: UNITSPRO, CHEMDESIGNER, PROSIM or SPREADSHEETS. Any
    ''' other text does nothing.
    ''' </summary>
    Public Sub Cextprograms(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Dim textline As String
        textline = ""

        With MainForm.DefInstance
            Select Case sNode.ToUpper
                Case UCase("UnitsPro")
                    Call chk_user()
                    appname = Application.StartupPath + "\units.exe"
                    appargs = ""
                    Call displayinstructions(19, "")
                    Call process_start(appname, appargs)
                ' The chemistry program's designer and simulator have no button here.
                Case UCase("ChemDesigner")
                    ' Passing Nothing is harmless because neither click handler reads sender or e.
                    Call btnchemdesign_Click(Nothing, Nothing)
                Case UCase("Prosim")
                    Call btnprosim_Click(Nothing, Nothing)

                ' Repeats the steps of btnspreadsheets_Click, again running the setup before
                ' selecting the first child of the first root.
                Case UCase("Spreadsheets")
                    mnuselect_previous = UCase("spreadsheets")
                    Call spreadsheet_setup()
                    treww = treeView1
                    treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
                    Call displayinstructions(16, "")
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Builds the unit set view and then shows instruction set 21. The arguments are not consulted.
    ''' </summary>
    Public Sub Cunitsprograms(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Call setup_unitset()
        Call displayinstructions(21, "")

    End Sub

    Private Sub ncomp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ncomp.TextChanged
        ' Empty text, or text that is not numeric such as "2a" or a lone minus sign, resets
        ' comp_count to 0.
        If ncomp.Text <> "" And Not IsNothing(ncomp.Text) And IsNumeric(ncomp.Text) Then
            ' IsNumeric also accepts exponent forms, so "1e3" becomes 1000 here.
            comp_count = CDbl(ncomp.Text)
        Else
            comp_count = 0
        End If
    End Sub

    ''' <summary>
    ''' Closing the main form runs its normal closing events, as closing from the title bar would.
    ''' </summary>
    Private Sub QuitProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitProgramToolStripMenuItem.Click
        Me.Close()

    End Sub
    Private Sub CalcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Loads the "INORGANIC" chemical set and selects the first root itself, not one of its
    ''' children. chk_user runs last, after the view is already built.
    ''' </summary>
    Private Sub ChemicalDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect_previous = "&CHEMICAL DATA"
        mnuselect = "&CHEMICAL DATA"
        Call chemical_setup("INORGANIC")
        tabmain.SelectTab("Tabchemical")
        treww = treeView1
        treww.SelectedNode = treeView1.Nodes(0)
        Call displayinstructions(2, "")
        Call chk_user()
    End Sub

    ''' <summary>
    ''' After selecting the first child of the first root, this calls setup_equations with indices
    ''' 0, 0 and the tree as sender. tcal_Click_1 would pass the same indices for that node, so the
    ''' opening equation loads without a further click.
    ''' </summary>
    Private Sub EquationSolversToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect_previous = "&EQUATION SOLVERS"
        mnuselect = "&EQUATION SOLVERS"
        Call equation_solvers_setup()
        tabmain.SelectTab("Tabequations")
        Call displayinstructions(3, "")
        Call chk_user()
        With Me
            treww = treeView1
            Dim dummy As TreeNode
            dummy = treeView1.Nodes(0)
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
            Call setup_equations(treww.SelectedNode.Text, 0, 0, treww)

        End With

    End Sub

    ''' <summary>
    ''' Opens the unit conversion tab with the "Area" options preloaded and the first child of the
    ''' first root selected.
    ''' </summary>
    Private Sub UNITCONVERSIONSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = "&UNIT CONVERSIONS"
        mnuselect_previous = "&UNIT CONVERSIONS"
        Call setup_units()
        tabmain.SelectTab("Tabunits")
        Call setup_units_options("Area")
        With Me
            treww = treeView1
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
        End With
        Call displayinstructions(0, "")

    End Sub

    ''' <summary>
    ''' The situation solvers, chemical designer, Prosim and graphs handlers all call
    ''' heat_solvers_setup, show Tabequations and show instruction set 9. They differ only in the
    ''' captions they store and in Prosim's registration notice.
    ''' </summary>
    Private Sub SituationSolversToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = "&SITUATION SOLVERS"
        mnuselect_previous = "&SITUATION SOLVERS"
        Call heat_solvers_setup()
        tabmain.SelectTab("Tabequations")
        With Me
            treww = treeView1
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
        End With
        Call displayinstructions(9, "")
    End Sub

    Private Sub InformationalChartsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = "&Informational Charts"
        mnuselect_previous = "&Informational Charts"
        Call info_chart_setup()
        tabmain.SelectTab("Tabinfocharts")
        Call displayinstructions(4, "")
    End Sub

    ''' <summary>
    ''' mnuselect_previous is not "&amp;EQUATION SOLVERS" in this mode, so tcal_Click_1 ignores
    ''' clicks while it is active.
    ''' </summary>
    Private Sub ChemicalDesignerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = "CHEMICAL &DESIGNER"
        mnuselect_previous = "CHEMICAL &DESIGNER"
        Call heat_solvers_setup()
        tabmain.SelectTab("Tabequations")
        With Me
            treww = treeView1
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
        End With
        Call displayinstructions(9, "")
    End Sub

    ''' <summary>
    ''' UCase("&amp;Prosim") yields "&amp;PROSIM", so both mode fields hold the same string here.
    ''' </summary>
    Private Sub ProsimSimulatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = UCase("&Prosim")
        mnuselect_previous = "&PROSIM"
        Call heat_solvers_setup()
        tabmain.SelectTab("Tabequations")
        With Me
            treww = treeView1
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
        End With
        Call displayinstructions(9, "")
        ' The notice appears only after the view is already set up, so an unregistered copy still
        ' gets the full view; the message box only pauses the handler.
        If bol_register = False Then
            MsgBox("Unregistered version of " + program_name + ", please purchase the product at http://www.vendor.example")
        End If

    End Sub
    ''' <summary>
    ''' mnuselect is stored upper-case and mnuselect_previous lower-case; comparisons that use
    ''' ToUpper treat the two the same.
    ''' </summary>
    Private Sub ZGraphsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = UCase("&graphs")
        mnuselect_previous = "&graphs"
        Call heat_solvers_setup()
        tabmain.SelectTab("Tabequations")
        With Me
            treww = treeView1
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)
        End With
        Call displayinstructions(9, "")

    End Sub


    ''' <summary>
    ''' Unlike btnunitspro_Click, this neither calls chk_user nor shows instructions. The message
    ''' box is modal, so an unregistered user sees the notice before the program starts.
    ''' </summary>
    Private Sub UNitsProToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = UCase("u&nits pro")
        If bol_register = False Then
            MsgBox("Unregistered version of " + program_name + ", please purchase the product at http://www.vendor.example")
        End If
        appname = Application.StartupPath + "\units.exe"
        appargs = ""
        Call process_start(appname, appargs)

    End Sub

    ''' <summary>
    ''' Shows the external programs tab and the instructions before the registration notice, and
    ''' selects the first child of the first root only after the notice is dismissed.
    ''' </summary>
    Private Sub SpreadsheetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = UCase("spreadsheets")
        mnuselect_previous = UCase("spreadsheets")
        Call spreadsheet_setup()
        tabmain.SelectTab("Tabextprograms")
        Call displayinstructions(16, "")
        If bol_register = False Then
            MsgBox("Unregistered version of " + program_name + ", please purchase the product at http://www.vendor.example")
        End If
        With Me
            treww = treeView1
            Dim dummy As TreeNode
            dummy = treeView1.Nodes(0)
            treww.SelectedNode = treeView1.Nodes(0).Nodes.Item(0)

        End With

    End Sub


    ''' <summary>
    ''' Selects the first child of the second root, so chemdatafiles_setup must leave at least two
    ''' roots, the second with at least one child.
    ''' </summary>
    Private Sub ChemicalDataFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = UCase("chemical data files")
        mnuselect_previous = UCase("chemical data files")
        Cdatafiles.chemdatafiles_setup()
        tabmain.SelectTab("TABDATAFILES")
        treww = treeView1
        treww.SelectedNode = treeView1.Nodes(1).Nodes.Item(0)
        Call displayinstructions(6, "")

    End Sub

    ''' <summary>
    ''' Shows a modal notice first, so the compiled help file in the help folder opens only after
    ''' the user dismisses it.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        mnuselect = UCase("&help")
        MsgBox("The file version of help is no longer updated and does not have all the latest changes. The file help will still be displayed, but is outdated. For the latest changes view the online documentation. http://www.vendor.example/helponline.aspx", MsgBoxStyle.Information)
        appname = Application.StartupPath + "\help\chwch.chm"

        appargs = ""
        process_start(appname, appargs)

    End Sub

    ''' <summary>
    ''' Opens the online help page through launchie rather than process_start.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        mnuselect = UCase("o&Line help")
        Dim url As String
        url = "http://www.vendor.example/helponline.aspx"

        Call launchie(url)


    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mnuselect = "&UNITSET"
        If bol_register = False Then
            MsgBox("Unregistered version of " + program_name + ", please purchase the product at http://www.vendor.example")
        End If

        setup_unitset()

    End Sub

    ''' <summary>
    ''' This handler and the next three each record their caption and open one web page through
    ''' launchie; only the address differs.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        mnuselect = "&HOME"
        Dim url As String

        url = "http://www.vendor.example"

        Call launchie(url)
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        mnuselect = "&PRODUCTS"
        Dim url As String
        url = "http://www.vendor.example/products.aspx"

        Call launchie(url)

    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        mnuselect = "&SUPPORT"
        Dim url As String
        ' The support item opens the same page as the online help item.
        url = "http://www.vendor.example/helponline.aspx"

        Call launchie(url)

    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        mnuselect = "P&URCHASE"
        Dim url As String
        url = "http://www.vendor.example/purpage.aspx"

        Call launchie(url)
    End Sub

    ''' <summary>
    ''' ShowDialog blocks this handler until the unlock form closes.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        mnuselect = "&UNLOCK"
        frmpass.DefInstance.ShowDialog()
    End Sub

    ''' <summary>
    ''' The caption includes the upper-cased program_name, so it changes with that value.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        mnuselect = "A&BOUT " + UCase(program_name)
        frmabout.DefInstance.ShowDialog()
    End Sub

    ''' <summary>
    ''' One handler serves both the audio tools item and the settings item, and each opens the same
    ''' settings dialog modally.
    ''' </summary>
    Private Sub AudioToolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AudioToolsToolStripMenuItem.Click, SettingsToolStripMenuItem.Click
        My.Forms.frmsettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the event text together with the hrError code, then copies it to lbspacerqd so that
    ''' both labels report the failure.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_CdromBurnError(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_CdromBurnErrorEvent) Handles AxWindowsMediaPlayer1.CdromBurnError
        lbstatusburn.Text = "Burn Failed due to .. " + e.ToString + e.hrError.ToString
        lbspacerqd.Text = lbstatusburn.Text
    End Sub

    ''' <summary>
    ''' Runs on each burn state change. While burning, the progress bar follows burnProgress, and at
    ''' 100 the timer stops and the burn button's colour is reset. Erasing sets berase and shows a
    ''' fixed 45 because no erase progress is read here. On Stopped, berase decides whether an erase
    ''' or a burn just ended. States without a Case leave the previous status text in place.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_CdromBurnStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_CdromBurnStateChangeEvent) Handles AxWindowsMediaPlayer1.CdromBurnStateChange
        Try
            With e.pCdromBurn
                Select Case e.wmpbs
                    Case WMPLib.WMPBurnState.wmpbsBurning
                        ' ProgressBar.Value throws if burnProgress falls outside the bar's Minimum
                        ' to Maximum range; the Catch below reports that through programissue.
                        progburnbar.Value = .burnProgress
                        refreshcontrols(False)
                        If progburnbar.Value = 100 Then
                            timburning.Stop()
                            refreshcontrols(True)
                            ToolStripbtnburnselectedburn.BackColor = Control.DefaultBackColor
                        End If
                        lbstatusburn.Text = "Burning Disc ..... " + .burnProgress.ToString + " %"
                    Case WMPLib.WMPBurnState.wmpbsBusy
                        lbstatusburn.Text = "Disc is Busy ..... "
                    Case WMPLib.WMPBurnState.wmpbsDownloading
                        lbstatusburn.Text = "Disc is downloading ..... "
                    Case WMPLib.WMPBurnState.wmpbsErasing
                        lbstatusburn.Text = "Disc is Erasing ..... "
                        berase = True
                        refreshcontrols(False)
                        progburnbar.Value = 45
                    Case WMPLib.WMPBurnState.wmpbsPreparingToBurn
                        lbstatusburn.Text = "Disc is preparing to burn ..... "
                    Case WMPLib.WMPBurnState.wmpbsReady
                        lbstatusburn.Text = "Disc is Ready ..... "
                    Case WMPLib.WMPBurnState.wmpbsRefreshStatusPending
                        lbstatusburn.Text = "Refresh Waiting ..... "
                    Case WMPLib.WMPBurnState.wmpbsStopped
                        refreshcontrols(True)
                        ' berase is set only in the Erasing case, so a Stopped event after an
                        ' erase reports completion and clears the flag for the next operation.
                        If berase Then
                            berase = False
                            lbstatusburn.Text = "Erase Operation is now completed ..  "
                            progburnbar.Value = 100
                        Else
                            timburning.Stop()
                            ' Success is judged by the last progress shown: 98 or more counts as
                            ' complete, while 97 or less is reported as a possible failure.
                            If progburnbar.Value > 97 Then
                                lbstatusburn.Text = "Operation is now completed .. Disc will eject after burning ..... "
                                ToolStripbtnburnselectedburn.BackColor = Control.DefaultBackColor
                            Else
                                lbstatusburn.Text = "Operation Burn may have failed .. Disc will eject after burning ..... "
                            End If
                            ToolStripbtnburnselectedburn.BackColor = Control.DefaultBackColor
                        End If
                    Case WMPLib.WMPBurnState.wmpbsWaitingForDisc
                        lbstatusburn.Text = "Waiting for Disc ..... "
                End Select
                ' Copies the status into lbspacerqd after every state, including those no Case
                ' handled.
                lbspacerqd.Text = lbstatusburn.Text
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "AxWindowsMediaPlayer1_CdromBurnStateChange")
        End Try
    End Sub

    ''' <summary>
    ''' Makes the mouse pointer visible again when the player is clicked.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_Click(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_ClickEvent) Handles AxWindowsMediaPlayer1.ClickEvent
        Cursor.Show()
    End Sub

    Private Sub AxWindowsMediaPlayer1_MouseDownEvent(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MouseDownEvent) Handles AxWindowsMediaPlayer1.MouseDownEvent
        Try
            Cursor.Show()
            ' In the player's mouse events, nButton 2 is the right button. The context menu opens
            ' at fX, fY, which are relative to the player control passed as sender.
            If e.nButton = 2 Then
                mnumediaplayer.Show(CType(sender, Control), e.fX, e.fY)
                mnumediaplayer.BringToFront()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "AxWindowsMediaPlayer1_MouseDownEvent")
        End Try
    End Sub

    ' The form stands for the drive chosen on the burn tab.
    Public ReadOnly Property driveSpecifier() As String Implements WMPLib.IWMPCdrom.driveSpecifier
        Get
            ' Drops the last character of the drive box text, so "E:\" becomes "E:". The text must
            ' not be empty, or Remove gets a negative index.
            Return ToolStripcmdburncd.Text.Remove(ToolStripcmdburncd.Text.Length - 1, 1)
        End Get
    End Property

    Public Sub eject() Implements WMPLib.IWMPCdrom.eject
        ' The drive is looked up in the player's cdromCollection on every call, so eject always
        ' acts on whatever the drive box shows now.
        AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(driveSpecifier).eject()
    End Sub

    Public ReadOnly Property Playlist() As WMPLib.IWMPPlaylist Implements WMPLib.IWMPCdrom.Playlist
        Get
            ' Like eject, this resolves the drive on each read, so the playlist follows the
            ' current drive selection.
            Return AxWindowsMediaPlayer1.cdromCollection.getByDriveSpecifier(driveSpecifier).Playlist
        End Get
    End Property

    ''' <summary>
    ''' Appends every path chosen in the dialog to lstmusicplay, in the dialog's order; Items.Add
    ''' does not check for duplicates.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim intlstcount As Integer
        Dim selectedfile As String
        Try

            If lstmusicplay.Items.Count > 0 Then
                intlstcount = lstmusicplay.Items.Count + 1
            Else
                intlstcount = 0
            End If
            For Each selectedfile In OpenFileDialog1.FileNames
                lstmusicplay.Items.Add(selectedfile)
            Next selectedfile
        Catch ex As Exception
            programissue(ex.Message.ToString, "OpenFileDialog1_FileOk")
        End Try
    End Sub
#End Region

#Region "CD burn video audio activities"
    ''' <summary>
    ''' For treenetwork, dropped files allow every effect, tree nodes only Copy, and any other data
    ''' is refused.
    ''' </summary>
    Private Sub lstcurrentplay_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treenetwork.DragEnter
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            ElseIf e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.None
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "lstcurrentplay_DragEnter")
        End Try

    End Sub

    ''' <summary>
    ''' Starts the drag with lstmusicplay as its source and the dragged node as its data. Because
    ''' the data is a TreeNode, the drop handlers return without changing anything.
    ''' </summary>
    Public Sub treenetwork_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles treenetwork.ItemDrag
        lstmusicplay.DoDragDrop(e.Item(), DragDropEffects.Move)


    End Sub
#End Region

#Region "All web events go here for the treewebview"

    ''' <summary>
    ''' Rejects an empty or blank label by cancelling the edit, so "   " leaves the old name. An
    ''' accepted label becomes both Text and Name, so lookups by key find the new name, and the
    ''' whole tree is then saved through GetAllNodes_savefile.
    ''' </summary>
    Private Sub Treewebview_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles Treewebview.AfterLabelEdit
        Try
            Try
                'Check for empty string and null value.
                If e.Label = "" Or e.Label.Trim.Length = 0 Then
                    MsgBox("Label name can not be empty! Please enter a non empty name.", MsgBoxStyle.Information)
                    e.CancelEdit = True
                    Return
                Else
                    e.Node.EndEdit(False)
                    e.Node.Text = e.Label
                    e.Node.Name = e.Label
                    Treewebview.Refresh()
                    GetAllNodes_savefile(Treewebview)

                End If
            Catch ex As NullReferenceException
            End Try

        Catch ex As Exception
            programissue(ex.Message.ToString, "Treewebview_AfterLabelEdit")
        End Try
    End Sub
    Private Sub Treewebview_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Treewebview.AfterSelect

    End Sub
    ''' <summary>
    ''' Starts the drag with the search box as source, carrying the dragged node with Move allowed.
    ''' </summary>
    Public Sub Treewebview_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles Treewebview.ItemDrag
        menuwebsearch.DoDragDrop(e.Item(), DragDropEffects.Move)

    End Sub
    ''' <summary>
    ''' Text gets Copy and everything else, including nodes and files, gets Move, so the cursor
    ''' never shows a refused drop over this tree.
    ''' </summary>
    Public Sub Treewebview_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Treewebview.DragEnter
        Try

            If e.Data.GetDataPresent(DataFormats.Text) Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.Move
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "Treewebview_DragEnter")
        End Try

    End Sub

    Public Sub treenetwork_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treenetwork.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    ''' <summary>
    ''' Ignores node drags. For files, the screen point in e.X and e.Y is turned into client
    ''' coordinates to find the node under the cursor. Each path becomes a child there, with the
    ''' path as both key and text. For text, the string goes under that node, or becomes a new root
    ''' if the cursor is over empty space.
    ''' </summary>
    Public Sub Treewebview_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Treewebview.DragDrop
        'This section deals with the simple drag/drop operations for item=DataFormats.Text    'sender is the object being dragged
        Dim ltemp1 As ArrayList = New ArrayList
        Dim en As ArrayList = New ArrayList
        Dim sel As Integer = 0
        Try
            'Don`t process if item is a tree node
            If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then Return
            'Now perform operations necessary to insert dropped item to this treeview sender.

            If e.Data.GetDataPresent("FileDrop") Then
                Dim sourcetree As TreeView = CType(sender, TreeView) 'sender as it is object type.
                Dim NewPoint As New Point(e.X, e.Y)
                Dim mTarget As Point = sourcetree.PointToClient(NewPoint)
                Dim nTarget As TreeNode = CType(sender, TreeView).GetNodeAt(mTarget)
                'Check if there is a targe node by checking if "Nothing"
                If IsNothing(nTarget) Then nTarget = Treewebview.Nodes.Add("Web", "NewUserSection")
                Dim filestring() As String = e.Data.GetData("FileDrop", False)
                For sel = 0 To filestring.Length - 1
                    'Put items in the sender object to be added to target node in nTarget.nodes.add(item)
                    If IsNothing(nTarget) Then
                        Treewebview.Nodes.Add(filestring(sel))
                    Else
                        nTarget.Nodes.Add(filestring(sel), filestring(sel))
                    End If
                Next sel
            ElseIf e.Data.GetDataPresent(DataFormats.Text) = True Then
                Dim sourcetree As TreeView = CType(sender, TreeView) 'sender as it is object type.
                Dim NewPoint As New Point(e.X, e.Y)
                Dim mTarget As Point = sourcetree.PointToClient(NewPoint)
                Dim nTarget As TreeNode = CType(sender, TreeView).GetNodeAt(mTarget)
                Dim fileTextstring As String
                fileTextstring = e.Data.GetData(DataFormats.Text)
                'Put items in the sender object to be added to target node in nTarget.nodes.add(item)

                If IsNothing(nTarget) Then
                    Treewebview.Nodes.Add(fileTextstring)
                Else
                    nTarget.Nodes.Add(fileTextstring, fileTextstring)
                End If
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "Treewebview_DragDrop")
        End Try

    End Sub

#End Region

#Region "All network events for treenetwork"

    ''' <summary>
    ''' Adds each dropped file directly. For a dropped folder, it adds the files in the folder and
    ''' in each immediate subfolder, but no deeper, when checkext's first result is True. For
    ''' example, from A\a.mp3, A\B\b.mp3 and A\B\C\c.mp3, only the first two can be added.
    ''' </summary>
    Public Sub treenetwork_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treenetwork.DragDrop
        'This section deals with the simple drag/drop operations for item=DataFormats.Text        'sender is the object being dragged

        Dim ltemp1 As ArrayList = New ArrayList
        Dim en As ArrayList = New ArrayList
        Dim files() As String
        Dim foundfile As String
        Dim sel As Integer = 0
        Dim dirs() As String
        Dim dirss As String

        Try
            'Don`t process if item is a tree node
            If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then Return

            If e.Data.GetDataPresent("FileDrop") Then
                Dim sourcetree As TreeView = CType(sender, TreeView) 'sender as it is object type.
                Dim NewPoint As New Point(e.X, e.Y)
                Dim mTarget As Point = sourcetree.PointToClient(NewPoint)
                Dim nTarget As TreeNode = CType(sender, TreeView).GetNodeAt(mTarget)
                'Check if there is a targe node by checking if "Nothing"
                If IsNothing(nTarget) Then nTarget = treenetwork.Nodes.Add("MYPC", "unknown1")
                Dim filestring() As String = e.Data.GetData("FileDrop", False)
                For sel = 0 To filestring.Length - 1
                    If System.IO.File.Exists(filestring(sel)) Then
                        nTarget.Nodes.Add(filestring(sel), filestring(sel))
                    ElseIf System.IO.Directory.Exists(filestring(sel)) Then
                        Try
                            files = System.IO.Directory.GetFiles(filestring(sel))
                            For Each foundfile In files
                                ' Only the first element of checkext's result is read, converted
                                ' with CBool, to decide whether the file is added.
                                ltemp1 = checkext(foundfile)
                                If CBool(ltemp1(0)) Then
                                    nTarget.Nodes.Add(foundfile, foundfile)
                                End If
                            Next foundfile
                            dirs = System.IO.Directory.GetDirectories(filestring(sel))
                            For Each dirss In dirs
                                ' A subfolder that denies access is skipped alone, and the other
                                ' subfolders are still read.
                                Try
                                    files = System.IO.Directory.GetFiles(dirss)
                                    For Each foundfile In files
                                        ltemp1 = checkext(foundfile)
                                        If CBool(ltemp1(0)) Then
                                            nTarget.Nodes.Add(foundfile, foundfile)
                                        End If
                                    Next foundfile
                                Catch ex As UnauthorizedAccessException
                                End Try
                            Next dirss
                        Catch ex As UnauthorizedAccessException
                        End Try
                    End If
                Next sel
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "treenetwork_DragDrop")
        End Try

    End Sub

    Public Sub Treewebview_Dragover(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Treewebview.DragOver

    End Sub

    Private Sub Treewebview_NodeMouseHover(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseHoverEventArgs) Handles Treewebview.NodeMouseHover

    End Sub

    Public Sub treenetwork_Dragover(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treenetwork.DragOver

    End Sub

    Private Sub Treenetwork_NodeMouseHover(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseHoverEventArgs) Handles treenetwork.NodeMouseHover

    End Sub

#End Region

End Class
