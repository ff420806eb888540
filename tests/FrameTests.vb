''' <summary>
''' Checks features of the main window and the settings dialog: the edition gate on tabs, keys typed
''' on the calculator tab, the help menu items, and settings that must survive a save and a restart.
''' Tabs are changed through SelectTab, which shows the shared main form and returns any messages
''' the change raised. Tests that change program_val, registry values, module-level settings or the
''' form's state put them back in a Finally, so later tests see the program as before. Tests that
''' need settings read at start call StartTests.StartProgram first.
''' </summary>
Public Class FrameTests

    Private Shared Function SelectTab(ByVal name As String) As List(Of String)
        Dim form As MainForm = MainForm.DefInstance
        form.Show()
        Return Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages(name))
    End Function

    <Fact>
    Public Sub GateRefusesATabTheEditionDoesNotHoldAndGoesBackToTheFirstTab()
        program_val = 2
        Dim seen As List(Of String) = SelectTab("tabprosim")
        Assert.Contains("This function is not available for this program. For further information visit www.vendor.example", seen)
        ' The refusal moves the selection back to index 0.
        Assert.Equal(0, MainForm.DefInstance.tabmain.SelectedIndex)
    End Sub

    <Fact>
    Public Sub GatedTabOpensBehindTheGateWithItsInstructions()
        Try
            ' This edition value lets the gated tab open, and the Finally returns to value 2 and
            ' the first tab.
            program_val = 3
            SelectTab("tabchemdesigner")
            Dim form As MainForm = MainForm.DefInstance
            Assert.Equal("tabchemdesigner", form.tabmain.SelectedTab.Name)
            Assert.Equal("CHEMICAL &DESIGNER", mnuselect_previous)
            Assert.StartsWith("Chemical designer:", form.rtxt_instr.Text)
            Assert.False(form.treeView1.Visible)
        Finally
            program_val = 2
            SelectTab("tabperiodic")
        End Try
    End Sub

    <Fact>
    Public Sub KeysTypedOnTheCalculatorTabAreEvaluated()
        Dim form As MainForm = MainForm.DefInstance
        SelectTab("tabcalculator")
        form.richcalcdisplay.Text = ""
        Dim press As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The keys go to the tab control, not to the display; the carriage return evaluates, and
        ' 23 shows that 8 * 2 was taken before the addition.
        For Each key As Char In "7+8*2" & ControlChars.Cr
            press.Invoke(form.tabmain, New Object() {New KeyPressEventArgs(key)})
        Next
        Assert.Equal("23", form.richcalcdisplay.Text)
    End Sub

    <Fact>
    Public Sub DiskHelpOpensTheHelpFileInItsViewer()
        ' One message is answered before the help file opens in its viewer.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() MainForm.DefInstance.ToolStripMenuItem11.PerformClick())
        Assert.Equal(1, seen.Count)
        Assert.True(Dialogs.Opened(IO.Path.Combine(Application.StartupPath, "help", "chwch.chm")))
    End Sub

    <Fact>
    Public Sub OnlineHelpOpensInTheWebBrowser()
        Dim seen As List(Of String) = Dialogs.Answering(Sub() MainForm.DefInstance.ToolStripMenuItem12.PerformClick())
        Assert.Empty(seen)
        Assert.True(Dialogs.Opened("http://www.vendor.example/helponline.aspx"))
    End Sub

    <Fact>
    Public Sub SymbolsUsedShowsTheSymbolsFile()
        MainForm.DefInstance.SymbolsUsedToolStripMenuItem.PerformClick()
        Dim shown As frmDisplayhelp = Application.OpenForms.OfType(Of frmDisplayhelp)().Single()
        Assert.Contains("viscosity", shown.rchSymboltxt.Text)
        shown.Close()
    End Sub

    <Fact>
    Public Sub SettingSavedInTheDialogIsReadAtTheNextStart()
        StartTests.StartProgram()
        Dim settings As New frmsettings()
        settings.Show()
        settings.txthomepage.Text = "http://localhost/start"
        Dialogs.Press(settings.Button1)
        ' Clearing the value makes the assertion pass only if the second start reads it back from
        ' what the dialog saved.
        strhome = ""
        StartTests.StartProgram()
        Assert.Equal("http://localhost/start", strhome)
    End Sub

    ' A save keeps what the dialog showed and was not changed: an unticked file type and the
    ' number format.
    <Fact>
    Public Sub UntickedFileTypeAndTheNumberFormatAreKeptByASave()
        StartTests.StartProgram()
        Dim types, format As Object
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(reg_key, True)
            types = key.GetValue("ptypes")
            format = key.GetValue("unitstr")
            ' The format is written before the dialog opens, so the dialog shows it and the save
            ' must keep it unchanged.
            key.SetValue("unitstr", "0.00E+00")
        End Using
        Dim inUse() As String = {strunit_set, strindex}
        Dim listed() As String = arrextensions
        Try
            Dim settings As New frmsettings()
            settings.Show()
            Dim unticked As String = settings.lviewfiletypes.Items(0).Text
            settings.lviewfiletypes.Items(0).Checked = False
            Dialogs.Press(settings.Button1)
            Assert.Equal("0.00E+00", strunit_set)
            settings = New frmsettings()
            settings.Show()
            Assert.Equal(unticked, settings.lviewfiletypes.Items(0).Text)
            Assert.False(settings.lviewfiletypes.Items(0).Checked)
            Assert.True(settings.lviewfiletypes.Items(1).Checked)
            settings.Close()
        Finally
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(reg_key, True)
                ' Each value is put back as it was, or deleted if it was absent; False keeps
                ' DeleteValue from throwing when the value is missing.
                If types Is Nothing Then key.DeleteValue("ptypes", False) Else key.SetValue("ptypes", types)
                If format Is Nothing Then key.DeleteValue("unitstr", False) Else key.SetValue("unitstr", format)
            End Using
            strunit_set = inUse(0)
            strindex = inUse(1)
            arrextensions = listed
        End Try
    End Sub

    <Fact>
    Public Sub AlwaysOnTopComesBackWhenTheSettingsAreLeftWithExit()
        Dim form As MainForm = MainForm.DefInstance
        ialsontop = 1
        form.TopMost = True
        Try
            Dim settings As New frmsettings()
            settings.Show()
            ' While the settings dialog is open, the main form is not kept on top.
            Assert.False(form.TopMost)
            Dialogs.Press(settings.Button2)
            Assert.True(form.TopMost)
        Finally
            ialsontop = 0
            form.TopMost = False
        End Try
    End Sub

    <Fact>
    Public Sub DefaultColoursChosenInTheDialogShowOnTheWindow()
        Dim form As MainForm = MainForm.DefInstance
        form.treenetwork.BackColor = Color.Red
        Dim settings As New frmsettings()
        ' Press shows the dialog before clicking, since a hidden form's button cannot be pressed.
        Dialogs.Press(settings.btndefcolour)
        settings.Close()
        Assert.Equal(Control.DefaultBackColor, form.treenetwork.BackColor)
        Dim saved As WindowsApplication4.My.MySettings = WindowsApplication4.My.MySettings.Default
        Assert.Equal(Control.DefaultBackColor, saved.treenetwork)
        ' The save keeps the settings that were not changed, for the next start.
        saved.Reload()
        Assert.Equal(Color.Black, saved.colourchemdestext)
        Assert.NotNull(saved.lbrip011)
    End Sub
End Class
