Partial Public Class MainForm

    Public Sub programs_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub spreadsheet_setup()
        Throw New NotImplementedException()
    End Sub
End Class
