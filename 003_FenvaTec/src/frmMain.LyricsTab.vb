Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Shows the open file's lyrics as My.Settings.LyricsService gives them ("Global" reads the tag
    ''' first). With no file open, GetLyrics gives "No Lyrics Found".
    ''' </summary>
    Private Sub tsLyricsReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabLyrics.Enter, tsLyricsReload.Click
        rtbLy.Text = GetLyrics(InfoTag, False, Song.Artist, Song.TrackName)
    End Sub

    ''' <summary>
    ''' Asks the service again; "Global" skips the tag.
    ''' </summary>
    Private Sub tsFetch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsFetch.Click
        rtbLy.Text = GetLyrics(InfoTag, True, Song.Artist, Song.TrackName)
    End Sub

    ''' <summary>
    ''' Writes the shown lyrics into the open file's tag; while paused, the write waits for the stop.
    ''' </summary>
    Private Sub tsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSave.Click
        If InfoTag IsNot Nothing Then SaveLyricsTag(InfoTag, rtbLy.Text)
    End Sub

    Private Sub tsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsClear.Click
        If InfoTag IsNot Nothing Then ClearLyricsTag(InfoTag)
    End Sub
End Class
