' Stand-in for the Windows Media Player control and its COM interfaces (WMPLib, AxWMPLib): a player that keeps its state without sound, and one CD drive that is a folder (DATAPRO_CDROM, else "cdrom" in the temp folder) holding a 700 MB disc; rips go to DATAPRO_RIP, else "rip" in the temp folder.
Imports System.ComponentModel
Imports System.IO
Imports WMPLib

Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsScanForward = 4
        wmppsScanReverse = 5
        wmppsBuffering = 6
        wmppsWaiting = 7
        wmppsMediaEnded = 8
        wmppsTransitioning = 9
        wmppsReady = 10
    End Enum

    Public Enum WMPBurnState
        wmpbsUnknown
        wmpbsBusy
        wmpbsReady
        wmpbsWaitingForDisc
        wmpbsRefreshStatusPending
        wmpbsPreparingToBurn
        wmpbsBurning
        wmpbsStopped
        wmpbsErasing
        wmpbsDownloading
    End Enum

    Public Enum WMPRipState
        wmprsUnknown = 0
        wmprsRipping = 1
        wmprsStopped = 2
    End Enum

    Public Interface IWMPMedia
        Property name As String
        ReadOnly Property sourceURL As String
        ReadOnly Property duration As Double
        ReadOnly Property durationString As String
        Function getItemInfo(attribute As String) As String
        Sub setItemInfo(attribute As String, value As String)
    End Interface

    Public Interface IWMPPlaylist
        Property name As String
        ReadOnly Property count As Integer
        ReadOnly Property Item(index As Integer) As IWMPMedia
        Sub appendItem(media As IWMPMedia)
        Sub removeItem(media As IWMPMedia)
        Sub clear()
        Function getItemInfo(attribute As String) As String
        Sub setItemInfo(attribute As String, value As String)
    End Interface

    Public Interface IWMPControls
        Property currentItem As IWMPMedia
        Property currentPosition As Double
        ReadOnly Property currentPositionString As String
        Function isAvailable(item As String) As Boolean
        Sub play()
        Sub pause()
        Sub [stop]()
        Sub [next]()
        Sub previous()
        Sub fastForward()
        Sub fastReverse()
    End Interface

    Public Interface IWMPControls2
        Inherits IWMPControls
    End Interface

    Public Interface IWMPControls3
        Inherits IWMPControls2
    End Interface

    Public Interface IWMPSettings
        Property autoStart As Boolean
        Property balance As Integer
        Property volume As Integer
        Property mute As Boolean
        Property rate As Double
        Sub setMode(mode As String, value As Boolean)
        Function getMode(mode As String) As Boolean
    End Interface

    Public Interface IWMPCdrom
        ReadOnly Property driveSpecifier As String
        Sub eject()
        ReadOnly Property Playlist As IWMPPlaylist
    End Interface

    Public Interface IWMPCdromBurn
        ReadOnly Property burnState As WMPBurnState
        ReadOnly Property burnProgress As Integer
        Property burnPlaylist As IWMPPlaylist
        Sub startBurn()
        Sub stopBurn()
        Sub [erase]()
        Function getItemInfo(item As String) As String
    End Interface

    Public Interface IWMPCdromRip
        ReadOnly Property ripState As WMPRipState
        ReadOnly Property ripProgress As Integer
        Sub startRip()
        Sub stopRip()
    End Interface

    Public Interface IWMPCdromCollection
        ReadOnly Property count As Integer
        Function Item(index As Integer) As IWMPCdrom
        Function getByDriveSpecifier(driveSpecifier As String) As IWMPCdrom
    End Interface

    ' A file or address. A CD track's address is wmpcd://0/N, its file the Nth of the drive's folder.
    ' The length of a WAV file is read from its header; other files count as 128 kbit/s.
    Friend Class MediaItem
        Implements IWMPMedia
        Private ReadOnly info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly file As String

        Public Sub New(url As String, Optional file As String = Nothing)
            sourceURL = url
            If file Is Nothing AndAlso url.StartsWith("wmpcd://") Then
                Dim files As String() = Directory.GetFiles(CdromDrive.Folder())
                Array.Sort(files)
                Dim n As Integer
                If Integer.TryParse(LastPart(url), n) AndAlso n >= 1 AndAlso n <= files.Length Then file = files(n - 1)
            End If
            Me.file = If(file, url)
            name = Path.GetFileNameWithoutExtension(LastPart(Me.file))
            duration = Length(Me.file)
        End Sub

        ' The part after the last "\" or "/".
        Friend Shared Function LastPart(url As String) As String
            Return url.Substring(url.LastIndexOfAny({"\"c, "/"c}) + 1)
        End Function

        Private Shared Function Length(file As String) As Double
            Try
                If Not IO.File.Exists(file) Then Return 0
                Using r As New BinaryReader(IO.File.OpenRead(file))
                    If r.BaseStream.Length >= 12 AndAlso Text.Encoding.ASCII.GetString(r.ReadBytes(4)) = "RIFF" Then
                        r.ReadInt32()
                        r.ReadBytes(4)
                        Dim byteRate As Integer = 0
                        While r.BaseStream.Position + 8 <= r.BaseStream.Length
                            Dim id As String = Text.Encoding.ASCII.GetString(r.ReadBytes(4))
                            Dim size As Integer = r.ReadInt32()
                            Dim start As Long = r.BaseStream.Position
                            If id = "fmt " Then
                                r.ReadBytes(8)
                                byteRate = r.ReadInt32()
                            ElseIf id = "data" Then
                                Return If(byteRate > 0, size / byteRate, 0)
                            End If
                            r.BaseStream.Position = start + size + (size And 1)
                        End While
                        Return 0
                    End If
                    Return r.BaseStream.Length / 16000
                End Using
            Catch ex As IOException
                Return 0
            End Try
        End Function

        Public Property name As String Implements IWMPMedia.name
        Public ReadOnly Property sourceURL As String Implements IWMPMedia.sourceURL
        Public ReadOnly Property duration As Double Implements IWMPMedia.duration

        Public ReadOnly Property durationString As String Implements IWMPMedia.durationString
            Get
                Return TimeSpan.FromSeconds(duration).ToString("mm\:ss")
            End Get
        End Property

        Public Function getItemInfo(attribute As String) As String Implements IWMPMedia.getItemInfo
            Dim value As String = Nothing
            Return If(info.TryGetValue(attribute, value), value, "")
        End Function

        Public Sub setItemInfo(attribute As String, value As String) Implements IWMPMedia.setItemInfo
            info(attribute) = value
        End Sub
    End Class

    Friend Class MediaList
        Implements IWMPPlaylist
        Private ReadOnly items As New List(Of IWMPMedia)
        Private ReadOnly info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(name As String)
            Me.name = name
        End Sub

        Public Property name As String Implements IWMPPlaylist.name

        Public ReadOnly Property count As Integer Implements IWMPPlaylist.count
            Get
                Return items.Count
            End Get
        End Property

        Public ReadOnly Property Item(index As Integer) As IWMPMedia Implements IWMPPlaylist.Item
            Get
                Return items(index)
            End Get
        End Property

        Public Sub appendItem(media As IWMPMedia) Implements IWMPPlaylist.appendItem
            items.Add(media)
        End Sub

        Public Sub removeItem(media As IWMPMedia) Implements IWMPPlaylist.removeItem
            items.Remove(media)
        End Sub

        Public Sub clear() Implements IWMPPlaylist.clear
            items.Clear()
        End Sub

        Public Function getItemInfo(attribute As String) As String Implements IWMPPlaylist.getItemInfo
            Dim value As String = Nothing
            Return If(info.TryGetValue(attribute, value), value, "")
        End Function

        Public Sub setItemInfo(attribute As String, value As String) Implements IWMPPlaylist.setItemInfo
            info(attribute) = value
        End Sub
    End Class

    ' The one CD drive, also its own collection. One burn, rip or erase at a time; a timer writes
    ' 1 MB a tick and copies each file when its bytes are done; a failed copy ends the job short of 100%.
    Friend Class CdromDrive
        Implements IWMPCdrom, IWMPCdromBurn, IWMPCdromRip, IWMPCdromCollection
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer
        Private WithEvents work As New Timer With {.Interval = 250}
        Private ReadOnly jobs As New Queue(Of Integer)
        Private source As IWMPPlaylist, total As Integer, burning As Boolean, written As Long
        Private tracks As IWMPPlaylist, trackFiles As String
        Private Const Capacity As Long = 737280000, CapacityTime As Integer = 4800

        Public Sub New(player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Shared Function Folder() As String
            Dim dir As String = Environment.GetEnvironmentVariable("DATAPRO_CDROM")
            If String.IsNullOrEmpty(dir) Then dir = Path.Combine(Path.GetTempPath(), "cdrom")
            Directory.CreateDirectory(dir)
            Return dir
        End Function

        ' The player's rip folder: the program has no way to set it.
        Public Shared Function RipFolder() As String
            Dim dir As String = Environment.GetEnvironmentVariable("DATAPRO_RIP")
            Return If(String.IsNullOrEmpty(dir), Path.Combine(Path.GetTempPath(), "rip"), dir)
        End Function

        Public ReadOnly Property driveSpecifier As String Implements IWMPCdrom.driveSpecifier
            Get
                Return Folder()
            End Get
        End Property

        ' The tracks are listed again only when the folder's files change, so info set on them stays.
        ' A file named "Track ..." is an unnamed track: it shows as Track and its number on the disc.
        Public ReadOnly Property Playlist As IWMPPlaylist Implements IWMPCdrom.Playlist
            Get
                Dim files As String() = Directory.GetFiles(Folder())
                Array.Sort(files)
                If tracks Is Nothing OrElse String.Join("|", files) <> trackFiles Then
                    tracks = New MediaList(Path.GetFileName(Folder()))
                    For i As Integer = 0 To files.Length - 1
                        Dim track As New MediaItem("wmpcd://0/" & (i + 1).ToString(), files(i))
                        If track.name.StartsWith("Track ", StringComparison.OrdinalIgnoreCase) Then track.name = "Track " & (i + 1).ToString()
                        tracks.appendItem(track)
                    Next
                    trackFiles = String.Join("|", files)
                End If
                Return tracks
            End Get
        End Property

        ''' <summary>
        ''' Nothing opens or moves here: the cached track list is dropped and a media-change event
        ''' is raised, where the real call ejects the disc from the drive.
        ''' </summary>
        Public Sub eject() Implements IWMPCdrom.eject
            tracks = Nothing
            player.OnMediaChange()
        End Sub

        Public Property burnState As WMPBurnState = WMPBurnState.wmpbsReady Implements IWMPCdromBurn.burnState
        Public Property burnProgress As Integer Implements IWMPCdromBurn.burnProgress
        Public Property burnPlaylist As IWMPPlaylist Implements IWMPCdromBurn.burnPlaylist
        Public Property ripState As WMPRipState Implements IWMPCdromRip.ripState
        Public Property ripProgress As Integer Implements IWMPCdromRip.ripProgress

        ''' <summary>
        ''' Burning copies each file unchanged into the drive folder under its own name, replacing a
        ''' file of that name, at 1 MB each 250 ms tick: a 5242880-byte file is copied on the fifth
        ''' tick, an empty one on the first.
        ''' </summary>
        Public Sub startBurn() Implements IWMPCdromBurn.startBurn
            If work.Enabled Then Return
            SetBurn(WMPBurnState.wmpbsPreparingToBurn)
            burnProgress = 0
            Start(burnPlaylist, True)
            SetBurn(WMPBurnState.wmpbsBurning)
        End Sub

        Public Sub stopBurn() Implements IWMPCdromBurn.stopBurn
            If burning AndAlso work.Enabled Then Finish()
        End Sub

        ''' <summary>
        ''' Deletes every file of the folder at once on the calling thread, where the real call
        ''' erases a rewritable disc in the drive.
        ''' </summary>
        Public Sub [erase]() Implements IWMPCdromBurn.erase
            If work.Enabled Then Return
            SetBurn(WMPBurnState.wmpbsErasing)
            For Each f As String In Directory.GetFiles(Folder())
                File.Delete(f)
            Next
            SetBurn(WMPBurnState.wmpbsStopped)
            player.OnMediaChange()
        End Sub

        ' Space in bytes and time in seconds of the disc: the files in the folder are its used part.
        Public Function getItemInfo(item As String) As String Implements IWMPCdromBurn.getItemInfo
            Dim used As Long = 0
            For Each f As String In Directory.GetFiles(Folder())
                used += New FileInfo(f).Length
            Next
            Select Case item.ToLower()
                Case "totalspace" : Return Capacity.ToString()
                Case "usedspace" : Return used.ToString()
                Case "freespace" : Return Math.Max(0, Capacity - used).ToString()
                Case "totaltime" : Return CapacityTime.ToString()
                Case "usedtime" : Return (CapacityTime * Math.Min(used, Capacity) \ Capacity).ToString()
                Case "freetime" : Return (CapacityTime * Math.Max(0, Capacity - used) \ Capacity).ToString()
            End Select
            Return ""
        End Function

        ''' <summary>
        ''' Tracks are copied unchanged, named by the track name with the source file's extension,
        ''' into the rip folder at the same 1 MB per tick; the real player encodes them into its
        ''' configured format.
        ''' </summary>
        Public Sub startRip() Implements IWMPCdromRip.startRip
            If work.Enabled Then Return
            ripState = WMPRipState.wmprsRipping
            ripProgress = 0
            Start(Playlist, False)
        End Sub

        Public Sub stopRip() Implements IWMPCdromRip.stopRip
            If Not burning AndAlso work.Enabled Then Finish()
        End Sub

        ''' <summary>
        ''' Always one drive: Item ignores its index and getByDriveSpecifier its argument, both
        ''' returning this drive, whereas the real collection lists the machine's drives.
        ''' </summary>
        Public ReadOnly Property count As Integer Implements IWMPCdromCollection.count
            Get
                Return 1
            End Get
        End Property

        Public Function Item(index As Integer) As IWMPCdrom Implements IWMPCdromCollection.Item
            Return Me
        End Function

        Public Function getByDriveSpecifier(driveSpecifier As String) As IWMPCdrom Implements IWMPCdromCollection.getByDriveSpecifier
            Return Me
        End Function

        Private Sub SetBurn(state As WMPBurnState)
            burnState = state
            player.OnBurnState(Me, state)
        End Sub

        ' Queues the items to copy: all of a burn list, the tracks flagged SelectedForRip of a rip.
        Private Sub Start(list As IWMPPlaylist, forBurn As Boolean)
            source = list
            burning = forBurn
            jobs.Clear()
            For i As Integer = 0 To If(list Is Nothing, 0, list.count) - 1
                If forBurn OrElse list.Item(i).getItemInfo("SelectedForRip").ToLower() = "true" Then
                    jobs.Enqueue(i)
                    If Not forBurn Then list.Item(i).setItemInfo("RipProgress", "0")
                End If
            Next
            total = jobs.Count
            written = 0
            If Not forBurn AndAlso total > 0 Then list.setItemInfo("CurrentRipTrackIndex", jobs.Peek().ToString())
            work.Start()
        End Sub

        Private Sub work_Tick(sender As Object, e As EventArgs) Handles work.Tick
            Dim part As Double = 0
            If jobs.Count > 0 Then
                Dim media As IWMPMedia = source.Item(jobs.Peek())
                Dim file As String = If(TryCast(media, MediaItem)?.file, media.sourceURL)
                Dim target As String = If(burning, Folder(), RipFolder())
                Try
                    Dim size As Long = New FileInfo(file).Length
                    written += 1048576
                    If written >= size Then
                        Directory.CreateDirectory(target)
                        IO.File.Copy(file, Path.Combine(target, If(burning, MediaItem.LastPart(file), media.name & Path.GetExtension(file))), True)
                        jobs.Dequeue()
                        written = 0
                        If Not burning Then media.setItemInfo("RipProgress", "100")
                        If Not burning AndAlso jobs.Count > 0 Then source.setItemInfo("CurrentRipTrackIndex", jobs.Peek().ToString())
                    Else
                        part = written / size
                        If Not burning Then media.setItemInfo("RipProgress", CInt(part * 100).ToString())
                    End If
                Catch ex As Exception
                    If burning Then player.OnBurnError(ex.HResult)
                    Finish()
                    Return
                End Try
            End If
            Dim done As Integer = If(total = 0, 100, CInt(Math.Floor((total - jobs.Count + part) * 100 / total)))
            If burning Then
                burnProgress = done
                SetBurn(burnState)
            Else
                ripProgress = done
            End If
            If jobs.Count = 0 Then Finish()
        End Sub

        Private Sub Finish()
            work.Stop()
            jobs.Clear()
            If burning Then
                SetBurn(WMPBurnState.wmpbsStopped)
                player.OnMediaChange()
            Else
                ripState = WMPRipState.wmprsStopped
            End If
        End Sub
    End Class

End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer
    End Class

    Public Class _WMPOCXEvents_OpenStateChangeEvent
        Public newState As Integer
    End Class

    ''' <summary>
    ''' Carries no fields, while the real click event passes the button, shift state and position.
    ''' </summary>
    Public Class _WMPOCXEvents_ClickEvent
    End Class

    ''' <summary>
    ''' Lacks the nShiftState field that the real event also passes.
    ''' </summary>
    Public Class _WMPOCXEvents_MouseDownEvent
        Public nButton, fX, fY As Integer
    End Class

    ''' <summary>
    ''' Carries no fields; the real event passes button, shift state and position.
    ''' </summary>
    Public Class _WMPOCXEvents_MouseUpEvent
    End Class

    ''' <summary>
    ''' Carries no fields; the real event passes button, shift state and position.
    ''' </summary>
    Public Class _WMPOCXEvents_MouseMoveEvent
    End Class

    Public Class _WMPOCXEvents_ModeChangeEvent
    End Class

    Public Class _WMPOCXEvents_CdromBurnStateChangeEvent
        Public pCdromBurn As IWMPCdromBurn
        Public wmpbs As WMPBurnState
    End Class

    Public Class _WMPOCXEvents_CdromBurnErrorEvent
        Public hrError As Integer
    End Class

    Public Class _WMPOCXEvents_CdromMediaChangeEvent
        Public cdromNum As Integer
    End Class

    ' The control is also its own Ctlcontrols and settings.
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize, IWMPControls3, IWMPSettings

        Public Event PlayStateChange(sender As Object, e As _WMPOCXEvents_PlayStateChangeEvent)
        Public Event OpenStateChange(sender As Object, e As _WMPOCXEvents_OpenStateChangeEvent)
        Public Event ClickEvent(sender As Object, e As _WMPOCXEvents_ClickEvent)
        Public Event MouseDownEvent(sender As Object, e As _WMPOCXEvents_MouseDownEvent)
        Public Event MouseUpEvent(sender As Object, e As _WMPOCXEvents_MouseUpEvent)
        Public Event MouseMoveEvent(sender As Object, e As _WMPOCXEvents_MouseMoveEvent)
        Public Event ModeChange(sender As Object, e As _WMPOCXEvents_ModeChangeEvent)
        Public Event CdromBurnStateChange(sender As Object, e As _WMPOCXEvents_CdromBurnStateChangeEvent)
        Public Event CdromBurnError(sender As Object, e As _WMPOCXEvents_CdromBurnErrorEvent)
        Public Event CdromMediaChange(sender As Object, e As _WMPOCXEvents_CdromMediaChangeEvent)

        Private media As IWMPMedia, list As IWMPPlaylist, drive As CdromDrive
        Private stateNow As WMPPlayState, position As Double, since As DateTime
        ' Ends the item when its time is up.
        Private WithEvents clock As New Timer With {.Interval = 250}
        Private ReadOnly modes As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly rng As New Random()

        ''' <summary>
        ''' Designer state is kept but never applied, unlike the real control, which restores its
        ''' properties from it.
        ''' </summary>
        Public Property OcxState As AxHost.State
        Public Property enableContextMenu As Boolean = True
        Public Property uiMode As String = "full"
        ''' <summary>
        ''' Stored only: setting it does not enlarge the control, nor do uiMode and
        ''' enableContextMenu change what is shown, unlike the real control.
        ''' </summary>
        Public Property fullScreen As Boolean

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property URL As String
            Get
                Return If(media Is Nothing, "", media.sourceURL)
            End Get
            Set(value As String)
                Dim newList As New MediaList("")
                newList.appendItem(New MediaItem(value))
                currentPlaylist = newList
            End Set
        End Property

        Public ReadOnly Property playState As WMPPlayState
            Get
                Return stateNow
            End Get
        End Property

        Public ReadOnly Property Ctlcontrols As IWMPControls
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property settings As IWMPSettings
            Get
                Return Me
            End Get
        End Property

        Public Property currentMedia As IWMPMedia
            Get
                Return media
            End Get
            Set(value As IWMPMedia)
                Open(value)
            End Set
        End Property

        Public Property currentPlaylist As IWMPPlaylist
            Get
                Return list
            End Get
            Set(value As IWMPPlaylist)
                list = value
                Open(If(value Is Nothing OrElse value.count = 0, Nothing, value.Item(0)))
            End Set
        End Property

        ''' <summary>
        ''' The url is ignored and the list starts empty, whereas the real player opens the playlist
        ''' found at a url that is given.
        ''' </summary>
        Public Function newPlaylist(name As String, url As String) As IWMPPlaylist
            Return New MediaList(name)
        End Function

        Public Function newMedia(url As String) As IWMPMedia
            Return New MediaItem(url)
        End Function

        Public ReadOnly Property cdromCollection As IWMPCdromCollection
            Get
                If drive Is Nothing Then drive = New CdromDrive(Me)
                Return drive
            End Get
        End Property

        ' Loads an item; it plays if autoStart is on or something was playing.
        Private Sub Open(item As IWMPMedia, Optional go As Boolean = False)
            go = go OrElse autoStart OrElse stateNow = WMPPlayState.wmppsPlaying
            media = item
            Seek(0)
            ' Only this one open-state change is raised and play state goes straight to Playing or
            ' Ready, whereas the real control passes through several open and play states while it
            ' loads media.
            RaiseEvent OpenStateChange(Me, New _WMPOCXEvents_OpenStateChangeEvent With {.newState = 13})
            SetState(If(item IsNot Nothing AndAlso go, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsReady))
        End Sub

        ' The position moves with the clock: at the rate while playing, five times faster scanning.
        Private Function Speed() As Double
            Select Case stateNow
                Case WMPPlayState.wmppsPlaying : Return rate
                Case WMPPlayState.wmppsScanForward : Return 5
                Case WMPPlayState.wmppsScanReverse : Return -5
            End Select
            Return 0
        End Function

        Private Function Pos() As Double
            Return Math.Max(0, position + (DateTime.Now - since).TotalSeconds * Speed())
        End Function

        Private Sub Seek(value As Double)
            position = Math.Max(0, value)
            since = DateTime.Now
        End Sub

        Private Sub SetState(state As WMPPlayState)
            position = Pos()
            since = DateTime.Now
            stateNow = state
            clock.Enabled = Speed() <> 0
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent With {.newState = state})
        End Sub

        ' At the end of an item: media ended, then the next item plays, or the player stops after the last.
        Private Sub clock_Tick(sender As Object, e As EventArgs) Handles clock.Tick
            If media Is Nothing OrElse media.duration <= 0 OrElse Pos() < media.duration Then Return
            Seek(media.duration)
            SetState(WMPPlayState.wmppsMediaEnded)
            Dim i As Integer = -1
            For k As Integer = 0 To If(list Is Nothing, 0, list.count) - 1
                If list.Item(k) Is media Then i = k
            Next
            If list IsNot Nothing AndAlso (getMode("shuffle") OrElse getMode("loop") OrElse i + 1 < list.count) Then
                SetState(WMPPlayState.wmppsTransitioning)
                MoveBy(1, True)
            Else
                Seek(0)
                SetState(WMPPlayState.wmppsStopped)
            End If
        End Sub

        ' Moves through the current playlist, at random with shuffle, wrapping round with loop.
        Private Sub MoveBy(steps As Integer, Optional go As Boolean = False)
            If list Is Nothing OrElse list.count = 0 Then Return
            Dim i As Integer = -1
            For k As Integer = 0 To list.count - 1
                If list.Item(k) Is media Then i = k
            Next
            i = If(getMode("shuffle"), rng.Next(list.count), i + steps)
            If getMode("loop") Then i = (i + list.count) Mod list.count
            If i >= 0 AndAlso i < list.count Then Open(list.Item(i), go)
        End Sub

        Private Property currentItem As IWMPMedia Implements IWMPControls.currentItem
            Get
                Return media
            End Get
            Set(value As IWMPMedia)
                Open(value)
            End Set
        End Property

        Private Property currentPosition As Double Implements IWMPControls.currentPosition
            Get
                Return Pos()
            End Get
            Set(value As Double)
                Seek(value)
            End Set
        End Property

        Private ReadOnly Property currentPositionString As String Implements IWMPControls.currentPositionString
            Get
                Return If(media Is Nothing, "", TimeSpan.FromSeconds(Pos()).ToString("mm\:ss"))
            End Get
        End Property

        ''' <summary>
        ''' The name of the control asked about is ignored: every control counts as available while
        ''' an item is loaded, and none otherwise, where the real call answers for each control,
        ''' such as next or previous, on its own.
        ''' </summary>
        Private Function isAvailable(item As String) As Boolean Implements IWMPControls.isAvailable
            Return media IsNot Nothing
        End Function

        Private Sub play() Implements IWMPControls.play
            If media Is Nothing AndAlso list IsNot Nothing AndAlso list.count > 0 Then media = list.Item(0)
            If media IsNot Nothing Then SetState(WMPPlayState.wmppsPlaying)
        End Sub

        Private Sub pause() Implements IWMPControls.pause
            If media IsNot Nothing Then SetState(WMPPlayState.wmppsPaused)
        End Sub

        Private Sub [stop]() Implements IWMPControls.stop
            Seek(0)
            SetState(WMPPlayState.wmppsStopped)
        End Sub

        Private Sub [next]() Implements IWMPControls.next
            MoveBy(1)
        End Sub

        Private Sub previous() Implements IWMPControls.previous
            MoveBy(-1)
        End Sub

        Private Sub fastForward() Implements IWMPControls.fastForward
            If media IsNot Nothing Then SetState(WMPPlayState.wmppsScanForward)
        End Sub

        Private Sub fastReverse() Implements IWMPControls.fastReverse
            If media IsNot Nothing Then SetState(WMPPlayState.wmppsScanReverse)
        End Sub

        Private Property autoStart As Boolean = True Implements IWMPSettings.autoStart
        Private Property balance As Integer Implements IWMPSettings.balance
        Private Property volume As Integer = 50 Implements IWMPSettings.volume
        Private Property mute As Boolean Implements IWMPSettings.mute
        Private Property rate As Double = 1 Implements IWMPSettings.rate

        Private Sub setMode(mode As String, value As Boolean) Implements IWMPSettings.setMode
            modes(mode) = value
            RaiseEvent ModeChange(Me, New _WMPOCXEvents_ModeChangeEvent())
        End Sub

        Private Function getMode(mode As String) As Boolean Implements IWMPSettings.getMode
            Dim value As Boolean
            modes.TryGetValue(mode, value)
            Return value
        End Function

        Friend Sub OnBurnState(burn As IWMPCdromBurn, state As WMPBurnState)
            RaiseEvent CdromBurnStateChange(Me, New _WMPOCXEvents_CdromBurnStateChangeEvent With {.pCdromBurn = burn, .wmpbs = state})
        End Sub

        Friend Sub OnBurnError(hrError As Integer)
            RaiseEvent CdromBurnError(Me, New _WMPOCXEvents_CdromBurnErrorEvent With {.hrError = hrError})
        End Sub

        Friend Sub OnMediaChange()
            RaiseEvent CdromMediaChange(Me, New _WMPOCXEvents_CdromMediaChangeEvent With {.cdromNum = 0})
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, New _WMPOCXEvents_ClickEvent())
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim button As Integer = If(e.Button = MouseButtons.Right, 2, If(e.Button = MouseButtons.Middle, 4, 1))
            RaiseEvent MouseDownEvent(Me, New _WMPOCXEvents_MouseDownEvent With {.nButton = button, .fX = e.X, .fY = e.Y})
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            RaiseEvent MouseUpEvent(Me, New _WMPOCXEvents_MouseUpEvent())
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            RaiseEvent MouseMoveEvent(Me, New _WMPOCXEvents_MouseMoveEvent())
        End Sub
    End Class

End Namespace
