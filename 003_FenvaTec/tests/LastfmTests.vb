Imports System.Net
Imports System.Reflection
Imports FenvaTec
Imports VideoLan

' Last.fm scrobbling against the stand-in's scrobble service (user tester in stubs/scrobble_users.txt).
Public MustInherit Class ScrobbleTest
    Inherits PlayerTest
    Protected Const User As String = "tester", Password As String = "paper-boat"
    Protected Stub As WebStub

    Protected Sub New(Optional stub As WebStub = Nothing)
        MyBase.New(stub?.Url)
        Me.Stub = stub
        FreshScrobbler()
        File.Delete(QueueFile)
    End Sub

    ' The scrobbler is a module: each test (and each restart) starts it as a fresh program does,
    ' with no window of an earlier run listening to ProcessEnded.
    Protected Shared Sub FreshScrobbler()
        For Each field In GetType(LastfmScrobbler).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
            If field.FieldType.IsValueType Then field.SetValue(Nothing, Activator.CreateInstance(field.FieldType))
        Next
        GetType(LastfmScrobbler).GetField("ProcessEndedEvent", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
        LastfmScrobbler.Log = ""
        LastfmScrobbler.MaxTracksToSubmitAtOnce = 25
        LastfmScrobbler.ScrobblingCache = Nothing
    End Sub

    ' Where the program keeps its pending queue (My.Application.Info of the player's assembly).
    Protected Shared ReadOnly Property QueueFile As String
        Get
            Dim info As New ApplicationServices.AssemblyInfo(GetType(LastfmScrobbler).Assembly)
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & info.CompanyName & "\" & info.AssemblyName, "ScrobblingPendingQueue")
        End Get
    End Property

    ' What the scrobble service accepted, one line a track.
    Protected Function Received() As String
        Using client As New WebClient With {.Proxy = New WebProxy(Stub.Url)}
            Return client.DownloadString("http://post.audioscrobbler.com/received")
        End Using
    End Function

    ' The player started with Last.fm on and the test user saved; Load's handshake has answered.
    Protected Function SignedIn() As FenvaTec.frmMain
        FenvaTec.My.MySettings.Default.LastFM = True
        FenvaTec.My.MySettings.Default.LastFMUsr = User
        FenvaTec.My.MySettings.Default.LastFMPassword = General.MD5Hash(Password)
        FenvaTec.My.MySettings.Default.Save()
        Dim form = Start()
        Assert.True(Pump(Function() LastfmScrobbler.Log.Contains("with username: tester: OK")))
        Return form
    End Function

    ' Signed in, then the service goes down: the finished track "Low Tide" waits in the queue.
    Protected Function QueuedWhileDown() As FenvaTec.frmMain
        Dim form = SignedIn()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:1")
        form.OpnFile(Song(1, title:="Low Tide"))
        Assert.True(Pump(Function() LastfmScrobbler.ScrobblingCache.Count = 1))
        Return form
    End Function

    ' Options > Last.fm: tick, user, password, Save.
    Protected Function SaveInOptions(typed As String) As FenvaTec.frmOptions
        Start()
        Dim options = FenvaTec.My.MyProject.Forms.frmOptions
        options.Show()
        options.tabcOptions.SelectedTab = options.tabLastfm
        options.cbLastfm.Checked = True
        options.txtLastfmuser.Text = User
        options.txtLastfmpass.Text = typed
        options.btnSave.PerformClick()
        Return options
    End Function

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        File.Delete(QueueFile)
    End Sub
End Class

Public Class LastfmTests
    Inherits ScrobbleTest
    Implements IClassFixture(Of WebStub)

    Public Sub New(stub As WebStub)
        MyBase.New(stub)
    End Sub

    <Fact>
    Public Sub SaveInOptionsSignsInAndBothLogsSaySo()
        Dim options = SaveInOptions(Password)
        Assert.True(FenvaTec.My.MySettings.Default.LastFM)
        Assert.Equal(General.MD5Hash(Password), FenvaTec.My.MySettings.Default.LastFMPassword)
        Assert.Contains("with username: tester: OK", options.rtbLastfmLog.Text)
        Assert.Contains("with username: tester: OK", Main.rtbLFL.Text)
    End Sub

    <Fact>
    Public Sub OpeningAFileSendsTheNowPlayingNotice()
        SignedIn().OpnFile(Song(5, "Salt & Cedar", "Café #1 + 2"))
        Assert.True(Pump(Function() Received().Contains("nowplaying tester: Salt & Cedar - Café #1 + 2 [Harbour Songs] 5s")))
    End Sub

    <Fact>
    Public Sub StopAndTheEndOfTheFileSubmitTheTrack()
        Dim form = SignedIn()
        form.OpnFile(Song(30, title:="Salt Wind"))
        Assert.True(Pump(Function() form.ctlPlayer.State = VlcState.Playing))
        form.btnStop_Click(Nothing, EventArgs.Empty)
        Assert.True(Pump(Function() Received().Contains("submission tester: Mirela Vos - Salt Wind [Harbour Songs] 30s started")))
        form.OpnFile(Song(1, "Salt & Cedar", "Low Tide"))
        Assert.True(Pump(Function() Received().Contains("submission tester: Salt & Cedar - Low Tide [Harbour Songs] 1s started")))
    End Sub

    <Fact>
    Public Sub WithTheServiceDownTheTrackWaitsIsSavedAtExitAndGoesWithTheNextSubmission()
        Dim form = QueuedWhileDown()
        Directory.CreateDirectory(Path.GetDirectoryName(QueueFile)) ' as the program's Startup does
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(FenvaTec.My.MyProject.Application, Nothing)
        Assert.True(File.Exists(QueueFile))
        ' A restart, with the service up again.
        Main.Dispose()
        FreshScrobbler()
        WebRequest.DefaultWebProxy = New WebProxy(Stub.Url)
        form = SignedIn()
        form.OpnFile(Song(1, title:="Salt Wind"))
        Assert.True(Pump(Function() Received().Contains("submission tester: Mirela Vos - Salt Wind")))
        Assert.Contains("t[0]=Low%20Tide&", Stub.Requests().Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("t[1]=Salt%20Wind&")))
        Assert.Empty(LastfmScrobbler.ScrobblingCache)
    End Sub

    <Fact>
    Public Sub SavingTheLoginInOptionsKeepsThePendingScrobbles()
        QueuedWhileDown()
        WebRequest.DefaultWebProxy = New WebProxy(Stub.Url)
        SaveInOptions(Password)
        Assert.Contains("with username: tester: OK", Main.rtbLFL.Text)
        Assert.Equal("Low Tide", LastfmScrobbler.ScrobblingCache.Single().Value.TrackName)
    End Sub
End Class

' The protocol branches the jobs rest on.
Public Class LastfmProtocolTests
    Inherits ScrobbleTest
    Implements IClassFixture(Of WebStub)

    Public Sub New(stub As WebStub)
        MyBase.New(stub)
    End Sub

    <Fact>
    Public Sub ASessionEndedByAnotherSignInGetsAFreshHandshakeAndTheTrackIsSent()
        Dim form = SignedIn()
        form.OpnFile(Song(1))
        Assert.True(Pump(Function() Received().Contains("submission tester: Mirela Vos - Paper Harbour")))
        Dim t = LastfmScrobbler.GetUnixTimeSpamp(Now)
        Using client As New WebClient With {.Proxy = New WebProxy(Stub.Url)}
            client.DownloadString("http://post.audioscrobbler.com/?hs=true&p=1.2.1&c=tst&v=1.0&u=" & User & "&t=" & t & "&a=" & General.MD5Hash(General.MD5Hash(Password) & t))
        End Using
        form.OpnFile(Song(1, title:="Salt Wind"))
        Assert.True(Pump(Function() Received().Contains("submission tester: Mirela Vos - Salt Wind")))
        Assert.Contains("Error Scrobbling Mirela Vos - Salt Wind: BADSESSION", LastfmScrobbler.Log)
        Assert.Contains("Mirela Vos - Salt Wind Scrobbled Succesfully", LastfmScrobbler.Log)
    End Sub

    <Fact>
    Public Sub ARefusedSubmissionKeepsTheQueue()
        SignedIn()
        LastfmScrobbler.Scrobble(New BasicSongData(Nothing, "Harbour Songs", "No Artist", "1") With {.UnixTimestampTrackStartedPlaying = 1})
        Assert.True(Pump(Function() LastfmScrobbler.Log.Contains("Error Scrobbling  - No Artist: Other Error")))
        Assert.Equal(1, LastfmScrobbler.ScrobblingCache.Single().Key)
    End Sub
End Class

' A refused sign-in from Options: the logs say why, and no session follows (the finished track waits).
Public Class LastfmRefusedSignInTests
    Inherits ScrobbleTest

    <Theory>
    <InlineData("wrong-pass", "0", "tester: BADAUTH")>
    <InlineData(Password, "3600", "correct time : BADTIME")>
    Public Sub ARefusedSignInIsLoggedAndNothingIsSent(typed As String, clockSkew As String, logged As String)
        Environment.SetEnvironmentVariable("WEBSTUB_CLOCK_SKEW", clockSkew)
        Stub = New WebStub()
        Environment.SetEnvironmentVariable("WEBSTUB_CLOCK_SKEW", Nothing)
        WebRequest.DefaultWebProxy = New WebProxy(Stub.Url)
        Dim options = SaveInOptions(typed)
        Assert.Contains(logged, options.rtbLastfmLog.Text)
        Assert.Contains(logged, Main.rtbLFL.Text)
        Main.OpnFile(Song(1))
        Assert.True(Pump(Function() LastfmScrobbler.ScrobblingCache.Count = 1))
        Assert.Single(Stub.Requests().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries), Function(l) l.Contains("post.audioscrobbler.com"))
    End Sub

    Public Overrides Sub Dispose()
        Stub?.Dispose()
        MyBase.Dispose()
    End Sub
End Class
