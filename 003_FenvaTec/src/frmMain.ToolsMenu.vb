Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub btnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptions.Click
        frmOptions.ShowDialog()
    End Sub

    Private Sub btnAddon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddon.Click
        frmOptions.tabcOptions.SelectedTab = frmOptions.tabAddons
        frmOptions.ShowDialog()
    End Sub
End Class
