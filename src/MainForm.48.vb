Partial Public Class MainForm
    Private istrtext As Integer
    Private result As Integer
    Private webcontrolsnames As New ArrayList


End Class
