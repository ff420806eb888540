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
        Assert.Equal(0, MainForm.DefInstance.tabmain.SelectedIndex)
    End Sub

    <Fact>
    Public Sub GatedTabOpensBehindTheGateWithItsInstructions()
        Try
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
        For Each key As Char In "7+8*2" & ControlChars.Cr
            press.Invoke(form.tabmain, New Object() {New KeyPressEventArgs(key)})
        Next
        Assert.Equal("23", form.richcalcdisplay.Text)
    End Sub

    <Fact>
    Public Sub DiskHelpOpensTheHelpFileInItsViewer()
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
        strhome = ""
        StartTests.StartProgram()
        Assert.Equal("http://localhost/start", strhome)
    End Sub

    <Fact>
    Public Sub DefaultColoursChosenInTheDialogShowOnTheWindow()
        Dim form As MainForm = MainForm.DefInstance
        form.treenetwork.BackColor = Color.Red
        Dim settings As New frmsettings()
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
