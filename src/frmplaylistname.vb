' Asks for the name under which the Play Now list is saved as a music list.
Public Class frmplaylistname

    ''' <summary>
    ''' Checks the trimmed name, collects each Play Now row's full path, then replaces any saved
    ''' list of that name with these paths. An empty or rejected name, or an empty Play list, leaves
    ''' the dialog open without saving.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Dim listname As String = txtplaylistname.Text.Trim
        Dim files As New ArrayList
        Try
            ' Names are rejected if they hold characters not allowed in a file name, or a
            ' backslash.
            If listname = "" Or listname.IndexOfAny(IO.Path.GetInvalidFileNameChars) >= 0 Or listname.Contains("\") Then
                MsgBox("Enter a name for the MusicList, without any of the characters \ / : * ? "" < > |", MsgBoxStyle.Information)
                Exit Sub
            End If
            With MainForm.DefInstance
                For Each li As ListViewItem In .lstmusicplay.Items
                    ' Sub-item 3 holds the folder and the item text holds the file name, so
                    ' "C:\Music" and "a.mp3" give "C:\Music\a.mp3".
                    files.Add(li.SubItems(3).Text & "\" & li.Text)
                Next
                If files.Count = 0 Then
                    MsgBox("There are no files in the Play list to save.", MsgBoxStyle.Information)
                    Exit Sub
                End If
                ' Saving under the name of a list that exists replaces its files.
                .clearremoveplaylist(listname, False)
                .Addplaymusiclist(listname, files)
            End With
            ' The result is OK only after the save calls return without an exception.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            programissue(ex.Message.ToString, "frmplaylistname_btnok_Click")
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
