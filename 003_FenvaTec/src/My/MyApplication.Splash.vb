Namespace My
    Partial Friend Class MyApplication
        ' Shows frmSplashScreen while frmMain loads.
        <Global.System.Diagnostics.DebuggerStepThrough()>
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.FenvaTec.frmSplashScreen
        End Sub
    End Class
End Namespace
