#Region " Module / Class Information "

'' ****************************************************************** ''
''
''  Module / Class:  Downloader
''  Type:            VB.NET Class
''  Created:         Saturday 6th October 2007
''
''  Description:
''
''      Downloads files from the Internet
''
'' ****************************************************************** ''

#End Region

Imports System.IO
Imports System.Net

Namespace pelvifen

Public Class http_downloader
    Inherits System.ComponentModel.Component

#Region " METHODS "

    '' ****************************************************************** ''
    ''
    ''  Name:           Download
    ''  Description:    Downloads the files
    ''  Inputs:         NONE
    ''  Returns:        Boolean; True/False; whether download successful or not
    ''  Created:        Saturday 6th October 2007
    ''
    '' ****************************************************************** ''
    Public Function Download() As Boolean
        ' Buffer(999) has 1000 elements because VB array bounds are inclusive, which matches the
        ' count of 1000 passed to Read below.
        Dim Buffer(999) As Byte
        Dim BytesRead As Integer = 0
        ' Starts at zero by default and is reset after each successful item, so BytesReceived
        ' reports a running total per file, not across files.
        Dim TotalBytesRead As Integer
        Dim streamFile As FileStream
        Dim httpRequest As HttpWebRequest
        Dim httpResponse As HttpWebResponse
        Dim streamResponse As Stream
        Dim ex As Exception
        Dim TotalBytesToRead As Integer
        ' FileDownloadFailed tracks the current item and decides whether the rename step runs;
        ' AnyFileDownloadFailed lasts past the loop and decides the return value.
        Dim FileDownloadFailed As Boolean = False
        Dim AnyFileDownloadFailed As Boolean = False
        ' Items are downloaded one at a time in collection order; a failure on one item is
        ' reported through DownloadFailed and the loop moves on to the next.
        For Each DownloadUrlItem As http_downloaderItem In _http_collection_items
            Try
                FileDownloadFailed = False
                RaiseEvent StartedFileDownload(DownloadUrlItem)
                If _progressbar Is Nothing = False Then
                    _progressbar.Value = 0
                End If
                ' Rejects a file name that would resolve outside the target folder, such as one
                ' containing "..\", before any request is made; the IOException goes to the Catch
                ' below and becomes a DownloadFailed event.
                If IsInsideFolder(CreateDirectoryIfNotExist(DownloadUrlItem.Folder), DownloadUrlItem.Filename) = False Then
                    Throw New IOException("Invalid file name: " & DownloadUrlItem.Filename)
                End If
                httpRequest = CType(WebRequest.Create(DownloadUrlItem.DownloadURL), HttpWebRequest)
                httpResponse = CType(httpRequest.GetResponse(), HttpWebResponse)
                ' Data goes to a file named with a leading underscore, so an existing copy of the
                ' target file is replaced only after the whole download succeeds.
                streamFile = New FileStream(CreateDirectoryIfNotExist(DownloadUrlItem.Folder) & "_" & DownloadUrlItem.Filename, FileMode.Create)
                streamResponse = httpRequest.GetResponse.GetResponseStream()
                If _progressbar Is Nothing = False Then
                    _progressbar.Minimum = 0
                End If
                Console.WriteLine(httpResponse.ContentLength)

                If _progressbar Is Nothing = False Then
                    ' ContentLength is -1 when the server sends no length; Maximum is then 0 and
                    ' the clamp below keeps the bar at 0.
                    If httpResponse.ContentLength > 0 Then
                        _progressbar.Maximum = httpResponse.ContentLength
                    Else
                        _progressbar.Maximum = 0
                    End If
                End If
                TotalBytesToRead = httpResponse.ContentLength
                Do
                    ' Read returns 0 only at the end of the response stream, which ends the loop;
                    ' a short read just writes fewer bytes.
                    BytesRead = streamResponse.Read(Buffer, 0, 1000)
                    streamFile.Write(Buffer, 0, BytesRead)
                    TotalBytesRead = TotalBytesRead + BytesRead
                    ' RaiseEvent
                    RaiseEvent BytesReceived(DownloadUrlItem, TotalBytesRead, TotalBytesToRead)
                    If _progressbar Is Nothing = False Then
                        ' Clamps Value to Maximum, e.g. Maximum 2500 and Value 2000 with 1000 more
                        ' bytes sets Value to 2500 instead of going out of range.
                        If _progressbar.Value + BytesRead <= _progressbar.Maximum Then
                            _progressbar.Value += BytesRead
                        Else
                            _progressbar.Value = _progressbar.Maximum
                        End If
                    End If
                    ' DoEvents lets the form process pending messages on this thread, which is how
                    ' a Cancel call from the UI can set _Cancel while this loop runs.
                    Application.DoEvents()
                Loop Until BytesRead = 0 Or _Cancel
                ' Resetting the counters here makes the next item's progress start from zero.
                BytesRead = 0
                TotalBytesRead = 0
                streamFile.Close()
                streamResponse.Close()
                httpResponse.Close()
            Catch ex
                ' Closes what was opened so the underscore file and the connection are released
                ' before the failure is reported.
                If streamFile Is Nothing = False Then streamFile.Close()
                If httpResponse Is Nothing = False Then httpResponse.Close()
                ' RaiseEvent
                RaiseEvent DownloadFailed(DownloadUrlItem, Err.Description)
                Application.DoEvents()
                FileDownloadFailed = True
                AnyFileDownloadFailed = True
            End Try
            ' Only a completed, uncancelled item is promoted: the old target is deleted first
            ' because File.Move fails when the destination exists, then the underscore file is
            ' renamed. Errors here are outside the Try and leave Download as exceptions.
            If FileDownloadFailed = False And _Cancel = False Then
                Application.DoEvents()
                File.Delete(CreateDirectoryIfNotExist(DownloadUrlItem.Folder) & DownloadUrlItem.Filename)
                File.Move(CreateDirectoryIfNotExist(DownloadUrlItem.Folder) & "_" & DownloadUrlItem.Filename, CreateDirectoryIfNotExist(DownloadUrlItem.Folder) & DownloadUrlItem.Filename)
                ' RaiseEvent
                RaiseEvent EndFileDownload(DownloadUrlItem)
                Application.DoEvents()
            End If
            ' A cancelled item leaves its underscore file in place and every remaining item is
            ' skipped.
            If _Cancel = True Then
                Exit For
            End If
        Next

        ' The flag is cleared before throwing so the component can run Download again; on cancel
        ' DownloadComplete is not raised and no value is returned.
        If _Cancel = True Then
            _Cancel = False
            Throw New Exception("Download cancelled")
        End If
        ' RaiseEvent
        RaiseEvent DownloadComplete()
        ' Returns False when any item failed, even though the remaining items were still
        ' attempted.
        If AnyFileDownloadFailed = True Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Set by Cancel and read inside the read loop; only Download clears it.
    ''' </summary>
    Private _Cancel As Boolean = False

    Private Function IsInsideFolder(ByVal Folder As String, ByVal Filename As String) As Boolean
        ' An empty folder falls back to the current directory.
        Dim BaseFolder As String = If(String.IsNullOrEmpty(Folder), "." & Path.DirectorySeparatorChar, Folder)
        Dim FullFolder As String = Path.GetFullPath(BaseFolder).TrimEnd(Path.DirectorySeparatorChar)
        ' Example: folder C:\dl\ and file name a.zip give directory C:\dl, equal to FullFolder, so
        ' the result is True; ..\a.zip gives C:\ and the result is False. Trailing separators are
        ' trimmed on both sides and case is ignored.
        Dim FileFolder As String = Path.GetDirectoryName(Path.GetFullPath(BaseFolder & Filename))
        If FileFolder Is Nothing Then Return False
        Return String.Equals(FileFolder.TrimEnd(Path.DirectorySeparatorChar), FullFolder, StringComparison.OrdinalIgnoreCase)
    End Function

    '' ****************************************************************** ''
    ''
    ''  Name:           Cancel
    ''  Description:    Stops download
    ''  Inputs:         NONE
    ''  Returns:        NONE
    ''  Created:        Saturday 6th October 2007
    ''
    '' ****************************************************************** ''
    Public Sub Cancel()
        ' Only sets the flag; the download stops at the next check in the read loop, after the
        ' current chunk.
        _Cancel = True
        ' OnCanel fires at once, before Download has actually stopped.
        RaiseEvent OnCanel()
    End Sub

    '' ****************************************************************** ''
    ''
    ''  Name:           CreateDirectoryIfNotExist
    ''  Description:    Creates a directory if it not exists
    ''  Inputs:         Path
    ''  Returns:        Path
    ''  Created:        Saturday 6th October 2007
    ''
    '' ****************************************************************** ''
    Private Function CreateDirectoryIfNotExist(ByVal Path As String)
        ' Returns a path ending in a backslash, which callers append the file name to directly.
        If Len(Path) > 0 Then
            Dim RetPath As String
            Dim SplitPath() As String
            Dim Pointer As Integer
            Dim StartPath As String
            ' A colon marks an absolute path such as C:\dl\files; each segment is appended and
            ' created in turn, giving C:\dl\ then C:\dl\files\. Empty segments from doubled
            ' backslashes are skipped.
            If InStr(Path, ":") > 0 Then
                SplitPath = Split(Path, "\")
                If UBound(SplitPath) > 0 Then
                    RetPath = SplitPath(0) & "\"
                    For Pointer = 1 To UBound(SplitPath)
                        If Len(SplitPath(Pointer)) > 0 Then
                            RetPath = RetPath & SplitPath(Pointer) & "\"
                            If Directory.Exists(RetPath) = False Then
                                Directory.CreateDirectory(RetPath)
                            End If
                        End If
                    Next Pointer
                    Return RetPath & "\"
                End If
            Else
                ' Without a colon the path is taken relative to the startup folder, so files\new
                ' creates StartupPath\files\ and then StartupPath\files\new\.
                SplitPath = Split(Path, "\")
                StartPath = Application.StartupPath & "\"
                RetPath = StartPath
                For Pointer = 0 To UBound(SplitPath)
                    If Len(SplitPath(Pointer)) > 0 Then
                        RetPath = RetPath & SplitPath(Pointer) & "\"
                        If Directory.Exists(RetPath) = False Then
                            Directory.CreateDirectory(RetPath)
                        End If
                    End If
                Next Pointer
                Return RetPath & "\"
            End If
        Else
            ' An empty or Nothing path means the startup folder itself, since Len returns 0 for
            ' Nothing.
            Return Application.StartupPath & "\"
        End If
    End Function

#End Region

#Region " EVENTS "

    ' =============================================================================
    '   EVENTS
    ' =============================================================================
    Public Event DownloadFailed(ByVal DownloadURLItem As http_downloaderItem, ByVal DownloadError As String)
    ''' <summary>
    ''' Raised before the name check and the request, so a handler sees it even for items that later
    ''' fail.
    ''' </summary>
    Public Event StartedFileDownload(ByVal DownloadURLItem As http_downloaderItem)
    Public Event EndFileDownload(ByVal DownloadURLItem As http_downloaderItem)
    ''' <summary>
    ''' Bytes is the running total for the current item and TotalBytes is the server's
    ''' ContentLength, which is -1 when unknown.
    ''' </summary>
    Public Event BytesReceived(ByVal DownloadURLItem As http_downloaderItem, ByVal Bytes As Integer, ByVal TotalBytes As Integer)
    ''' <summary>
    ''' Raised once after the loop unless the run was cancelled, whether or not items failed.
    ''' </summary>
    Public Event DownloadComplete()
    Public Event OnCanel()

#End Region

#Region " PROPERTIES "

    ' =============================================================================
    '   Download URL items
    '   Must be HTTP
    ' =============================================================================
    Private _http_collection_items As New http_collection

    ''' <summary>
    ''' Optional; every use in Download checks it for Nothing first.
    ''' </summary>
    Private _progressbar As ProgressBar

    Public Property ProgressBar() As ProgressBar
        Get
            Return _progressbar
        End Get
        Set(ByVal value As ProgressBar)
            _progressbar = value
        End Set
    End Property

    ' =============================================================================
    '   Property - Re Items collection
    ' =============================================================================
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DownloadURLitems() As http_collection
        Get
            Return _http_collection_items
        End Get
    End Property

#End Region

#Region " CONSTRUCTOR & DECONSTRUCTOR "

    ' =============================================================================
    '   CONSTRUCTOR
    ' =============================================================================
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ' =============================================================================
    '   DECONSTRUCTOR
    ' =============================================================================
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer-created components are disposed only on an explicit Dispose, not from
        ' finalization.
        If (disposing) Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region


    ' =============================================================================
    '   Component Designer Generated Code
    ' =============================================================================
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

End Class

End Namespace
