Imports System.IO

''' <summary>
''' Checks what the Programs tab does when a node of its side tree is chosen: which file it starts
''' and with what arguments, that documents are handed to the system's opener, and that a missing
''' program is reported. Choose opens the tab behind the edition gate, picks the node and returns
''' the messages shown, restoring program_val and leaving the tab in a Finally. The started process
''' is read from MainForm.Processapps and killed afterwards. Tests that change shared state,
''' strindex or a file in the program folder, put it back in their own Finally.
''' </summary>
Public Class ExternalProgramsTests

    ' Starts the program if no test has yet, opens the Programs tab from behind the edition gate
    ' (program_val 0 holds it), chooses a node of its side tree as a user clicks it, then restores
    ' the edition and leaves the tab. Returns the messages shown.
    Private Shared Function Choose(ByVal node As String) As List(Of String)
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        Try
            program_val = 0
            Return Dialogs.Answering(Sub()
                                         form.Show()
                                         form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic")
                                         form.tabmain.SelectedTab = form.tabmain.TabPages("Tabextprograms")
                                         form.treeView1.SelectedNode = form.treeView1.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = node)
                                     End Sub)
        Finally
            program_val = 2
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic"))
        End Try
    End Function

    <Theory>
    <InlineData("UnitsPro", "units.exe", "")>
    <InlineData("ChemDesigner", "chemmaths1.exe", "15,")>
    <InlineData("Prosim", "chemmaths1.exe", "20,")>
    Public Sub EachProgramStartsWithTheArgumentsTheCodeBuilds(ByVal node As String, ByVal program As String, ByVal leading As String)
        Dim indexInUse As String = strindex
        ' A fixed strindex makes the expected arguments known, e.g. "15," & "0.00" gives
        ' "15,0.00"; the value in use is restored afterwards.
        strindex = "0.00"
        Dim seen As List(Of String) = Choose(node)
        Dim started As Process = MainForm.DefInstance.Processapps
        Try
            Assert.Empty(seen)
            ' Backslashes become slashes so a Windows-style path built by the program compares
            ' with the real path on this file system.
            Assert.Equal(Path.Combine(Application.StartupPath, program), Path.GetFullPath(started.StartInfo.FileName.Replace("\", "/")))
            Assert.Equal(If(leading = "", "", leading & strindex), started.StartInfo.Arguments)
            ' Still running after half a second shows that the program really started.
            Assert.False(started.WaitForExit(500))
        Finally
            strindex = indexInUse
            If Not started.HasExited Then started.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub SpreadsheetOpensWithTheSystemsHandler()
        Dim seen As List(Of String) = Choose("Spreadsheets")
        Assert.Empty(seen)
        Assert.True(Dialogs.Opened(Path.Combine(Application.StartupPath, "spreadsheets", "HeatTransfer.xls")))
    End Sub

    <Fact>
    Public Sub ProgramMissingFromTheFolderIsReported()
        Dim program As String = Path.Combine(Application.StartupPath, "units.exe")
        Dim aside As String = program & ".aside"
        ' The program is moved aside so that it is missing, and the Finally moves it back only if
        ' the aside copy exists.
        If File.Exists(program) Then File.Move(program, aside)
        Try
            Dim seen As List(Of String) = Choose("UnitsPro")
            Assert.Equal(1, seen.Count)
            Assert.StartsWith("The file ", seen(0))
            Assert.Contains("units.exe can not be found.", seen(0))
        Finally
            If File.Exists(aside) Then File.Move(aside, program)
        End Try
    End Sub
End Class
