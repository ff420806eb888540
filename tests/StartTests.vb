Imports Microsoft.Win32

''' <summary>
''' Tests that start the program through its own Sub Main and check the start counter, the window
''' titles and the program's registry values under HKEY_LOCAL_MACHINE.
''' </summary>
Public Class StartTests
    Private Const ProgramKey As String = "SOFTWARE\NorvaRix Software Design\DataPro"

    ' Runs Sub Main as a user does: Continue on the splash, then the nag screen and the main
    ' window are closed. Returns the texts of every window and message shown.
    Friend Shared Function StartProgram() As List(Of String)
        Return Dialogs.Answering(Sub() MainForm.Main(New String() {}), DialogResult.OK,
                                 Sub(f)
                                     ' Only the splash form gets its first button clicked, which
                                     ' lets start-up go past it; the OK answer is what closes the
                                     ' other windows.
                                     If TypeOf f Is frmsplash Then CType(f, frmsplash).Button1.PerformClick()
                                 End Sub)
    End Function

    ''' <summary>
    ''' Reads the start counter "issue"; an absent value reads as 0.
    ''' </summary>
    Private Shared Function Issue() As Integer
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(ProgramKey)
            Return CInt(key.GetValue("issue", 0))
        End Using
    End Function

    <Fact>
    Public Sub FirstStartCountsTheStartAndOpensTheUnregisteredWindow()
        Dim before As Integer = Issue()
        Dim seen As List(Of String) = StartProgram()
        ' One run of Sub Main must raise the counter by exactly one; for example, 4 before the run
        ' gives 5 after it.
        Assert.Equal(before + 1, Issue())
        Assert.Contains("DataProV 8.5 - Unregistered", seen)
        ' The splash date label must parse as a date; comparing both sides as "d" strings ignores
        ' any time part.
        Assert.Equal(Date.Today.ToString("d"), CDate(frmsplash.DefInstance.Lab_date.Text).ToString("d"))
        Assert.DoesNotContain(seen, Function(t) t.StartsWith("An error has occurred"))
    End Sub

    ' About > Unlock: a wrong code is refused, and Cancel gives the main window back.
    <Fact>
    Public Sub WrongUnlockCodeIsRefusedAndNothingIsRegistered()
        StartProgram()
        ' The unlock window is opened directly and filled in, so the button click reports only the
        ' refusal message.
        Dim pass As frmpass = frmpass.DefInstance
        pass.Show()
        pass.txtpass.Text = "NOT-A-CODE"
        Dim seen As List(Of String) = Dialogs.Answering(Sub() pass.btnpass.PerformClick())
        pass.Close()
        Assert.Equal({"Registration Number failed. Contact www.vendor.example"}, seen.ToArray())
        Dim main As MainForm = MainForm.DefInstance
        If Not main.Visible Then Dialogs.Answering(Sub() main.Show())
        ' ToolStripMenuItem20 opens the same unlock window from the menu; clicking Cancel there
        ' must hide it and leave the main window enabled.
        Dialogs.Answering(Sub() main.ToolStripMenuItem20.PerformClick(), DialogResult.OK, Sub(w) CType(w, frmpass).btncancel.PerformClick())
        Assert.False(frmpass.DefInstance.Visible)
        Assert.True(main.Enabled)
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(ProgramKey)
            ' A refused code must write neither "cstart" nor "regnum".
            Assert.Null(key.GetValue("cstart"))
            Assert.Null(key.GetValue("regnum"))
        End Using
        Assert.EndsWith("- Unregistered", MainForm.DefInstance.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        StartProgram()
        ' ToolStripMenuItem21 opens About, which must show at least one window text.
        Dim seen As List(Of String) = Dialogs.Answering(Sub() MainForm.DefInstance.ToolStripMenuItem21.PerformClick())
        Assert.Equal("DataProV 8.5", frmabout.DefInstance.Label1.Text)
        Assert.NotEmpty(seen)
    End Sub
End Class
