' Keeps the module-wide session state for an Audioscrobbler 1.2.1 client: Handshake sends an MD5
' token built from the password and the current Unix time, then reads back a session id, a
' now-playing URL and a submission URL. Two BackgroundWorkers send now-playing notices and batched
' scrobbles, and each first calls HandshakeCurrentUser, which re-handshakes with the stored
' credentials when needed. Handshake must therefore be called once with real credentials, and
' DesSerializarScrobblingCache must run before Scrobble, since ScrobblingCache stays Nothing until
' then. Pending scrobbles sit in a SortedDictionary keyed by play-start time, which can be saved
' to and reloaded from a file. ProcessEnded marks the end of most operations.
Imports System.IO
Imports System.ComponentModel
Imports System.Net
Imports System.Text
Imports Microsoft.Win32
Imports Microsoft.Win32.Registry
Imports FenvaTec.General

Public Module LastfmScrobbler

    ''' <summary>
    ''' Set only by Handshake and reused by HandshakeCurrentUser; an empty UserName stops both
    ''' Scrobble and the now-playing worker.
    ''' </summary>
    Private UserName As String
    Private Password As String
    ''' <summary>
    ''' Cleared on BADSESSION, on failed handshakes and after failed submits, which makes the next
    ''' HandshakeCurrentUser contact the server again.
    ''' </summary>
    Private AlreadyHandshaked As Boolean
    Private ClientId As String = "mem"
    Private ClientVersion As String = "0.9.6.5"
    ''' <summary>
    ''' Filled from the second, third and fourth lines of a handshake response whose first line was
    ''' OK.
    ''' </summary>
    Private SessionID As String
    Private NowPlayingURL As String
    Private SubmissionURL As String
    ''' <summary>
    ''' Set on BADAUTH; while it is True, Handshake returns False without contacting the server, and
    ''' this module never clears it.
    ''' </summary>
    Public ProvadoUltimoLastfmUsernameAndPasswordAndFailed As Boolean = False
    ''' <summary>
    ''' Set once any handshake response has been read, whatever its status; while False,
    ''' HandshakeCurrentUser always re-handshakes.
    ''' </summary>
    Public ProvadoUltimoLastfmUsernameAndPassword As Boolean = False
    ''' <summary>
    ''' Set on BANNED and, like the flag below set on BADTIME, blocks every later Handshake.
    ''' </summary>
    Public AlreadyWarnedAboutUpdateApplication As Boolean = False
    Public AlreadyWarnedAboutSystemClock As Boolean = False
    Public IsTryingToHandshake As Boolean = False
    ''' <summary>
    ''' Upper bound on how many cached scrobbles go into one submission request.
    ''' </summary>
    Public MaxTracksToSubmitAtOnce As Integer = 25
    ''' <summary>
    ''' Running text log; each entry is appended after a line break.
    ''' </summary>
    Public Log As String

    ''' <summary>
    ''' Raised at the end of each handshake, each completed now-playing worker run, each cache load
    ''' and each submit worker run.
    ''' </summary>
    Event ProcessEnded()

    ''' <summary>
    ''' Converts to UTC before subtracting the epoch; the Double seconds are rounded into the Long,
    ''' so 1970-01-01 00:01:30 UTC gives 90.
    ''' </summary>
    Function GetUnixTimeSpamp(ByVal Fecha As DateTime) As Long
        Dim unixEpoch As New DateTime(1970, 1, 1, 0, 0, 0, 0)
        Return (Fecha.ToUniversalTime - unixEpoch).TotalSeconds
    End Function

    'Exits Succesfully , Tries to Handshake
    'Exits without Succesfully, Does not try to re Handshake
    Function Handshake(ByVal userName As String, ByVal password As String, ByRef HandshakeHardFailure As Boolean) As Boolean
        ' The caller's flag is reset so only the unrecognised-status case below reports a hard
        ' failure.
        HandshakeHardFailure = False

        ' Each of these three sticky flags ends the call at once without a network request, still
        ' raising ProcessEnded.
        If ProvadoUltimoLastfmUsernameAndPasswordAndFailed = True Then
            RaiseEvent ProcessEnded()
            Return False
        End If

        If AlreadyWarnedAboutUpdateApplication = True Then
            RaiseEvent ProcessEnded()
            Return False
        End If

        If AlreadyWarnedAboutSystemClock = True Then
            RaiseEvent ProcessEnded()
            Return False
        End If

        LastfmScrobbler.UserName = userName
        LastfmScrobbler.Password = password

        ' The token is the MD5 of the password followed by this timestamp, so it changes with
        ' every second and must match the t parameter sent alongside it.
        Dim Tiempo As Long = GetUnixTimeSpamp(Now())
        Dim HandshakeCommand As String = "http://post.audioscrobbler.com/?hs=true&p=1.2.1&c=" & _
        ClientId & "&v=" & ClientVersion & "&u=" & UserName & "&t=" & Tiempo & _
        "&a=" & MD5Hash(Password & Tiempo)

        Dim myHttpWebRequest As HttpWebRequest = HttpWebRequest.Create(HandshakeCommand)
        Dim myHttpWebResponse As HttpWebResponse = Nothing

        Try
            ' GetResponse throws on network or HTTP error statuses; the Catch below turns that
            ' into a plain False.
            myHttpWebResponse = myHttpWebRequest.GetResponse
            Dim MyResponse As New System.IO.StreamReader(myHttpWebResponse.GetResponseStream(), System.Text.Encoding.UTF8)

            Dim Currentline As Integer = 0
            Dim Succesfull As Boolean = False
            Dim Line As String

            Do
                Line = MyResponse.ReadLine
                Select Case Currentline
                    Case 0
                        Select Case Line
                            Case "OK"
                                Succesfull = True
                                ' A successful handshake clears both failure counters, ending
                                ' backoff and the three-failure re-handshake rule.
                                HandshackeHardFailureCounter = 0
                                HardFailureCounter = 0
                                Log = Log & vbCrLf & "Authentication Successfull with username: " & UserName & ": OK"
                            Case "BANNED"
                                AlreadyWarnedAboutUpdateApplication = True
                                Log = Log & vbCrLf & "Authentication Unsuccessfull please update you RenreLin Cyravo : BANNED"
                            Case "BADAUTH"
                                ProvadoUltimoLastfmUsernameAndPasswordAndFailed = True
                                Log = Log & vbCrLf & "Authentication Unsuccessfull with username: " & UserName & ": BADAUTH"
                            Case "BADTIME"
                                AlreadyWarnedAboutSystemClock = True
                                Log = Log & vbCrLf & "Authentication Unsuccessfull you system clock is not the correct time : BADTIME"
                            ' Any other status counts as a hard failure, raising the counter that
                            ' sets the backoff length in WaitIfHandshakeHardFailure.
                            Case Else
                                HandshakeHardFailure = True
                                HandshackeHardFailureCounter += 1
                                Log = Log & vbCrLf & "Authentication Unsuccessfull : ERROR"
                        End Select
                    Case 1
                        If Succesfull = True Then
                            SessionID = Line
                        End If
                    Case 2
                        If Succesfull = True Then
                            NowPlayingURL = Line
                        End If
                    Case 3
                        If Succesfull = True Then
                            SubmissionURL = Line
                        End If
                End Select
                Currentline = Currentline + 1
            Loop While Not Line = ""

            ' Marked even after BADAUTH or another failure, because a reply was read.
            ProvadoUltimoLastfmUsernameAndPassword = True
            MyResponse.Close()

            If Succesfull = True Then
                RaiseEvent ProcessEnded()
                Return True
            Else
                RaiseEvent ProcessEnded()
                Return False
            End If
        Catch ex As Exception
            RaiseEvent ProcessEnded()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Blocks the calling thread for 2^(counter-1) minutes, kept between 1 and 120: counter 1 gives
    ''' 1 minute, 4 gives 8, and 8 gives 128, cut to 120; counter 0 gives 0.5, which rounds to 0 and
    ''' is raised to 1.
    ''' </summary>
    Sub WaitIfHandshakeHardFailure(ByVal HardFailure As Boolean)
        If HardFailure = True Then
            Dim Minutos_Esperar As Integer
            Try
                Minutos_Esperar = 2 ^ (HandshackeHardFailureCounter - 1) '2^x
            Catch ex As Exception
                Minutos_Esperar = 120
            End Try
            If Minutos_Esperar > 120 Then Minutos_Esperar = 120
            If Minutos_Esperar <= 0 Then Minutos_Esperar = 1
            Threading.Thread.Sleep(Minutos_Esperar * 60 * 1000)
        End If
    End Sub

    'Exits Succesfully , Return True
    'Exits Succesfully by freshly Handshaking , Return True
    'Exits without Succesfully Handshaking, Return False
    Function HandshakeCurrentUser() As Boolean
        ' Three or more notification or submit failures force a fresh handshake even when a
        ' session exists.
        If HardFailureCounter >= 3 Then AlreadyHandshaked = False
        If AlreadyHandshaked = False Or ProvadoUltimoLastfmUsernameAndPassword = False Then
            Dim handshackeHardFailure As Boolean = False
            If Handshake(UserName, Password, handshackeHardFailure) Then
                AlreadyHandshaked = True
                Return True
            Else
                ' Only hard failures wait; when called from a worker this sleep holds up that
                ' worker's whole run.
                WaitIfHandshakeHardFailure(handshackeHardFailure)
                AlreadyHandshaked = False
                Return False
            End If
        Else
            Return True
        End If
    End Function


    '---------------------------Now Playing Notification------------------------------
    Private WithEvents BWSendNowPlayingNotification As New BackgroundWorker
    ''' <summary>
    ''' Guards the worker body so a second run returns at once while one is still sending.
    ''' </summary>
    Private SendingNowPlayingNotification As Boolean = False
    ''' <summary>
    ''' Nothing here is DateTime.MinValue, so the first notification always passes the 15-second
    ''' check.
    ''' </summary>
    Private LastDateTimeSendedNowPlayingNotification As DateTime = Nothing

    Sub SendNowPlayingNotification(ByVal SongData As BasicSongData)
        ' Throttle: a call 10 seconds after the last accepted one is dropped, even for a different
        ' song.
        If (Now() - LastDateTimeSendedNowPlayingNotification).TotalSeconds < 15 Then
            Exit Sub
        End If
        LastDateTimeSendedNowPlayingNotification = Now()
        RunWorkerAsyncIfNotBusy(BWSendNowPlayingNotification, SongData)
    End Sub

    Private Sub BWSendNowPlayingNotification_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWSendNowPlayingNotification.DoWork
        If SendingNowPlayingNotification = True Then Exit Sub
        SendingNowPlayingNotification = True
        ' Returns without raising ProcessEnded when there is no user or no connection.
        If UserName = "" Or CheckConn.IsConnected() = False Then
            SendingNowPlayingNotification = False
            Exit Sub
        End If

        Dim SongData As BasicSongData = e.Argument

        ' Runs once, except that BADSESSION clears AlreadyHandshaked and loops to a fresh
        ' handshake; a failed handshake ends it.
        Do While True
            If HandshakeCurrentUser() = False Then Exit Do
            ' Val reads the leading number of the track text, so "3/12" gives 3 and non-numeric
            ' text gives 0.
            Dim SongNumber As Integer = Val(SongData.TrackNumber)
            Dim Command As String = NowPlayingURL & "?s=" & SessionID & "&a=" & URLEncode(SongData.Artist) & "&t=" & URLEncode(SongData.TrackName) & _
            "&b=" & URLEncode(SongData.Album) & "&l=" & SongData.LengthInSeconds & "&n=" & SongNumber & "&m="

            Try
                Dim myHttpWebRequest As HttpWebRequest = HttpWebRequest.Create(Command)
                Dim myHttpWebResponse As HttpWebResponse = Nothing
                myHttpWebRequest.Method = "POST"
                ' Ten seconds, given in milliseconds.
                myHttpWebRequest.Timeout = 10000
                myHttpWebRequest.KeepAlive = False
                myHttpWebResponse = myHttpWebRequest.GetResponse
                Dim MyResponse As New System.IO.StreamReader(myHttpWebResponse.GetResponseStream(), System.Text.Encoding.UTF8)
                Dim result As String = MyResponse.ReadLine
                MyResponse.Close()
                Select Case result
                    Case "OK"
                        HardFailureCounter = 0
                        Log = Log & vbCrLf & SongData.Artist & " - " & SongData.TrackName & " Now Playing Notification Sent Succesfully"
                        Exit Do
                    Case "BADSESSION"
                        AlreadyHandshaked = False
                        Log = Log & vbCrLf & "Error Sending Now Playing Notification " & SongData.Artist & " - " & SongData.TrackName & ": BADSESSION"
                        Continue Do
                    ' Other replies count towards the three failures that force a re-handshake.
                    Case Else
                        HardFailureCounter += 1
                        Log = Log & vbCrLf & "Error Sending Now Playing Notification " & SongData.Artist & " - " & SongData.TrackName & ": Other Error"
                End Select
            Catch ex As Exception
                HardFailureCounter += 1
                Log = Log & vbCrLf & "Error Sending Now Playing Notification " & SongData.Artist & " - " & SongData.TrackName & ": Unknown Exception"
            End Try
            Exit Do
        Loop

        SendingNowPlayingNotification = False
        RaiseEvent ProcessEnded()
    End Sub


    '---------------------------SCROBBLING STUFF-------------------------------------------
    Public ScrobblingCache As SortedDictionary(Of Long, BasicSongData) 'UnixTimestampTrackStartedPlaying, BasicSongData
    Private WithEvents BWSubmit As New BackgroundWorker
    Private CheckConn As New CheckInternetConnection
    ''' <summary>
    ''' Drives the handshake backoff; the counter below counts failed notifications and submits.
    ''' </summary>
    Public HandshackeHardFailureCounter As Integer
    Public HardFailureCounter As Integer

    ''' <summary>
    ''' Writes the cache to ScrobblingPendingQueue under ApplicationData\CompanyName\AssemblyName.
    ''' </summary>
    Sub SerializarScrobblingCache()
        Dim CacheScrobblingPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & _
                "\" & My.Application.Info.CompanyName & "\" & My.Application.Info.AssemblyName, "ScrobblingPendingQueue")
        SerializeToFile(Of SortedDictionary(Of Long, BasicSongData))(CacheScrobblingPath, ScrobblingCache)
    End Sub

    ''' <summary>
    ''' A missing or unreadable file leaves an empty cache, so ScrobblingCache is non-Nothing
    ''' afterwards.
    ''' </summary>
    Sub DesSerializarScrobblingCache()
        Dim CacheScrobblingPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & _
                "\" & My.Application.Info.CompanyName & "\" & My.Application.Info.AssemblyName, "ScrobblingPendingQueue")
        If File.Exists(CacheScrobblingPath) Then
            Try
                ScrobblingCache = DeSerializeFromFile(Of SortedDictionary(Of Long, BasicSongData))(CacheScrobblingPath)
            Catch ex As Exception
                Log = Log & vbCrLf & "ScrobblingPendingQueue File Load Failed : ERROR"
                ScrobblingCache = New SortedDictionary(Of Long, BasicSongData)
            End Try
        Else
            ScrobblingCache = New SortedDictionary(Of Long, BasicSongData)
        End If
        RaiseEvent ProcessEnded()
    End Sub

    ''' <summary>
    ''' Queues the song while a submit is running or the machine is offline; otherwise starts a
    ''' submit carrying it, and queued songs go out with that later batch.
    ''' </summary>
    Sub Scrobble(ByVal SongData As BasicSongData)
        If Not UserName = "" Then
            If BWSubmit.IsBusy Then
                ScrobblingCache.Add(SongData.UnixTimestampTrackStartedPlaying, SongData)
            Else
                If CheckConn.IsConnected = True Then
                    BWSubmit.RunWorkerAsync(SongData)
                Else
                    ScrobblingCache.Add(SongData.UnixTimestampTrackStartedPlaying, SongData)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the song into the cache and posts up to MaxTracksToSubmitAtOnce of the oldest cached
    ''' songs in one request, removing them only on OK.
    ''' </summary>
    Private Sub BWSubmit_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWSubmit.DoWork
        Dim SongData As BasicSongData = CType(e.Argument, BasicSongData)

        Do While True
            If HandshakeCurrentUser() = False Then Exit Do

            ' Adding first puts the current song in the batch; the check avoids a second Add when
            ' BADSESSION loops back here.
            If ScrobblingCache.ContainsKey(SongData.UnixTimestampTrackStartedPlaying) = False Then
                ScrobblingCache.Add(SongData.UnixTimestampTrackStartedPlaying, SongData)
            End If

            Try
                ' With 40 songs queued, 25 are sent as indexes 0 to 24 and the other 15 wait for a
                ' later submit.
                Dim NumberOfTracksToSubmit As Integer = ScrobblingCache.Count
                If NumberOfTracksToSubmit > MaxTracksToSubmitAtOnce Then NumberOfTracksToSubmit = MaxTracksToSubmitAtOnce
                Dim SubmitingTracks As String = SubmissionURL & "?s=" & SessionID
                Dim SendedSongs As New List(Of Long)
                Dim n As Integer = 0

                For Each Song As KeyValuePair(Of Long, BasicSongData) In ScrobblingCache
                    n += 1
                    If n > NumberOfTracksToSubmit Then Exit For
                    Dim QueuedSongData As BasicSongData = Song.Value
                    Dim SongNumber As Integer = Val(QueuedSongData.TrackNumber)
                    ' String.Format puts the zero-based index n-1 into every {0}; o is fixed at P
                    ' and r is left empty.
                    SubmitingTracks &= String.Format("&a[{0}]=" & URLEncode(QueuedSongData.Artist) & _
                    "&t[{0}]=" & URLEncode(QueuedSongData.TrackName) & "&i[{0}]=" & QueuedSongData.UnixTimestampTrackStartedPlaying & _
                    "&o[{0}]=P&r[{0}]=&l[{0}]=" & QueuedSongData.LengthInSeconds & "&b[{0}]=" & URLEncode(QueuedSongData.Album) & _
                    "&n[{0}]=" & SongNumber & "&m[{0}]=", n - 1)
                    ' Keys are recorded so that only the songs actually sent are removed after an
                    ' OK.
                    SendedSongs.Add(Song.Key)
                Next

                Dim myHttpWebRequest As HttpWebRequest = HttpWebRequest.Create(SubmitingTracks)
                Dim myHttpWebResponse As HttpWebResponse = Nothing

                myHttpWebRequest.Method = "POST"
                myHttpWebRequest.KeepAlive = False
                myHttpWebResponse = myHttpWebRequest.GetResponse
                Dim MyResponse As New System.IO.StreamReader(myHttpWebResponse.GetResponseStream(), System.Text.Encoding.UTF8)
                Dim result As String = MyResponse.ReadLine
                MyResponse.Close()
                Select Case result
                    Case "OK"
                        ' Songs leave the cache only after OK; any other outcome leaves them
                        ' queued for the next submit.
                        For Each Song As Long In SendedSongs
                            ScrobblingCache.Remove(Song)
                        Next
                        HardFailureCounter = 0
                        Log = Log & vbCrLf & SongData.Artist & " - " & SongData.TrackName & " Scrobbled Succesfully"
                        ' Jumps past the code that re-caches the song and clears the session.
                        GoTo EndSubmit
                    Case "BADSESSION"
                        AlreadyHandshaked = False
                        Log = Log & vbCrLf & "Error Scrobbling " & SongData.Artist & " - " & SongData.TrackName & ": BADSESSION"
                        ' Retries with a fresh session; the song is already cached, so it is not
                        ' added again.
                        Continue Do
                    Case Else
                        Log = Log & vbCrLf & "Error Scrobbling " & SongData.Artist & " - " & SongData.TrackName & ": Other Error"
                        HardFailureCounter += 1
                End Select
            Catch ex As Exception
                Log = Log & vbCrLf & "Error Scrobbling " & SongData.Artist & " - " & SongData.TrackName & ": Unknown Exception"
                HardFailureCounter += 1
            End Try
            ' Other errors and exceptions also end the run here, with the batch still cached.
            GoTo EndSubmit
        Loop

        ' Reached only when a handshake fails: on the first pass the song is not cached yet and is
        ' added here, but after a BADSESSION retry it already is, so Add throws and only a log
        ' line is written.
        Try
            ScrobblingCache.Add(SongData.UnixTimestampTrackStartedPlaying, SongData)
        Catch ex As Exception
            Log = Log & vbCrLf & "Error Scrobbling " & SongData.Artist & " - " & SongData.TrackName & " to cache : Unknown Exception"
        End Try
        ' Forces a fresh handshake on the next notification or submit.
        AlreadyHandshaked = False

EndSubmit:
        RaiseEvent ProcessEnded()
    End Sub

End Module
