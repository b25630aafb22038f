Imports VideoLan

' The start.
Public Class StartTests
    Inherits PlayerTest
    Implements IClassFixture(Of WebStub)
    Private ReadOnly Stub As WebStub

    Public Sub New(stub As WebStub)
        MyBase.New(stub.Url)
        Me.Stub = stub
    End Sub

    <Fact>
    Public Sub StartShowsTabsThemeTrayAndTheAdvertFromTheWeb()
        Dim form = Start()
        Assert.Equal({"tabPlayer", "tabHome", "tabPodcasts", "tabYouTube", "tabLyrics"}.OrderBy(Function(n) n),
                     form.tabcMain.TabPages.Cast(Of TabPage)().Select(Function(t) t.Name).OrderBy(Function(n) n))
        Assert.Same(form.ThemeWhite, form.KryptonManager.GlobalPalette)
        Assert.True(form.niControl.Visible)
        Assert.True(form.pbAdvert.Visible)
        Assert.NotNull(form.pbAdvert.Image)
        Assert.Contains("/player/promo/player.mimg", Stub.Requests())
        Assert.False(FenvaTec.My.MySettings.Default.CallSettingsUpgrade)
    End Sub

    <Fact>
    Public Sub TabsAndTrayFollowTheirSettingsAtStart()
        FenvaTec.My.MySettings.Default.TabHome = False
        FenvaTec.My.MySettings.Default.Lyrics = False
        FenvaTec.My.MySettings.Default.MediaRemote = False
        FenvaTec.My.MySettings.Default.Save()
        Dim form = Start()
        Assert.DoesNotContain(form.tabHome, form.tabcMain.TabPages.Cast(Of TabPage)())
        Assert.DoesNotContain(form.tabLyrics, form.tabcMain.TabPages.Cast(Of TabPage)())
        Assert.Contains(form.tabPodcasts, form.tabcMain.TabPages.Cast(Of TabPage)())
        Assert.False(form.niControl.Visible)
    End Sub
End Class

Public Class OfflineStartTests
    Inherits PlayerTest

    <Fact>
    Public Sub WithTheWebDownTheOfflineNoticeShowsAndNoAdvert()
        Dim main = Start()
        Assert.True(OfflineNoticeShown)
        Assert.False(main.pbAdvert.Visible)
    End Sub
End Class

' Open, play, pause, stop, the end of a file, full screen, volume and mute.
Public Class PlaybackTests
    Inherits PlayerTest

    <Fact>
    Public Sub OpenReadsTagsShowsTheTrackAndPlays()
        Dim form = Start()
        form.OpnFile(Song(5, cover:=True))
        Assert.Equal("Mirela Vos - Paper Harbour", form.tagPlayer.Text)
        Assert.Equal("Paper Harbour", FenvaTec.frmMain.InfoTag.Tag.Title)
        Assert.Equal(8, form.tagArt.Image.Width)
        Assert.Same(form.tagArt.Image, form.niCoverart.Image)
        Assert.True(Pump(Function() form.btnPlay.Text = "Pause" AndAlso form.sbProcess.Value > 0 AndAlso form.tagTime.Text.StartsWith("0:01 / 0:05")))
    End Sub

    <Fact>
    Public Sub PauseTogglesAndStopResetsTheControls()
        Dim form = Start()
        form.OpnFile(Song(30))
        Assert.True(Pump(Function() form.sbProcess.Value > 0))
        form.btnPlay_Click(Nothing, EventArgs.Empty)
        Assert.Equal("Play", form.btnPlay.Text)
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Paused AndAlso form.btnPlay.Text = "Play"))
        form.btnPlay_Click(Nothing, EventArgs.Empty)
        Assert.Equal("Pause", form.btnPlay.Text)
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Playing AndAlso form.btnPlay.Text = "Pause"))
        form.btnStop_Click(Nothing, EventArgs.Empty)
        Assert.True(Pump(Function() form.sbProcess.Value = 0 AndAlso Not form.sbProcess.Enabled))
        Assert.Equal("Play", form.btnPlay.Text)
        Assert.Equal(New Size(625, 178), form.Size)
        Assert.Same(form.noCoverArt, form.tagArt.Image)
    End Sub

    <Fact>
    Public Sub TheEndOfTheFileResetsTheControls()
        Dim form = Start()
        form.OpnFile(Song(1, cover:=True))
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Ended AndAlso form.btnPlay.Text = "Play"))
        Assert.Same(form.noCoverArt, form.tagArt.Image)
        Assert.Equal(0, form.sbProcess.Value)
    End Sub

    <Fact>
    Public Sub FullScreenOnlyWhilePlaying()
        Dim form = Start()
        form.btnFullscreen.PerformClick()
        Assert.False(FenvaTec.My.MyProject.Forms.frmFscreen.Visible)
        form.OpnFile(Song(30))
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Playing))
        form.btnFullscreen.PerformClick()
        Assert.True(FenvaTec.My.MyProject.Forms.frmFscreen.Visible)
    End Sub

    <Fact>
    Public Sub MuteSilencesAndRestoresTheSliderVolume()
        Dim form = Start()
        form.trackVolume.Value = 30
        form.btnMute2.PerformClick()
        Assert.Equal(0, form.ctlPlayer.Audio.Volume)
        form.btnMute2.PerformClick()
        Assert.Equal(30, form.ctlPlayer.Audio.Volume)
    End Sub

    ' After the volume slider has moved (sound back), Mute mutes again.
    <Fact>
    Public Sub AfterTheSliderMovedMuteMutes()
        Dim form = Start()
        form.btnMute2.PerformClick()
        GetType(MB.Controls.ColorSlider).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.trackVolume, {New KeyEventArgs(Keys.Up)})
        Assert.Equal(form.trackVolume.Value, form.ctlPlayer.Audio.Volume)
        form.btnMute2.PerformClick()
        Assert.Equal(0, form.ctlPlayer.Audio.Volume)
    End Sub

    <Fact>
    Public Sub AStartSwitchOrAMissingFileOpensNothing()
        Dim form = Start()
        form.OpnFile("/skipnetcheck")
        Assert.Equal(VlcState.Stopped, form.ctlPlayer.State)
        Assert.DoesNotContain("skipnetcheck", form.tagFilename.Text)
    End Sub
End Class

Public Class TimeStringTests
    Inherits PlayerTest

    <Theory>
    <InlineData(0, "0:00")>
    <InlineData(95.7, "1:35")>
    <InlineData(3600, "60:00")>
    Public Sub SecondsAreShownAsMinutesAndSeconds(seconds As Double, shown As String)
        Assert.Equal(shown, Main.TimeString(seconds))
    End Sub
End Class
