Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The files of the folder Open Folder chose that are still to play.
    ''' </summary>
    Private FolderFiles As New Queue(Of String)

    ''' <summary>
    ''' The window's size before the YouTube tab was entered, given back when it is left.
    ''' </summary>
    Private SizeBeforeYouTube As Size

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

    Private Sub btnControlTaskbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlTaskbar.Click
        frmWinTaskDemo.Show()
    End Sub

    Private Sub btnMywnplayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMywnplayer.Click
        frmMywnMusicStreamer.Show()
    End Sub

    ''' <summary>
    ''' Plays the chosen folder's files in turn, in name order; VlcPlayer_StateChanged starts the next at each end or error.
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

    Private Sub pbAdvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAdvert.Click
        Process.Start(AdvertURL)
    End Sub

    ''' <summary>
    ''' The store's page for the playing track.
    ''' </summary>
    Private Sub pbBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBuyNow.Click
        Process.Start("http://download.example/player/store/?track=" & Uri.EscapeDataString(tagPlayer.Text))
    End Sub

    Private Sub btnFeedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeedback.Click, niFeedBack.Click
        Process.Start("http://download.example/player/feedback/")
    End Sub

    Private Sub niHelpRemote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles niHelpRemote.Click
        Process.Start("http://download.example/player/help/remote/")
    End Sub

    ''' <summary>
    ''' Searches the video provider chosen in Options for the playing track.
    ''' </summary>
    Private Sub tsVideoChoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsVideoChoice.Click
        Dim search As String
        Select Case My.Settings.VideoPro
            Case "YouTube" : search = "http://www.youtube.com/results?search_query="
            Case "Yahoo Music" : search = "http://music.yahoo.com/search/?p="
            Case "AOL Music" : search = "http://music.aol.com/search/?q="
            Case "MTV Video" : search = "http://www.mtv.com/search/?q="
            Case "last.fm" : search = "http://www.last.fm/search?q="
            Case Else : Return
        End Select
        Process.Start(search & Uri.EscapeDataString(tagPlayer.Text))
    End Sub

    ''' <summary>
    ''' Shows the cover large over the window; a click on it gives the window back.
    ''' </summary>
    Private Sub tagArt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tagArt.Click, niCoverart.Click, imgCover2.Click
        imgCover2.Image = tagArt.Image
        imgCover2.Visible = Not imgCover2.Visible
        imgCover2.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens the folder that holds the playing file.
    ''' </summary>
    Private Sub tagFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tagFilename.Click
        If InfoTag IsNot Nothing Then Process.Start(IO.Path.GetDirectoryName(InfoTag.Name))
    End Sub

    Private Sub niControl_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles niControl.DoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Gives back the size the window had before entering the tab (see tabLWL_Enter).
    ''' </summary>
    Private Sub tabYouTube_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabYouTube.Leave
        Me.Size = SizeBeforeYouTube
    End Sub
End Class
