Public Class frmMywnMusicStreamer
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        If txtAddress.Text.Trim <> "" Then
            frmMain.OpnFile(txtAddress.Text.Trim)
        End If
    End Sub

    Private Sub frmMywnMusicStreamer_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Started by the /mmr switch, the main window is hidden and disabled, so the program ends with this window.
        ' Application.Exit, not frmMain.Close(): Mono ignores Close on a disabled form.
        If My.Application.CommandLineArgs.Contains("/mmr") Then
            Application.Exit()
        End If
    End Sub
End Class
