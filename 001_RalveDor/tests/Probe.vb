Public Class Probe
    <Fact>
    Public Sub Where()
        Console.WriteLine("STARTUP=" & Application.StartupPath & " THREAD=" & Threading.Thread.CurrentThread.GetApartmentState().ToString())
        Dim f = RalveDor.My.MyProject.Forms.frmMain
        Throw New Exception("ARGS0=" & Environment.GetCommandLineArgs()(0) & " CWD=" & Environment.CurrentDirectory & " " & (f Is Nothing))
    End Sub
End Class
