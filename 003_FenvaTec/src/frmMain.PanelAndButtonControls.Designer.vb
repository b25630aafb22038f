Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Security.Cryptography
Imports System.IO
Imports Microsoft.WindowsAPICodePack.Shell
Imports FenvaTec.My.Resources
Imports System.Runtime.CompilerServices
Imports FenvaTec.frmMain


Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents niInternetSpeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsVideoChoice As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tabLyrics As System.Windows.Forms.TabPage
    Friend WithEvents tsLyrics As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAdvOpenMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSep As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnOpenDisc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSep5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnOpenNetworkMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents panelBackground As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnOpenFolderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents diaOpenFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ThemePurple As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents wbAutoUpdate As System.Windows.Forms.WebBrowser
    Friend WithEvents pbPlayer As System.Windows.Forms.PictureBox
    Friend WithEvents btnLyricsRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCyravoWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemeWhite As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents ThemeDEV As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents rtbLy As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAudioControlPremium As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivatePremiumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rtbLFL As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSubtitles As System.Windows.Forms.ToolStripButton
    Friend WithEvents imgCover2 As System.Windows.Forms.PictureBox
    Friend WithEvents tsLyricsReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsFetch As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblLyricsXL As System.Windows.Forms.ToolStripLabel
    Friend WithEvents sep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel

    Friend WithEvents sbProcess As MB.Controls.ColorSlider
    Friend WithEvents ctlPannel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pbAdvert As System.Windows.Forms.PictureBox
    Friend WithEvents btnOpenDiskN As EnhancedGlassButton.GlassButton
    Friend WithEvents btnFullscreenN As EnhancedGlassButton.GlassButton
    Friend WithEvents btnOpenn As EnhancedGlassButton.GlassButton
    Friend WithEvents btnStopn As EnhancedGlassButton.GlassButton
    Friend WithEvents btnPlayn As EnhancedGlassButton.GlassButton
    Friend WithEvents trackVolume As MB.Controls.ColorSlider
    Friend WithEvents btnMute2 As System.Windows.Forms.Button
    Friend WithEvents pbBuyNow As System.Windows.Forms.PictureBox

    Public Shared InfoTag As TagLib.File = Nothing

End Class
