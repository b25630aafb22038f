Imports System.Runtime.InteropServices

Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ' The palette values this part of InitializeComponent set are lost, so it stays empty.
    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
    End Sub

    ''' <summary>
    ''' The data block of a WM_COPYDATA message, as SetMusicInfo fills it.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure COPYDATASTRUCT
        Public dwData As Integer
        Public cbData As Integer
        Public lpData As Integer
    End Structure

    ''' <summary>
    ''' Seconds as m:ss, e.g. 95 gives 1:35.
    ''' </summary>
    Public Function TimeString(ByVal Seconds As Double) As String
        Dim whole As Integer = CInt(Math.Floor(Seconds))
        Return (whole \ 60) & ":" & (whole Mod 60).ToString("00")
    End Function

    ''' <summary>
    ''' Reads the file's tags, shows the track and its cover art, and plays it. A start switch such as
    ''' /skipnetcheck, or a missing file, opens nothing; a stream address goes to the engine.
    ''' </summary>
    Public Sub OpnFile(ByVal FilePath As String)
        If Not IO.File.Exists(FilePath) AndAlso Not FilePath.Contains("://") Then Return
        ' A file opened by hand ends Open Folder's play; PlayNextInFolder sets it again.
        PlayFolder = False
        Try
            InfoTag = TagLib.File.Create(FilePath)
        Catch ex As Exception
            InfoTag = Nothing
        End Try
        Song = New BasicSongData
        Dim cover As Image = Nothing
        If InfoTag IsNot Nothing Then
            Song.Artist = InfoTag.Tag.FirstPerformer
            Song.TrackName = InfoTag.Tag.Title
            Song.Album = InfoTag.Tag.Album
            Song.TrackNumber = InfoTag.Tag.Track
            Song.LengthInSeconds = InfoTag.Properties.Duration.TotalSeconds
            If InfoTag.Tag.Pictures.Length > 0 Then
                Try
                    cover = Image.FromStream(New IO.MemoryStream(InfoTag.Tag.Pictures(0).Data.Data))
                Catch ex As Exception
                End Try
            End If
        End If
        Song.UnixTimestampTrackStartedPlaying = LastfmScrobbler.GetUnixTimeSpamp(Now)
        If String.IsNullOrEmpty(Song.TrackName) Then Song.TrackName = IO.Path.GetFileNameWithoutExtension(FilePath)
        tagPlayer.Text = If(String.IsNullOrEmpty(Song.Artist), Song.TrackName, Song.Artist & " - " & Song.TrackName)
        tagFilename.Text = IO.Path.GetFileName(FilePath)
        tagTime.Text = TimeString(0) & " / " & TimeString(Song.LengthInSeconds)
        tagFilename.Visible = My.Settings.MediaInfo
        tagTime.Visible = My.Settings.MediaInfo
        tagArt.Image = If(cover, noCoverArt)
        niCoverart.Image = tagArt.Image
        ctlPlayer.Load(FilePath)
        ctlPlayer.Play()
        SetMusicInfo(Song.Artist, Song.Album, Song.TrackName)
        If My.Settings.LastFM Then LastfmScrobbler.SendNowPlayingNotification(Song)
    End Sub

    ''' <summary>
    ''' Stops the engine; the StateChanged handler resets the controls when it reports Stopped.
    ''' </summary>
    Public Sub StopEvent()
        ctlPlayer.Stop()
    End Sub

    ''' <summary>
    ''' Mutes, or restores the volume the slider shows.
    ''' </summary>
    Private Sub btnMute2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMute2.Click
        If MuteCheck = 0 Then
            MuteCheck = 1
            ctlPlayer.Audio.Volume = 0
            btnMute2.Image = My.Resources.resSound_none
        Else
            MuteCheck = 0
            trackVolume_Scroll(trackVolume, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Applies My.Settings.Theme as frmOptions' theme list does; an unknown name changes nothing.
    ''' SaveSettings also stores the settings.
    ''' </summary>
    Public Sub SetTheme(ByVal SaveSettings As Boolean)
        Select Case My.Settings.Theme
            Case "Default"
                KryptonManager.GlobalPalette = ThemeWhite
                noCoverArt = My.Resources.resNocoverartblack
            Case "NewBlue"
                KryptonManager.GlobalPalette = ComponentFactory.Krypton.Toolkit.KryptonManager.PaletteSparkleBlue
                noCoverArt = My.Resources.resNocoverartwhite
            Case "IceBlue"
                KryptonManager.GlobalPalette = ComponentFactory.Krypton.Toolkit.KryptonManager.PaletteOffice2007Blue
                noCoverArt = My.Resources.resNocoverartblack
            Case "Graphite"
                KryptonManager.GlobalPalette = ComponentFactory.Krypton.Toolkit.KryptonManager.PaletteOffice2007Black
                noCoverArt = My.Resources.resNocoverartwhite
            Case "Graphite 2010"
                KryptonManager.GlobalPalette = ComponentFactory.Krypton.Toolkit.KryptonManager.PaletteOffice2010Black
                noCoverArt = My.Resources.resNocoverartwhite
            Case "Purple"
                KryptonManager.GlobalPalette = ThemePurple
                noCoverArt = My.Resources.resNocoverartblack
            Case "Classic"
                KryptonManager.GlobalPalette = ComponentFactory.Krypton.Toolkit.KryptonManager.PaletteProfessionalSystem
                noCoverArt = My.Resources.resNocoverartblack
            Case Else
                Return
        End Select
        tabPlayer.BackColor = Color.Transparent
        If ctlPlayer Is Nothing OrElse ctlPlayer.State <> VideoLan.VlcState.Playing Then
            tagArt.Image = noCoverArt
            niCoverart.Image = noCoverArt
        End If
        If SaveSettings Then My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Loads the pending scrobbles unless they are already in memory (a sign-in from Options keeps
    ''' the queue), then signs in with the stored user and password value.
    ''' </summary>
    Public Sub LastfmHandshake()
        If LastfmScrobbler.ScrobblingCache Is Nothing Then LastfmScrobbler.DesSerializarScrobblingCache()
        LastfmScrobbler.Handshake(My.Settings.LastFMUsr, My.Settings.LastFMPassword, HardFailure)
    End Sub

    ''' <summary>
    ''' Shows the scrobbler's log; the scrobbler raises this from any thread.
    ''' </summary>
    Public Sub ScrobblingEnded()
        If InvokeRequired Then
            BeginInvoke(New MethodInvoker(AddressOf ScrobblingEnded))
        Else
            rtbLFL.Text = LastfmScrobbler.Log
        End If
    End Sub
End Class
