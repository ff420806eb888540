' Stand-in for the Windows Media Player control and its COM interfaces (WMPLib, AxWMPLib): a player that keeps its state without sound, and one CD drive that is a folder (DATAPRO_CDROM, else "cdrom" in the temp folder).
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

    ' A file or address; its length is not read, so duration is 0.
    Friend Class MediaItem
        Implements IWMPMedia
        Private ReadOnly info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(url As String)
            sourceURL = url
            name = Path.GetFileNameWithoutExtension(url)
        End Sub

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

    ' The one CD drive, also its own collection. One burn, rip or erase at a time; a timer copies
    ' one file a tick, and a failed copy ends the job short of 100%.
    Friend Class CdromDrive
        Implements IWMPCdrom, IWMPCdromBurn, IWMPCdromRip, IWMPCdromCollection
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer
        Private WithEvents work As New Timer With {.Interval = 200}
        Private ReadOnly jobs As New Queue(Of Integer)
        Private source As IWMPPlaylist, total As Integer, burning As Boolean
        Private tracks As IWMPPlaylist, trackFiles As String

        Public Sub New(player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Shared Function Folder() As String
            Dim dir As String = Environment.GetEnvironmentVariable("DATAPRO_CDROM")
            If String.IsNullOrEmpty(dir) Then dir = Path.Combine(Path.GetTempPath(), "cdrom")
            Directory.CreateDirectory(dir)
            Return dir
        End Function

        ' Nothing sets a rip folder, so rips go here.
        Public Shared ReadOnly RipFolder As String = Path.Combine(Path.GetTempPath(), "rip")

        Public ReadOnly Property driveSpecifier As String Implements IWMPCdrom.driveSpecifier
            Get
                Return Folder()
            End Get
        End Property

        ' The tracks are listed again only when the folder's files change, so info set on them stays.
        Public ReadOnly Property Playlist As IWMPPlaylist Implements IWMPCdrom.Playlist
            Get
                Dim files As String() = Directory.GetFiles(Folder())
                Array.Sort(files)
                If tracks Is Nothing OrElse String.Join("|", files) <> trackFiles Then
                    tracks = New MediaList(Path.GetFileName(Folder()))
                    For Each f As String In files
                        tracks.appendItem(New MediaItem(f))
                    Next
                    trackFiles = String.Join("|", files)
                End If
                Return tracks
            End Get
        End Property

        Public Sub eject() Implements IWMPCdrom.eject
            tracks = Nothing
            player.OnMediaChange()
        End Sub

        Public Property burnState As WMPBurnState = WMPBurnState.wmpbsReady Implements IWMPCdromBurn.burnState
        Public Property burnProgress As Integer Implements IWMPCdromBurn.burnProgress
        Public Property burnPlaylist As IWMPPlaylist Implements IWMPCdromBurn.burnPlaylist
        Public Property ripState As WMPRipState Implements IWMPCdromRip.ripState
        Public Property ripProgress As Integer Implements IWMPCdromRip.ripProgress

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

        Public Sub [erase]() Implements IWMPCdromBurn.erase
            If work.Enabled Then Return
            SetBurn(WMPBurnState.wmpbsErasing)
            For Each f As String In Directory.GetFiles(Folder())
                File.Delete(f)
            Next
            SetBurn(WMPBurnState.wmpbsStopped)
            player.OnMediaChange()
        End Sub

        Public Sub startRip() Implements IWMPCdromRip.startRip
            If work.Enabled Then Return
            ripState = WMPRipState.wmprsRipping
            ripProgress = 0
            Start(Playlist, False)
        End Sub

        Public Sub stopRip() Implements IWMPCdromRip.stopRip
            If Not burning AndAlso work.Enabled Then Finish()
        End Sub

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
            If Not forBurn AndAlso total > 0 Then list.setItemInfo("CurrentRipTrackIndex", jobs.Peek().ToString())
            work.Start()
        End Sub

        Private Sub work_Tick(sender As Object, e As EventArgs) Handles work.Tick
            If jobs.Count > 0 Then
                Dim media As IWMPMedia = source.Item(jobs.Dequeue())
                Dim target As String = If(burning, Folder(), RipFolder)
                Try
                    Directory.CreateDirectory(target)
                    File.Copy(media.sourceURL, Path.Combine(target, Path.GetFileName(media.sourceURL)), True)
                Catch ex As Exception
                    If burning Then player.OnBurnError(ex.HResult)
                    Finish()
                    Return
                End Try
                If Not burning Then media.setItemInfo("RipProgress", "100")
                If Not burning AndAlso jobs.Count > 0 Then source.setItemInfo("CurrentRipTrackIndex", jobs.Peek().ToString())
            End If
            Dim done As Integer = If(total = 0, 100, (total - jobs.Count) * 100 \ total)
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

    Public Class _WMPOCXEvents_ClickEvent
    End Class

    Public Class _WMPOCXEvents_MouseDownEvent
        Public nButton, fX, fY As Integer
    End Class

    Public Class _WMPOCXEvents_MouseUpEvent
    End Class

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
        Private stateNow As WMPPlayState, position As Double
        Private ReadOnly modes As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly rng As New Random()

        Public Property OcxState As AxHost.State
        Public Property enableContextMenu As Boolean = True
        Public Property uiMode As String = "full"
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
        Private Sub Open(item As IWMPMedia)
            Dim go As Boolean = autoStart OrElse stateNow = WMPPlayState.wmppsPlaying
            media = item
            position = 0
            RaiseEvent OpenStateChange(Me, New _WMPOCXEvents_OpenStateChangeEvent With {.newState = 13})
            SetState(If(item IsNot Nothing AndAlso go, WMPPlayState.wmppsPlaying, WMPPlayState.wmppsReady))
        End Sub

        Private Sub SetState(state As WMPPlayState)
            stateNow = state
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent With {.newState = state})
        End Sub

        ' Moves through the current playlist, at random with shuffle, wrapping round with loop.
        Private Sub MoveBy(steps As Integer)
            If list Is Nothing OrElse list.count = 0 Then Return
            Dim i As Integer = -1
            For k As Integer = 0 To list.count - 1
                If list.Item(k) Is media Then i = k
            Next
            i = If(getMode("shuffle"), rng.Next(list.count), i + steps)
            If getMode("loop") Then i = (i + list.count) Mod list.count
            If i >= 0 AndAlso i < list.count Then Open(list.Item(i))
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
                Return position
            End Get
            Set(value As Double)
                position = Math.Max(0, value)
            End Set
        End Property

        Private ReadOnly Property currentPositionString As String Implements IWMPControls.currentPositionString
            Get
                Return If(media Is Nothing, "", TimeSpan.FromSeconds(position).ToString("mm\:ss"))
            End Get
        End Property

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
            position = 0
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
