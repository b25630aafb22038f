' Drives the main player window: startup configuration, reactions to the media engine's events,
' and the handlers behind its buttons and tray menu items. frmMain_Load runs first and must finish
' before any playback handler is reached. It creates the engine and the ctlPlayer every handler
' below uses, then subscribes to the engine's events. Engine events arrive off the UI thread and
' are re-posted with BeginInvoke before any control is touched. VlcPlayer_StateChanged keeps the
' play/pause captions, images, progress bar, taskbar buttons and form size in step with the engine
' state. The update check started in Load finishes in wbAutoUpdate_Navigated, which compares
' versions with IsNewerVersion.
Imports System.Security.Cryptography
Imports System.IO
Imports System.Math
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports JCS.Components.NeroBar
Imports System.Threading
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports AudioEndPoint


Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "EventHandles"
    ''' <summary>
    ''' Runs the startup steps in a fixed order: settings upgrade, engine and player creation,
    ''' network and update checks, adverts, tray and taskbar setup, command-line modes, tab removal,
    ''' open-dialog setup, the scrobbler, and finally opening a file passed on the command line. The
    ''' engine is created before anything that might call OpnFile or touch ctlPlayer.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Update Settings file if option is enabled
        'This is necessary because settings are lost when you update the program thus the program will revert to an older set of settings defeating the feature of saving settings
        Try
            ' The upgrade runs only while the flag is set. LastUpdate is stamped only when Upgrade
            ' succeeds.
            If My.Settings.CallSettingsUpgrade = True Then
                My.Settings.Upgrade()
                My.Settings.CallSettingsUpgrade = False
                My.Settings.LastUpdate = SystemTD
            End If

        Catch ex As Exception
            ' On failure the user is told that settings will not carry over, and loading then goes
            ' on.
            ExceptionHandling.HandledExceptionManager.ShowDialog("RenreLin Cyravo could not update it's settings file this is because you computer does not have the Microsoft .NET SP1 update" _
                                               , "When you update RenreLin Cyravo it will not retain it's settings" _
                                               , "Please visit http://microsoft.com/net to download and update to the latest version of Microsoft .NET", ex)
        Finally
            ' Clearing the flag in Finally means a failed upgrade is not tried again on every
            ' launch. The cleared flag is written to disk by My.Settings.Save at the end of Load.
            My.Settings.CallSettingsUpgrade = False
        End Try
        'Start of VLC Code
        Dim ocdsConfig As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\" & My.Application.Info.CompanyName & "\" & My.Application.Info.AssemblyName & "\OCDS.cfg"
        ' The engine reads and, through --save-config, writes its options in a per-user file at
        ' AppData\CompanyName\AssemblyName\OCDS.cfg.
        Dim vlcSettings() As String = New String() {"--audio-visual=none", "--no-one-instance", "--no-loop", "--no-drop-late-frames", "--disable-screensaver", _
                                                   "--no-spu", "--no-osd", "--no-sub-autodetect-file", "--config=" & ocdsConfig, "--save-config"}
        ' The engine is given the program's own folder as its path, so starting the program
        ' from another directory does not change where it looks.
        Vlc = New VideoLan.VideoLanClient(My.Application.Info.DirectoryPath, vlcSettings)
        ' The player draws into pbPlayer's window handle. The three handlers are attached before
        ' any media is opened, so the first state and position changes are not missed.
        ctlPlayer = Vlc.NewMediaPlayer(pbPlayer.Handle)
        AddHandler ctlPlayer.TimeChanged, AddressOf VlcPlayer_TimeChanged
        AddHandler ctlPlayer.PositionChanged, AddressOf VlcPlayer_PositionChanged
        AddHandler ctlPlayer.StateChanged, AddressOf VlcPlayer_StateChanged
        'End of Vlc code

        'Check for Internet conection
        If My.Application.CommandLineArgs.Contains("/skipnetcheck") Then
            'I dont have to do anything
        ElseIf NetworkCheck = False Then
            ' Shown modally, so loading waits for this form to close. The /skipnetcheck switch
            ' bypasses it completely.
            frmInternetload.ShowDialog()
        End If
        'Autoupdate
        'Checks to see if the interval has elapsed since the last update check
        Dim nextCheckDue = My.Settings.LastUpdate + My.Settings.UpdateInterval
        'Installs updates
        If My.Settings.AutoUpdate = True AndAlso nextCheckDue <= SystemTD AndAlso CheckConn.IsConnected = True Then
            ' The request is sent only when auto-update is on, LastUpdate plus UpdateInterval has
            ' been reached, and CheckConn reports a connection. The random id (1000000 to
            ' 999999998, because Random.Next excludes its upper bound) makes each request URL
            ' differ. The reply is handled in wbAutoUpdate_Navigated.
            wbAutoUpdate.Navigate("http://update.example/player/update/version/?id=" & RandomClass.Next(1000000, 999999999))
        End If

        'Get HTML Adverts 
        If My.Settings.AdvertDisable = False And NetworkCheck = True Then
            ' The advert box on both this form and frmAbout is shown or hidden together.
            pbAdvert.Visible = True
            frmAbout.pbAdvert.Visible = True
            ' The image and its link are fetched with separate requests, each with its own random
            ' id. The one image is then shared by both forms.
            AdvertImage = GetAdvert("http://download.example/player/promo/player.mimg?id=" & RandomClass.Next(1000000, 999999999))
            AdvertURL = GetAdvertUrl("http://download.example/player/promo/player.mtext?id=" & RandomClass.Next(1000000, 999999999))
            pbAdvert.Image = AdvertImage
            frmAbout.pbAdvert.Image = AdvertImage

        Else
            ' With adverts disabled or no network, both advert boxes stay hidden.
            pbAdvert.Visible = False
            frmAbout.pbAdvert.Visible = False
        End If
        If Not My.Settings.MediaRemote Then
            ' The tray icon niControl is visible exactly when MediaRemote is set.
            niControl.Visible = False
        ElseIf My.Settings.MediaRemote Then
            niControl.Visible = True
        End If


        If isWindows7() = True And My.Settings.Windows7 = True Then
            ' Thumbnail buttons are added only on Windows 7 with the Windows7 setting on. The same
            ' two-part test guards every taskbar call in this file.
            TaskbarManager.Instance.ThumbnailToolbars.AddButtons(Me.Handle, w7.buttonOpen, w7.buttonPlay, w7.buttonStop)
        End If

        SetTheme(False)
        ' The main form stays loaded but hidden and disabled while the other form is shown.
        ' ShowInTaskbar goes before Minimized: Mono recreates a minimized window for it and, with no window manager, waits forever.
        If My.Application.CommandLineArgs.Contains("/eac") Then
            niControl.Visible = False
            Me.ShowInTaskbar = False
            Me.WindowState = FormWindowState.Minimized
            Me.Enabled = False
            Me.Visible = False
            ' Because of the ElseIf, /eac wins when both /eac and /mmr are given.
            frmEAC.Show()
        ElseIf My.Application.CommandLineArgs.Contains("/mmr") Then
            'Disable normal ui
            niControl.Visible = False
            ' The same hide-and-disable sequence as the /eac branch, in the same order.
            Me.ShowInTaskbar = False
            Me.WindowState = FormWindowState.Minimized
            Me.Enabled = False
            Me.Visible = False
            ' Load the mywnmusicfrontend
            frmMywnMusicStreamer.Show()
        End If

        'Remove tabs form tab Control
        If Not My.Settings.Lyrics Then
            ' Removed tabs are gone for the whole session, so their Enter events never fire.
            ' Turning a setting back on takes effect only at the next launch.
            tabcMain.Controls.Remove(tabLyrics)
        End If
        If Not My.Settings.TabHome Then
            tabcMain.Controls.Remove(tabHome)
        End If
        If Not My.Settings.TabPodcasts Then
            tabcMain.Controls.Remove(tabPodcasts)
        End If
        If Not My.Settings.TabYouTube Then
            tabcMain.Controls.Remove(tabYouTube)
        End If
        imgStreamimg.Visible = False
        ' Loads the podcasts page even when the Podcasts tab was just removed.
        wbPodcasts.Navigate("http://media.example/podcasts")


        'Open File
        Try
            ' Three levels of fallback: My Music, then My Documents, then the root of drive C, for
            ' profiles where a special folder cannot be resolved.
            diaOpenFile.InitialDirectory = FileIO.SpecialDirectories.MyMusic
            'Music
        Catch ex As Exception
            Try
                diaOpenFile.InitialDirectory = FileIO.SpecialDirectories.MyDocuments
                'Pc settings might give me an error on this next line so Errorhandle
            Catch ex2 As Exception
                diaOpenFile.InitialDirectory = "C:\"
            End Try

        End Try

        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        ' Relative paths, such as the updater path in btnUpdates_Click, depend on that directory.
        diaOpenFile.RestoreDirectory = True
        ' Entries come in description|pattern pairs, and one entry may hold several patterns
        ' separated by semicolons. "All Files" comes first, so it is the default filter while
        ' FilterIndex keeps its default of 1.
        diaOpenFile.Filter = "All Files|*.*|OgO (*.ogo, *.ogoap, *.ogovp, " _
        & "*.ogop, *.ogoas)|*.ogo;*.ogoap;*.ogovp;*.ogop;*.ogoas|" _
        & "AVI (*.avi)|*.avi|MPEG (*.mpg, *.mpeg)|*.mpg;*.mpeg|mp3 (*.mp3)|*.mp3|MOV (*.mov)|*.mov|" _
        & "Flash video (*.flv)|*.flv|MPEG-4 Audio (*.m4a, *.m4b, *.m4p)|*.m4a;*.m4b;*.m4p|" _
        & "MPEG-4 (*.mp4)|*.mp4|NSV (*.nsv)|*.nsv|OGM (*.ogm)|*.ogm|Ogg (*.ogg)|*.ogg|" _
        & "PVA (*.pva)|*.pva|RealMedia (*.rm, *.ram, *.ra)|*.rm;*.ram;*.ra|WAV (*.wav)|*.wav|" _
        & "AAC (*.aac)|*.aac|AIFF (*.aiff)|*.aiff|ASF (*.asf)|*.asf|AU (*.au)|*.au|DTS (*.dts)|*.dts|" _
        & "Matroska (*.mkv, *.mka, *.mks)|*.mkv;*.mka;*.mks|Flac audio (.flac)|*.flac|" _
        & "DivX (.divx)|*.divx|WMV (.wmv)|*.wmv|WMA (*.wma)|*.wma|3gpp (*.3g, *.3gp, *.3gpp)|*.3g;*.3gp;*.3gpp|" _
        & "DV (*.dv)|*.dv|ac3/a52 (*.ac3, *.a52)|*.ac3;*.a52|XviD (*.xvid)|*.xvid|" _
        & "Misc. (*.pspmc, *.phonem, *.pvpvc, *.avlac)|*.pspmc;*.phonem;*.pvpvc;*.avlac"
        diaOpenFile.Title = "Open File - RenreLin Cyravo"
        diaOpenFile.FileName = ""

        'Control the Muting function via special code
        MuteCheck = 0

        'Last.FM Scrobbler 
        'This must be done so i can handle the event when it is ended
        AddHandler LastfmScrobbler.ProcessEnded, New LastfmScrobbler.ProcessEndedEventHandler(AddressOf ScrobblingEnded)
        ' The ProcessEnded handler is attached whether or not scrobbling is on. The handshake runs
        ' on its own thread so loading does not wait for the network.
        If My.Settings.LastFM = True Then
            Dim LastFMThread As New Threading.Thread(AddressOf LastfmHandshake)
            LastFMThread.Start()
        End If

        'Checking For Shell.
        If My.Application.CommandLineArgs.Count Then
            ' When any command-line argument is present, the first one is opened as a file, as
            ' when the shell passes a file to open.
            OpnFile(My.Application.CommandLineArgs(0))
        End If
        ' Persists the cleared upgrade flag and any LastUpdate stamp from above.
        My.Settings.Save()
    End Sub
#End Region

    ''' <summary>
    ''' Pins the object so the collector cannot move it, reads its address as a 32-bit integer, and
    ''' releases the pin before returning.
    ''' </summary>
    Public Function VarPtr(ByVal o As Object) As Integer
        Dim h As GCHandle = GCHandle.Alloc(o, GCHandleType.Pinned)
        VarPtr = h.AddrOfPinnedObject.ToInt32
        h.Free()
    End Function

    ''' <summary>
    ''' Sends the current track, or a blank one when r_bShow is False, to every window of class
    ''' MsnMsgrUIManager as a WM_COPYDATA message. The fields go in a fixed order: show flag, title,
    ''' artist, album, then the player name with r_sWMContentID appended.
    ''' </summary>
    Public Sub SetMusicInfo(ByRef r_sArtist As String, ByRef r_sAlbum As String, _
                               ByRef r_sTitle As String, _
                               Optional ByRef r_sWMContentID As String = Nothing, _
                               Optional ByRef r_sFormat As String = "{1} - {0}", _
                               Optional ByRef r_bShow As Boolean = True)
        If My.Settings.WLMi = True Then


            ' Starts at 0, so the first FindWindowEx call searches from the first window of the
            ' class.
            Dim nMsgrHwnd As Integer
            ' Construct the main part of the update string...
            Dim sUpdate As String = "\0Music\0" & Math.Abs(CInt(r_bShow)) & "\0" & r_sTitle & "\0" & r_sArtist & "\0" & r_sAlbum & "\0\0 RenreLin Cyravo" & r_sWMContentID & "\0" & Chr(0)
            ' Send the data...
            Dim cds As COPYDATASTRUCT
            cds.dwData = &H547
            cds.lpData = VarPtr(sUpdate)
            ' cbData is a byte count, and .NET strings hold two bytes per character. A
            ' 40-character update is therefore sent as 80 bytes.
            cds.cbData = Len(sUpdate) * 2
            ' Each FindWindowEx call passes the previous match as the window to start after, so
            ' the loop visits every matching top-level window in turn. It stops when the call
            ' returns 0.
            Do
                ' Find window...
                nMsgrHwnd = FindWindowEx(0, nMsgrHwnd, "MsnMsgrUIManager", vbNullString)
                If nMsgrHwnd > 0 Then
                    ' SendMessage waits for the receiver, so sUpdate and cds stay in scope while it
                    ' reads them.
                    SendMessage(nMsgrHwnd, WM_COPYDATA, 0, VarPtr(cds))
                End If
            Loop While nMsgrHwnd <> 0
        End If
    End Sub

    'VLC events
    Sub VlcPlayer_TimeChanged(ByVal sender As Object, ByVal e As VideoLan.TimeChangedEventArgs)
        Dim f As Long = ctlPlayer.Time
    End Sub

    Sub VlcPlayer_PositionChanged(ByVal sender As Object, ByVal e As VideoLan.PositionChangedEventArgs)
        'Cross Thread Operation
        If InvokeRequired Then
            ' The engine raises this event on its own thread. BeginInvoke re-posts the same call
            ' to the UI thread without blocking the engine.
            BeginInvoke(New EventHandler(Of VideoLan.PositionChangedEventArgs)(AddressOf VlcPlayer_PositionChanged), sender, e)
        Else
            'Moved all logic to here because it causes less bugs
            'Check if it is playing first as it crashes it when it is not playing
            If ctlPlayer.State = VideoLan.VlcState.Playing Then
                ' Position runs from 0 to 1 and is scaled to the bar's 0–1000 range and the
                ' taskbar's 0–10000 range. At a quarter of the way through, sbProcess gets 250 and
                ' the taskbar gets 2500 of 10000.
                sbProcess.Value = Convert.ToInt32((ctlPlayer.Position * 1000))
                If isWindows7() = True And My.Settings.Windows7 = True Then
                    TaskbarManager.Instance.SetProgressValue(Convert.ToInt32(ctlPlayer.Position * 10000), 10000)
                End If
                ' Time and Length are in milliseconds and are divided by 1000 to give seconds for
                ' TimeString. A 90500 ms position in a 200000 ms track reaches TimeString as 90.5
                ' and 200.
                tagTime.Text = TimeString(ctlPlayer.Time / 1000) & " / " & TimeString(ctlPlayer.Length / 1000)
                btnStopn.Enabled = True
            End If
        End If
    End Sub

    Sub VlcPlayer_StateChanged(ByVal sender As Object, ByVal e As VideoLan.StateChangedEventArgs)
        If InvokeRequired Then
            ' Marshalled to the UI thread the same way as the position handler.
            BeginInvoke(New EventHandler(Of VideoLan.StateChangedEventArgs)(AddressOf VlcPlayer_StateChanged), sender, e)
        Else
            Select Case e.NewState
                ' Stopped and Ended both reset the window to its idle state. Only Ended moves Open
                ' Folder playback on to the next file.
                Case VideoLan.VlcState.Stopped, VideoLan.VlcState.Ended
                    btnPlay.Text = "Play"
                    btnTSplay.Text = "Play"
                    niPlay.Text = "Play"
                    btnPlayn.Image = My.Resources.resStartX
                    btnPlay.Image = My.Resources.resControl_play
                    btnTSplay.Image = My.Resources.resControl_play
                    niPlay.Image = My.Resources.resControl_play
                    sbProcess.Value = 0
                    sbProcess.Enabled = False
                    ' Any exception from the tag check or the scrobble is swallowed, so the idle
                    ' reset below always completes.
                    Try
                        If My.Settings.LastFM = True And InfoTag.Tag.FirstPerformer.Length > 0 Then
                            LastfmScrobbler.Scrobble(Song)
                        End If
                    Catch ex As Exception
                    End Try
                    'Tags
                    If SaveTag = True Then
                        ' The tag is written on a separate thread so the UI thread does not wait
                        ' on file I/O.
                        Dim NewTag As New SaveLyricThread
                        NewTag._Tag = InfoTag
                        Dim TagThread As New Thread(AddressOf NewTag.Save)
                        TagThread.Start()
                    End If
                    imgStreamimg.Enabled = False
                    imgStreamimg.Visible = False
                    tagFilename.Visible = False
                    tagTime.Visible = False
                    imgBolt.Visible = False
                    tsVideoChoice.Visible = False

                    ' Shrinks the window back to its compact 625x178 size. Entering a tab expands
                    ' it to 625x526 in tabLWL_Enter.
                    Me.Size = New Size(625, 178)
                    ' With r_bShow False, CInt(False) is 0, so the flag sent is 0 and the track
                    ' fields are blank.
                    SetMusicInfo("", "", "", , , False)
                    tagArt.Image = noCoverArt
                    niCoverart.Image = noCoverArt
                    pbBuyNow.Visible = False
                    If isWindows7() = True And My.Settings.Windows7 = True Then
                        w7.buttonPlay.Tooltip = "Play"
                        w7.buttonPlay.Icon = My.Resources.icoPlay
                        TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress, Me.Handle)
                        TaskbarManager.Instance.SetOverlayIcon(Me.Handle, Nothing, Nothing)
                    End If
                    ' Open Folder: the folder's next file at the end of each.
                    If PlayFolder AndAlso e.NewState = VideoLan.VlcState.Ended Then PlayNextInFolder()
                ' Error and Buffering leave the controls as they are; Open Folder goes on past a file the engine can't play.
                Case VideoLan.VlcState.Error, VideoLan.VlcState.Buffering
                    If PlayFolder AndAlso e.NewState = VideoLan.VlcState.Error Then PlayNextInFolder()
                Case VideoLan.VlcState.Playing
                    ' The seek bar is usable only while playing. The Stopped branch turns it off
                    ' again and sets it to 0.
                    sbProcess.Enabled = True
                    btnPlay.Text = "Pause"
                    btnTSplay.Text = "Pause"
                    niPlay.Text = "Pause"
                    btnPlayn.Image = My.Resources.resPauseX
                    btnPlay.Image = My.Resources.resControl_pause
                    btnTSplay.Image = My.Resources.resControl_pause
                    niPlay.Image = My.Resources.resControl_pause
                    If isWindows7() = True And My.Settings.Windows7 = True Then
                        w7.buttonPlay.Tooltip = "Pause"
                        w7.buttonPlay.Icon = My.Resources.icoPause
                        TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
                        TaskbarManager.Instance.SetOverlayIcon(Me.Handle, My.Resources.icoPlay, "Playing")
                    End If

                    ' The provider icon is picked by matching the VideoPro text exactly. Any other
                    ' value gets the generic resMisc image.
                    If My.Settings.VideoChoice = True Then
                        tsVideoChoice.Visible = True
                        If My.Settings.VideoPro = "YouTube" Then
                            tsVideoChoice.Image = My.Resources.resYoutube
                        ElseIf My.Settings.VideoPro = "Yahoo Music" Then
                            tsVideoChoice.Image = My.Resources.resYahoo
                        ElseIf My.Settings.VideoPro = "AOL Music" Then
                            tsVideoChoice.Image = My.Resources.resAol
                        ElseIf My.Settings.VideoPro = "MTV Video" Then
                            tsVideoChoice.Image = My.Resources.resMtv
                        ElseIf My.Settings.VideoPro = "last.fm" Then
                            tsVideoChoice.Image = My.Resources.resLastfmic
                        Else
                            tsVideoChoice.Image = My.Resources.resMisc
                        End If
                    ElseIf My.Settings.VideoChoice = False Then

                        tsVideoChoice.Visible = False
                    End If
                ' Paused restores the Play captions and images and marks the taskbar progress as
                ' paused, without resetting position or size.
                Case VideoLan.VlcState.Paused
                    btnPlay.Text = "Play"
                    btnTSplay.Text = "Play"
                    niPlay.Text = "Play"
                    btnPlayn.Image = My.Resources.resStartX
                    btnPlay.Image = My.Resources.resControl_play
                    btnTSplay.Image = My.Resources.resControl_play
                    niPlay.Image = My.Resources.resControl_play
                    If isWindows7() = True And My.Settings.Windows7 = True Then
                        w7.buttonPlay.Tooltip = "Play"
                        w7.buttonPlay.Icon = My.Resources.icoPlay
                        TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Paused)
                        TaskbarManager.Instance.SetOverlayIcon(Me.Handle, My.Resources.icoPause, "Paused")
                    End If
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Runs when the update page has loaded, and shows the update form when the page text names a
    ''' newer version. LastUpdate is stamped whatever the result, so the next check waits a full
    ''' UpdateInterval.
    ''' </summary>
    Private Sub wbAutoUpdate_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles wbAutoUpdate.Navigated
        ' Compares the dot-separated parts as numbers, so "1.10" is newer than "1.9".
        If IsNewerVersion(InstalledVersion, wbAutoUpdate.DocumentText) Then
            frmRalveDor.ShowDialog()
        End If
        My.Settings.LastUpdate = SystemTD
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Compares the two dot-separated version strings part by part, treating a missing part as 0.
    ''' For "1.9" against "1.10", part 0 is equal and part 1 gives 9 &lt; 10, so it returns True.
    ''' "1.2" against "1.2.0" returns False. If any part fails to parse as an integer, the whole
    ''' strings are compared as text instead.
    ''' </summary>
    Private Function IsNewerVersion(ByVal installed As String, ByVal offered As String) As Boolean
        Dim a() As String = installed.Trim().Split("."c)
        Dim b() As String = offered.Trim().Split("."c)
        For i As Integer = 0 To Max(a.Length, b.Length) - 1
            Dim x As Integer = 0
            Dim y As Integer = 0
            If i < a.Length AndAlso Not Integer.TryParse(a(i), x) Then Return installed < offered
            If i < b.Length AndAlso Not Integer.TryParse(b(i), y) Then Return installed < offered
            If x <> y Then Return x < y
        Next
        ' Every part is equal, so the offered version is not newer.
        Return False
    End Function

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, niExit.Click
        Me.Close()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click, niAbout.Click
        'Show AboutForm
        frmAbout.ShowDialog()
    End Sub

    Public Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click, niOpen.Click, btnOpenMenu.Click, btnOpenn.Click, btnAdvOpenMenu.Click
        ' Any result other than Cancel opens the chosen file.
        Dim openResult As Integer = diaOpenFile.ShowDialog

        If openResult = DialogResult.Cancel Then
        Else
            OpnFile(diaOpenFile.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Toggles between Playing and Paused and updates the captions at once; StateChanged later sets
    ''' them to the same values. In any other state, such as Stopped, a click does nothing.
    ''' </summary>
    Public Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click, btnPlayn.Click, btnTSplay.Click, niPlay.Click
        If ctlPlayer.State = VideoLan.VlcState.Playing Then
            btnPlay.Text = "Play"
            btnTSplay.Text = "Play"
            niPlay.Text = "Play"
            btnPlayn.Image = My.Resources.resStartX
            btnPlayn.Image = My.Resources.resStartX
            btnPlay.Image = My.Resources.resControl_play
            btnTSplay.Image = My.Resources.resControl_play
            niPlay.Image = My.Resources.resControl_play
            ctlPlayer.Pause()
        ElseIf ctlPlayer.State = VideoLan.VlcState.Paused Then
            btnPlay.Text = "Pause"
            btnTSplay.Text = "Pause"
            niPlay.Text = "Pause"
            btnPlayn.Image = My.Resources.resPauseX
            btnPlay.Image = My.Resources.resControl_pause
            btnTSplay.Image = My.Resources.resControl_pause
            niPlay.Image = My.Resources.resControl_pause
            ctlPlayer.Play()
        End If
    End Sub

    ''' <summary>
    ''' All four stop controls share one path through StopEvent.
    ''' </summary>
    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click, niStop.Click, btnTSStop.Click, btnStopn.Click
        StopEvent()
    End Sub

    Private Sub btnFullscreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFullscreen.Click, btnFullscreenN.Click, btnTSFullscreen.Click, niFulls.Click
        ' Ignored unless playing. With FullscreenClose on, the helper form frmFscreen is shown
        ' before the toggle. Any exception from the toggle is swallowed.
        If ctlPlayer.State = VideoLan.VlcState.Playing Then
            Try
                If My.Settings.FullscreenClose Then frmFscreen.Show()
                ctlPlayer.Video.ToggleFullScreen()
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub Main_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' The helper form is closed whenever the main window gets focus again.
        frmFscreen.Close()

    End Sub

    ''' <summary>
    ''' Every tab shares this handler, which grows the window to 625x526. The size from just before
    ''' the YouTube tab is entered is kept in SizeBeforeYouTube.
    ''' </summary>
    Private Sub tabLWL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabPodcasts.Enter, tabHome.Enter, tabPlayer.Enter, tabYouTube.Enter, tabLyrics.Enter
        If sender Is tabYouTube Then SizeBeforeYouTube = Me.Size
        Me.Size = New Size(625, 526)
    End Sub

    Private Sub btnUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdates.Click, niUpdate.Click
        'Nice new updates
        Try
            Dim updateProcess As New Process()
            ' A relative working directory is resolved against the current directory.
            ' No trailing backslash and a full file path: Mono neither maps a backslash in the working
            ' directory nor looks there for the file, as Windows' shell does.
            updateProcess.StartInfo.WorkingDirectory = "updater"
            ' GetFullPath resolves against the current directory, the same base as the relative
            ' WorkingDirectory.
            updateProcess.StartInfo.FileName = IO.Path.GetFullPath("updater\RalveDor.exe")
            updateProcess.Start()
            Me.Close() 'Required as updater requires 
        Catch ex As Exception
            ' Title and subtitle depend on whether the OS is Vista or later, where a declined
            ' elevation prompt is a likely cause of failure.
            Dim exTitle As String
            Dim exsubtitle As String
            If VistaControls.OsSupport.IsVistaOrBetter Then
                exTitle = "UAC may have disalowed the RalveDor Utility from opening"
            Else
                exTitle = "Unable to locate RalveDor"
            End If
            If VistaControls.OsSupport.IsVistaOrBetter Then
                exsubtitle = "Please accept the UAC promt to launch RalveDor." & vbNewLine & "If no UAC promt was shown or you accpeted the UAC promt then please reinstall RenreLin Cyravo to restore the RalveDor Utility"
            Else
                exsubtitle = "Please reinstall RenreLin Cyravo to restore the RalveDor Utility"
            End If
            If My.Settings.ErrorReporting = True Then
                ' EmailError mirrors the ErrorReporting setting before the dialog is shown.
                ExceptionHandling.HandledExceptionManager.EmailError = True
            ElseIf My.Settings.ErrorReporting = False Then
                ExceptionHandling.HandledExceptionManager.EmailError = False
            End If
            ExceptionHandling.HandledExceptionManager.ShowDialog(exTitle, "You will not be able to update RenreLin Cyravo", exsubtitle, ex)
        End Try
    End Sub

    Private Sub btnInternetCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInternetCheck.Click, niInternetCheck.Click
        ' The check form runs on a separate thread through InternetSettingsThread, so the main
        ' window stays responsive.
        Dim netCheckRunner As New InternetSettingsThread
        netCheckRunner.InCheck = frmNetCheck
        Dim InternetThread As New Thread(AddressOf netCheckRunner.ShowForm)
        InternetThread.Start()

    End Sub

    Private Sub btnInternetOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInternetOptions.Click
        Try
            Dim IOProcess As New Process
            ' A .cpl file is started through the shell, which opens the matching Control Panel
            ' page.
            IOProcess.StartInfo.FileName = "inetcpl.cpl"
            IOProcess.Start()
        Catch ex As Exception
            MessageBox.Show("Unable to open Internet Options", "An error has occurred", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub trackVolume_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles trackVolume.Scroll
        ' Moving the slider sets the engine volume directly and clears MuteCheck, so the mute
        ' state starts over.
        ctlPlayer.Audio.Volume = trackVolume.Value
        MuteCheck = 0
        ' The icon has three bands: 50 and above is full, 1 or below is none, and 2 to 49 is low.
        ' A value of 30 therefore shows the low icon.
        If trackVolume.Value >= 50 Then
            btnMute2.Image = My.Resources.resSound_full
        ElseIf trackVolume.Value <= 1 Then
            btnMute2.Image = My.Resources.resSound_none
        ElseIf trackVolume.Value <= 49 Then
            btnMute2.Image = My.Resources.resSound_low
        End If
    End Sub

End Class
