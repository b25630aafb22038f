Partial Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.menuMain = New System.Windows.Forms.MenuStrip()
        Me.meuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOpenMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAdvOpenMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOpenFolderMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOpenDisc = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOpenNetworkMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSep = New System.Windows.Forms.ToolStripSeparator()
        Me.btnExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.meuControls = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnTSplay = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnTSStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnTSFullscreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.meuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnEAC = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAudioControlPremium = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMywnplayer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivatePremiumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnInternetOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSep5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAddon = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnControlTaskbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.meuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCyravoWebsite = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFeedback = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnUpdates = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnInternetCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnInternetSpeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabcMain = New AC.ExtendedRenderer.Navigator.KryptonTabControl()
        Me.tabPlayer = New System.Windows.Forms.TabPage()
        Me.pbPlayer = New System.Windows.Forms.PictureBox()
        Me.tabHome = New System.Windows.Forms.TabPage()
        Me.wbHome = New System.Windows.Forms.WebBrowser()
        Me.tsHome = New System.Windows.Forms.ToolStrip()
        Me.tabPodcasts = New System.Windows.Forms.TabPage()
        Me.wbPodcasts = New System.Windows.Forms.WebBrowser()
        Me.tsLWL = New System.Windows.Forms.ToolStrip()
        Me.tabYouTube = New System.Windows.Forms.TabPage()
        Me.imgMywnSearch = New System.Windows.Forms.PictureBox()
        Me.stYouTube = New VistaControls.SearchTextBox()
        Me.wbYouTube = New System.Windows.Forms.WebBrowser()
        Me.tsYouTube = New System.Windows.Forms.ToolStrip()
        Me.tabLyrics = New System.Windows.Forms.TabPage()
        Me.rtbLy = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.tsLyrics = New System.Windows.Forms.ToolStrip()
        Me.tsLyricsReload = New System.Windows.Forms.ToolStripButton()
        Me.tsSave = New System.Windows.Forms.ToolStripButton()
        Me.tsClear = New System.Windows.Forms.ToolStripButton()
        Me.tsFetch = New System.Windows.Forms.ToolStripButton()
        Me.lblLyricsXL = New System.Windows.Forms.ToolStripLabel()
        Me.sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tsPlayerControls = New System.Windows.Forms.ToolStrip()
        Me.btnOpen = New System.Windows.Forms.ToolStripButton()
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPause = New System.Windows.Forms.ToolStripButton()
        Me.btnPlay = New System.Windows.Forms.ToolStripButton()
        Me.btnStop = New System.Windows.Forms.ToolStripButton()
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnFullscreen = New System.Windows.Forms.ToolStripButton()
        Me.Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tagPlayer = New System.Windows.Forms.ToolStripLabel()
        Me.Separator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSubtitles = New System.Windows.Forms.ToolStripButton()
        Me.btnLyricsRefresh = New System.Windows.Forms.ToolStripButton()
        Me.diaOpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.niControl = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.niMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.niPlay = New System.Windows.Forms.ToolStripMenuItem()
        Me.niStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.niFulls = New System.Windows.Forms.ToolStripMenuItem()
        Me.niOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.niEAC = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.niCoverart = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.niExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.niHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.niAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.niHelpRemote = New System.Windows.Forms.ToolStripMenuItem()
        Me.niFeedBack = New System.Windows.Forms.ToolStripMenuItem()
        Me.niUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.niInternetCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.niInternetSpeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.ThemeDEV = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.ThemePurple = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.panelBackground = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.rtbLFL = New System.Windows.Forms.RichTextBox()
        Me.imgSpeaker = New System.Windows.Forms.PictureBox()
        Me.tagArt = New System.Windows.Forms.PictureBox()
        Me.wbAutoUpdate = New System.Windows.Forms.WebBrowser()
        Me.sbProcess = New MB.Controls.ColorSlider()
        Me.ctlPannel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pbBuyNow = New System.Windows.Forms.PictureBox()
        Me.pbAdvert = New System.Windows.Forms.PictureBox()
        Me.btnOpenDiskN = New EnhancedGlassButton.GlassButton()
        Me.btnFullscreenN = New EnhancedGlassButton.GlassButton()
        Me.btnOpenn = New EnhancedGlassButton.GlassButton()
        Me.btnStopn = New EnhancedGlassButton.GlassButton()
        Me.btnPlayn = New EnhancedGlassButton.GlassButton()
        Me.trackVolume = New MB.Controls.ColorSlider()
        Me.btnMute2 = New System.Windows.Forms.Button()
        Me.diaOpenFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.ssMain = New System.Windows.Forms.StatusStrip()
        Me.imgBolt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.imgStreamimg = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tagTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tagFilename = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pbWeb = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsVideoChoice = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ThemeWhite = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.imgCover2 = New System.Windows.Forms.PictureBox()
        Me.menuMain.SuspendLayout()
        Me.tabcMain.SuspendLayout()
        Me.tabPlayer.SuspendLayout()
        CType(Me.pbPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHome.SuspendLayout()
        Me.tabPodcasts.SuspendLayout()
        Me.tabYouTube.SuspendLayout()
        CType(Me.imgMywnSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLyrics.SuspendLayout()
        Me.tsLyrics.SuspendLayout()
        Me.tsPlayerControls.SuspendLayout()
        Me.niMenu.SuspendLayout()
        CType(Me.panelBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelBackground.SuspendLayout()
        CType(Me.imgSpeaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tagArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlPannel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctlPannel.SuspendLayout()
        CType(Me.pbBuyNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ssMain.SuspendLayout()
        CType(Me.imgCover2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'menuMain
        '
        Me.menuMain.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.menuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.meuFile, Me.meuControls, Me.meuTools, Me.meuHelp})
        Me.menuMain.Location = New System.Drawing.Point(0, 0)
        Me.menuMain.Name = "menuMain"
        Me.menuMain.Size = New System.Drawing.Size(609, 24)
        Me.menuMain.TabIndex = 2
        Me.menuMain.Text = "meuControls"
        '
        'meuFile
        '
        Me.meuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenMenu, Me.btnAdvOpenMenu, Me.btnOpenFolderMenu, Me.btnOpenDisc, Me.btnOpenNetworkMenu, Me.tsSep, Me.btnExit})
        Me.meuFile.Name = "meuFile"
        Me.meuFile.Size = New System.Drawing.Size(37, 20)
        Me.meuFile.Text = "File"
        '
        'btnOpenMenu
        '
        Me.btnOpenMenu.Image = My.Resources.Resources.resPage
        Me.btnOpenMenu.Name = "btnOpenMenu"
        Me.btnOpenMenu.Size = New System.Drawing.Size(159, 22)
        Me.btnOpenMenu.Text = "Open"
        '
        'btnAdvOpenMenu
        '
        Me.btnAdvOpenMenu.Enabled = False
        Me.btnAdvOpenMenu.Image = My.Resources.Resources.resFolder
        Me.btnAdvOpenMenu.Name = "btnAdvOpenMenu"
        Me.btnAdvOpenMenu.Size = New System.Drawing.Size(159, 22)
        Me.btnAdvOpenMenu.Text = "Advanced Open"
        '
        'btnOpenFolderMenu
        '
        Me.btnOpenFolderMenu.Image = My.Resources.Resources.resFolder
        Me.btnOpenFolderMenu.Name = "btnOpenFolderMenu"
        Me.btnOpenFolderMenu.Size = New System.Drawing.Size(159, 22)
        Me.btnOpenFolderMenu.Text = "Open Folder"
        '
        'btnOpenDisc
        '
        Me.btnOpenDisc.Image = My.Resources.Resources.resCd
        Me.btnOpenDisc.Name = "btnOpenDisc"
        Me.btnOpenDisc.Size = New System.Drawing.Size(159, 22)
        Me.btnOpenDisc.Text = "Open Disc"
        '
        'btnOpenNetworkMenu
        '
        Me.btnOpenNetworkMenu.Image = My.Resources.Resources.res_computer_link
        Me.btnOpenNetworkMenu.Name = "btnOpenNetworkMenu"
        Me.btnOpenNetworkMenu.Size = New System.Drawing.Size(159, 22)
        Me.btnOpenNetworkMenu.Text = "Open Network"
        '
        'tsSep
        '
        Me.tsSep.Name = "tsSep"
        Me.tsSep.Size = New System.Drawing.Size(156, 6)
        '
        'btnExit
        '
        Me.btnExit.Image = My.Resources.Resources.resCross
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(159, 22)
        Me.btnExit.Text = "Exit"
        '
        'meuControls
        '
        Me.meuControls.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTSplay, Me.btnTSStop, Me.tsSep3, Me.btnTSFullscreen})
        Me.meuControls.Name = "meuControls"
        Me.meuControls.Size = New System.Drawing.Size(64, 20)
        Me.meuControls.Text = "Controls"
        '
        'btnTSplay
        '
        Me.btnTSplay.Image = My.Resources.Resources.resControl_play
        Me.btnTSplay.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnTSplay.Name = "btnTSplay"
        Me.btnTSplay.Size = New System.Drawing.Size(127, 22)
        Me.btnTSplay.Text = "Play"
        '
        'btnTSStop
        '
        Me.btnTSStop.Image = My.Resources.Resources.resControl_stop
        Me.btnTSStop.Name = "btnTSStop"
        Me.btnTSStop.Size = New System.Drawing.Size(127, 22)
        Me.btnTSStop.Text = "Stop"
        '
        'tsSep3
        '
        Me.tsSep3.Name = "tsSep3"
        Me.tsSep3.Size = New System.Drawing.Size(124, 6)
        '
        'btnTSFullscreen
        '
        Me.btnTSFullscreen.Image = My.Resources.Resources.resArrow_out
        Me.btnTSFullscreen.Name = "btnTSFullscreen"
        Me.btnTSFullscreen.Size = New System.Drawing.Size(127, 22)
        Me.btnTSFullscreen.Text = "Fullscreen"
        '
        'meuTools
        '
        Me.meuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnEAC, Me.btnAudioControlPremium, Me.btnMywnplayer, Me.ActivatePremiumToolStripMenuItem, Me.tsSep4, Me.btnInternetOptions, Me.btnOptions, Me.tsSep5, Me.btnAddon, Me.btnControlTaskbar})
        Me.meuTools.Name = "meuTools"
        Me.meuTools.Size = New System.Drawing.Size(48, 20)
        Me.meuTools.Text = "Tools"
        '
        'btnEAC
        '
        Me.btnEAC.Image = My.Resources.Resources.resCyravo16alt
        Me.btnEAC.Name = "btnEAC"
        Me.btnEAC.Size = New System.Drawing.Size(243, 22)
        Me.btnEAC.Text = "Cyravo Audio Control"
        '
        'btnAudioControlPremium
        '
        Me.btnAudioControlPremium.Image = My.Resources.Resources.resCyravo16alt
        Me.btnAudioControlPremium.Name = "btnAudioControlPremium"
        Me.btnAudioControlPremium.Size = New System.Drawing.Size(243, 22)
        Me.btnAudioControlPremium.Text = "Cyravo Audio Control Premium"
        '
        'btnMywnplayer
        '
        Me.btnMywnplayer.Image = CType(resources.GetObject("btnMywnplayer.Image"), System.Drawing.Image)
        Me.btnMywnplayer.Name = "btnMywnplayer"
        Me.btnMywnplayer.Size = New System.Drawing.Size(243, 22)
        Me.btnMywnplayer.Text = "MyWn Radio Player"
        '
        'ActivatePremiumToolStripMenuItem
        '
        Me.ActivatePremiumToolStripMenuItem.Image = My.Resources.Resources.res16a
        Me.ActivatePremiumToolStripMenuItem.Name = "ActivatePremiumToolStripMenuItem"
        Me.ActivatePremiumToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ActivatePremiumToolStripMenuItem.Text = "Activate Premium"
        '
        'tsSep4
        '
        Me.tsSep4.Name = "tsSep4"
        Me.tsSep4.Size = New System.Drawing.Size(240, 6)
        '
        'btnInternetOptions
        '
        Me.btnInternetOptions.Image = My.Resources.Resources.resWorld
        Me.btnInternetOptions.Name = "btnInternetOptions"
        Me.btnInternetOptions.Size = New System.Drawing.Size(243, 22)
        Me.btnInternetOptions.Text = "Internet Options"
        '
        'btnOptions
        '
        Me.btnOptions.Image = My.Resources.Resources.resCog
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(243, 22)
        Me.btnOptions.Text = "Options"
        '
        'tsSep5
        '
        Me.tsSep5.Name = "tsSep5"
        Me.tsSep5.Size = New System.Drawing.Size(240, 6)
        Me.tsSep5.Visible = False
        '
        'btnAddon
        '
        Me.btnAddon.Image = My.Resources.Resources.resPlugin
        Me.btnAddon.Name = "btnAddon"
        Me.btnAddon.Size = New System.Drawing.Size(243, 22)
        Me.btnAddon.Text = "Plugin"
        Me.btnAddon.Visible = False
        '
        'btnControlTaskbar
        '
        Me.btnControlTaskbar.Name = "btnControlTaskbar"
        Me.btnControlTaskbar.Size = New System.Drawing.Size(243, 22)
        Me.btnControlTaskbar.Text = "Control TaskBar Demo"
        Me.btnControlTaskbar.Visible = False
        '
        'meuHelp
        '
        Me.meuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAbout, Me.btnCyravoWebsite, Me.btnFeedback, Me.btnUpdates, Me.btnInternetCheck, Me.btnInternetSpeed})
        Me.meuHelp.Name = "meuHelp"
        Me.meuHelp.Size = New System.Drawing.Size(44, 20)
        Me.meuHelp.Text = "Help"
        '
        'btnAbout
        '
        Me.btnAbout.Image = My.Resources.Resources.resHelp2
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(216, 22)
        Me.btnAbout.Text = "About"
        '
        'btnCyravoWebsite
        '
        Me.btnCyravoWebsite.Image = My.Resources.Resources.resCyravo16
        Me.btnCyravoWebsite.Name = "btnCyravoWebsite"
        Me.btnCyravoWebsite.Size = New System.Drawing.Size(216, 22)
        Me.btnCyravoWebsite.Text = "Cyravo Website"
        '
        'btnFeedback
        '
        Me.btnFeedback.Image = My.Resources.Resources.resHeart
        Me.btnFeedback.Name = "btnFeedback"
        Me.btnFeedback.Size = New System.Drawing.Size(216, 22)
        Me.btnFeedback.Text = "Feedback/Bug Reporter"
        '
        'btnUpdates
        '
        Me.btnUpdates.Image = My.Resources.Resources.resUAC
        Me.btnUpdates.Name = "btnUpdates"
        Me.btnUpdates.Size = New System.Drawing.Size(216, 22)
        Me.btnUpdates.Text = "Check for Updates"
        '
        'btnInternetCheck
        '
        Me.btnInternetCheck.Image = My.Resources.Resources.resWorld
        Me.btnInternetCheck.Name = "btnInternetCheck"
        Me.btnInternetCheck.Size = New System.Drawing.Size(216, 22)
        Me.btnInternetCheck.Text = "Check Internet Connection"
        '
        'btnInternetSpeed
        '
        Me.btnInternetSpeed.Image = My.Resources.Resources.resWorld
        Me.btnInternetSpeed.Name = "btnInternetSpeed"
        Me.btnInternetSpeed.Size = New System.Drawing.Size(216, 22)
        Me.btnInternetSpeed.Text = "Check Internet Speed"
        '
        'tabcMain
        '
        Me.tabcMain.AllowCloseButton = False
        Me.tabcMain.AllowContextButton = False
        Me.tabcMain.AllowNavigatorButtons = False
        Me.tabcMain.AllowSelectedTabHigh = False
        Me.tabcMain.BorderWidth = 1
        Me.tabcMain.Controls.Add(Me.tabPlayer)
        Me.tabcMain.Controls.Add(Me.tabHome)
        Me.tabcMain.Controls.Add(Me.tabPodcasts)
        Me.tabcMain.Controls.Add(Me.tabYouTube)
        Me.tabcMain.Controls.Add(Me.tabLyrics)
        Me.tabcMain.CornerRoundRadiusWidth = 2
        Me.tabcMain.CornerSymmetry = AC.ExtendedRenderer.Navigator.KryptonTabControl.CornSymmetry.All
        Me.tabcMain.CornerType = AC.ExtendedRenderer.Toolkit.Drawing.DrawingMethods.CornerType.All
        Me.tabcMain.CornerWidth = AC.ExtendedRenderer.Navigator.KryptonTabControl.CornWidth.None
        Me.tabcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcMain.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.tabcMain.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tabcMain.HotTrack = True
        Me.tabcMain.ItemSize = New System.Drawing.Size(77, 25)
        Me.tabcMain.Location = New System.Drawing.Point(0, 24)
        Me.tabcMain.Margin = New System.Windows.Forms.Padding(0)
        Me.tabcMain.Name = "tabcMain"
        Me.tabcMain.Padding = New System.Drawing.Point(0, 0)
        Me.tabcMain.PreserveTabColor = True
        Me.tabcMain.SelectedIndex = 0
        Me.tabcMain.Size = New System.Drawing.Size(609, 29)
        Me.tabcMain.TabIndex = 3
        Me.tabcMain.UseExtendedLayout = False
        '
        'tabPlayer
        '
        Me.tabPlayer.BackColor = System.Drawing.SystemColors.Window
        Me.tabPlayer.Controls.Add(Me.pbPlayer)
        Me.tabPlayer.Location = New System.Drawing.Point(4, 29)
        Me.tabPlayer.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPlayer.Name = "tabPlayer"
        Me.tabPlayer.Size = New System.Drawing.Size(601, 0)
        Me.tabPlayer.TabIndex = 2
        Me.tabPlayer.Tag = False
        Me.tabPlayer.Text = "Player"
        '
        'pbPlayer
        '
        Me.pbPlayer.BackColor = System.Drawing.Color.Transparent
        Me.pbPlayer.BackgroundImage = My.Resources.Resources.resCyravoBKalt
        Me.pbPlayer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbPlayer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbPlayer.Location = New System.Drawing.Point(0, 0)
        Me.pbPlayer.Name = "pbPlayer"
        Me.pbPlayer.Size = New System.Drawing.Size(601, 0)
        Me.pbPlayer.TabIndex = 9
        Me.pbPlayer.TabStop = False
        '
        'tabHome
        '
        Me.tabHome.BackColor = System.Drawing.SystemColors.Window
        Me.tabHome.Controls.Add(Me.wbHome)
        Me.tabHome.Controls.Add(Me.tsHome)
        Me.tabHome.Location = New System.Drawing.Point(4, 29)
        Me.tabHome.Margin = New System.Windows.Forms.Padding(0)
        Me.tabHome.Name = "tabHome"
        Me.tabHome.Size = New System.Drawing.Size(601, 0)
        Me.tabHome.TabIndex = 0
        Me.tabHome.Tag = False
        Me.tabHome.Text = "Home"
        '
        'wbHome
        '
        Me.wbHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbHome.IsWebBrowserContextMenuEnabled = False
        Me.wbHome.Location = New System.Drawing.Point(0, 25)
        Me.wbHome.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbHome.Name = "wbHome"
        Me.wbHome.ScriptErrorsSuppressed = True
        Me.wbHome.Size = New System.Drawing.Size(601, 20)
        Me.wbHome.TabIndex = 0
        Me.wbHome.Url = New System.Uri("http://download.example/player/store/", System.UriKind.Absolute)
        '
        'tsHome
        '
        Me.tsHome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tsHome.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tsHome.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsHome.Location = New System.Drawing.Point(0, 0)
        Me.tsHome.Name = "tsHome"
        Me.tsHome.Size = New System.Drawing.Size(601, 25)
        Me.tsHome.Stretch = True
        Me.tsHome.TabIndex = 1
        Me.tsHome.Text = "ToolStrip3"
        '
        'tabPodcasts
        '
        Me.tabPodcasts.BackColor = System.Drawing.SystemColors.Window
        Me.tabPodcasts.Controls.Add(Me.wbPodcasts)
        Me.tabPodcasts.Controls.Add(Me.tsLWL)
        Me.tabPodcasts.Location = New System.Drawing.Point(4, 29)
        Me.tabPodcasts.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPodcasts.Name = "tabPodcasts"
        Me.tabPodcasts.Size = New System.Drawing.Size(601, 0)
        Me.tabPodcasts.TabIndex = 1
        Me.tabPodcasts.Tag = False
        Me.tabPodcasts.Text = "Podcasts"
        '
        'wbPodcasts
        '
        Me.wbPodcasts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbPodcasts.Location = New System.Drawing.Point(0, 25)
        Me.wbPodcasts.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbPodcasts.Name = "wbPodcasts"
        Me.wbPodcasts.Size = New System.Drawing.Size(601, 20)
        Me.wbPodcasts.TabIndex = 1
        '
        'tsLWL
        '
        Me.tsLWL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tsLWL.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsLWL.Location = New System.Drawing.Point(0, 0)
        Me.tsLWL.Name = "tsLWL"
        Me.tsLWL.Size = New System.Drawing.Size(601, 25)
        Me.tsLWL.TabIndex = 0
        Me.tsLWL.Text = "ToolStrip1"
        '
        'tabYouTube
        '
        Me.tabYouTube.BackColor = System.Drawing.SystemColors.Window
        Me.tabYouTube.Controls.Add(Me.imgMywnSearch)
        Me.tabYouTube.Controls.Add(Me.stYouTube)
        Me.tabYouTube.Controls.Add(Me.wbYouTube)
        Me.tabYouTube.Controls.Add(Me.tsYouTube)
        Me.tabYouTube.Location = New System.Drawing.Point(4, 29)
        Me.tabYouTube.Margin = New System.Windows.Forms.Padding(0)
        Me.tabYouTube.Name = "tabYouTube"
        Me.tabYouTube.Size = New System.Drawing.Size(601, 0)
        Me.tabYouTube.TabIndex = 3
        Me.tabYouTube.Tag = False
        Me.tabYouTube.Text = "YouTube"
        '
        'imgMywnSearch
        '
        Me.imgMywnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgMywnSearch.Image = My.Resources.Resources.resPbmywn
        Me.imgMywnSearch.Location = New System.Drawing.Point(953, 8)
        Me.imgMywnSearch.Name = "imgMywnSearch"
        Me.imgMywnSearch.Size = New System.Drawing.Size(107, 11)
        Me.imgMywnSearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgMywnSearch.TabIndex = 3
        Me.imgMywnSearch.TabStop = False
        '
        'stYouTube
        '
        Me.stYouTube.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stYouTube.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.stYouTube.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stYouTube.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stYouTube.ForeColor = System.Drawing.SystemColors.GrayText
        Me.stYouTube.Location = New System.Drawing.Point(3, 3)
        Me.stYouTube.Name = "stYouTube"
        Me.stYouTube.Size = New System.Drawing.Size(193, 20)
        Me.stYouTube.TabIndex = 4
        '
        'wbYouTube
        '
        Me.wbYouTube.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbYouTube.Location = New System.Drawing.Point(0, 25)
        Me.wbYouTube.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbYouTube.Name = "wbYouTube"
        Me.wbYouTube.Size = New System.Drawing.Size(601, 20)
        Me.wbYouTube.TabIndex = 1
        '
        'tsYouTube
        '
        Me.tsYouTube.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tsYouTube.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsYouTube.Location = New System.Drawing.Point(0, 0)
        Me.tsYouTube.Name = "tsYouTube"
        Me.tsYouTube.Size = New System.Drawing.Size(601, 25)
        Me.tsYouTube.TabIndex = 0
        Me.tsYouTube.Text = "tsYouTube"
        '
        'tabLyrics
        '
        Me.tabLyrics.BackColor = System.Drawing.SystemColors.Window
        Me.tabLyrics.Controls.Add(Me.rtbLy)
        Me.tabLyrics.Controls.Add(Me.tsLyrics)
        Me.tabLyrics.Location = New System.Drawing.Point(4, 29)
        Me.tabLyrics.Margin = New System.Windows.Forms.Padding(0)
        Me.tabLyrics.Name = "tabLyrics"
        Me.tabLyrics.Size = New System.Drawing.Size(601, 0)
        Me.tabLyrics.TabIndex = 4
        Me.tabLyrics.Tag = False
        Me.tabLyrics.Text = "Lyrics"
        '
        'rtbLy
        '
        Me.rtbLy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbLy.Location = New System.Drawing.Point(0, 25)
        Me.rtbLy.Name = "rtbLy"
        Me.rtbLy.ReadOnly = True
        Me.rtbLy.Size = New System.Drawing.Size(601, 0)
        Me.rtbLy.StateNormal.Border.Color1 = System.Drawing.Color.White
        Me.rtbLy.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.rtbLy.TabIndex = 2
        Me.rtbLy.Text = "Please play a song"
        '
        'tsLyrics
        '
        Me.tsLyrics.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tsLyrics.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tsLyrics.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsLyrics.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLyricsReload, Me.tsSave, Me.tsClear, Me.tsFetch, Me.lblLyricsXL, Me.sep1, Me.ToolStripLabel1})
        Me.tsLyrics.Location = New System.Drawing.Point(0, 0)
        Me.tsLyrics.Name = "tsLyrics"
        Me.tsLyrics.Padding = New System.Windows.Forms.Padding(0)
        Me.tsLyrics.Size = New System.Drawing.Size(601, 25)
        Me.tsLyrics.TabIndex = 1
        Me.tsLyrics.Text = "ToolStrip1"
        '
        'tsLyricsReload
        '
        Me.tsLyricsReload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsLyricsReload.Image = CType(resources.GetObject("tsLyricsReload.Image"), System.Drawing.Image)
        Me.tsLyricsReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsLyricsReload.Name = "tsLyricsReload"
        Me.tsLyricsReload.Size = New System.Drawing.Size(47, 22)
        Me.tsLyricsReload.Text = "Reload"
        '
        'tsSave
        '
        Me.tsSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsSave.Image = CType(resources.GetObject("tsSave.Image"), System.Drawing.Image)
        Me.tsSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsSave.Name = "tsSave"
        Me.tsSave.Size = New System.Drawing.Size(70, 22)
        Me.tsSave.Text = "Save to File"
        '
        'tsClear
        '
        Me.tsClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsClear.Image = CType(resources.GetObject("tsClear.Image"), System.Drawing.Image)
        Me.tsClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsClear.Name = "tsClear"
        Me.tsClear.Size = New System.Drawing.Size(59, 22)
        Me.tsClear.Text = "Clear File"
        '
        'tsFetch
        '
        Me.tsFetch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsFetch.Image = CType(resources.GetObject("tsFetch.Image"), System.Drawing.Image)
        Me.tsFetch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsFetch.Name = "tsFetch"
        Me.tsFetch.Size = New System.Drawing.Size(40, 22)
        Me.tsFetch.Text = "Fetch"
        '
        'lblLyricsXL
        '
        Me.lblLyricsXL.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblLyricsXL.BackColor = System.Drawing.Color.Transparent
        Me.lblLyricsXL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblLyricsXL.Name = "lblLyricsXL"
        Me.lblLyricsXL.Size = New System.Drawing.Size(50, 22)
        Me.lblLyricsXL.Text = "LyricsXL"
        '
        'sep1
        '
        Me.sep1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.sep1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.sep1.Name = "sep1"
        Me.sep1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLabel1.Image = My.Resources.Resources.resRedBeta
        Me.ToolStripLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel1.Text = "ToolStripLabel1"
        '
        'tsPlayerControls
        '
        Me.tsPlayerControls.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tsPlayerControls.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsPlayerControls.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.Separator1, Me.btnPause, Me.btnPlay, Me.btnStop, Me.Separator2, Me.btnFullscreen, Me.Separator3, Me.tagPlayer, Me.Separator5, Me.btnSubtitles})
        Me.tsPlayerControls.Location = New System.Drawing.Point(0, 0)
        Me.tsPlayerControls.Name = "tsPlayerControls"
        Me.tsPlayerControls.Padding = New System.Windows.Forms.Padding(0)
        Me.tsPlayerControls.Size = New System.Drawing.Size(601, 25)
        Me.tsPlayerControls.TabIndex = 1
        Me.tsPlayerControls.Text = "ToolStrip2"
        Me.tsPlayerControls.Visible = False
        '
        'btnOpen
        '
        Me.btnOpen.Image = My.Resources.Resources.resPage
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(56, 22)
        Me.btnOpen.Text = "Open"
        '
        'Separator1
        '
        Me.Separator1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnPause
        '
        Me.btnPause.Image = My.Resources.Resources.resControl_pause
        Me.btnPause.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(58, 22)
        Me.btnPause.Text = "Pause"
        Me.btnPause.Visible = False
        '
        'btnPlay
        '
        Me.btnPlay.Image = My.Resources.Resources.resControl_play
        Me.btnPlay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(49, 22)
        Me.btnPlay.Text = "Play"
        '
        'btnStop
        '
        Me.btnStop.Image = My.Resources.Resources.resControl_stop
        Me.btnStop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(51, 22)
        Me.btnStop.Text = "Stop"
        '
        'Separator2
        '
        Me.Separator2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Separator2.Name = "Separator2"
        Me.Separator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnFullscreen
        '
        Me.btnFullscreen.Image = My.Resources.Resources.resArrow_out
        Me.btnFullscreen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFullscreen.Name = "btnFullscreen"
        Me.btnFullscreen.Size = New System.Drawing.Size(80, 22)
        Me.btnFullscreen.Text = "Fullscreen"
        '
        'Separator3
        '
        Me.Separator3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Separator3.Name = "Separator3"
        Me.Separator3.Size = New System.Drawing.Size(6, 25)
        '
        'tagPlayer
        '
        Me.tagPlayer.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tagPlayer.Name = "tagPlayer"
        Me.tagPlayer.Size = New System.Drawing.Size(39, 22)
        Me.tagPlayer.Text = "Player"
        '
        'Separator5
        '
        Me.Separator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Separator5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Separator5.Name = "Separator5"
        Me.Separator5.Size = New System.Drawing.Size(6, 25)
        '
        'btnSubtitles
        '
        Me.btnSubtitles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSubtitles.Image = CType(resources.GetObject("btnSubtitles.Image"), System.Drawing.Image)
        Me.btnSubtitles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSubtitles.Name = "btnSubtitles"
        Me.btnSubtitles.Size = New System.Drawing.Size(56, 22)
        Me.btnSubtitles.Text = "Subtitles"
        '
        'btnLyricsRefresh
        '
        Me.btnLyricsRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnLyricsRefresh.Image = CType(resources.GetObject("btnLyricsRefresh.Image"), System.Drawing.Image)
        Me.btnLyricsRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLyricsRefresh.Name = "btnLyricsRefresh"
        Me.btnLyricsRefresh.Size = New System.Drawing.Size(50, 22)
        Me.btnLyricsRefresh.Text = "Refresh"
        '
        'diaOpenFile
        '
        Me.diaOpenFile.AutoUpgradeEnabled = False
        Me.diaOpenFile.RestoreDirectory = True
        '
        'niControl
        '
        Me.niControl.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.niControl.BalloonTipText = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RenreLin Cyravo Remote" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.niControl.BalloonTipTitle = "RenreLin Cyravo"
        Me.niControl.ContextMenuStrip = Me.niMenu
        Me.niControl.Icon = CType(resources.GetObject("niControl.Icon"), System.Drawing.Icon)
        Me.niControl.Text = "RenreLin Cyravo Remote"
        '
        'niMenu
        '
        Me.niMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.niMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.niPlay, Me.niStop, Me.niFulls, Me.niOpen, Me.niEAC, Me.tsSep1, Me.niCoverart, Me.tsSep2, Me.niExit, Me.niHelp})
        Me.niMenu.Name = "niMenu"
        Me.niMenu.Size = New System.Drawing.Size(192, 192)
        '
        'niPlay
        '
        Me.niPlay.Image = My.Resources.Resources.resControl_play
        Me.niPlay.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.niPlay.Name = "niPlay"
        Me.niPlay.Size = New System.Drawing.Size(191, 22)
        Me.niPlay.Text = "Play"
        '
        'niStop
        '
        Me.niStop.Image = My.Resources.Resources.resControl_stop
        Me.niStop.Name = "niStop"
        Me.niStop.Size = New System.Drawing.Size(191, 22)
        Me.niStop.Text = "Stop"
        '
        'niFulls
        '
        Me.niFulls.Image = My.Resources.Resources.resArrow_out
        Me.niFulls.Name = "niFulls"
        Me.niFulls.Size = New System.Drawing.Size(191, 22)
        Me.niFulls.Text = "Fullscreen"
        '
        'niOpen
        '
        Me.niOpen.Image = My.Resources.Resources.resPage
        Me.niOpen.Name = "niOpen"
        Me.niOpen.Size = New System.Drawing.Size(191, 22)
        Me.niOpen.Text = "Open"
        '
        'niEAC
        '
        Me.niEAC.Image = My.Resources.Resources.resCyravo16alt
        Me.niEAC.Name = "niEAC"
        Me.niEAC.Size = New System.Drawing.Size(191, 22)
        Me.niEAC.Text = "Cyravo Audio Control"
        '
        'tsSep1
        '
        Me.tsSep1.Name = "tsSep1"
        Me.tsSep1.Size = New System.Drawing.Size(188, 6)
        '
        'niCoverart
        '
        Me.niCoverart.Image = My.Resources.Resources.resNocoverartblack
        Me.niCoverart.Name = "niCoverart"
        Me.niCoverart.Size = New System.Drawing.Size(191, 22)
        Me.niCoverart.Text = "Cover Art"
        '
        'tsSep2
        '
        Me.tsSep2.Name = "tsSep2"
        Me.tsSep2.Size = New System.Drawing.Size(188, 6)
        '
        'niExit
        '
        Me.niExit.Image = My.Resources.Resources.resCross
        Me.niExit.Name = "niExit"
        Me.niExit.Size = New System.Drawing.Size(191, 22)
        Me.niExit.Text = "Exit"
        '
        'niHelp
        '
        Me.niHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.niAbout, Me.ToolStripMenuItem1, Me.niHelpRemote, Me.niFeedBack, Me.niUpdate, Me.niInternetCheck, Me.niInternetSpeed})
        Me.niHelp.Image = My.Resources.Resources.resHelp2
        Me.niHelp.Name = "niHelp"
        Me.niHelp.Size = New System.Drawing.Size(191, 22)
        Me.niHelp.Text = "Help"
        '
        'niAbout
        '
        Me.niAbout.Image = My.Resources.Resources.resHelp2
        Me.niAbout.Name = "niAbout"
        Me.niAbout.Size = New System.Drawing.Size(216, 22)
        Me.niAbout.Text = "About"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.resCyravo16
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem1.Text = "Cyravo Website"
        '
        'niHelpRemote
        '
        Me.niHelpRemote.Image = My.Resources.Resources.resCyravo16
        Me.niHelpRemote.Name = "niHelpRemote"
        Me.niHelpRemote.Size = New System.Drawing.Size(216, 22)
        Me.niHelpRemote.Text = "Remote Help"
        '
        'niFeedBack
        '
        Me.niFeedBack.Image = My.Resources.Resources.resHeart
        Me.niFeedBack.Name = "niFeedBack"
        Me.niFeedBack.Size = New System.Drawing.Size(216, 22)
        Me.niFeedBack.Text = "Feedback/Bug Reporter"
        '
        'niUpdate
        '
        Me.niUpdate.Name = "niUpdate"
        Me.niUpdate.Size = New System.Drawing.Size(216, 22)
        Me.niUpdate.Text = "Check for Updates"
        '
        'niInternetCheck
        '
        Me.niInternetCheck.Image = My.Resources.Resources.resWorld
        Me.niInternetCheck.Name = "niInternetCheck"
        Me.niInternetCheck.Size = New System.Drawing.Size(216, 22)
        Me.niInternetCheck.Text = "Check Internet Connection"
        '
        'niInternetSpeed
        '
        Me.niInternetSpeed.Image = My.Resources.Resources.resWorld
        Me.niInternetSpeed.Name = "niInternetSpeed"
        Me.niInternetSpeed.Size = New System.Drawing.Size(216, 22)
        Me.niInternetSpeed.Text = "Check Internet Speed"
        '
        'KryptonManager
        '
        Me.KryptonManager.GlobalPalette = Me.ThemeDEV
        Me.KryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        '
        'ThemeDEV
        '
        Me.ThemeDEV.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        Me.ThemeDEV.ButtonStyles.ButtonCluster.StateNormal.Back.Color2 = System.Drawing.Color.WhiteSmoke
        Me.ThemeDEV.ButtonStyles.ButtonCommon.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.ThemeDEV.ButtonStyles.ButtonCommon.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ThemeDEV.ButtonStyles.ButtonCommon.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ThemeDEV.ButtonStyles.ButtonCommon.OverrideDefault.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ThemeDEV.ButtonStyles.ButtonCommon.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ThemeDEV.ButtonStyles.ButtonCommon.StateCheckedNormal.Back.ColorStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()
        InitializeComponentPart22()
        InitializeComponentPart23()
        InitializeComponentPart24()
        InitializeComponentPart25()
        InitializeComponentPart26()
        InitializeComponentPart27()
        InitializeComponentPart28()
        InitializeComponentPart29()
    End Sub

End Class
