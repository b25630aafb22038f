Imports System.Net
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The web stand-in (stubs/webstub.py) on a free port, as the README starts it.
Public Class WebStub
    Implements IDisposable
    Public ReadOnly Url As String
    Private ReadOnly _process As Process

    Public Sub New()
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(dir, "stubs", "webstub.py"))
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        End While
        Dim info As New ProcessStartInfo("python3", "-u " & Path.Combine(dir, "stubs", "webstub.py") & " 0") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        _process = Process.Start(info)
        Url = "http://" & _process.StandardOutput.ReadLine().Split(" "c).Last()
    End Sub

    ' The request lines the stand-in has received.
    Public Function Requests() As String
        Using client As New WebClient With {.Proxy = New WebProxy(Url)}
            Return client.DownloadString("http://webstub.local/requests")
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _process.Kill()
        _process.WaitForExit()
    End Sub
End Class

' Runs the player's own default frmMain (its Load and the engine stand-in behind it) with the
' settings at their defaults and the program's web hosts pointed at the stand-in, or at nothing.
Public MustInherit Class PlayerTest
    Implements IDisposable
    Protected ReadOnly Files As New List(Of String)
    Protected OfflineNoticeShown As Boolean

    Protected Sub New(Optional proxy As String = Nothing)
        WebRequest.DefaultWebProxy = New WebProxy(If(proxy, "http://127.0.0.1:1"))
        FenvaTec.My.MySettings.Default.Reset()
    End Sub

    Protected Shared ReadOnly Property Main As FenvaTec.frmMain
        Get
            Return FenvaTec.My.MyProject.Forms.frmMain
        End Get
    End Property

    ' Pumps the window's messages until done returns True; False after the time runs out.
    Protected Shared Function Pump(done As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim until = Date.Now.AddSeconds(seconds)
        While Not done()
            If Date.Now > until Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function

    ' Runs check on the open window that match finds once it shows (a modal dialog's loop running), then
    ' closes it. The timer is returned so that a caller who no longer waits can dispose of it.
    Protected Shared Function WhenShown(match As Func(Of Form, Boolean), check As Action(Of Form)) As Windows.Forms.Timer
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                If window Is Nothing Then Return
                timer.Dispose()
                check(window)
                window.Close()
            End Sub
        timer.Start()
        Return timer
    End Function

    ' Shows the player; the offline notice, when it shows, is closed and noted.
    Protected Function Start() As FenvaTec.frmMain
        Dim closer = WhenShown(Function(f) TypeOf f Is FenvaTec.frmInternetload, Sub(f) OfflineNoticeShown = True)
        Main.Show()
        Pump(Function() Main.ctlPlayer IsNot Nothing)
        closer.Dispose()
        Return Main
    End Function

    ' A silent WAV of the given length, tagged with TagLib.
    Protected Function Song(seconds As Integer, Optional artist As String = "Mirela Vos", Optional title As String = "Paper Harbour",
                            Optional cover As Boolean = False) As String
        Dim name = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".wav")
        Dim samples = 8000 * seconds
        Using w As New BinaryWriter(File.Create(name))
            w.Write("RIFF".ToCharArray()) : w.Write(36 + samples * 2) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            w.Write("data".ToCharArray()) : w.Write(samples * 2) : w.Write(New Byte(samples * 2 - 1) {})
        End Using
        Using tagged = TagLib.File.Create(name)
            tagged.Tag.Performers = {artist}
            tagged.Tag.Title = title
            tagged.Tag.Album = "Harbour Songs"
            If cover Then
                Using png As New MemoryStream, picture As New Bitmap(8, 8)
                    picture.Save(png, Imaging.ImageFormat.Png)
                    tagged.Tag.Pictures = {New TagLib.Picture(New TagLib.ByteVector(png.ToArray()))}
                End Using
            End If
            tagged.Save()
        End Using
        Files.Add(name)
        Return name
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        FenvaTec.My.MySettings.Default.Reset()
        WebRequest.DefaultWebProxy = Nothing
        For Each name In Files
            File.Delete(name)
        Next
    End Sub
End Class
