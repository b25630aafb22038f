Imports System.Threading
Imports VideoLan

' The lyrics tab: its handlers and the Lyrics module against the web stand-in.
Public Class LyricsTests
    Inherits PlayerTest
    Implements IClassFixture(Of WebStub)
    Private ReadOnly Stub As WebStub
    Private Const Harbour As String = "Fold the map and sail it home" & vbLf & "paper harbour, paper stone"
    Private Shared ReadOnly Sites As String() = {"download.lyrics-mirror.example", "webservices.lyrdb.com", "www.wowlyrics.example", "api.leoslyrics.com"}

    Public Sub New(stub As WebStub)
        MyBase.New(stub.Url)
        Me.Stub = stub
    End Sub

    Private Shared Function Shown() As String
        Return Main.rtbLy.Text.Replace(vbCrLf, vbLf)
    End Function

    ' The file's lyrics tag, read again while a save thread is writing the file.
    Private Shared Function LyricsIn(name As String) As String
        Try
            Using tagged = TagLib.File.Create(name)
                Return tagged.Tag.Lyrics
            End Using
        Catch ex As IOException
            Thread.Sleep(10)
            Return LyricsIn(name)
        End Try
    End Function

    ' The lyric sites asked, in order, while act runs.
    Private Function SitesAsked(act As Action) As String()
        Dim before = Stub.Requests().Length
        act()
        Return Stub.Requests().Substring(before).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries) _
            .Select(Function(l) New Uri(l.Split(" "c)(1)).Host).Where(Function(h) Sites.Contains(h)).Distinct().ToArray()
    End Function

    <Fact>
    Public Sub GlobalShowsTheTagOrNothingOpenAndFetchAsksTheSites()
        FenvaTec.frmMain.InfoTag = Nothing  ' as at start (the field is shared, kept from other tests)
        Dim form = Start()
        form.tabcMain.SelectedTab = form.tabLyrics
        Assert.Equal("No Lyrics Found", Shown())
        Dim name = Song(30)
        Using tagged = TagLib.File.Create(name)
            tagged.Tag.Lyrics = "Words from the tag"
            tagged.Save()
        End Using
        form.OpnFile(name)
        Assert.Empty(SitesAsked(Sub() form.tsLyricsReload.PerformClick()))
        Assert.Equal("Words from the tag", Shown())
        form.tsFetch.PerformClick()
        Assert.Equal(Harbour, Shown())
    End Sub

    ' Global asks the sites in its order until one has the song.
    <Theory>
    <InlineData("Mirela Vos", "Paper Harbour", 1, Harbour)>
    <InlineData("Orla Venn", "Night Ferry", 3, "The night ferry hums below" & vbLf & "we lean on the rail and let it go")>
    <InlineData("Mirela Vos", "Salt Road", 4, "No Lyrics Found")>
    Public Sub GlobalTakesTheFirstSiteInItsOrderThatHasTheSong(artist As String, title As String, asked As Integer, lyrics As String)
        Dim form = Start()
        form.OpnFile(Song(30, artist, title))
        Assert.Equal(Sites.Take(asked), SitesAsked(Sub() form.tsLyricsReload.PerformClick()))
        Assert.Equal(lyrics, Shown())
    End Sub

    ' Each named service reads its own site; a song no site holds gives the branch's not-found answer.
    <Theory>
    <InlineData("LYRDB", "webservices.lyrdb.com", "")>
    <InlineData("LeosLyrics", "api.leoslyrics.com", Nothing)>
    <InlineData("WowLyrics", "www.wowlyrics.example", Nothing)>
    <InlineData("LyricsPlugin", "download.lyrics-mirror.example", Nothing)>
    <InlineData("LyrDB2", "webservices.lyrdb.com", Nothing)>
    Public Sub EachServiceGivesItsSitesLyricsOrItsNotFoundAnswer(service As String, site As String, notFound As String)
        FenvaTec.My.MySettings.Default.LyricsService = service
        FenvaTec.My.MySettings.Default.Save()
        Dim form = Start()
        form.OpnFile(Song(30))
        Assert.Equal({site}, SitesAsked(Sub() form.tsLyricsReload.PerformClick()))
        Assert.Equal(Harbour, Shown())
        form.OpnFile(Song(30, title:="Salt Road"))
        Assert.Equal(notFound, FenvaTec.Lyrics.GetLyrics(FenvaTec.frmMain.InfoTag, False, "Mirela Vos", "Salt Road"))
    End Sub

    <Fact>
    Public Sub LyrdbSendsNamesWithAnAmpersandWhole()
        FenvaTec.My.MySettings.Default.LyricsService = "LYRDB"
        FenvaTec.My.MySettings.Default.Save()
        Dim form = Start()
        form.OpnFile(Song(30, "Salt & Cedar", "Café Midnight"))
        form.tsLyricsReload.PerformClick()
        Assert.Equal("She said ""stay"" at the café door" & vbLf & "the clock ran slow, we asked for more", Shown())
    End Sub

    <Fact>
    Public Sub SaveWritesTheShownLyricsIntoTheFileAndClearEmptiesIt()
        Dim form = Start()
        Dim name = Song(30)
        form.OpnFile(name)
        form.tsFetch.PerformClick()
        form.tsSave.PerformClick()
        Assert.True(Pump(Function() LyricsIn(name) IsNot Nothing))
        Assert.Equal(Harbour, LyricsIn(name).Replace(vbCrLf, vbLf))
        form.OpnFile(name)
        Assert.Empty(SitesAsked(Sub() form.tsLyricsReload.PerformClick()))
        Assert.Equal(Harbour, Shown())
        form.tsClear.PerformClick()
        Assert.True(Pump(Function() String.IsNullOrEmpty(LyricsIn(name))))
    End Sub

    <Fact>
    Public Sub WhilePausedTheSaveWaitsForTheStop()
        Dim form = Start()
        Dim name = Song(30)
        form.OpnFile(name)
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Playing))
        form.btnPlay_Click(Nothing, EventArgs.Empty)
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Paused))
        form.tsFetch.PerformClick()
        form.tsSave.PerformClick()
        Assert.False(Pump(Function() LyricsIn(name) IsNot Nothing, 1))
        form.btnStop_Click(Nothing, EventArgs.Empty)
        Assert.True(Pump(Function() LyricsIn(name) IsNot Nothing))
        Assert.Equal(Harbour, LyricsIn(name).Replace(vbCrLf, vbLf))
    End Sub

    ' A save that can never succeed, on a song removed since it was opened, ends; one that finds
    ' the song in use waits between tries, and writes once it is free.
    <Fact>
    Public Sub ASaveEndsOnARemovedSongAndWaitsOutOneInUse()
        Dim removed = TagLib.File.Create(Song(1))
        File.Delete(removed.Name)
        Dim save As New SaveLyricThread With {._Tag = removed}
        Dim clear As New ClearLyricThread With {._Tag = removed}
        For Each run In New ThreadStart() {AddressOf save.Save, AddressOf clear.Save}
            Dim saving As New Thread(run) With {.IsBackground = True}
            saving.Start()
            Assert.True(saving.Join(5000))
        Next
        Dim name = Song(1)
        Dim inUse As New SaveLyricThread With {._Tag = TagLib.File.Create(name)}
        inUse._Tag.Tag.Lyrics = Harbour
        Dim waiting As New Thread(AddressOf inUse.Save) With {.IsBackground = True}
        Using held As New FileStream(name, FileMode.Open, FileAccess.Read, FileShare.None)
            waiting.Start()
            Dim cpu = Diagnostics.Process.GetCurrentProcess().TotalProcessorTime
            Thread.Sleep(1000)
            Assert.True(Diagnostics.Process.GetCurrentProcess().TotalProcessorTime - cpu < TimeSpan.FromSeconds(0.5))
        End Using
        Assert.True(waiting.Join(5000))
        Assert.Equal(Harbour, LyricsIn(name).Replace(vbCrLf, vbLf))
    End Sub
End Class

Public Class OfflineLyricsTests
    Inherits PlayerTest

    <Theory>
    <InlineData("Global")>
    <InlineData("LYRDB")>
    <InlineData("LeosLyrics")>
    <InlineData("WowLyrics")>
    <InlineData("LyricsPlugin")>
    <InlineData("LyrDB2")>
    Public Sub WithTheWebDownEveryServiceFindsNone(service As String)
        FenvaTec.My.MySettings.Default.LyricsService = service
        FenvaTec.My.MySettings.Default.Save()
        Dim form = Start()
        form.OpnFile(Song(30))
        form.tsFetch.PerformClick()
        Assert.Equal("No Lyrics Found", form.rtbLy.Text)
    End Sub
End Class

Public Class LyricsServiceSettingTests
    Inherits PlayerTest

    ' The first start has no settings file, so its save meets settings never read, as this one.
    <Fact>
    Public Sub ASaveKeepsTheDefaultOfAServiceNeverRead()
        Dim settings = FenvaTec.My.MySettings.Default
        settings.PropertyValues.Remove("LyricsService")
        settings.PropertyValues.Add(New Configuration.SettingsPropertyValue(settings.Properties("LyricsService")))
        settings.Save()
        Assert.Equal("Global", settings.LyricsService)
    End Sub
End Class
