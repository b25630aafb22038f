' Times one download of a fixed remote file and returns a two-line text report of the elapsed
' seconds and a rate of 1024 divided by those seconds.
Imports System.Net

Friend Module InternetSpeed

    Public Function MeasureDownloadSpeed() As Object
        Dim endTime As Double
        Dim rate, seconds, roundedSeconds, startTime As Double
        Dim address As New Uri("http://speedtest.example/1024.stf")
        Using client As New WebClient()
            startTime = Environment.TickCount
            client.DownloadData(address)
            endTime = Environment.TickCount
        End Using
        ' TickCount counts milliseconds, so 2500 ms gives 2.5 seconds, a rounded 2 and a rate of
        ' 410.
        seconds = Math.Floor(endTime - startTime) / 1000
        roundedSeconds = Math.Round(seconds, 0)
        rate = Math.Round(1024 / seconds)
        Return "1mb download: " & vbTab & roundedSeconds & " secs (" & seconds & "secs)" & vbCrLf & "Download rate: " & vbTab & rate & " kb/sec"
    End Function

End Module
