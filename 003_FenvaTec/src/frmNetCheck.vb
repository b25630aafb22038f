Public Class frmNetCheck
    ' Runs on the thread that shows the form (InternetSettingsThread), so the check doesn't hold up the main window.
    Private Sub frmNetCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If New CheckInternetConnection().IsConnected() Then
            lblStatus.Text = "Connected"
            lblStatus.ForeColor = Color.Green
        Else
            lblStatus.Text = "Not connected"
            lblStatus.ForeColor = Color.Red
        End If
    End Sub
End Class

' Shows frmNetCheck on the thread that runs ShowForm; the form is disposed when closed, so the next check gets a new default instance.
Public Class InternetSettingsThread
    Public InCheck As frmNetCheck

    Public Sub ShowForm()
        If InCheck.Visible Then Exit Sub
        InCheck.ShowDialog()
        InCheck.Dispose()
    End Sub
End Class
