Partial Public Class MainForm
    Private sdefplaylist As String
    Private sdefburnlist As String
    Private numDrives As Integer
    Private ltotalfilesize As Long
    Private burndiscfreespace As Double
    Private berase As Boolean
    Private arrayfileslist As New ArrayList
    Private arrdontplay As New ArrayList

    Public Sub GetAllNodes_savefile(ByVal tree As TreeView)
        Throw New NotImplementedException()
    End Sub

    Public Function checkext(ByVal path As String) As ArrayList
        Throw New NotImplementedException()
    End Function

    Public Sub addfilestolistview(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub playmusiclist(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub pmusiclist(ByVal listname As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Addplaymusiclist(ByVal listname As String, ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub removeplaymusiclist(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub play_current_item_info()
        Throw New NotImplementedException()
    End Sub

    Public Sub clearremoveplaylist(ByVal listname As String, ByVal bremove As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub play_the_playlist(ByVal listname As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub playingnow(ByVal name As String)
        Throw New NotImplementedException()
    End Sub

    Public Function rtnfilename(ByVal path As String) As String
        Throw New NotImplementedException()
    End Function

    Public Sub addfilestoBurnview(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub addfilestoRipview(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Function rtnplaylistdata(ByVal listname As String) As ArrayList
        Throw New NotImplementedException()
    End Function

    Public Sub Set_play_current_position(ByVal position As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub Set_play_volume(ByVal volume As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub addfilestoRipviewlist(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Function cdburnfuncs(ByVal op As Integer, ByVal drive As String) As ArrayList
        Throw New NotImplementedException()
    End Function

    Public Function convertfilestosize(ByVal size As Long) As ArrayList
        Throw New NotImplementedException()
    End Function
End Class
