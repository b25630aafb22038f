Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
End Class
