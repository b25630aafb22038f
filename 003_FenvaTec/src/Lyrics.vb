' Finds song lyrics and writes them into, or clears them from, an audio file's tag. GetLyrics
' picks a source from the LyricsService setting: a direct LyrDB web lookup, one of four grabber
' classes, or, under "Global", the stored tag followed by all four grabbers in turn. SaveLyricsTag
' and ClearLyricsTag change the tag in memory. They then either leave the write to frmMain through
' its SaveTag flag, when the player is paused, or start a background thread. That thread retries
' the save while the file is busy.
Imports Cyravo.LyricGrabbers
Imports System.Net
Imports System.IO
Imports System.Threading
Imports Cyravo.ExceptionHandler
Imports TagLib
Module Lyrics
    ''' <summary>
    ''' One shared connectivity checker. Because the branch conditions use And, which does not
    ''' short-circuit, IsConnected is queried for every branch tested until one matches.
    ''' </summary>
    Dim CheckConn As New CheckInternetConnection

    ''' <summary>
    ''' Results differ by path: "No Lyrics Found" for a null context, an unknown service or a Global
    ''' miss, but String.Empty for a LYRDB miss or error. Artist and Title are used only by the
    ''' LYRDB path, and Fetch only by the Global path.
    ''' </summary>
    Function GetLyrics(ByVal context As TagLib.File, Optional ByVal Fetch As Boolean = False, Optional ByVal Artist As String = Nothing, Optional ByVal Title As String = Nothing) As String
        If context Is Nothing Then
            Return "No Lyrics Found"
        Else
            If My.Settings.LyricsService = "LYRDB" And CheckConn.IsConnected = True Then
                Try
                    ' Artist and title are URL-encoded and joined by "|" into one query value, so
                    ' a lookup for artist A and title B sends q=A|B&for=match.
                    Dim Url As String = String.Format("http://webservices.lyrdb.com/lookup.php?q={0}|{1}&for=match", URLEncode(Artist), URLEncode(Title))

                    Dim LyricsWebClient As New System.Net.WebClient
                    Dim DownloadedText As String = LyricsWebClient.DownloadString(Url)
                    If DownloadedText = String.Empty Then Return String.Empty
                    Dim ID As String
                    Dim FullURL As Uri
                    Dim FullLyrics As String
                    Dim Lyrics As String
                    ' Each response line is one candidate. Its ID is the text before the first
                    ' backslash, and the lyrics for each ID are fetched in turn until one gives a
                    ' non-empty result.
                    For Each singleline As String In DownloadedText.Split(ControlChars.Lf)
                        ID = singleline.Split("\"c)(0)
                        FullURL = New Uri("http://webservices.lyrdb.com/getlyr.php?q=" & ID)
                        FullLyrics = LyricsWebClient.DownloadString(FullURL).Replace(vbCrLf, vbLf)
                        ' Line endings are normalised to LF. Everything from the last "<" onward
                        ' is then cut off and trailing whitespace trimmed. A response with no "<"
                        ' makes Remove throw, which the Catch turns into String.Empty.
                        Lyrics = FullLyrics.Remove(FullLyrics.LastIndexOf("<")).TrimEnd()
                        If Not Lyrics = String.Empty Then Return Lyrics
                    Next
                    Return String.Empty
                Catch ex As Exception
                    Return String.Empty
                End Try
            ElseIf My.Settings.LyricsService = "LeosLyrics" And CheckConn.IsConnected = True Then

                ' Each single-service branch enables one grabber and returns whatever it gives for
                ' the file's tag, with no fallback.
                Dim LeosLyrics As New LeosLyricsGrabber
                LeosLyrics.Enabled = True
                Return LeosLyrics.Execute(context)
            ElseIf My.Settings.LyricsService = "WowLyrics" And CheckConn.IsConnected = True Then
                Dim WowLyrics As New WowLyricsGrabber
                WowLyrics.Enabled = True
                Return WowLyrics.Execute(context)
            ElseIf My.Settings.LyricsService = "LyricsPlugin" And CheckConn.IsConnected = True Then
                Dim plugin As New LyricsPluginGrabber
                plugin.Enabled = True
                Return plugin.Execute(context)
            ElseIf My.Settings.LyricsService = "LyrDB2" And CheckConn.IsConnected = True Then
                Dim LyrDB As New LyrDBGrabber
                LyrDB.Enabled = True
                Return LyrDB.Execute(context)
            ElseIf My.Settings.LyricsService = "Global" Then
                ' Global needs no connection check. Lyrics already in the tag win unless Fetch
                ' forces a fresh lookup.
                If Not (String.IsNullOrEmpty(context.Tag.Lyrics)) And Fetch = False Then
                    Return context.Tag.Lyrics
                Else
                    ' Sources are tried in a fixed order: plugin, LyrDB, WowLyrics, LeosLyrics.
                    ' The first non-empty result is returned.
                    Dim Lyric As String
                    Dim plugin As New LyricsPluginGrabber
                    plugin.Enabled = True
                    Lyric = plugin.Execute(context)
                    If Not (String.IsNullOrEmpty(Lyric)) Then Return Lyric
                    Dim LyrDB As New LyrDBGrabber
                    LyrDB.Enabled = True
                    Lyric = LyrDB.Execute(context)
                    If Not (String.IsNullOrEmpty(Lyric)) Then Return Lyric
                    Dim WowLyrics As New WowLyricsGrabber
                    WowLyrics.Enabled = True
                    Lyric = WowLyrics.Execute(context)
                    If Not (String.IsNullOrEmpty(Lyric)) Then Return Lyric
                    Dim LeosLyrics As New LeosLyricsGrabber
                    LeosLyrics.Enabled = True
                    Lyric = LeosLyrics.Execute(context)
                    If Not (String.IsNullOrEmpty(Lyric)) Then Return Lyric
                    Return "No Lyrics Found"
                End If
            Else
                Return "No Lyrics Found"
            End If
        End If
    End Function

    ''' <summary>
    ''' The tag value changes at once, but the disk write is deferred. While the player is paused,
    ''' only frmMain.SaveTag is raised. Otherwise a new thread saves the file, so the caller never
    ''' blocks on file locks.
    ''' </summary>
    Sub SaveLyricsTag(ByVal context As TagLib.File, ByVal lyrics As String)
        context.Tag.Lyrics = lyrics
        If frmMain.ctlPlayer.State = VideoLan.VlcState.Paused Then
            frmMain.SaveTag = True
        Else
            Dim SaveLyric As New SaveLyricThread
            SaveLyric._Tag = context
            Dim saveThread As New Thread(AddressOf SaveLyric.Save)
            saveThread.Start()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as SaveLyricsTag, with the lyrics set to an empty string.
    ''' </summary>
    Sub ClearLyricsTag(ByVal context As TagLib.File)
        context.Tag.Lyrics = ""
        If frmMain.ctlPlayer.State = VideoLan.VlcState.Paused Then
            frmMain.SaveTag = True
        Else
            Dim ClearLyric As New ClearLyricThread
            ClearLyric._Tag = context
            Dim saveThread As New Thread(AddressOf ClearLyric.Save)
            saveThread.Start()
        End If
    End Sub
End Module
''' <summary>
''' Carries one file to a worker thread. _Tag must be set before Save is started.
''' </summary>
Public Class SaveLyricThread
    Private tag As TagLib.File
    Public Property _Tag() As TagLib.File
        Get
            Return tag
        End Get
        Set(ByVal Value As TagLib.File)
            tag = Value
        End Set
    End Property
    ''' <summary>
    ''' While the file is in use (a plain IOException), retries Save every half second until it
    ''' succeeds; any other failure, such as a removed or read-only file, ends the retries.
    ''' Exceptions are swallowed.
    ''' </summary>
    Public Sub Save()
        Dim Trying As Boolean = True
        While Trying
            Try
                _Tag.Save()
                Trying = False
            Catch ex As Exception
                Trying = ex.GetType() Is GetType(IOException)
                If Trying Then Thread.Sleep(500)
            End Try
        End While
    End Sub
End Class
''' <summary>
''' Holds the file whose lyrics were cleared. _Tag must be set before Save runs on its thread.
''' </summary>
Public Class ClearLyricThread
    Private tag As TagLib.File
    Public Property _Tag() As TagLib.File
        Get
            Return tag
        End Get
        Set(ByVal Value As TagLib.File)
            tag = Value
        End Set
    End Property
    ''' <summary>
    ''' Retries exactly as SaveLyricThread.Save does: only a plain IOException keeps the loop going.
    ''' </summary>
    Public Sub Save()
        Dim Trying As Boolean = True
        While Trying
            Try
                _Tag.Save()
                Trying = False
            Catch ex As Exception
                Trying = ex.GetType() Is GetType(IOException)
                If Trying Then Thread.Sleep(500)
            End Try
        End While
    End Sub
End Class
