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

End Module
