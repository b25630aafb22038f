Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AdvertDisable() As Boolean
            Get
                Return CType(Me("AdvertDisable"), Boolean)
            End Get
            Set
                Me("AdvertDisable") = value
            End Set
        End Property

        ' On: Load navigates wbAutoUpdate to the update page once the month interval has passed.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"), Boolean)
            End Get
            Set
                Me("AutoUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property CallSettingsUpgrade() As Boolean
            Get
                Return CType(Me("CallSettingsUpgrade"), Boolean)
            End Get
            Set
                Me("CallSettingsUpgrade") = value
            End Set
        End Property

        ' The audio control window docks under the main window.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property EACStick() As Boolean
            Get
                Return CType(Me("EACStick"), Boolean)
            End Get
            Set
                Me("EACStick") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property EacOnTop() As Boolean
            Get
                Return CType(Me("EacOnTop"), Boolean)
            End Get
            Set
                Me("EacOnTop") = value
            End Set
        End Property

        ' On, as frmOptions asks beta users to keep it.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property ErrorReporting() As Boolean
            Get
                Return CType(Me("ErrorReporting"), Boolean)
            End Get
            Set
                Me("ErrorReporting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property FullscreenClose() As Boolean
            Get
                Return CType(Me("FullscreenClose"), Boolean)
            End Get
            Set
                Me("FullscreenClose") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property LastFM() As Boolean
            Get
                Return CType(Me("LastFM"), Boolean)
            End Get
            Set
                Me("LastFM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastFMUsr() As String
            Get
                Return CType(Me("LastFMUsr"), String)
            End Get
            Set
                Me("LastFMUsr") = value
            End Set
        End Property

        ' Saved beside LastFMUsr by frmOptions' Save; the form shows only a placeholder for it.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastFMPassword() As String
            Get
                Return CType(Me("LastFMPassword"), String)
            End Get
            Set
                Me("LastFMPassword") = value
            End Set
        End Property

        ' frmMain's SystemTD stamp: the year's digits then the month's, e.g. 20253.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property LastUpdate() As Long
            Get
                Return CType(Me("LastUpdate"), Long)
            End Get
            Set
                Me("LastUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property Lyrics() As Boolean
            Get
                Return CType(Me("Lyrics"), Boolean)
            End Get
            Set
                Me("Lyrics") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Global")>
        Public Property LyricsService() As String
            Get
                Return CType(Me("LyricsService"), String)
            End Get
            Set
                Me("LyricsService") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property MediaInfo() As Boolean
            Get
                Return CType(Me("MediaInfo"), Boolean)
            End Get
            Set
                Me("MediaInfo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property MediaRemote() As Boolean
            Get
                Return CType(Me("MediaRemote"), Boolean)
            End Get
            Set
                Me("MediaRemote") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property OptIn() As Boolean
            Get
                Return CType(Me("OptIn"), Boolean)
            End Get
            Set
                Me("OptIn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property TabHome() As Boolean
            Get
                Return CType(Me("TabHome"), Boolean)
            End Get
            Set
                Me("TabHome") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property TabPodcasts() As Boolean
            Get
                Return CType(Me("TabPodcasts"), Boolean)
            End Get
            Set
                Me("TabPodcasts") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property TabYouTube() As Boolean
            Get
                Return CType(Me("TabYouTube"), Boolean)
            End Get
            Set
                Me("TabYouTube") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Default")>
        Public Property Theme() As String
            Get
                Return CType(Me("Theme"), String)
            End Get
            Set
                Me("Theme") = value
            End Set
        End Property

        ' Added to LastUpdate: with 1 the check waits for a later month's stamp.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property UpdateInterval() As Integer
            Get
                Return CType(Me("UpdateInterval"), Integer)
            End Get
            Set
                Me("UpdateInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property VideoChoice() As Boolean
            Get
                Return CType(Me("VideoChoice"), Boolean)
            End Get
            Set
                Me("VideoChoice") = value
            End Set
        End Property

        ' Must be one of frmOptions' cbVideoPro items.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("YouTube")>
        Public Property VideoPro() As String
            Get
                Return CType(Me("VideoPro"), String)
            End Get
            Set
                Me("VideoPro") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property WLMi() As Boolean
            Get
                Return CType(Me("WLMi"), Boolean)
            End Get
            Set
                Me("WLMi") = value
            End Set
        End Property

        ' Taskbar buttons and progress wherever isWindows7() is True.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property Windows7() As Boolean
            Get
                Return CType(Me("Windows7"), Boolean)
            End Get
            Set
                Me("Windows7") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.FenvaTec.My.MySettings
            Get
                Return Global.FenvaTec.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
