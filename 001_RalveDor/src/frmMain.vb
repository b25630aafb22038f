Imports System.ComponentModel
Imports System.IO

Public Class frmMain
    Private generator As New Random
    Public randomValue As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' One download queue is used twice: Timer_Tick fills it with updates.xml, clears it, then
    ''' LoadUpdates refills it with the update files.
    ''' </summary>
    Private WithEvents _HTTPDownloader As New pelvifen.http_downloader
    Private _URL As String
    Private _Rename As Boolean
    ''' <summary>
    ''' Holds the installed version from settings.xml. LoadUpdates raises it to the highest accepted
    ''' file version, and UpdateVersion writes it back.
    ''' </summary>
    Private _Version As Integer
    Private _KillProcess As String
    Private _RunApplication As String
    Private _OpenApplication As String
    Private _FilesToDownload As Integer
    ''' <summary>
    ''' Counts both finished and failed files, so the "(done/total)" progress text still advances
    ''' past failures.
    ''' </summary>
    Private _FilesDownloaded As Integer
    ''' <summary>
    ''' True while Timer_Tick runs; _CloseWhenDone records a close request made during that time.
    ''' </summary>
    Private _Updating As Boolean
    Private _CloseWhenDone As Boolean

    ''' <summary>
    ''' Turns a DBNull cell into an empty string and trims any other value.
    ''' </summary>
    Private Function CheckNull(ByVal Value As Object) As String
        If IsDBNull(Value) Then
            Return ""
        Else
            Return Trim(CStr(Value))
        End If
    End Function

    ''' <summary>
    ''' Drops the last "/" segment and prefixes "/": "bin/app.dll" gives {"bin","app.dll"} and then
    ''' "/bin", while a bare "app.dll" returns "/".
    ''' </summary>
    Private Function GetPath(ByVal Filename As String) As String
        Dim arr() As String = Split(Filename, "/")

        If UBound(arr) = 0 Then
            Return "/"
        End If

        ReDim Preserve arr(UBound(arr) - 1)

        Return "/" & Join(arr, "/")
    End Function

    ''' <summary>
    ''' Accepts a name only if it has no invalid path characters and no segment made only of dots
    ''' and spaces that contains ".." (such as ".."). It must also not be rooted once leading "/"
    ''' are stripped, so "sub/../x" and "C:\x" fail.
    ''' </summary>
    Private Function IsRelativeName(ByVal Filename As String) As Boolean
        If Filename.IndexOfAny(Path.GetInvalidPathChars()) >= 0 Then
            Return False
        End If

        For Each part As String In Filename.Split(New Char() {"/"c, "\"c})
            If part.Contains("..") AndAlso part.Trim(" "c, "."c).Length = 0 Then
                Return False
            End If
        Next

        Return Not Path.IsPathRooted(Filename.TrimStart("/"c))
    End Function

    ''' <summary>
    ''' Only "/" separates segments here: "a/b.txt" gives "b.txt", and a name without "/" comes back
    ''' whole.
    ''' </summary>
    Private Function GetFilename(ByVal Filename As String) As String
        Dim arr() As String = Split(Filename, "/")

        Return arr(UBound(arr))
    End Function

    ''' <summary>
    ''' Sets the version in the first row of the updates table in settings.xml. A missing file is
    ''' skipped silently; any error shows a message and exits the application.
    ''' </summary>
    Private Sub UpdateVersion(ByVal Version As Integer)
        Try
            Dim dsFiles As DataSet = New DataSet
            Dim Filename As String = Application.StartupPath & "\settings.xml"

            If File.Exists(Filename) Then
                dsFiles.ReadXml(Filename)
                dsFiles.Tables("updates").Rows(0).Item("version") = Version
                dsFiles.WriteXml(Filename)
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
            Application.Exit()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first row of the setup and updates tables. A missing file or any read error ends
    ''' the application.
    ''' </summary>
    Private Sub LoadSettings()
        Try
            Dim dsFiles As DataSet = New DataSet
            Dim Filename As String = Application.StartupPath & "\settings.xml"

            If File.Exists(Filename) Then
                dsFiles.ReadXml(Filename)
                If dsFiles.Tables.Count <> 0 Then
                    _URL = CheckNull(dsFiles.Tables("setup").Rows(0).Item("url"))
                    _KillProcess = CheckNull(dsFiles.Tables("setup").Rows(0).Item("killprocess"))
                    _RunApplication = CheckNull(dsFiles.Tables("setup").Rows(0).Item("runapplication"))
                    Text = CStr(dsFiles.Tables("setup").Rows(0).Item("title"))
                    _Version = CInt(CheckNull(dsFiles.Tables("updates").Rows(0).Item("version")))
                    ' The trailing "/" lets file names from updates.xml be appended directly to
                    ' the base URL.
                    If _URL.EndsWith("/") = False Then
                        _URL = _URL & "/"
                    End If
                End If
            Else
                MsgBox("Missing setup file", MsgBoxStyle.Critical, "Error")
                Application.Exit()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
            Application.Exit()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the number of files queued. It returns 0 when updates.xml or its settings/files
    ''' tables are missing, and -1 after an exception, with the error shown in message.
    ''' </summary>
    Private Function LoadUpdates() As Integer
        Try
            Dim dsFiles As DataSet = New DataSet
            Dim Filename As String = Application.StartupPath & "\updates.xml"
            Dim intFileCount As Integer
            Dim intVersion As Integer
            Dim item As pelvifen.http_downloaderItem
            Dim lvItem As ListViewItem
            Dim row As DataRow

            If File.Exists(Filename) Then
                dsFiles.ReadXml(Filename)

                If dsFiles.Tables.Contains("settings") = True And dsFiles.Tables.Contains("files") = True Then
                    'Update message
                    message.Text = CStr(dsFiles.Tables("settings").Rows(0).Item("message"))

                    ' The filter is evaluated once before the loop, so raising _Version inside the
                    ' loop does not change which rows are visited. With _Version 3, only rows with
                    ' version 4 or higher are visited.
                    For Each row In dsFiles.Tables("files").Select("version > " & _Version)
                        ' Names that fail the relative-path check are skipped without being
                        ' counted or listed.
                        If Not IsRelativeName(CheckNull(row.Item("filename"))) Then
                            Continue For
                        End If

                        intVersion = CInt(CheckNull(row.Item("version")))

                        'Create a new item for the file
                        item = New pelvifen.http_downloaderItem

                        item.DownloadURL = _URL & CheckNull(row.Item("filename"))

                        ' A folder is set only when the name has a directory part, e.g.
                        ' "plugins/x.dll" gives Folder "/plugins".
                        If GetPath(CStr(row.Item("filename"))) <> "/" Then
                            item.Folder = GetPath(CStr(row.Item("filename")))
                        End If

                        ' A nonzero length counts as True here.
                        If Len(item.DownloadURL) Then
                            _HTTPDownloader.DownloadURLitems.Add(item)

                            ' The row text is the bare file name, which the downloader event
                            ' handlers match against. Files with the same name in different
                            ' folders therefore share icon changes.
                            lvItem = updatesListview.Items.Add(GetFilename(CStr(row.Item("filename"))))
                            lvItem.SubItems.Add(GetPath(CStr(row.Item("filename"))))

                            intFileCount = intFileCount + 1

                            If intVersion > _Version Then
                                _Version = intVersion
                            End If
                        End If

                        Application.DoEvents()

                        ' Updated on each pass, so the progress total matches the files queued so
                        ' far.
                        _FilesToDownload = intFileCount
                    Next
                End If
            End If

            Return intFileCount
        Catch ex As Exception
            Console.WriteLine(ex.ToString)
            message.Text = ex.Message

            Return -1
        End Try
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myProcess As Process

        'Close all known applications
        For Each myProcess In Process.GetProcessesByName("")
            myProcess.CloseMainWindow()
        Next

        ' Must run before the timer fires, because Timer_Tick depends on _URL, _KillProcess and
        ' _RunApplication being set here.
        LoadSettings()

        Panel1.Hide()

        Me.randomValue = generator.Next(10, 999999)
    End Sub

    Private Sub updater_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The downloader is cancelled on every close request. When no update is running, the form
        ' closes at once.
        _HTTPDownloader.Cancel()
        'Closed inside the downloader's DoEvents, the window would go but its quit message with it: Timer_Tick closes when the download stops
        e.Cancel = _Updating
        _CloseWhenDone = _Updating
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Try
            _Updating = True
            Application.DoEvents()

            ' Disabling the timer makes the update run only once.
            Timer.Enabled = False

            _HTTPDownloader.ProgressBar = ProgressBar

            'Download the update list file
            _HTTPDownloader.DownloadURLitems.Add(_URL & "updates.xml")

            If _HTTPDownloader.Download = True Then
                ' Clearing the queue keeps updates.xml out of the second download, which must
                ' contain only the items added by LoadUpdates.
                _HTTPDownloader.DownloadURLitems.Clear()

                Dim intUpdates As Integer = LoadUpdates()

                ' A result of -1 matches neither branch, so the error text set by LoadUpdates
                ' stays visible.
                If intUpdates = 0 Then
                    'No updates are available
                    message.Text = "No updates are available at this time"
                ElseIf intUpdates > 0 Then
                    'Close all applications that need to be closed
                    CloseUpdatingApplications()

                    If _HTTPDownloader.Download() = True Then
                        ' The new version is stored only after every queued download reports
                        ' success, so a failed run is retried from the old version.
                        UpdateVersion(_Version)

                        message.Text = "All updates were successfull"

                        'Run the application that needs to be run
                        If Len(_RunApplication.Trim) Then
                            Dim newProcess As New Process()
                            newProcess.StartInfo.UseShellExecute = True
                            newProcess.StartInfo.FileName = _RunApplication

                            newProcess.Start()

                            ' _Updating is still True at this point, so the Closing handler
                            ' cancels this close and sets _CloseWhenDone. The window then closes
                            ' at the end of this method.
                            Close()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            message.Text = Err.Description
        End Try
        _Updating = False
        If _CloseWhenDone Then Close()
    End Sub

    ''' <summary>
    ''' Failed files get icon index 1 but still count as processed.
    ''' </summary>
    Private Sub _HTTPDownloader_DownloadFailed(ByVal DownloadURLItem As pelvifen.http_downloaderItem, ByVal DownloadError As String) Handles _HTTPDownloader.DownloadFailed
        Dim Item As ListViewItem

        For Each Item In updatesListview.Items
            If Item.Text = DownloadURLItem.Filename Then
                Item.ImageIndex = 1
            End If
        Next

        Me.Invalidate()

        _FilesDownloaded = _FilesDownloaded + 1
    End Sub

    ''' <summary>
    ''' Icon index 2 marks the file currently downloading.
    ''' </summary>
    Private Sub _HTTPDownloader_StartedFileDownload(ByVal DownloadURLItem As pelvifen.http_downloaderItem) Handles _HTTPDownloader.StartedFileDownload
        Dim Item As ListViewItem

        For Each Item In updatesListview.Items
            If Item.Text = DownloadURLItem.Filename Then
                Item.ImageIndex = 2
            End If
        Next

        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Icon index 0 marks a completed file.
    ''' </summary>
    Private Sub _HTTPDownloader_EndFileDownload(ByVal DownloadURLItem As pelvifen.http_downloaderItem) Handles _HTTPDownloader.EndFileDownload
        Dim Item As ListViewItem

        For Each Item In updatesListview.Items
            If Item.Text = DownloadURLItem.Filename Then
                Item.ImageIndex = 0
            End If
        Next

        Me.Invalidate()

        _FilesDownloaded = _FilesDownloaded + 1
    End Sub

    Private Sub _HTTPDownloader_BytesReceived(ByVal DownloadURLItem As pelvifen.http_downloaderItem, ByVal Bytes As Integer, ByVal TotalBytes As Integer) Handles _HTTPDownloader.BytesReceived
        If DownloadURLItem.Filename.ToUpper = "UPDATES.XML" Then
            ' The update list is shown without the file counter, which is not set until
            ' LoadUpdates runs. Sizes are rounded to whole kilobytes by CInt, e.g. 1536 bytes
            ' shows as 2kb.
            infopanel.Text = DownloadURLItem.Filename & " " & CStr(CInt(Bytes / 1024)) & "kb / " & CStr(CInt(TotalBytes / 1024)) & " kb"
        Else
            infopanel.Text = "(" & CStr(_FilesDownloaded) & "/" & CStr(_FilesToDownload) & ") " & DownloadURLItem.Filename & " " & CStr(CInt(Bytes / 1024)) & "kb / " & CStr(CInt(TotalBytes / 1024)) & " kb"
        End If
    End Sub

    ''' <summary>
    ''' Forcibly kills every process whose name matches the trimmed setting. An empty setting kills
    ''' nothing.
    ''' </summary>
    Private Sub CloseUpdatingApplications()
        Dim myProcess As Process

        If Len(_KillProcess.Trim) Then
            For Each myProcess In Process.GetProcessesByName(_KillProcess.Trim)
                myProcess.Kill()
            Next
        End If
    End Sub
End Class
