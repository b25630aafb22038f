#Region " Module / Class Information "

'' ****************************************************************** ''
''
''  Module / Class:  http_downloaderItem
''  Type:            VB.NET Class
''  Created:         Thursday 27th September 2007
''
''  Description:
''
''      Stores a single download item
''
'' ****************************************************************** ''

#End Region

Imports System.ComponentModel

Namespace pelvifen

<DesignTimeVisible(False), _
 ToolboxItem(False), _
 DefaultProperty("Header")> _
Public Class http_downloaderItem
    Inherits System.ComponentModel.Component

#Region " Class Member Declarations "
    Private _UrlToDownload As String
    Private _Filename As String
    ''' <summary>
    ''' Nothing means the downloader saves into the application's startup folder.
    ''' </summary>
    Private _Folder As String = Nothing

#End Region


#Region " Properties "
    Public Property DownloadURL() As String
        Get
            Return _UrlToDownload
        End Get
        Set(ByVal Value As String)
            If InStr(Value, "http://") > 0 Then
                Dim LocalArray() As String = Split(Value, "/")
                _Filename = LocalArray(UBound(LocalArray))
                ' The stored URL gets "?id=" and frmMain.randomValue appended, so the getter does
                ' not return the value that was set.
                _UrlToDownload = Value & "?id=" & frmMain.randomValue
            Else
                Throw New Exception("Must enter a valid HTTP URL")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read-only; set only as a side effect of assigning DownloadURL.
    ''' </summary>
    Public ReadOnly Property Filename() As String
        Get
            Return _Filename
        End Get
    End Property

    <Category("Folder to save file to blank for application folder"), _
     Description("Folder to save file to blank for application folder")> _
     Public Property Folder() As String
        Get
            Return _Folder
        End Get
        Set(ByVal Value As String)
            _Folder = Value
        End Set
    End Property


#End Region

End Class

End Namespace
