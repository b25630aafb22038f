Imports System.Reflection
Imports ComponentFactory.Krypton.Toolkit

' Every picture in the program's resources is one blank placeholder; this names each picture read
' (in its Tag) so a test can tell which one the program set.
Public Class NamedPictures
    Inherits Resources.ResourceManager

    Public Sub New()
        MyBase.New("FenvaTec.Resources", GetType(FenvaTec.frmMain).Assembly)
    End Sub

    Public Overrides Function GetObject(name As String, culture As Globalization.CultureInfo) As Object
        Dim value = MyBase.GetObject(name, culture)
        If TypeOf value Is Image Then DirectCast(value, Image).Tag = name
        Return value
    End Function
End Class

' The Options window, opened from the player's menu as the user opens it.
Public MustInherit Class OptionsTest
    Inherits PlayerTest
    Private Shared ReadOnly Pictures As FieldInfo = GetType(FenvaTec.My.Resources.Resources).GetField("resourceMan", BindingFlags.NonPublic Or BindingFlags.Static)
    ' The text of each message box shown, and the button that answers it.
    Protected ReadOnly Said As New List(Of String)
    Protected Answer As String = "OK"

    Protected Sub New(Optional proxy As String = Nothing)
        MyBase.New(proxy)
        Pictures.SetValue(Nothing, New NamedPictures)
    End Sub

    Protected Shared ReadOnly Property Options As FenvaTec.frmOptions
        Get
            Return FenvaTec.My.MyProject.Forms.frmOptions
        End Get
    End Property

    ' Clicks the menu item, runs act in the Options window it opens, then closes the window. Message
    ' boxes are answered with Answer from a timer of their own (Mono's message box keeps its text in msgbox_text).
    Protected Sub InOptions(item As ToolStripMenuItem, act As Action(Of FenvaTec.frmOptions))
        Dim failure As Exception = Nothing, started = False
        Dim answering As New Windows.Forms.Timer With {.Interval = 50}, acting As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler answering.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
                    Said.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text = Answer).PerformClick()
                Next
            End Sub
        AddHandler acting.Tick,
            Sub()
                If Not Options.Visible Then Return
                acting.Stop()
                started = True
                Try
                    act(Options)
                Catch ex As Exception
                    failure = ex
                End Try
                Options.Close()
            End Sub
        answering.Start()
        acting.Start()
        item.PerformClick()
        answering.Dispose()
        acting.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(started, "the Options window did not open")
    End Sub

    Protected Shared Function Tabs() As String()
        Return Main.tabcMain.TabPages.Cast(Of TabPage)().Select(Function(t) t.Name).ToArray()
    End Function

    Public Overrides Sub Dispose()
        FenvaTec.My.MyProject.Forms.frmOptions = Nothing
        MyBase.Dispose()
        Pictures.SetValue(Nothing, Nothing)
    End Sub
End Class

' Each option is saved at once, acts on the player at once, and shows when the window opens again.
Public Class OptionsSaveTests
    Inherits OptionsTest
    Implements IClassFixture(Of WebStub)

    Public Sub New(stub As WebStub)
        MyBase.New(stub.Url)
    End Sub

    <Fact>
    Public Sub EachOptionIsSavedAppliedAndShownAgain()
        Dim form = Start()
        Dim about = FenvaTec.My.MyProject.Forms.frmAbout
        about.Show()
        Answer = "No"
        InOptions(form.btnOptions,
            Sub(o)
                o.cbSMR.Checked = False
                Assert.False(form.niControl.Visible)
                o.cbMediaInfo.Checked = False
                o.cbEAConTop.Checked = True
                o.cbSticktoPlayer.Checked = False
                o.cbVideoChoice.Checked = True
                o.cbVideoPro.SelectedItem = "MTV Video"
                Assert.Equal("resMtv", form.tsVideoChoice.Image.Tag)
                o.cbLyrics.Checked = False : o.cbHome.Checked = False : o.cbPodcasts.Checked = False : o.cbYouTube.Checked = False
                Assert.Equal({"tabPlayer"}, Tabs())
                o.cbPodcasts.Checked = True
                Assert.Equal({"tabPlayer", "tabPodcasts"}, Tabs())
                o.cbSendErrorReport.Checked = False
                Assert.Contains("During the Beta period", Said.Single())
                Assert.False(o.cbSendErrorReport.Checked)
                o.cbFullscreenClose.Checked = False
                o.cbAutoUpdate.Checked = False
                Assert.Equal("Disabled", o.txtStatus.Text)
                o.cbWindows7.Checked = False
                Assert.False(form.w7.buttonPlay.Visible)
                Assert.True(form.pbAdvert.Visible AndAlso about.pbAdvert.Visible)
                o.btnAdDisable.PerformClick()
                Assert.False(form.pbAdvert.Visible OrElse about.pbAdvert.Visible)
                o.btnAdEnable.PerformClick()
                Assert.True(form.pbAdvert.Visible AndAlso about.pbAdvert.Visible)
            End Sub)
        Dim saved = FenvaTec.My.MySettings.Default
        saved.Reload()
        Assert.Equal({False, False, True, False, True, False, False, True, False, False, False, False, False, False},
                     {saved.MediaRemote, saved.MediaInfo, saved.EacOnTop, saved.EACStick, saved.VideoChoice, saved.Lyrics, saved.TabHome,
                      saved.TabPodcasts, saved.TabYouTube, saved.ErrorReporting, saved.FullscreenClose, saved.AutoUpdate, saved.Windows7, saved.AdvertDisable})
        Assert.Equal("MTV Video", saved.VideoPro)
        ' A new window, as at the next start, shows what was saved.
        FenvaTec.My.MyProject.Forms.frmOptions = Nothing
        InOptions(form.btnOptions,
            Sub(o)
                Assert.Equal({False, False, True, False, True, False, False, True, False, False, False, False, False},
                             {o.cbSMR.Checked, o.cbMediaInfo.Checked, o.cbEAConTop.Checked, o.cbSticktoPlayer.Checked, o.cbVideoChoice.Checked,
                              o.cbLyrics.Checked, o.cbHome.Checked, o.cbPodcasts.Checked, o.cbYouTube.Checked, o.cbSendErrorReport.Checked,
                              o.cbFullscreenClose.Checked, o.cbAutoUpdate.Checked, o.cbWindows7.Checked})
                Assert.Equal("MTV Video", o.cbVideoPro.SelectedItem)
                Assert.Equal("Disabled", o.txtStatus.Text)
                Assert.False(o.btnAdEnable.Enabled)
            End Sub)
    End Sub
End Class

Public Class OptionsTests
    Inherits OptionsTest

    ' Each theme sets its preview, the palette and the no-cover picture, and SetTheme applies it at the next start.
    <Theory>
    <InlineData("Default", "fenvatec_default", "ThemeWhite", "resNocoverartblack")>
    <InlineData("NewBlue", "fenvatec_newblue", "PaletteSparkleBlue", "resNocoverartwhite")>
    <InlineData("IceBlue", "fenvatec_iceblue", "PaletteOffice2007Blue", "resNocoverartblack")>
    <InlineData("Graphite", "fenvatec_graphite", "PaletteOffice2007Black", "resNocoverartwhite")>
    <InlineData("Graphite 2010", "fenvatec_graphite2010", "PaletteOffice2010Black", "resNocoverartwhite")>
    <InlineData("Purple", "fenvatec_purple", "ThemePurple", "resNocoverartblack")>
    <InlineData("Classic", "fenvatec_classic", "PaletteProfessionalSystem", "resNocoverartblack")>
    Public Sub ThemeSetsPreviewPaletteAndCoverAndIsKeptForTheNextStart(theme As String, preview As String, palette As String, cover As String)
        Dim form = Start()
        Dim expected As Object = If(palette = "ThemeWhite", form.ThemeWhite,
            If(palette = "ThemePurple", form.ThemePurple, GetType(KryptonManager).GetProperty(palette).GetValue(Nothing)))
        InOptions(form.btnOptions,
            Sub(o)
                o.cbTheme.SelectedItem = If(theme = "Default", "Classic", "Default")
                o.cbTheme.SelectedItem = theme
                Assert.Equal(preview, o.pbThemePreview.Image.Tag)
                Assert.Same(expected, form.KryptonManager.GlobalPalette)
                Assert.Equal(cover, form.noCoverArt.Tag)
            End Sub)
        form.KryptonManager.GlobalPalette = Nothing
        form.noCoverArt = Nothing
        FenvaTec.My.MySettings.Default.Reload()
        form.SetTheme(False)
        Assert.Same(expected, form.KryptonManager.GlobalPalette)
        Assert.Equal(cover, form.noCoverArt.Tag)
    End Sub

    ' Opening the window ticks the four tab boxes; a tab already shown is not added again.
    <Fact>
    Public Sub ATabIsAddedBackOnlyOnce()
        Dim form = Start()
        Dim before = Tabs()
        InOptions(form.btnOptions, Sub(o) Assert.Equal(before, Tabs()))
        Assert.Equal({"tabPlayer", "tabHome", "tabPodcasts", "tabYouTube", "tabLyrics"}, before)
    End Sub

    ' Show Media Info and Enable Close Button, on at first, turned off leave the status bar's media info and the full
    ' screen Close overlay hidden.
    <Fact>
    Public Sub MediaInfoAndFullscreenCloseOffHideTheFileInfoAndTheCloseOverlay()
        Dim form = Start()
        InOptions(form.btnOptions,
            Sub(o)
                Assert.True(o.cbMediaInfo.Checked AndAlso o.cbFullscreenClose.Checked)
                o.cbMediaInfo.Checked = False
                o.cbFullscreenClose.Checked = False
            End Sub)
        form.OpnFile(Song(30))
        Assert.True(Pump(Function() form.ctlPlayer.State = VideoLan.VlcState.Playing))
        Assert.False(form.tagFilename.Visible OrElse form.tagTime.Visible)
        form.btnFullscreen.PerformClick()
        Assert.False(FenvaTec.My.MyProject.Forms.frmFscreen.Visible)
    End Sub

    ' A saved provider not in the list is reported and leaves the provider unselected and the icon as it was.
    <Fact>
    Public Sub AnUnknownProviderIsReportedAndKeepsTheIcon()
        FenvaTec.My.MySettings.Default.VideoPro = "Vimeo"
        FenvaTec.My.MySettings.Default.Save()
        Dim form = Start()
        InOptions(form.btnOptions, Sub(o) Assert.Null(o.cbVideoPro.SelectedItem))
        Assert.Equal({"Item is not a available Video Provider"}, Said)
        Assert.Equal("resMisc", form.tsVideoChoice.Image.Tag)
    End Sub
End Class

' Run RalveDor Lite, with the settings.xml the build ships beside the program (put where the updater
' looks, the test host's folder), checks the stand-in's update host again on each run.
Public Class RalveDorLiteTests
    Inherits OptionsTest
    Implements IClassFixture(Of WebStub)
    Private ReadOnly Made As String() = {"settings.xml", "updates.xml", "changes.txt"}.Select(Function(n) Path.Combine(Application.StartupPath, n)).ToArray()

    Public Sub New(stub As WebStub)
        MyBase.New(stub.Url)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "settings.xml"), Made(0), True)
    End Sub

    <Fact>
    Public Sub EachRunChecksAgain()
        Dim form = Start()
        Dim results As New List(Of String)
        InOptions(form.btnOptions,
            Sub(o)
                For run = 1 To 2
                    WhenShown(Function(f) TypeOf f Is FenvaTec.frmRalveDor AndAlso f.Controls("message").Text Like "[AN]* update*",
                              Sub(f) results.Add(f.Controls("message").Text))
                    o.btnOpenRalveDor.PerformClick()
                Next
            End Sub)
        Assert.Equal({"All updates were successfull", "No updates are available at this time"}, results)
        Assert.Equal("Version 2 of the player: fixes in the updater." & vbLf, File.ReadAllText(Made(2)))
    End Sub

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        For Each name In Made
            File.Delete(name)
        Next
    End Sub
End Class

' Add-ons, and the scan without an addons folder: the add-ons are looked up beside the program
' (here the test host's base folder), also when the program runs in another working folder.
Public Class AddonTests
    Inherits OptionsTest
    Private ReadOnly Folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "addons")
    Private ReadOnly Made As New List(Of String)

    Private Function MakeAddon(title As String) As String
        Dim name = "addon-" & Guid.NewGuid().ToString("N")
        Dim dir = Directory.CreateDirectory(Path.Combine(Folder, name)).FullName
        File.WriteAllText(Path.Combine(dir, "addon.name"), title)
        File.WriteAllText(Path.Combine(dir, "addon.file"), "start.sh")
        File.WriteAllText(Path.Combine(dir, "start.sh"), "#!/bin/sh" & vbLf & "touch ""$(dirname ""$0"")/started""" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, "start.sh")).WaitForExit()
        Made.Add(dir)
        Return name
    End Function

    <Fact>
    Public Sub AddonsAreListedTestedAndRun()
        Dim first = MakeAddon("Tape Echo"), second = MakeAddon("Night Mode")
        Dim form = Start()
        Environment.CurrentDirectory = Path.GetTempPath()
        InOptions(form.btnAddon,
            Sub(o)
                Assert.Same(o.tabAddons, o.tabcOptions.SelectedTab)
                Assert.True(Pump(Function() o.lbAddons.Items.Count = 2))
                Assert.Equal({"Night Mode", "Tape Echo"}, o.lbAddons.Items.Cast(Of String)().OrderBy(Function(t) t))
                o.btnTestAddon.PerformClick()
                o.btnRunAddon.PerformClick()
                o.lbAddons.SelectedItem = "Night Mode"
                o.btnTestAddon.PerformClick()
                o.btnRunAddon.PerformClick()
            End Sub)
        Assert.Equal({"Please install an add-on before pressing this button", "Please install an add-on before pressing this button",
                      second & " | start.sh" & vbNewLine & "Add-on Verification: OK"}, Said)
        Assert.True(Pump(Function() File.Exists(Path.Combine(Folder, second, "started"))))
        Assert.False(File.Exists(Path.Combine(Folder, first, "started")))
    End Sub

    <Fact>
    Public Sub WithoutAnAddonsFolderNothingIsListed()
        Assert.False(Directory.Exists(Folder))
        Dim form = Start()
        InOptions(form.btnAddon,
            Sub(o)
                Assert.False(Pump(Function() o.lbAddons.Items.Count > 0, 1))
                o.btnTestAddon.PerformClick()
            End Sub)
        Assert.Equal({"Please install an add-on before pressing this button"}, Said)
    End Sub

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        For Each addon In Made
            Directory.Delete(addon, True)
        Next
        If Made.Count > 0 AndAlso Not Directory.EnumerateFileSystemEntries(Folder).Any() Then Directory.Delete(Folder)
    End Sub
End Class
