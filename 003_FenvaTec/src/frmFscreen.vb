''' <summary>
''' Its close button toggles full-screen on frmMain's player video, then closes this form.
''' </summary>
Public Class frmFscreen

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        frmMain.ctlPlayer.Video.ToggleFullScreen()
        Me.Close()
    End Sub
End Class
