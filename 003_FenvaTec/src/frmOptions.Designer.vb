<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.tabcOptions = New System.Windows.Forms.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.gbRalveDorLite = New System.Windows.Forms.GroupBox()
        Me.btnOpenRalveDor = New System.Windows.Forms.Button()
        Me.txtStatus = New System.Windows.Forms.Label()
        Me.cbAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.gbErrorReporting = New System.Windows.Forms.GroupBox()
        Me.lblRestartNeeded = New System.Windows.Forms.Label()
        Me.cbSendErrorReport = New System.Windows.Forms.CheckBox()
        Me.gbShowTabs = New System.Windows.Forms.GroupBox()
        Me.cbYouTube = New System.Windows.Forms.CheckBox()
        Me.cbPodcasts = New System.Windows.Forms.CheckBox()
        Me.cbHome = New System.Windows.Forms.CheckBox()
        Me.gbAdvert = New System.Windows.Forms.GroupBox()
        Me.lblAdvert = New System.Windows.Forms.Label()
        Me.btnAdDisable = New System.Windows.Forms.Button()
        Me.btnAdEnable = New System.Windows.Forms.Button()
        Me.tabPlayer = New System.Windows.Forms.TabPage()
        Me.gbWindows7 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbWindows7 = New System.Windows.Forms.CheckBox()
        Me.gbTaskRemote = New System.Windows.Forms.GroupBox()
        Me.cbMediaInfo = New System.Windows.Forms.CheckBox()
        Me.cbSMR = New System.Windows.Forms.CheckBox()
        Me.gbFullscreen = New System.Windows.Forms.GroupBox()
        Me.cbFullscreenClose = New System.Windows.Forms.CheckBox()
        Me.gbEAC = New System.Windows.Forms.GroupBox()
        Me.cbSticktoPlayer = New System.Windows.Forms.CheckBox()
        Me.cbEAConTop = New System.Windows.Forms.CheckBox()
        Me.gbLyrics = New System.Windows.Forms.GroupBox()
        Me.cbLyrics = New System.Windows.Forms.CheckBox()
        Me.gbWLM = New System.Windows.Forms.GroupBox()
        Me.cbILTL = New System.Windows.Forms.CheckBox()
        Me.tabTheme = New System.Windows.Forms.TabPage()
        Me.gbThemePreview = New System.Windows.Forms.GroupBox()
        Me.pbThemePreview = New System.Windows.Forms.PictureBox()
        Me.gbSelectTheme = New System.Windows.Forms.GroupBox()
        Me.cbTheme = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.tabVideoChoice = New System.Windows.Forms.TabPage()
        Me.gbVideoChoice = New System.Windows.Forms.GroupBox()
        Me.cbVideoChoice = New System.Windows.Forms.CheckBox()
        Me.gbVideoPro = New System.Windows.Forms.GroupBox()
        Me.cbVideoPro = New System.Windows.Forms.ListBox()
        Me.tabLastfm = New System.Windows.Forms.TabPage()
        Me.rtbLastfmLog = New System.Windows.Forms.RichTextBox()
        Me.cbLastfm = New System.Windows.Forms.CheckBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblUsername = New System.Windows.Forms.Label()
        Me.txtLastfmuser = New System.Windows.Forms.TextBox()
        Me.txtLastfmpass = New System.Windows.Forms.MaskedTextBox()
        Me.imgLastfmLogo = New System.Windows.Forms.PictureBox()
        Me.btnLastfmGrant = New System.Windows.Forms.Button()
        Me.tabAddons = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbAddons = New System.Windows.Forms.ListBox()
        Me.gbAddons = New System.Windows.Forms.GroupBox()
        Me.btnRunAddon = New System.Windows.Forms.Button()
        Me.btnTestAddon = New System.Windows.Forms.Button()
        Me.cbAddons = New System.Windows.Forms.CheckBox()
        Me.ttlastfm = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbILT = New System.Windows.Forms.CheckBox()
        Me.pbILC = New System.Windows.Forms.PictureBox()
        Me.tabcOptions.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.gbRalveDorLite.SuspendLayout()
        Me.gbErrorReporting.SuspendLayout()
        Me.gbShowTabs.SuspendLayout()
        Me.gbAdvert.SuspendLayout()
        Me.tabPlayer.SuspendLayout()
        Me.gbWindows7.SuspendLayout()
        Me.gbTaskRemote.SuspendLayout()
        Me.gbFullscreen.SuspendLayout()
        Me.gbEAC.SuspendLayout()
        Me.gbLyrics.SuspendLayout()
        Me.gbWLM.SuspendLayout()
        Me.tabTheme.SuspendLayout()
        Me.gbThemePreview.SuspendLayout()
        CType(Me.pbThemePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSelectTheme.SuspendLayout()
        CType(Me.cbTheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVideoChoice.SuspendLayout()
        Me.gbVideoChoice.SuspendLayout()
        Me.gbVideoPro.SuspendLayout()
        Me.tabLastfm.SuspendLayout()
        CType(Me.imgLastfmLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAddons.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbAddons.SuspendLayout()
        CType(Me.pbILC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabcOptions
        '
        Me.tabcOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabcOptions.Controls.Add(Me.tabMain)
        Me.tabcOptions.Controls.Add(Me.tabPlayer)
        Me.tabcOptions.Controls.Add(Me.tabTheme)
        Me.tabcOptions.Controls.Add(Me.tabVideoChoice)
        Me.tabcOptions.Controls.Add(Me.tabLastfm)
        Me.tabcOptions.Controls.Add(Me.tabAddons)
        Me.tabcOptions.HotTrack = True
        Me.tabcOptions.Location = New System.Drawing.Point(12, 12)
        Me.tabcOptions.Name = "tabcOptions"
        Me.tabcOptions.SelectedIndex = 0
        Me.tabcOptions.Size = New System.Drawing.Size(505, 232)
        Me.tabcOptions.TabIndex = 0
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.gbRalveDorLite)
        Me.tabMain.Controls.Add(Me.gbErrorReporting)
        Me.tabMain.Controls.Add(Me.gbShowTabs)
        Me.tabMain.Controls.Add(Me.gbAdvert)
        Me.tabMain.Location = New System.Drawing.Point(4, 22)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMain.Size = New System.Drawing.Size(497, 206)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Text = "Main"
        Me.tabMain.UseVisualStyleBackColor = True
        '
        'gbRalveDorLite
        '
        Me.gbRalveDorLite.Controls.Add(Me.btnOpenRalveDor)
        Me.gbRalveDorLite.Controls.Add(Me.txtStatus)
        Me.gbRalveDorLite.Controls.Add(Me.cbAutoUpdate)
        Me.gbRalveDorLite.Location = New System.Drawing.Point(7, 7)
        Me.gbRalveDorLite.Name = "gbRalveDorLite"
        Me.gbRalveDorLite.Size = New System.Drawing.Size(239, 77)
        Me.gbRalveDorLite.TabIndex = 7
        Me.gbRalveDorLite.TabStop = False
        Me.gbRalveDorLite.Text = "RalveDor Lite"
        '
        'btnOpenRalveDor
        '
        Me.btnOpenRalveDor.Location = New System.Drawing.Point(19, 41)
        Me.btnOpenRalveDor.Name = "btnOpenRalveDor"
        Me.btnOpenRalveDor.Size = New System.Drawing.Size(116, 23)
        Me.btnOpenRalveDor.TabIndex = 2
        Me.btnOpenRalveDor.Text = "Run RalveDor Lite"
        Me.btnOpenRalveDor.UseVisualStyleBackColor = True
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(104, 15)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(100, 23)
        Me.txtStatus.TabIndex = 1
        Me.txtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbAutoUpdate
        '
        Me.cbAutoUpdate.AutoSize = True
        Me.cbAutoUpdate.Location = New System.Drawing.Point(19, 19)
        Me.cbAutoUpdate.Name = "cbAutoUpdate"
        Me.cbAutoUpdate.Size = New System.Drawing.Size(84, 17)
        Me.cbAutoUpdate.TabIndex = 0
        Me.cbAutoUpdate.Text = "Auto update"
        Me.cbAutoUpdate.UseVisualStyleBackColor = True
        '
        'gbErrorReporting
        '
        Me.gbErrorReporting.Controls.Add(Me.lblRestartNeeded)
        Me.gbErrorReporting.Controls.Add(Me.cbSendErrorReport)
        Me.gbErrorReporting.Location = New System.Drawing.Point(7, 88)
        Me.gbErrorReporting.Name = "gbErrorReporting"
        Me.gbErrorReporting.Size = New System.Drawing.Size(239, 110)
        Me.gbErrorReporting.TabIndex = 5
        Me.gbErrorReporting.TabStop = False
        Me.gbErrorReporting.Text = "Error Reporting"
        '
        'lblRestartNeeded
        '
        Me.lblRestartNeeded.ForeColor = System.Drawing.Color.DarkRed
        Me.lblRestartNeeded.Location = New System.Drawing.Point(16, 49)
        Me.lblRestartNeeded.Name = "lblRestartNeeded"
        Me.lblRestartNeeded.Size = New System.Drawing.Size(202, 30)
        Me.lblRestartNeeded.TabIndex = 1
        Me.lblRestartNeeded.Text = "A restart is required for this setting to take effect"
        '
        'cbSendErrorReport
        '
        Me.cbSendErrorReport.AutoSize = True
        Me.cbSendErrorReport.Location = New System.Drawing.Point(19, 26)
        Me.cbSendErrorReport.Name = "cbSendErrorReport"
        Me.cbSendErrorReport.Size = New System.Drawing.Size(116, 17)
        Me.cbSendErrorReport.TabIndex = 0
        Me.cbSendErrorReport.Text = "Send Error Reports"
        Me.cbSendErrorReport.UseVisualStyleBackColor = True
        '
        'gbShowTabs
        '
        Me.gbShowTabs.Controls.Add(Me.cbYouTube)
        Me.gbShowTabs.Controls.Add(Me.cbPodcasts)
        Me.gbShowTabs.Controls.Add(Me.cbHome)
        Me.gbShowTabs.Location = New System.Drawing.Point(252, 7)
        Me.gbShowTabs.Name = "gbShowTabs"
        Me.gbShowTabs.Size = New System.Drawing.Size(238, 77)
        Me.gbShowTabs.TabIndex = 4
        Me.gbShowTabs.TabStop = False
        Me.gbShowTabs.Text = "Show Tabs"
        '
        'cbYouTube
        '
        Me.cbYouTube.AutoSize = True
        Me.cbYouTube.Location = New System.Drawing.Point(108, 22)
        Me.cbYouTube.Name = "cbYouTube"
        Me.cbYouTube.Size = New System.Drawing.Size(100, 17)
        Me.cbYouTube.TabIndex = 2
        Me.cbYouTube.Text = "Show YouTube"
        Me.cbYouTube.UseVisualStyleBackColor = True
        '
        'cbPodcasts
        '
        Me.cbPodcasts.AutoSize = True
        Me.cbPodcasts.Location = New System.Drawing.Point(18, 44)
        Me.cbPodcasts.Name = "cbPodcasts"
        Me.cbPodcasts.Size = New System.Drawing.Size(100, 17)
        Me.cbPodcasts.TabIndex = 1
        Me.cbPodcasts.Text = "Show Podcasts"
        Me.cbPodcasts.UseVisualStyleBackColor = True
        '
        'cbHome
        '
        Me.cbHome.AutoSize = True
        Me.cbHome.Location = New System.Drawing.Point(18, 21)
        Me.cbHome.Name = "cbHome"
        Me.cbHome.Size = New System.Drawing.Size(84, 17)
        Me.cbHome.TabIndex = 0
        Me.cbHome.Text = "Show Home"
        Me.cbHome.UseVisualStyleBackColor = True
        '
        'gbAdvert
        '
        Me.gbAdvert.Controls.Add(Me.lblAdvert)
        Me.gbAdvert.Controls.Add(Me.btnAdDisable)
        Me.gbAdvert.Controls.Add(Me.btnAdEnable)
        Me.gbAdvert.Location = New System.Drawing.Point(252, 88)
        Me.gbAdvert.Name = "gbAdvert"
        Me.gbAdvert.Size = New System.Drawing.Size(238, 110)
        Me.gbAdvert.TabIndex = 3
        Me.gbAdvert.TabStop = False
        Me.gbAdvert.Text = "Advertisement"
        '
        'lblAdvert
        '
        Me.lblAdvert.AutoSize = True
        Me.lblAdvert.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAdvert.Location = New System.Drawing.Point(6, 76)
        Me.lblAdvert.Name = "lblAdvert"
        Me.lblAdvert.Size = New System.Drawing.Size(226, 26)
        Me.lblAdvert.TabIndex = 2
        Me.lblAdvert.Text = "Please support the further development of this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "application by" & _
            " enabling the adverts"
        '
        'btnAdDisable
        '
        Me.btnAdDisable.Location = New System.Drawing.Point(7, 49)
        Me.btnAdDisable.Name = "btnAdDisable"
        Me.btnAdDisable.Size = New System.Drawing.Size(75, 23)
        Me.btnAdDisable.TabIndex = 1
        Me.btnAdDisable.Text = "Disable"
        Me.btnAdDisable.UseVisualStyleBackColor = True
        '
        'btnAdEnable
        '
        Me.btnAdEnable.Location = New System.Drawing.Point(7, 20)
        Me.btnAdEnable.Name = "btnAdEnable"
        Me.btnAdEnable.Size = New System.Drawing.Size(75, 23)
        Me.btnAdEnable.TabIndex = 0
        Me.btnAdEnable.Text = "Enable"
        Me.btnAdEnable.UseVisualStyleBackColor = True
        '
        'tabPlayer
        '
        Me.tabPlayer.Controls.Add(Me.gbWindows7)
        Me.tabPlayer.Controls.Add(Me.gbTaskRemote)
        Me.tabPlayer.Controls.Add(Me.gbFullscreen)
        Me.tabPlayer.Controls.Add(Me.gbEAC)
        Me.tabPlayer.Controls.Add(Me.gbLyrics)
        Me.tabPlayer.Controls.Add(Me.gbWLM)
        Me.tabPlayer.Location = New System.Drawing.Point(4, 22)
        Me.tabPlayer.Name = "tabPlayer"
        Me.tabPlayer.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPlayer.Size = New System.Drawing.Size(497, 206)
        Me.tabPlayer.TabIndex = 3
        Me.tabPlayer.Text = "Player"
        Me.tabPlayer.UseVisualStyleBackColor = True
        '
        'gbWindows7
        '
        Me.gbWindows7.Controls.Add(Me.Label1)
        Me.gbWindows7.Controls.Add(Me.cbWindows7)
        Me.gbWindows7.Location = New System.Drawing.Point(252, 115)
        Me.gbWindows7.Name = "gbWindows7"
        Me.gbWindows7.Size = New System.Drawing.Size(239, 88)
        Me.gbWindows7.TabIndex = 5
        Me.gbWindows7.TabStop = False
        Me.gbWindows7.Text = "Windows 7"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(13, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 46)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "A restart is required for this setting to take effect"
        '
        'cbWindows7
        '
        Me.cbWindows7.AutoSize = True
        Me.cbWindows7.Location = New System.Drawing.Point(18, 19)
        Me.cbWindows7.Name = "cbWindows7"
        Me.cbWindows7.Size = New System.Drawing.Size(168, 17)
        Me.cbWindows7.TabIndex = 0
        Me.cbWindows7.Text = "Enable Windows 7 Integration"
        Me.cbWindows7.UseVisualStyleBackColor = True
        '
        'gbTaskRemote
        '
        Me.gbTaskRemote.Controls.Add(Me.cbMediaInfo)
        Me.gbTaskRemote.Controls.Add(Me.cbSMR)
        Me.gbTaskRemote.Location = New System.Drawing.Point(6, 142)
        Me.gbTaskRemote.Name = "gbTaskRemote"
        Me.gbTaskRemote.Size = New System.Drawing.Size(240, 61)
        Me.gbTaskRemote.TabIndex = 5
        Me.gbTaskRemote.TabStop = False
        Me.gbTaskRemote.Text = "Taskbar Remote"
        '
        'cbMediaInfo
        '
        Me.cbMediaInfo.AutoSize = True
        Me.cbMediaInfo.Location = New System.Drawing.Point(19, 41)
        Me.cbMediaInfo.Name = "cbMediaInfo"
        Me.cbMediaInfo.Size = New System.Drawing.Size(106, 17)
        Me.cbMediaInfo.TabIndex = 1
        Me.cbMediaInfo.Text = "Show Media Info"
        Me.cbMediaInfo.UseVisualStyleBackColor = True
        '
        'cbSMR
        '
        Me.cbSMR.AutoSize = True
        Me.cbSMR.Location = New System.Drawing.Point(19, 20)
        Me.cbSMR.Name = "cbSMR"
        Me.cbSMR.Size = New System.Drawing.Size(125, 17)
        Me.cbSMR.TabIndex = 0
        Me.cbSMR.Text = "Show Media Remote"
        Me.cbSMR.UseVisualStyleBackColor = True
        '
        'gbFullscreen
        '
        Me.gbFullscreen.Controls.Add(Me.cbFullscreenClose)
        Me.gbFullscreen.Location = New System.Drawing.Point(252, 63)
        Me.gbFullscreen.Name = "gbFullscreen"
        Me.gbFullscreen.Size = New System.Drawing.Size(239, 51)
        Me.gbFullscreen.TabIndex = 4
        Me.gbFullscreen.TabStop = False
        Me.gbFullscreen.Text = "Fullscreen"
        '
        'cbFullscreenClose
        '
        Me.cbFullscreenClose.AutoSize = True
        Me.cbFullscreenClose.Location = New System.Drawing.Point(16, 20)
        Me.cbFullscreenClose.Name = "cbFullscreenClose"
        Me.cbFullscreenClose.Size = New System.Drawing.Size(122, 17)
        Me.cbFullscreenClose.TabIndex = 0
        Me.cbFullscreenClose.Text = "Enable Close Button"
        Me.cbFullscreenClose.UseVisualStyleBackColor = True
        '
        'gbEAC
        '
        Me.gbEAC.Controls.Add(Me.cbSticktoPlayer)
        Me.gbEAC.Controls.Add(Me.cbEAConTop)
        Me.gbEAC.Location = New System.Drawing.Point(7, 63)
        Me.gbEAC.Name = "gbEAC"
        Me.gbEAC.Size = New System.Drawing.Size(239, 78)
        Me.gbEAC.TabIndex = 3
        Me.gbEAC.TabStop = False
        Me.gbEAC.Text = "Enhanced Audio Control"
        '
        'cbSticktoPlayer
        '
        Me.cbSticktoPlayer.AutoSize = True
        Me.cbSticktoPlayer.Location = New System.Drawing.Point(18, 45)
        Me.cbSticktoPlayer.Name = "cbSticktoPlayer"
        Me.cbSticktoPlayer.Size = New System.Drawing.Size(118, 17)
        Me.cbSticktoPlayer.TabIndex = 1
        Me.cbSticktoPlayer.Text = "EAC Stick to Player"
        Me.cbSticktoPlayer.UseVisualStyleBackColor = True
        '
        'cbEAConTop
        '
        Me.cbEAConTop.AutoSize = True
        Me.cbEAConTop.Location = New System.Drawing.Point(18, 20)
        Me.cbEAConTop.Name = "cbEAConTop"
        Me.cbEAConTop.Size = New System.Drawing.Size(122, 17)
        Me.cbEAConTop.TabIndex = 0
        Me.cbEAConTop.Text = "EAC Always-On-Top"
        Me.cbEAConTop.UseVisualStyleBackColor = True
        '
        'gbLyrics
        '
        Me.gbLyrics.Controls.Add(Me.cbLyrics)
        Me.gbLyrics.Location = New System.Drawing.Point(252, 6)
        Me.gbLyrics.Name = "gbLyrics"
        Me.gbLyrics.Size = New System.Drawing.Size(239, 56)
        Me.gbLyrics.TabIndex = 2
        Me.gbLyrics.TabStop = False
        Me.gbLyrics.Text = "Lyrics"
        '
        'cbLyrics
        '
        Me.cbLyrics.AutoSize = True
        Me.cbLyrics.Location = New System.Drawing.Point(16, 22)
        Me.cbLyrics.Name = "cbLyrics"
        Me.cbLyrics.Size = New System.Drawing.Size(89, 17)
        Me.cbLyrics.TabIndex = 0
        Me.cbLyrics.Text = "Enable Lyrics"
        Me.cbLyrics.UseVisualStyleBackColor = True
        '
        'gbWLM
        '
        Me.gbWLM.Controls.Add(Me.cbILTL)
        Me.gbWLM.Location = New System.Drawing.Point(6, 6)
        Me.gbWLM.Name = "gbWLM"
        Me.gbWLM.Size = New System.Drawing.Size(240, 56)
        Me.gbWLM.TabIndex = 1
        Me.gbWLM.TabStop = False
        Me.gbWLM.Text = "Windows Live Messegner"
        '
        'cbILTL
        '
        Me.cbILTL.AutoSize = True
        Me.cbILTL.Location = New System.Drawing.Point(19, 22)
        Me.cbILTL.Name = "cbILTL"
        Me.cbILTL.Size = New System.Drawing.Size(136, 17)
        Me.cbILTL.TabIndex = 2
        Me.cbILTL.Text = "Enable I'm Listening To"
        Me.cbILTL.UseVisualStyleBackColor = True
        '
        'tabTheme
        '
        Me.tabTheme.Controls.Add(Me.gbThemePreview)
        Me.tabTheme.Controls.Add(Me.gbSelectTheme)
        Me.tabTheme.Location = New System.Drawing.Point(4, 22)
        Me.tabTheme.Name = "tabTheme"
        Me.tabTheme.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTheme.Size = New System.Drawing.Size(497, 206)
        Me.tabTheme.TabIndex = 5
        Me.tabTheme.Text = "Theme"
        Me.tabTheme.UseVisualStyleBackColor = True
        '
        'gbThemePreview
        '
        Me.gbThemePreview.Controls.Add(Me.pbThemePreview)
        Me.gbThemePreview.Location = New System.Drawing.Point(213, 6)
        Me.gbThemePreview.Name = "gbThemePreview"
        Me.gbThemePreview.Size = New System.Drawing.Size(281, 193)
        Me.gbThemePreview.TabIndex = 1
        Me.gbThemePreview.TabStop = False
        Me.gbThemePreview.Text = "Theme Preview"
        '
        'pbThemePreview
        '
        Me.pbThemePreview.Location = New System.Drawing.Point(7, 19)
        Me.pbThemePreview.Name = "pbThemePreview"
        Me.pbThemePreview.Size = New System.Drawing.Size(268, 168)
        Me.pbThemePreview.TabIndex = 0
        Me.pbThemePreview.TabStop = False
        '
        'gbSelectTheme
        '
        Me.gbSelectTheme.Controls.Add(Me.cbTheme)
        Me.gbSelectTheme.Location = New System.Drawing.Point(6, 6)
        Me.gbSelectTheme.Name = "gbSelectTheme"
        Me.gbSelectTheme.Size = New System.Drawing.Size(200, 43)
        Me.gbSelectTheme.TabIndex = 0
        Me.gbSelectTheme.TabStop = False
        Me.gbSelectTheme.Text = "Select Theme"
        '
        'cbTheme
        '
        Me.cbTheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTheme.DropDownWidth = 188
        Me.cbTheme.Items.AddRange(New Object() {"Default", "NewBlue", "IceBlue", "Graphite", "Graphite 2010", "Purple", "Classic"})
        Me.cbTheme.Location = New System.Drawing.Point(6, 15)
        Me.cbTheme.Name = "cbTheme"
        Me.cbTheme.Size = New System.Drawing.Size(188, 21)
        Me.cbTheme.TabIndex = 0
        '
        'tabVideoChoice
        '
        Me.tabVideoChoice.Controls.Add(Me.gbVideoChoice)
        Me.tabVideoChoice.Controls.Add(Me.gbVideoPro)
        Me.tabVideoChoice.Location = New System.Drawing.Point(4, 22)
        Me.tabVideoChoice.Name = "tabVideoChoice"
        Me.tabVideoChoice.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVideoChoice.Size = New System.Drawing.Size(497, 206)
        Me.tabVideoChoice.TabIndex = 2
        Me.tabVideoChoice.Text = "VideoChoice"
        Me.tabVideoChoice.UseVisualStyleBackColor = True
        '
        'gbVideoChoice
        '
        Me.gbVideoChoice.Controls.Add(Me.cbVideoChoice)
        Me.gbVideoChoice.Location = New System.Drawing.Point(6, 6)
        Me.gbVideoChoice.Name = "gbVideoChoice"
        Me.gbVideoChoice.Size = New System.Drawing.Size(200, 43)
        Me.gbVideoChoice.TabIndex = 3
        Me.gbVideoChoice.TabStop = False
        Me.gbVideoChoice.Text = "VideoChoice"
        '
        'cbVideoChoice
        '
        Me.cbVideoChoice.AutoSize = True
        Me.cbVideoChoice.Location = New System.Drawing.Point(17, 17)
        Me.cbVideoChoice.Name = "cbVideoChoice"
        Me.cbVideoChoice.Size = New System.Drawing.Size(122, 17)
        Me.cbVideoChoice.TabIndex = 0
        Me.cbVideoChoice.Text = "Enable VideoChoice"
        Me.cbVideoChoice.UseVisualStyleBackColor = True
        '
        'gbVideoPro
        '
        Me.gbVideoPro.Controls.Add(Me.cbVideoPro)
        Me.gbVideoPro.Location = New System.Drawing.Point(212, 6)
        Me.gbVideoPro.Name = "gbVideoPro"
        Me.gbVideoPro.Size = New System.Drawing.Size(279, 197)
        Me.gbVideoPro.TabIndex = 2
        Me.gbVideoPro.TabStop = False
        Me.gbVideoPro.Text = "Select Video Provider"
        '
        'cbVideoPro
        '
        Me.cbVideoPro.FormattingEnabled = True
        Me.cbVideoPro.Items.AddRange(New Object() {"YouTube", "Yahoo Music", "AOL Music", "MTV Video", "last.fm"})
        Me.cbVideoPro.Location = New System.Drawing.Point(7, 18)
        Me.cbVideoPro.Name = "cbVideoPro"
        Me.cbVideoPro.Size = New System.Drawing.Size(266, 173)
        Me.cbVideoPro.TabIndex = 0
        '
        'tabLastfm
        '
        Me.tabLastfm.Controls.Add(Me.rtbLastfmLog)
        Me.tabLastfm.Controls.Add(Me.cbLastfm)
        Me.tabLastfm.Controls.Add(Me.btnSave)
        Me.tabLastfm.Controls.Add(Me.lblPassword)
        Me.tabLastfm.Controls.Add(Me.lblUsername)
        Me.tabLastfm.Controls.Add(Me.txtLastfmuser)
        Me.tabLastfm.Controls.Add(Me.txtLastfmpass)
        Me.tabLastfm.Controls.Add(Me.imgLastfmLogo)
        Me.tabLastfm.Controls.Add(Me.btnLastfmGrant)
        Me.tabLastfm.Location = New System.Drawing.Point(4, 22)
        Me.tabLastfm.Name = "tabLastfm"
        Me.tabLastfm.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLastfm.Size = New System.Drawing.Size(497, 206)
        Me.tabLastfm.TabIndex = 1
        Me.tabLastfm.Text = "Last.fm"
        Me.tabLastfm.UseVisualStyleBackColor = True
        '
        'rtbLastfmLog
        '
        Me.rtbLastfmLog.Location = New System.Drawing.Point(6, 78)
        Me.rtbLastfmLog.Name = "rtbLastfmLog"
        Me.rtbLastfmLog.ReadOnly = True
        Me.rtbLastfmLog.Size = New System.Drawing.Size(485, 122)
        Me.rtbLastfmLog.TabIndex = 9
        Me.rtbLastfmLog.Text = "Last.fm Log" & Global.Microsoft.VisualBasic.ChrW(10) & "-------------------"
        '
        'cbLastfm
        '
        Me.cbLastfm.AutoSize = True
        Me.cbLastfm.Location = New System.Drawing.Point(271, 5)
        Me.cbLastfm.Name = "cbLastfm"
        Me.cbLastfm.Size = New System.Drawing.Size(96, 17)
        Me.cbLastfm.TabIndex = 8
        Me.cbLastfm.Text = "Enable Last.fm"
        Me.cbLastfm.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(433, 24)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(58, 48)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(209, 54)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(56, 13)
        Me.lblPassword.TabIndex = 6
        Me.lblPassword.Text = "Password:"
        '
        'lblUsername
        '
        Me.lblUsername.AutoSize = True
        Me.lblUsername.Location = New System.Drawing.Point(207, 28)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(58, 13)
        Me.lblUsername.TabIndex = 5
        Me.lblUsername.Text = "Username:"
        '
        'txtLastfmuser
        '
        Me.txtLastfmuser.Location = New System.Drawing.Point(271, 25)
        Me.txtLastfmuser.Name = "txtLastfmuser"
        Me.txtLastfmuser.Size = New System.Drawing.Size(156, 20)
        Me.txtLastfmuser.TabIndex = 1
        '
        'txtLastfmpass
        '
        Me.txtLastfmpass.Location = New System.Drawing.Point(271, 51)
        Me.txtLastfmpass.Name = "txtLastfmpass"
        Me.txtLastfmpass.Size = New System.Drawing.Size(156, 20)
        Me.txtLastfmpass.TabIndex = 2
        Me.txtLastfmpass.UseSystemPasswordChar = True
        '
        'imgLastfmLogo
        '
        Me.imgLastfmLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgLastfmLogo.Image = My.Resources.resLastfm_red
        Me.imgLastfmLogo.Location = New System.Drawing.Point(35, 15)
        Me.imgLastfmLogo.Name = "imgLastfmLogo"
        Me.imgLastfmLogo.Size = New System.Drawing.Size(145, 45)
        Me.imgLastfmLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastfmLogo.TabIndex = 2
        Me.imgLastfmLogo.TabStop = False
        Me.ttlastfm.SetToolTip(Me.imgLastfmLogo, "Launch the Last.fm website")
        '
        'btnLastfmGrant
        '
        Me.btnLastfmGrant.Location = New System.Drawing.Point(457, 175)
        Me.btnLastfmGrant.Name = "btnLastfmGrant"
        Me.btnLastfmGrant.Size = New System.Drawing.Size(37, 25)
        Me.btnLastfmGrant.TabIndex = 0
        Me.btnLastfmGrant.Text = "Ask for Granting Permission"
        Me.btnLastfmGrant.UseVisualStyleBackColor = True
        Me.btnLastfmGrant.Visible = False
        '
        'tabAddons
        '
        Me.tabAddons.Controls.Add(Me.GroupBox1)
        Me.tabAddons.Controls.Add(Me.gbAddons)
        Me.tabAddons.Location = New System.Drawing.Point(4, 22)
        Me.tabAddons.Name = "tabAddons"
        Me.tabAddons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAddons.Size = New System.Drawing.Size(497, 206)
        Me.tabAddons.TabIndex = 4
        Me.tabAddons.Text = "Addons"
        Me.tabAddons.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbAddons)
        Me.GroupBox1.Location = New System.Drawing.Point(141, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 194)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Addon"
        '
        'lbAddons
        '
        Me.lbAddons.FormattingEnabled = True
        Me.lbAddons.Location = New System.Drawing.Point(6, 22)
        Me.lbAddons.Name = "lbAddons"
        Me.lbAddons.Size = New System.Drawing.Size(338, 160)
        Me.lbAddons.TabIndex = 0
        '
        'gbAddons
        '
        Me.gbAddons.Controls.Add(Me.btnRunAddon)
        Me.gbAddons.Controls.Add(Me.btnTestAddon)
        Me.gbAddons.Controls.Add(Me.cbAddons)
        Me.gbAddons.Location = New System.Drawing.Point(6, 6)
        Me.gbAddons.Name = "gbAddons"
        Me.gbAddons.Size = New System.Drawing.Size(129, 194)
        Me.gbAddons.TabIndex = 3
        Me.gbAddons.TabStop = False
        Me.gbAddons.Text = "Addons"
        '
        'btnRunAddon
        '
        Me.btnRunAddon.Location = New System.Drawing.Point(15, 76)
        Me.btnRunAddon.Name = "btnRunAddon"
        Me.btnRunAddon.Size = New System.Drawing.Size(98, 23)
        Me.btnRunAddon.TabIndex = 2
        Me.btnRunAddon.Text = "Run Addon"
        Me.btnRunAddon.UseVisualStyleBackColor = True
        '
        'btnTestAddon
        '
        Me.btnTestAddon.Location = New System.Drawing.Point(15, 46)
        Me.btnTestAddon.Name = "btnTestAddon"
        Me.btnTestAddon.Size = New System.Drawing.Size(98, 23)
        Me.btnTestAddon.TabIndex = 1
        Me.btnTestAddon.Text = "Test Addon"
        Me.btnTestAddon.UseVisualStyleBackColor = True
        '
        'cbAddons
        '
        Me.cbAddons.AutoSize = True
        Me.cbAddons.Checked = True
        Me.cbAddons.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAddons.Enabled = False
        Me.cbAddons.Location = New System.Drawing.Point(15, 19)
        Me.cbAddons.Name = "cbAddons"
        Me.cbAddons.Size = New System.Drawing.Size(98, 17)
        Me.cbAddons.TabIndex = 0
        Me.cbAddons.Text = "Enable Addons"
        Me.cbAddons.UseVisualStyleBackColor = True
        '
        'cbILT
        '
        Me.cbILT.AutoSize = True
        Me.cbILT.Location = New System.Drawing.Point(19, 22)
        Me.cbILT.Name = "cbILT"
        Me.cbILT.Size = New System.Drawing.Size(136, 17)
        Me.cbILT.TabIndex = 2
        Me.cbILT.Text = "Enable I'm Listening To"
        Me.cbILT.UseVisualStyleBackColor = True
        '
        'pbILC
        '
        Me.pbILC.Location = New System.Drawing.Point(0, 0)
        Me.pbILC.Name = "pbILC"
        Me.pbILC.Size = New System.Drawing.Size(100, 50)
        Me.pbILC.TabIndex = 0
        Me.pbILC.TabStop = False
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 256)
        Me.Controls.Add(Me.tabcOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options - RenreLin Cyravo"
        Me.tabcOptions.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.gbRalveDorLite.ResumeLayout(False)
        Me.gbRalveDorLite.PerformLayout()
        Me.gbErrorReporting.ResumeLayout(False)
        Me.gbErrorReporting.PerformLayout()
        Me.gbShowTabs.ResumeLayout(False)
        Me.gbShowTabs.PerformLayout()
        Me.gbAdvert.ResumeLayout(False)
        Me.gbAdvert.PerformLayout()
        Me.tabPlayer.ResumeLayout(False)
        Me.gbWindows7.ResumeLayout(False)
        Me.gbWindows7.PerformLayout()
        Me.gbTaskRemote.ResumeLayout(False)
        Me.gbTaskRemote.PerformLayout()
        Me.gbFullscreen.ResumeLayout(False)
        Me.gbFullscreen.PerformLayout()
        Me.gbEAC.ResumeLayout(False)
        Me.gbEAC.PerformLayout()
        Me.gbLyrics.ResumeLayout(False)
        Me.gbLyrics.PerformLayout()
        Me.gbWLM.ResumeLayout(False)
        Me.gbWLM.PerformLayout()
        Me.tabTheme.ResumeLayout(False)
        Me.gbThemePreview.ResumeLayout(False)
        CType(Me.pbThemePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSelectTheme.ResumeLayout(False)
        CType(Me.cbTheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabVideoChoice.ResumeLayout(False)
        Me.gbVideoChoice.ResumeLayout(False)
        Me.gbVideoChoice.PerformLayout()
        Me.gbVideoPro.ResumeLayout(False)
        Me.tabLastfm.ResumeLayout(False)
        Me.tabLastfm.PerformLayout()
        CType(Me.imgLastfmLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAddons.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gbAddons.ResumeLayout(False)
        Me.gbAddons.PerformLayout()
        CType(Me.pbILC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabcOptions As System.Windows.Forms.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents gbAdvert As System.Windows.Forms.GroupBox
    Friend WithEvents btnAdDisable As System.Windows.Forms.Button
    Friend WithEvents btnAdEnable As System.Windows.Forms.Button
    Friend WithEvents lblAdvert As System.Windows.Forms.Label
    Friend WithEvents tabLastfm As System.Windows.Forms.TabPage
    Friend WithEvents btnLastfmGrant As System.Windows.Forms.Button
    Friend WithEvents imgLastfmLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ttlastfm As System.Windows.Forms.ToolTip
    Friend WithEvents tabVideoChoice As System.Windows.Forms.TabPage
    Friend WithEvents gbVideoPro As System.Windows.Forms.GroupBox
    Friend WithEvents cbVideoChoice As System.Windows.Forms.CheckBox
    Friend WithEvents cbVideoPro As System.Windows.Forms.ListBox
    Friend WithEvents tabPlayer As System.Windows.Forms.TabPage
    Friend WithEvents gbWLM As System.Windows.Forms.GroupBox
    Friend WithEvents cbILTL As System.Windows.Forms.CheckBox
    Friend WithEvents cbILT As System.Windows.Forms.CheckBox
    Friend WithEvents pbILC As System.Windows.Forms.PictureBox
    Friend WithEvents gbLyrics As System.Windows.Forms.GroupBox
    Friend WithEvents cbLyrics As System.Windows.Forms.CheckBox
    Friend WithEvents gbVideoChoice As System.Windows.Forms.GroupBox
    Friend WithEvents gbShowTabs As System.Windows.Forms.GroupBox
    Friend WithEvents cbYouTube As System.Windows.Forms.CheckBox
    Friend WithEvents cbPodcasts As System.Windows.Forms.CheckBox
    Friend WithEvents cbHome As System.Windows.Forms.CheckBox
    Friend WithEvents tabAddons As System.Windows.Forms.TabPage
    Friend WithEvents gbAddons As System.Windows.Forms.GroupBox
    Friend WithEvents cbAddons As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbAddons As System.Windows.Forms.ListBox
    Friend WithEvents btnTestAddon As System.Windows.Forms.Button
    Friend WithEvents gbErrorReporting As System.Windows.Forms.GroupBox
    Friend WithEvents cbSendErrorReport As System.Windows.Forms.CheckBox
    Friend WithEvents gbEAC As System.Windows.Forms.GroupBox
    Friend WithEvents cbSticktoPlayer As System.Windows.Forms.CheckBox
    Friend WithEvents cbEAConTop As System.Windows.Forms.CheckBox
    Friend WithEvents lblRestartNeeded As System.Windows.Forms.Label
    Friend WithEvents gbFullscreen As System.Windows.Forms.GroupBox
    Friend WithEvents cbFullscreenClose As System.Windows.Forms.CheckBox
    Friend WithEvents btnRunAddon As System.Windows.Forms.Button
    Friend WithEvents tabTheme As System.Windows.Forms.TabPage
    Friend WithEvents gbThemePreview As System.Windows.Forms.GroupBox
    Friend WithEvents gbSelectTheme As System.Windows.Forms.GroupBox
    Friend WithEvents pbThemePreview As System.Windows.Forms.PictureBox
    Friend WithEvents cbTheme As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents gbTaskRemote As System.Windows.Forms.GroupBox
    Friend WithEvents cbMediaInfo As System.Windows.Forms.CheckBox
    Friend WithEvents cbSMR As System.Windows.Forms.CheckBox
    Friend WithEvents gbRalveDorLite As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatus As System.Windows.Forms.Label
    Friend WithEvents cbAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents btnOpenRalveDor As System.Windows.Forms.Button
    Friend WithEvents txtLastfmpass As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblUsername As System.Windows.Forms.Label
    Friend WithEvents txtLastfmuser As System.Windows.Forms.TextBox
    Friend WithEvents cbLastfm As System.Windows.Forms.CheckBox
    Friend WithEvents rtbLastfmLog As System.Windows.Forms.RichTextBox
    Friend WithEvents gbWindows7 As System.Windows.Forms.GroupBox
    Friend WithEvents cbWindows7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
