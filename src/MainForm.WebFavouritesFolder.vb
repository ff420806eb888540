Partial Public Class MainForm
    Private istrtext As Integer
    Private result As Integer
    Private webcontrolsnames As New ArrayList

    ' The user's Favorites folder. Off Windows the system names none, so the Favorites folder in the
    ' user's profile stands for it, as it does on Windows.
    Private Function favouritesfolder() As String
        favouritesfolder = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        If favouritesfolder = "" Then favouritesfolder = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Favorites")
    End Function
End Class
