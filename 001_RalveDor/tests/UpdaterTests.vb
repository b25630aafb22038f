Imports System.Net
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Serves files from memory on 127.0.0.1; a path in Slow is sent a kilobyte every 50 ms.
Public Class FileServer
    Implements IDisposable
    Public ReadOnly Files As New Dictionary(Of String, String)
    Public ReadOnly Requests As New List(Of String)
    Public Slow As String
    Public ReadOnly Sending As New ManualResetEvent(False)
    Public ReadOnly Url As String
    Private ReadOnly _listener As New HttpListener

    Public Sub New()
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Url = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        _listener.Prefixes.Add(Url)
        _listener.Start()
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        While _listener.IsListening
            Dim c As HttpListenerContext
            Try
                c = _listener.GetContext()
            Catch
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Answer(c))
        End While
    End Sub

    Private Sub Answer(c As HttpListenerContext)
        Dim path = c.Request.Url.AbsolutePath.TrimStart("/"c)
        SyncLock Requests
            Requests.Add(path)
        End SyncLock
        Try
            If Not Files.ContainsKey(path) Then
                c.Response.StatusCode = 404
            ElseIf path = Slow Then
                c.Response.ContentLength64 = 200 * 1000
                For i = 1 To 200
                    c.Response.OutputStream.Write(New Byte(999) {}, 0, 1000)
                    Thread.Sleep(50)
                    If i = 5 Then Sending.Set()
                Next
            Else
                Dim data = Text.Encoding.UTF8.GetBytes(Files(path))
                c.Response.OutputStream.Write(data, 0, data.Length)
            End If
            c.Response.Close()
        Catch
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener.Close()
    End Sub
End Class

' Each test runs the updater's own frmMain (its default instance, as MyApplication shows it) in
' Application.StartupPath, where the updater reads settings.xml, against a FileServer.
Public Class UpdaterTests
    Implements IDisposable

    Private ReadOnly Dir As String = Application.StartupPath
    Private ReadOnly Server As New FileServer
    Private ReadOnly Made As New List(Of String) From {"settings.xml", "updates.xml", "ran.flag", "_big.bin"}

    Private Sub Settings(version As Integer, Optional run As String = "", Optional kill As String = "")
        File.WriteAllText(Path.Combine(Dir, "settings.xml"),
            "<settings><setup><url>" & Server.Url & "</url><title>Updater</title><killprocess>" & kill & "</killprocess>" &
            "<runapplication>" & run & "</runapplication></setup><updates><version>" & version & "</version></updates></settings>")
    End Sub

    Private Sub Updates(ParamArray files() As String)
        Dim xml = "<updates><settings><message>New files</message></settings>"
        For i = 0 To files.Length - 1 Step 2
            xml &= "<files><filename>" & files(i) & "</filename><version>" & files(i + 1) & "</version></files>"
            Server.Files(files(i)) = "content of " & files(i)
            Made.Add(files(i).Split("/"c)(0))
        Next
        Server.Files("updates.xml") = xml & "</updates>"
    End Sub

    ' Shows the updater and pumps its messages until done returns True or 30 s pass.
    Private Function Run(done As Func(Of RalveDor.frmMain, Boolean)) As RalveDor.frmMain
        Dim form = RalveDor.My.MyProject.Forms.frmMain
        form.Show()
        Dim until = Date.Now.AddSeconds(30)
        While Date.Now < until AndAlso Not done(form)
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return form
    End Function

    ' The download runs inside the updater's timer tick, so the close is posted from another thread
    ' once the server is sending the slow file.
    Private Sub CloseWhenSending(form As Form)
        Dim closer As New Thread(
            Sub()
                Server.Sending.WaitOne()
                form.BeginInvoke(New Action(AddressOf form.Close))
            End Sub)
        closer.Start()
    End Sub

    Private Shared Function Finished(form As RalveDor.frmMain) As Boolean
        Return form.IsDisposed OrElse form.message.Text.StartsWith("All") OrElse form.message.Text.StartsWith("No ")
    End Function

    Private Function Version() As String
        Return XDocument.Load(Path.Combine(Dir, "settings.xml")).Descendants("version").First().Value
    End Function

    Private Function Landed(name As String) As Boolean
        Return File.Exists(Path.Combine(Dir, name))
    End Function

    <Fact>
    Public Sub UpdateRunDownloadsNewerFilesRaisesVersionAndStartsTheApplication()
        Dim script = Path.Combine(Dir, "ran.sh")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & Path.Combine(Dir, "ran.flag") & "'" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Made.Add("ran.sh")
        Settings(1, script)
        Updates("one.txt", "2", "sub/two.txt", "3", "old.txt", "1", "three.txt", "2")
        Dim form = Run(Function(f) f.IsDisposed)
        Assert.True(form.IsDisposed)
        Assert.Equal("content of sub/two.txt", File.ReadAllText(Path.Combine(Dir, "sub", "two.txt")))
        Assert.True(Landed("one.txt") AndAlso Landed("three.txt"))
        Assert.False(Landed("old.txt"))
        Assert.Equal("3", Version())
        Dim until = Date.Now.AddSeconds(10)
        While Not Landed("ran.flag") AndAlso Date.Now < until
            Thread.Sleep(50)
        End While
        Assert.True(Landed("ran.flag"))
    End Sub

    <Fact>
    Public Sub UpdateRunWithoutApplicationReportsSuccess()
        Settings(1)
        Updates("one.txt", "2")
        Dim form = Run(AddressOf Finished)
        Assert.Equal("All updates were successfull", form.message.Text)
        Assert.Equal(0, form.updatesListview.Items(1).ImageIndex)
        form.Close()
    End Sub

    <Fact>
    Public Sub UpdateRunEndsTheProcessTheSettingsName()
        Dim program = Path.Combine(Dir, "updprobe")
        File.Copy("/bin/sleep", program, True)
        Made.Add("updprobe")
        Dim running = Process.Start(program, "60")
        Settings(1, kill:="updprobe")
        Updates("one.txt", "2")
        Dim form = Run(AddressOf Finished)
        Assert.True(running.WaitForExit(10000))
        form.Close()
    End Sub

    ' An entry without a file name stops the reading of the list: nothing is downloaded and the version stays.
    <Fact>
    Public Sub UpdateListItCannotReadInstallsNothing()
        Settings(1)
        Updates("one.txt", "2")
        Server.Files("updates.xml") = Server.Files("updates.xml").Replace("</updates>", "<files><version>3</version></files></updates>")
        Dim form = Run(Function(f) f.message.Text <> "" AndAlso f.message.Text <> "New files")
        Assert.NotEqual("All updates were successfull", form.message.Text)
        Assert.Equal({"updates.xml"}, Server.Requests.ToArray())
        Assert.Equal("1", Version())
        form.Close()
    End Sub

    <Fact>
    Public Sub NothingNewerDownloadsNothing()
        Settings(5)
        Updates("one.txt", "2", "two.txt", "5")
        Dim form = Run(AddressOf Finished)
        Assert.Equal("No updates are available at this time", form.message.Text)
        Assert.Equal({"updates.xml"}, Server.Requests.ToArray())
        Assert.Equal("5", Version())
        form.Close()
    End Sub

    <Fact>
    Public Sub MissingSettingsSaysSoAndExits()
        File.Delete(Path.Combine(Dir, "settings.xml"))
        Dim said As String = Nothing
        Dim closer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" Then
                        said = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Dim form = Run(Function(f) f.IsDisposed)
        closer.Dispose()
        Assert.Equal("Missing setup file", said)
        Assert.True(form.IsDisposed)
        Assert.Empty(Server.Requests)
    End Sub

    <Fact>
    Public Sub FileTheServerLacksShowsFailedAndOthersStillLand()
        Settings(1)
        Updates("one.txt", "2", "gone.txt", "2", "two.txt", "2")
        Server.Files.Remove("gone.txt")
        Dim form = Run(Function(f) f.updatesListview.Items.Count = 4 AndAlso f.updatesListview.Items(3).ImageIndex = 0)
        Assert.Equal(1, form.updatesListview.Items(2).ImageIndex)
        Assert.True(Landed("one.txt") AndAlso Landed("two.txt"))
        Assert.False(Landed("gone.txt"))
        Assert.Equal("1", Version())
        form.Close()
    End Sub

    ' Files whose partial copies another program holds open fail, and the next file still lands.
    <Fact>
    Public Sub FilesThatCannotBeWrittenFailAndTheNextStillLands()
        Settings(1)
        Updates("one.txt", "2", "two.txt", "2", "three.txt", "2")
        Made.AddRange({"_one.txt", "_two.txt"})
        Using held1 As New FileStream(Path.Combine(Dir, "_one.txt"), FileMode.Create, FileAccess.ReadWrite, FileShare.None),
              held2 As New FileStream(Path.Combine(Dir, "_two.txt"), FileMode.Create, FileAccess.ReadWrite, FileShare.None)
            Dim form = Run(Function(f) f.updatesListview.Items.Count = 4 AndAlso f.updatesListview.Items(3).ImageIndex = 0)
            Assert.Equal({1, 1}, {form.updatesListview.Items(1).ImageIndex, form.updatesListview.Items(2).ImageIndex})
            Assert.True(Landed("three.txt"))
            form.Close()
        End Using
    End Sub

    ' The same downloader, stopped once by Cancel, downloads when asked again.
    <Fact>
    Public Sub ADownloadAfterACancelledOneRuns()
        Updates("one.txt", "2")
        Dim downloader As New RalveDor.pelvifen.http_downloader
        downloader.DownloadURLitems.Add(Server.Url & "one.txt")
        downloader.Cancel()
        Assert.Throws(Of Exception)(Function() downloader.Download())
        Assert.False(Landed("one.txt"))
        Assert.True(downloader.Download())
        Assert.True(Landed("one.txt"))
    End Sub

    <Fact>
    Public Sub ClosingDuringADownloadCancelsTheRest()
        Settings(1)
        Updates("big.bin", "2", "after.txt", "2")
        Server.Slow = "big.bin"
        CloseWhenSending(RalveDor.My.MyProject.Forms.frmMain)
        Run(Function(f) f.IsDisposed)
        Thread.Sleep(500)
        Assert.DoesNotContain("after.txt", Server.Requests)
        Assert.False(Landed("after.txt"))
        Assert.Equal("1", Version())
    End Sub

    ' A cancelled download leaves the installed file as it was.
    <Fact>
    Public Sub ClosingDuringADownloadKeepsTheInstalledFile()
        File.WriteAllText(Path.Combine(Dir, "big.bin"), "the installed big.bin")
        Settings(1)
        Updates("big.bin", "2")
        Server.Slow = "big.bin"
        CloseWhenSending(RalveDor.My.MyProject.Forms.frmMain)
        Run(Function(f) f.IsDisposed)
        Assert.Equal("the installed big.bin", File.ReadAllText(Path.Combine(Dir, "big.bin")))
    End Sub

    ' Closed during a download, the updater started as the program starts (its MyApplication) ends.
    <Fact>
    Public Sub ClosingDuringADownloadEndsTheUpdater()
        Settings(1)
        Updates("big.bin", "2")
        Server.Slow = "big.bin"
        Dim updater As New Thread(Sub() RalveDor.My.MyApplication.Main({})) With {.IsBackground = True}
        updater.Start()
        Assert.True(Server.Sending.WaitOne(30000))
        CloseWhenSending(Application.OpenForms.OfType(Of RalveDor.frmMain)().Single())
        Assert.True(updater.Join(30000))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
        For Each name In Made
            Dim full = Path.Combine(Dir, name)
            If Directory.Exists(full) Then Directory.Delete(full, True) Else File.Delete(full)
        Next
    End Sub
End Class
