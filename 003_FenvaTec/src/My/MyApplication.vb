Namespace My
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThrough()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            ' A second launch opens no new window. Its command line is raised in
            ' MyApplication_StartupNextInstance in this running instance instead.
            Me.IsSingleInstance = True
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThrough()>
        Protected Overrides Sub OnCreateMainForm()
            ' This is the default frmMain instance, the same one that later launches hand their
            ' file to.
            Me.MainForm = My.Forms.frmMain
        End Sub

        Public ReadOnly Property OptIn() As Boolean
            Get
                Return My.Settings.OptIn
            End Get
        End Property

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            ' The pending scrobbles wait for the next start (no queue while Last.fm was never loaded).
            If LastfmScrobbler.ScrobblingCache IsNot Nothing Then LastfmScrobbler.SerializarScrobblingCache()
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ExceptionHandling.UnhandledExceptionManager.AddHandler(False)
            ExceptionHandling.UnhandledExceptionManager.IgnoreDebugErrors = True
            ' Whether crash reports are emailed follows the ErrorReporting setting as it stands at
            ' each startup.
            If My.Settings.ErrorReporting Then
                ExceptionHandling.UnhandledExceptionManager.SendEmail = True
                ExceptionHandling.UnhandledExceptionManager.MailAddress = "support@vendor.example"
            ElseIf Not My.Settings.ErrorReporting Then
                ExceptionHandling.UnhandledExceptionManager.SendEmail = False
                ExceptionHandling.UnhandledExceptionManager.MailAddress = "null@localhost.null"
            End If
            ExceptionHandling.UnhandledExceptionManager.LogToFile = True
            ExceptionHandling.UnhandledExceptionManager.LogToEventLog = True
            ExceptionHandling.UnhandledExceptionManager.TakeScreenshot = False
            ExceptionHandling.UnhandledExceptionManager.DisplayDialog = True
            ExceptionHandling.UnhandledExceptionManager.EmailScreenshot = False
            ExceptionHandling.UnhandledExceptionManager.KillAppOnException = True
            ExceptionHandling.UnhandledExceptionManager.ContactInfo = "Vendor Support at support@vendor.example"
            Dim configExists As Boolean
            Dim configFolder As String
            configFolder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & My.Application.Info.CompanyName & "\" & My.Application.Info.AssemblyName
            configExists = My.Computer.FileSystem.FileExists(configFolder & "\OCDS.cfg")
            ' The file is created only when missing, so an existing settings file is never
            ' overwritten. CreateDirectory also builds any missing parent folders.
            If Not configExists Then
                My.Computer.FileSystem.CreateDirectory(configFolder)
                My.Computer.FileSystem.WriteAllText(configFolder & "\OCDS.cfg", String.Empty, False)
            End If
        End Sub

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            Dim prefix As String = ""
            Dim filePath As String = ""
            ' With an empty prefix every argument matches, so the last argument wins and is passed
            ' whole. For example, "a.mp3 b.mp3" opens b.mp3.
            For Each arg As String In e.CommandLine
                If arg.ToLower().StartsWith(prefix) Then
                    filePath = arg.Remove(0, prefix.Length)
                End If
            Next
            ' A relaunch with no arguments leaves filePath empty, so no file is opened.
            If filePath = "" Then
            Else
                My.Forms.frmMain.OpnFile(filePath)
            End If
        End Sub

    End Class
End Namespace
