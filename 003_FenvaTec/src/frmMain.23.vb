Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The files of the folder Open Folder chose that are still to play.
    ''' </summary>
    Private FolderFiles As New Queue(Of String)

    Private Sub btnEAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEAC.Click, niEAC.Click
        frmEAC.Show()
    End Sub

    Private Sub btnAudioControlPremium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAudioControlPremium.Click
        frmAudioControl.Show()
    End Sub

    Private Sub ActivatePremiumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivatePremiumToolStripMenuItem.Click
        frmPremium.ShowDialog()
    End Sub

    Private Sub btnInternetSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInternetSpeed.Click, niInternetSpeed.Click
        MessageBox.Show(MeasureDownloadSpeed(), "Check Internet Speed")
    End Sub

    ''' <summary>
    ''' Plays the chosen folder's files in turn, in name order; VlcPlayer_StateChanged starts the next at each end.
    ''' </summary>
    Private Sub btnOpenFolderMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenFolderMenu.Click
        If diaOpenFolder.ShowDialog() = DialogResult.OK Then
            FolderFiles = New Queue(Of String)(IO.Directory.GetFiles(diaOpenFolder.SelectedPath).OrderBy(Function(f) f))
            PlayNextInFolder()
        End If
    End Sub

    Private Sub PlayNextInFolder()
        If FolderFiles.Count > 0 Then OpnFile(FolderFiles.Dequeue())
        PlayFolder = FolderFiles.Count > 0
    End Sub

    ''' <summary>
    ''' The disc in the default drive, through the engine.
    ''' </summary>
    Private Sub btnOpenDisc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenDisc.Click, btnOpenDiskN.Click
        OpnFile("dvd://")
    End Sub

    Private Sub btnOpenNetworkMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenNetworkMenu.Click
        Dim address As String = InputBox("Network stream address:", "Open Network")
        If address <> "" Then OpnFile(address)
    End Sub
End Class
