Imports System.Reflection
Imports CoreAudio
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports VideoLan

' The player's remaining menus, tray items and windows, through frmMain's handlers as joined.
Public Class MenuTests
    Inherits PlayerTest
    Implements IClassFixture(Of WebStub)
    Private ReadOnly Stub As WebStub

    Public Sub New(stub As WebStub)
        MyBase.New(stub.Url)
        Me.Stub = stub
    End Sub

    ' Raises a control's event as the user's action would (OnClick, OnScroll, OnEnter, ...).
    Private Shared Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ' The audio control below the main window, the device's volume, Options' stick and on-top.
    <Fact>
    Public Sub AudioControlShowsBelowThePlayerWithTheDeviceVolumeAndSetsIt()
        FenvaTec.My.MySettings.Default.EACStick = True
        FenvaTec.My.MySettings.Default.EacOnTop = True
        FenvaTec.My.MySettings.Default.Save()
        Dim device = New MMDeviceEnumerator().GetDefaultAudioEndpoint(EDataFlow.eRender, ERole.eMultimedia)
        device.AudioEndpointVolume.MasterVolumeLevelScalar = 0.37F
        Dim form = Start()
        form.niEAC.PerformClick()
        Dim eac = FenvaTec.My.MyProject.Forms.frmEAC
        Dim slider = CType(eac.Controls.Find("tbMaster", True)(0), TrackBar)
        Assert.True(eac.Visible AndAlso eac.TopMost)
        Assert.Equal(37, slider.Value)
        Assert.True(Pump(Function() eac.Location = New Point(form.Left + 5, form.Bottom + 10)))
        slider.Value = 80
        Raise(slider, "OnScroll")
        Assert.Equal(0.8F, device.AudioEndpointVolume.MasterVolumeLevelScalar)
        form.Location = New Point(120, 70)
        Assert.True(Pump(Function() eac.Location = New Point(125, form.Bottom + 10)))
        form.btnAudioControlPremium.PerformClick()
        Assert.True(FenvaTec.My.MyProject.Forms.frmAudioControl.Visible)
    End Sub

    ' The key goes to the licence server, whose stand-in refuses every https connection.
    <Fact>
    Public Sub ActivatePremiumAsksTheLicenceServerWhichRefuses()
        Dim form = Start()
        Dim refused As Exception = Nothing
        WhenShown(Function(f) TypeOf f Is FenvaTec.frmPremium,
                  Sub(f)
                      Dim premium = CType(f, FenvaTec.frmPremium)
                      premium.tbKey.Text = "ABCD-1234"
                      refused = Record.Exception(Sub() premium.OK.PerformClick())
                  End Sub)
        form.ActivatePremiumToolStripMenuItem.PerformClick()
        Assert.IsType(Of Net.WebException)(refused)
        Assert.Contains("CONNECT licensing.example:443", Stub.Requests())
    End Sub

    ' The connection check on its own thread, and the speed from the stand-in's 1024 KB file.
    <Fact>
    Public Sub InternetCheckAndSpeedShowTheirResults()
        Dim form = Start()
        form.btnInternetCheck.PerformClick()
        Dim check As FenvaTec.frmNetCheck = Nothing
        Assert.True(Pump(Function()
                             check = Application.OpenForms.OfType(Of FenvaTec.frmNetCheck)().FirstOrDefault(Function(f) f.Visible)
                             Return check IsNot Nothing
                         End Function))
        Assert.Equal("Connected", check.lblStatus.Text)
        check.Invoke(New MethodInvoker(AddressOf check.Close))
        Dim shown As String = Nothing
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm",
                  Sub(f) shown = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
        form.niInternetSpeed.PerformClick()
        Assert.Matches("^1mb download: \t\d+ secs \(.+secs\)\r\nDownload rate: \t\S+ kb/sec$", shown)
        Assert.Contains("GET http://speedtest.example/1024.stf", Stub.Requests())
    End Sub

    ' Updates starts updater/RalveDor.exe beside the player, in its folder, and closes the player
    ' (a script stands in for the updater here, so that its start can be seen).
    <Fact>
    Public Sub UpdatesStartsTheUpdaterInItsFolderAndClosesThePlayer()
        Dim form = Start()
        Dim dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim updater = Path.Combine(dir, "updater", "RalveDor.exe")
        Directory.CreateDirectory(Path.GetDirectoryName(updater))
        File.WriteAllText(updater, "#!/bin/sh" & vbLf & "pwd > " & dir & "/started" & vbLf)
        Process.Start("chmod", "+x " & updater).WaitForExit()
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        form.btnUpdates.PerformClick()
        Environment.CurrentDirectory = before
        Assert.True(Pump(Function() File.Exists(dir & "/started")))
        Assert.Equal(Path.GetDirectoryName(updater), File.ReadAllText(dir & "/started").Trim())
        Assert.True(form.IsDisposed)
        Directory.Delete(dir, True)
    End Sub

    ' Open Folder plays the folder's files in turn; the disc button and Open Network play through the
    ' engine; Advanced Open (left disabled by the designer) opens the file dialog.
    <Fact>
    Public Sub OpenFolderDiscNetworkAndAdvancedOpen()
        Dim form = Start()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        File.Move(Song(1, title:="One"), Path.Combine(dir, "1.wav"))
        File.Move(Song(1, title:="Two"), Path.Combine(dir, "2.wav"))
        form.diaOpenFolder.SelectedPath = dir
        WhenShown(Function(f) f.Text = "Browse For Folder", Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
        form.btnOpenFolderMenu.PerformClick()
        Assert.Equal("Mirela Vos - One", form.tagPlayer.Text)
        Assert.True(Pump(Function() form.tagPlayer.Text = "Mirela Vos - Two" AndAlso form.ctlPlayer.State = VlcState.Playing))
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Ended))
        Directory.Delete(dir, True)
        form.btnOpenDiskN.PerformClick()
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Playing))
        WhenShown(Function(f) f.Text = "Open Network",
                  Sub(f)
                      f.Controls.OfType(Of TextBox)().First().Text = "http://radio.example/live"
                      f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                  End Sub)
        form.btnOpenNetworkMenu.PerformClick()
        Assert.Equal("live", form.tagFilename.Text)
        Assert.Equal(VlcState.Playing, form.ctlPlayer.State)
        Dim fileDialog As Boolean
        WhenShown(Function(f) f.Text = form.diaOpenFile.Title, Sub(f) fileDialog = True)
        form.btnAdvOpenMenu.Enabled = True
        form.btnAdvOpenMenu.PerformClick()
        Assert.True(fileDialog)
    End Sub

    ' Every song of the folder plays past files that aren't songs; a file opened by hand ends the folder's play.
    <Fact>
    Public Sub OpenFolderPlaysEverySongPastOtherFilesUntilAFileIsOpenedByHand()
        Dim form = Start()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        File.Move(Song(1, title:="One"), Path.Combine(dir, "a.wav"))
        File.WriteAllText(Path.Combine(dir, "desktop.ini"), "[.ShellClassInfo]")
        Using picture As New Bitmap(8, 8)
            picture.Save(Path.Combine(dir, "Folder.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        File.Move(Song(30, title:="Two"), Path.Combine(dir, "m.wav"))
        File.Move(Song(1, title:="Three"), Path.Combine(dir, "z.wav"))
        form.diaOpenFolder.SelectedPath = dir
        WhenShown(Function(f) f.Text = "Browse For Folder", Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
        form.btnOpenFolderMenu.PerformClick()
        Assert.True(Pump(Function() form.tagPlayer.Text = "Mirela Vos - Two" AndAlso form.ctlPlayer.State = VlcState.Playing))
        form.OpnFile(Song(1, title:="By Hand"))
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Ended AndAlso form.btnPlay.Text = "Play"))
        Assert.Equal("Mirela Vos - By Hand", form.tagPlayer.Text)
        Directory.Delete(dir, True)
    End Sub

    ' About shows the advert; the cover shows large and a click on it gives the window back; the advert,
    ' Buy Now, Feedback, Remote Help, the video icon and the file name hand an address or folder to the shell,
    ' which has no browser or file manager here (Mono throws Win32Exception).
    <Fact>
    Public Sub AboutCoverAndTheWebAddresses()
        Dim form = Start()
        Dim advert As Image = Nothing
        WhenShown(Function(f) TypeOf f Is FenvaTec.frmAbout, Sub(f) advert = CType(f, FenvaTec.frmAbout).pbAdvert.Image)
        form.btnAbout.PerformClick()
        Assert.Same(form.AdvertImage, advert)
        Assert.Equal("http://download.example/player/store/", form.AdvertURL)
        form.OpnFile(Song(30, cover:=True))
        form.niCoverart.PerformClick()
        Assert.True(form.imgCover2.Visible)
        Assert.Same(form.tagArt.Image, form.imgCover2.Image)
        Raise(form.imgCover2, "OnClick")
        Assert.False(form.imgCover2.Visible)
        For Each item As Object In {form.pbAdvert, form.pbBuyNow, form.btnFeedback, form.niFeedBack, form.niHelpRemote, form.tsVideoChoice, form.tagFilename}
            Dim thrown = Assert.Throws(Of TargetInvocationException)(Sub() Raise(item, "OnClick"))
            Assert.IsType(Of ComponentModel.Win32Exception)(thrown.InnerException)
        Next
    End Sub

    ' Entering the Home, Player and YouTube tabs sizes the window as the Podcasts tab does, leaving YouTube
    ' gives the size back; the tray icon's double click brings the window back and the tray's Exit closes it.
    <Fact>
    Public Sub TabsSizeTheWindowAndTheTrayBringsItBackAndExits()
        Dim form = Start()
        For Each page In {form.tabHome, form.tabPlayer, form.tabYouTube}
            form.Size = New Size(625, 178)
            Raise(page, "OnEnter")
            Assert.Equal(New Size(625, 526), form.Size)
        Next
        Raise(form.tabYouTube, "OnLeave")
        Assert.Equal(New Size(625, 178), form.Size)
        form.WindowState = FormWindowState.Minimized
        form.Hide()
        Raise(form.niControl, "OnDoubleClick")
        Assert.True(form.Visible)
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        form.niExit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    ' Leaving YouTube gives back the size from before entering it; the Lyrics tab sizes the window as the others do.
    <Fact>
    Public Sub LeavingYouTubeGivesBackItsSizeAndLyricsSizesTheWindow()
        Dim form = Start()
        Raise(form.tabPodcasts, "OnEnter")
        Raise(form.tabYouTube, "OnEnter")
        Raise(form.tabYouTube, "OnLeave")
        Assert.Equal(New Size(625, 526), form.Size)
        form.Size = New Size(625, 178)
        Raise(form.tabLyrics, "OnEnter")
        Assert.Equal(New Size(625, 526), form.Size)
    End Sub

    ' Control TaskBar (hidden by the designer) shows frmWinTaskDemo, whose tasks call user32 (Mono has
    ' no FindWindow); MyWn Radio shows frmMywnMusicStreamer, which plays the typed address.
    <Fact>
    Public Sub ControlTaskBarAndMywnRadioShowTheirWindows()
        Dim form = Start()
        form.btnControlTaskbar.PerformClick()
        Dim demo = FenvaTec.My.MyProject.Forms.frmWinTaskDemo
        Assert.True(demo.Visible)
        Assert.Equal(21, demo.cboTasks.Items.Count)
        Assert.Throws(Of EntryPointNotFoundException)(Sub() demo.cboTasks.SelectedIndex = 0)
        form.btnMywnplayer.PerformClick()
        Dim radio = FenvaTec.My.MyProject.Forms.frmMywnMusicStreamer
        radio.txtAddress.Text = "http://radio.example/mywn"
        radio.btnPlay.PerformClick()
        Assert.Equal("mywn", form.tagFilename.Text)
        Assert.Equal(VlcState.Playing, form.ctlPlayer.State)
    End Sub

    ' The Windows 7 thumbnail buttons (Handler), clicked as the taskbar would click them, reach
    ' btnOpen_Click, btnPlay_Click and btnStop_Click.
    <Fact>
    Public Sub ThumbnailButtonsReachOpenPlayAndStop()
        Dim form = Start()
        Dim click = Sub(button As ThumbnailToolbarButton)
                        Dim handlers = GetType(ThumbnailToolbarButton).GetField("Click", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(button)
                        CType(handlers, EventHandler)(button, EventArgs.Empty)
                    End Sub
        Dim fileDialog As Boolean
        WhenShown(Function(f) f.Text = form.diaOpenFile.Title, Sub(f) fileDialog = True)
        click(form.w7.buttonOpen)
        Assert.True(fileDialog)
        form.OpnFile(Song(30))
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Playing))
        click(form.w7.buttonPlay)
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Paused))
        click(form.w7.buttonStop)
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Stopped))
    End Sub
End Class
