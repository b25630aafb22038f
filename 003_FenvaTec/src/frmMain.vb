' Holds the main window's shared state: the VLC client and player, playback and close flags, track
' and authentication strings, song data, counters and a connection checker, along with native
' window-lookup imports. Field initializers run in declaration order before the constructor body,
' so CheckConn exists before NetworkCheck reads it. The constructor then builds the designer
' controls, and Dispose releases the designer container before the base form tears down.
Imports VideoLan
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.Security.Cryptography
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32
Imports NotifierControl
Imports FenvaTec.Visualization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Public Vlc As VideoLanClient
    Public ctlPlayer As VlcMediaPlayer
    Public CanPlay As Boolean
    Public CanClose As Boolean
    Dim CheckConn As New CheckInternetConnection
    Dim NotifierInfo As New NotifierControl.NotifierInfo
    Private TrackName As String
    Private AuthCode As String
    Private ProtectedStream As String
    Private AuthClient As New System.Net.WebClient
    Private MuteCheck As Integer
    Private ActivationCode As String
    Private Adcode As String

    Public Shared TagLoc As String
    Private PauseCheck As Boolean = False
    Const ConstrStrAPIKey As String = "YOUR_API_KEY"
    Dim PlayFolder As Boolean = False
    Public noCoverArt = My.Resources.resNocoverartwhite

    ''' <summary>
    ''' Year and month are joined as text without zero-padding and then converted to Long, so a
    ''' single-digit month adds one digit and a two-digit month adds two.
    ''' </summary>
    Private SystemTD As Long = CStr(My.Computer.Clock.LocalTime.Year) & CStr(My.Computer.Clock.LocalTime.Month)
    Dim RandomClass As New System.Random
    ''' <summary>
    ''' Joins the four assembly version parts with dots, in the order Major, Minor, Build, Revision.
    ''' </summary>
    Private InstalledVersion As String = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
    Private RandomNumber As Integer
    Private Song As New BasicSongData
    Private HardFailure As Boolean = False
    Private LastTotalLength As Integer = 0
    Private LastDuration As Integer = 0
    Private LastFMlog() As String
    Public AdvertURL As String
    Public AdvertImage As Image
    ''' <summary>
    ''' Handler gets this form while it is still being constructed, before InitializeComponent has
    ''' created any controls.
    ''' </summary>
    Public w7 As New Handler(Me)
    Public SaveTag As Boolean = False
#Region "Process Window Messages"
    ''' <summary>
    ''' WM_COPYDATA is the Windows message that carries a data block from one process's window to
    ''' another.
    ''' </summary>
    Private Const WM_COPYDATA As Short = &H4A

#End Region
    ''' <summary>
    ''' The connection state is read once, when the form is constructed.
    ''' </summary>
    Public NetworkCheck As Boolean = CheckConn.IsConnected

    <System.Runtime.InteropServices.DllImport("user32", EntryPoint:="SendMessageA", ExactSpelling:=True, _
    CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal Hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    End Function

    ' Find Window

    <System.Runtime.InteropServices.DllImport("user32", EntryPoint:="FindWindowA", ExactSpelling:=True, _
    CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function FindWindow( _
                            <MarshalAs(UnmanagedType.VBByRefStr)> _
                            ByRef lpClassName As String, _
                            <MarshalAs(UnmanagedType.VBByRefStr)> _
                            ByRef lpWindowName As String) _
                            As Integer

    End Function

    ' FindWindowEx

    <System.Runtime.InteropServices.DllImport("user32", EntryPoint:="FindWindowExA", ExactSpelling:=True, _
    CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function FindWindowEx(ByVal hWnd1 As Integer, _
                                ByVal hWnd2 As Integer, _
                                <MarshalAs(UnmanagedType.VBByRefStr)> _
                                ByRef lpsz1 As String, _
                                <MarshalAs(UnmanagedType.VBByRefStr)> _
                                ByRef lpsz2 As String) _
                                As Integer

    End Function

    ''' <summary>
    ''' The field initializers above have already run by the time InitializeComponent creates the
    ''' controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Because of the Finally block, the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
