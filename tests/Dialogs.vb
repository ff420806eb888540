' Test helper: runs an action that may open modal windows (message boxes, dialogs), answers
' each one that opens, and records its text: a message box's message, else the window's title.
Public Module Dialogs

    Public Function Answering(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK, Optional ByVal onOpen As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 150}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso f.Visible Then
                                           Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           seen.Add(If(field IsNot Nothing, CStr(field.GetValue(f)), f.Text))
                                           If onOpen IsNot Nothing AndAlso field Is Nothing Then onOpen(f)
                                           If f.Visible Then
                                               f.DialogResult = answer
                                               f.Close()
                                           End If
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ' Clicks a button as a user does: the form is shown and every tab page that holds the button
    ' is brought to the front first, so that the button can be pressed.
    Public Sub Press(ByVal button As Button)
        Dim form As Form = button.FindForm()
        If Not form.Visible Then form.Show()
        Dim parent As Control = button.Parent
        While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
            parent = parent.Parent
        End While
        button.PerformClick()
    End Sub

    ' Waits for the program that the system's opener started on that document or address, and ends
    ' both, the opener first, so that it tries no other program. Returns whether one started.
    Public Function Opened(ByVal target As String) As Boolean
        Dim until As Date = Now.AddSeconds(20)
        Do While Now < until
            Dim openers As New List(Of Integer), viewers As New List(Of Integer)
            For Each folder As String In IO.Directory.GetDirectories("/proc")
                Try
                    Dim line As String = IO.File.ReadAllText(folder & "/cmdline").Replace(ChrW(0), " ")
                    Dim id As Integer = CInt(IO.Path.GetFileName(folder))
                    If line.Contains(target) Then If line.Contains("xdg-open") Then openers.Add(id) Else viewers.Add(id)
                Catch ex As Exception
                End Try
            Next
            If viewers.Count > 0 Then
                For Each id As Integer In openers.Concat(viewers)
                    Try
                        Process.GetProcessById(id).Kill()
                    Catch ex As Exception
                    End Try
                Next
                Return True
            End If
            Threading.Thread.Sleep(200)
        Loop
        Return False
    End Function
End Module
