Partial Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'pbBuyNow
        '
        Me.pbBuyNow.Name = "pbBuyNow"
        Me.pbBuyNow.Size = New System.Drawing.Size(48, 48)
        Me.pbBuyNow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBuyNow.TabIndex = 33
        Me.pbBuyNow.TabStop = false
        Me.pbBuyNow.Visible = false
        '
        'pbAdvert
        '
        Me.pbAdvert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pbAdvert.BackColor = System.Drawing.Color.Transparent
        Me.pbAdvert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvert.Location = New System.Drawing.Point(504, 4)
        Me.pbAdvert.Name = "pbAdvert"
        Me.pbAdvert.Size = New System.Drawing.Size(100, 36)
        Me.pbAdvert.TabIndex = 32
        Me.pbAdvert.TabStop = false
        '
        'btnOpenDiskN
        '
        Me.btnOpenDiskN.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.btnOpenDiskN.AlternativeForm = true
        Me.btnOpenDiskN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom),System.Windows.Forms.AnchorStyles)
        Me.btnOpenDiskN.AnimateGlow = true
        Me.btnOpenDiskN.BackColor = System.Drawing.Color.DimGray
        Me.btnOpenDiskN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOpenDiskN.CornerRadius = 0
        Me.btnOpenDiskN.Image = My.Resources.Resources.resEjectX
        Me.btnOpenDiskN.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOpenDiskN.Location = New System.Drawing.Point(224, 4)
        Me.btnOpenDiskN.Name = "btnOpenDiskN"
        Me.btnOpenDiskN.OuterBorderColor = System.Drawing.Color.Transparent
        Me.btnOpenDiskN.Size = New System.Drawing.Size(38, 38)
        Me.btnOpenDiskN.SpecialSymbol = EnhancedGlassButton.GlassButton.SpecialSymbols.Custom
        Me.btnOpenDiskN.TabIndex = 31
        '
        'btnFullscreenN
        '
        Me.btnFullscreenN.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.btnFullscreenN.AlternativeForm = true
        Me.btnFullscreenN.AlternativeFormDirection = EnhancedGlassButton.GlassButton.Direction.Right
        Me.btnFullscreenN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom),System.Windows.Forms.AnchorStyles)
        Me.btnFullscreenN.AnimateGlow = true
        Me.btnFullscreenN.BackColor = System.Drawing.Color.DimGray
        Me.btnFullscreenN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFullscreenN.CornerRadius = 0
        Me.btnFullscreenN.Image = My.Resources.Resources.resFullscreenX1
        Me.btnFullscreenN.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnFullscreenN.Location = New System.Drawing.Point(355, 4)
        Me.btnFullscreenN.Name = "btnFullscreenN"
        Me.btnFullscreenN.OuterBorderColor = System.Drawing.Color.Transparent
        Me.btnFullscreenN.Size = New System.Drawing.Size(38, 38)
        Me.btnFullscreenN.SpecialSymbol = EnhancedGlassButton.GlassButton.SpecialSymbols.Custom
        Me.btnFullscreenN.TabIndex = 30
        '
        'btnOpenn
        '
        Me.btnOpenn.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.btnOpenn.AlternativeForm = true
        Me.btnOpenn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom),System.Windows.Forms.AnchorStyles)
        Me.btnOpenn.AnimateGlow = true
        Me.btnOpenn.BackColor = System.Drawing.Color.DimGray
        Me.btnOpenn.CornerRadius = 0
        Me.btnOpenn.Image = My.Resources.Resources.resOpenXS
        Me.btnOpenn.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOpenn.Location = New System.Drawing.Point(254, 3)
        Me.btnOpenn.Name = "btnOpenn"
        Me.btnOpenn.OuterBorderColor = System.Drawing.Color.Transparent
        Me.btnOpenn.Size = New System.Drawing.Size(40, 40)
        Me.btnOpenn.SpecialSymbol = EnhancedGlassButton.GlassButton.SpecialSymbols.Custom
        Me.btnOpenn.TabIndex = 29
        Me.btnOpenn.ToolTipText = "Open"
        '
        'btnStopn
        '
        Me.btnStopn.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.btnStopn.AlternativeForm = true
        Me.btnStopn.AlternativeFormDirection = EnhancedGlassButton.GlassButton.Direction.Right
        Me.btnStopn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom),System.Windows.Forms.AnchorStyles)
        Me.btnStopn.AnimateGlow = true
        Me.btnStopn.BackColor = System.Drawing.Color.DimGray
        Me.btnStopn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnStopn.CornerRadius = 0
        Me.btnStopn.Enabled = false
        Me.btnStopn.Image = My.Resources.Resources.resStopX
        Me.btnStopn.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnStopn.Location = New System.Drawing.Point(323, 3)
        Me.btnStopn.Name = "btnStopn"
        Me.btnStopn.OuterBorderColor = System.Drawing.Color.Transparent
        Me.btnStopn.Size = New System.Drawing.Size(40, 40)
        Me.btnStopn.SpecialSymbol = EnhancedGlassButton.GlassButton.SpecialSymbols.Custom
        Me.btnStopn.TabIndex = 28
        Me.btnStopn.ToolTipText = "Stop"
        '
        'btnPlayn
        '
        Me.btnPlayn.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.btnPlayn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom),System.Windows.Forms.AnchorStyles)
        Me.btnPlayn.AnimateGlow = true
        Me.btnPlayn.BackColor = System.Drawing.Color.DimGray
        Me.btnPlayn.CornerRadius = 35
        Me.btnPlayn.Image = My.Resources.Resources.resStartX
        Me.btnPlayn.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPlayn.Location = New System.Drawing.Point(286, 0)
        Me.btnPlayn.Name = "btnPlayn"
        Me.btnPlayn.OuterBorderColor = System.Drawing.Color.Transparent
        Me.btnPlayn.Size = New System.Drawing.Size(45, 45)
        Me.btnPlayn.TabIndex = 27
        Me.btnPlayn.ToolTipText = "Play"
        '
        'trackVolume
        '
        Me.trackVolume.BackColor = System.Drawing.Color.Transparent
        Me.trackVolume.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.trackVolume.BarInnerColor = System.Drawing.Color.SteelBlue
        Me.trackVolume.BarOuterColor = System.Drawing.Color.AliceBlue
        Me.trackVolume.BorderRoundRectSize = New System.Drawing.Size(1, 1)
        Me.trackVolume.ElapsedInnerColor = System.Drawing.Color.SteelBlue
        Me.trackVolume.ElapsedOuterColor = System.Drawing.Color.AliceBlue
        Me.trackVolume.LargeChange = CType(1,UInteger)
        Me.trackVolume.Location = New System.Drawing.Point(37, 14)
        Me.trackVolume.Name = "trackVolume"
        Me.trackVolume.Size = New System.Drawing.Size(77, 20)
        Me.trackVolume.SmallChange = CType(1,UInteger)
        Me.trackVolume.TabIndex = 26
        Me.trackVolume.Text = "ColorSlider1"
        Me.trackVolume.ThumbRoundRectSize = New System.Drawing.Size(8, 8)
        '
        'btnMute2
        '
        Me.btnMute2.Image = My.Resources.Resources.resSound_full
        Me.btnMute2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMute2.Location = New System.Drawing.Point(5, 13)
        Me.btnMute2.Name = "btnMute2"
        Me.btnMute2.Size = New System.Drawing.Size(26, 23)
        Me.btnMute2.TabIndex = 7
        Me.btnMute2.UseVisualStyleBackColor = true
        '
        'diaOpenFolder
        '
        Me.diaOpenFolder.Description = "Open a folder and play all the music"
        Me.diaOpenFolder.RootFolder = System.Environment.SpecialFolder.MyMusic
        '
        'ssMain
        '
        Me.ssMain.BackColor = System.Drawing.Color.Transparent
        Me.ssMain.BackgroundImage = My.Resources.Resources.resBkgmain
        Me.ssMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ssMain.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.ssMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.imgBolt, Me.imgStreamimg, Me.tagTime, Me.tagFilename, Me.pbWeb, Me.tsVideoChoice})
        Me.ssMain.Location = New System.Drawing.Point(0, 118)
        Me.ssMain.Name = "ssMain"
        Me.ssMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.ssMain.Size = New System.Drawing.Size(609, 22)
        Me.ssMain.TabIndex = 1
        Me.ssMain.Text = "StatusStrip1"
        '
        'imgBolt
        '
        Me.imgBolt.BackColor = System.Drawing.Color.Transparent
        Me.imgBolt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.imgBolt.Image = My.Resources.Resources.resLock
        Me.imgBolt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.imgBolt.Name = "imgBolt"
        Me.imgBolt.Size = New System.Drawing.Size(14, 17)
        Me.imgBolt.Text = "ToolStripStatusLabel1"
        Me.imgBolt.Visible = false
        '
        'imgStreamimg
        '
        Me.imgStreamimg.Enabled = false
        Me.imgStreamimg.Image = My.Resources.Resources.resStream
        Me.imgStreamimg.Name = "imgStreamimg"
        Me.imgStreamimg.Size = New System.Drawing.Size(16, 17)
        Me.imgStreamimg.Visible = false
        '
        'tagTime
        '
        Me.tagTime.Name = "tagTime"
        Me.tagTime.Size = New System.Drawing.Size(0, 17)
        '
        'tagFilename
        '
        Me.tagFilename.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tagFilename.Name = "tagFilename"
        Me.tagFilename.Size = New System.Drawing.Size(0, 17)
        Me.tagFilename.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbWeb
        '
        Me.pbWeb.Name = "pbWeb"
        Me.pbWeb.Size = New System.Drawing.Size(100, 16)
        Me.pbWeb.Visible = false
        '
        'tsVideoChoice
        '
        Me.tsVideoChoice.Image = My.Resources.Resources.resMisc
        Me.tsVideoChoice.Name = "tsVideoChoice"
        Me.tsVideoChoice.Size = New System.Drawing.Size(16, 17)
        Me.tsVideoChoice.Visible = false
        '
        'ThemeWhite
        '
        Me.ThemeWhite.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        Me.ThemeWhite.ButtonStyles.ButtonCluster.StateNormal.Back.Color2 = System.Drawing.Color.WhiteSmoke
        Me.ThemeWhite.ButtonStyles.ButtonCommon.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.ButtonStyles.ButtonCommon.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.OverrideDefault.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear225BottomLeft
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear225BottomLeft
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedPressed.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedPressed.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedPressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear225BottomLeft
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear270BottomRight
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateDisabled.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear225BottomLeft
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StatePressed.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StatePressed.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ButtonStyles.ButtonCommon.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonForm.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNoteFormMouseOverButton
        Me.ThemeWhite.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.ThemeWhite.ButtonStyles.ButtonListItem.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonListItem.StateCommon.Border.Rounding = 0!
        Me.ThemeWhite.ButtonStyles.ButtonNavigatorMini.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonNavigatorMini.StateCommon.Border.Rounding = 0!
        Me.ThemeWhite.ButtonStyles.ButtonNavigatorStack.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ButtonStyles.ButtonNavigatorStack.StateCommon.Border.Rounding = 0!
        Me.ThemeWhite.ContextMenu.StateHighlight.ItemHighlight.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.ContextMenu.StateHighlight.ItemHighlight.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.ContextMenu.StateHighlight.ItemHighlight.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear225TopLeft
        Me.ThemeWhite.ContextMenu.StateHighlight.ItemHighlight.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ContextMenu.StateHighlight.ItemHighlight.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ContextMenu.StateHighlight.ItemHighlight.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.ControlStyles.ControlCommon.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.ControlStyles.ControlCommon.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.ControlStyles.ControlCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.Background.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.Background.Color2 = System.Drawing.Color.White
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.DataCell.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.DataCell.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.DataCell.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderColumn.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderColumn.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear270BottomRight
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderColumn.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderColumn.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderRow.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderRow.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear270BottomRight
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderRow.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderRow.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateCommon.HeaderRow.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderColumn.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderColumn.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear225BottomLeft
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderColumn.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderColumn.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderRow.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderRow.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear225BottomLeft
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderRow.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderRow.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StatePressed.HeaderRow.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StateSelected.DataCell.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateSelected.DataCell.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateSelected.DataCell.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear270BottomRight
        Me.ThemeWhite.GridStyles.GridCommon.StateSelected.DataCell.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateSelected.DataCell.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateSelected.DataCell.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderColumn.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderColumn.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderColumn.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderColumn.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderRow.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderRow.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderRow.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderRow.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridCommon.StateTracking.HeaderRow.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.GridStyles.GridList.StateSelected.DataCell.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.GridStyles.GridList.StateSelected.DataCell.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.HeaderStyles.HeaderCommon.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.HeaderStyles.HeaderCommon.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.HeaderStyles.HeaderCommon.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear270BottomRight
        Me.ThemeWhite.HeaderStyles.HeaderCommon.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.HeaderStyles.HeaderCommon.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.HeaderStyles.HeaderCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.InputControlStyles.InputControlCommon.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.InputControlStyles.InputControlCommon.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.InputControlStyles.InputControlCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.PanelStyles.PanelCommon.StateCommon.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.PanelStyles.PanelCommon.StateCommon.Color2 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonAppButton.StatePressed.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StatePressed.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StatePressed.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StatePressed.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StatePressed.BackColor5 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StateTracking.BackColor1 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonAppButton.StateTracking.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StateTracking.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StateTracking.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppButton.StateTracking.BackColor5 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppMenuDocs.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppMenuInner.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppMenuInner.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppMenuInner.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppMenuInner.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppMenuInner.BackColor5 = System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonAppMenuOuter.BackColor1 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonAppMenuOuter.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.ThemeWhite.Ribbon.RibbonAppMenuOuter.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGalleryBack.BackColor1 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGalleryBack.BackColor2 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGalleryBack.BackColor3 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGalleryBack.BackColor4 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGalleryBack.BackColor5 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGalleryBorder.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGalleryBorder.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGalleryBorder.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGalleryBorder.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGalleryBorder.BackColor5 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGeneral.DisabledDark = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGeneral.GroupDialogDark = System.Drawing.Color.DarkGray
        Me.ThemeWhite.Ribbon.RibbonGroupArea.StateCommon.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupArea.StateCommon.BackColor2 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGroupArea.StateCommon.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupArea.StateCommon.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupArea.StateCommon.BackColor5 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor1 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor5 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(235,Byte),Integer), CType(CType(235,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor2 = System.Drawing.Color.Silver
        Me.ThemeWhite.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(235,Byte),Integer), CType(CType(235,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor2 = System.Drawing.Color.Silver
        Me.ThemeWhite.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor2 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedNormal.BackColor1 = System.Drawing.Color.LightGray
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedNormal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedNormal.BackColor3 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedNormal.BackColor4 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedNormal.BackColor5 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedTracking.BackColor1 = System.Drawing.Color.White
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedTracking.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedTracking.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedTracking.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateCheckedTracking.BackColor5 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateContextCheckedTracking.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateTracking.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateTracking.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateTracking.BackColor3 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateTracking.BackColor4 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.Ribbon.RibbonTab.StateTracking.BackColor5 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear270BottomRight
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.SeparatorStyles.SeparatorCommon.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabCommon.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabCommon.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemeWhite.TabStyles.TabHighProfile.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.TabStyles.TabHighProfile.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.ThemeWhite.TabStyles.TabHighProfile.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabHighProfile.StateSelected.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabHighProfile.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabHighProfile.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.ThemeWhite.TabStyles.TabOneNote.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.ThemeWhite.TabStyles.TabOneNote.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.ThemeWhite.TabStyles.TabOneNote.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabOneNote.StateSelected.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabOneNote.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabStandardProfile.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.TabStyles.TabStandardProfile.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabOffice2007Hot
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonCheckedGradientBegin = System.Drawing.Color.Red
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonCheckedGradientEnd = System.Drawing.Color.Lime
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonCheckedGradientMiddle = System.Drawing.Color.Blue
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonCheckedHighlight = System.Drawing.Color.Yellow
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonPressedBorder = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(227,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonPressedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonPressedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonPressedGradientMiddle = System.Drawing.Color.Blue
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonPressedHighlight = System.Drawing.Color.Pink
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonPressedHighlightBorder = System.Drawing.Color.Fuchsia
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(150,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonSelectedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(247,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonSelectedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonSelectedGradientMiddle = System.Drawing.Color.DodgerBlue
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonSelectedHighlight = System.Drawing.Color.LimeGreen
        Me.ThemeWhite.ToolMenuStatus.Button.ButtonSelectedHighlightBorder = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.CheckBackground = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(251,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.Button.CheckPressedBackground = System.Drawing.Color.LimeGreen
        Me.ThemeWhite.ToolMenuStatus.Button.CheckSelectedBackground = System.Drawing.Color.LimeGreen
        Me.ThemeWhite.ToolMenuStatus.Button.OverflowButtonGradientBegin = System.Drawing.Color.Gainsboro
        Me.ThemeWhite.ToolMenuStatus.Button.OverflowButtonGradientEnd = System.Drawing.Color.Silver
        Me.ThemeWhite.ToolMenuStatus.Button.OverflowButtonGradientMiddle = System.Drawing.Color.Silver
        Me.ThemeWhite.ToolMenuStatus.Grip.GripDark = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.Grip.GripLight = System.Drawing.Color.Silver
        Me.ThemeWhite.ToolMenuStatus.MenuStrip.MenuStripGradientBegin = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.MenuStrip.MenuStripGradientEnd = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.Rafting.RaftingContainerGradientBegin = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.Rafting.RaftingContainerGradientEnd = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.Separator.SeparatorDark = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.Separator.SeparatorLight = System.Drawing.Color.LightGray
        Me.ThemeWhite.ToolMenuStatus.StatusStrip.StatusStripGradientBegin = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.StatusStrip.StatusStripGradientEnd = System.Drawing.Color.FromArgb(CType(CType(221,Byte),Integer), CType(CType(222,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripBorder = System.Drawing.Color.Silver
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripContentPanelGradientBegin = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripContentPanelGradientEnd = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripGradientBegin = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripGradientEnd = System.Drawing.Color.FromArgb(CType(CType(221,Byte),Integer), CType(CType(222,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(221,Byte),Integer), CType(CType(222,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripPanelGradientBegin = System.Drawing.Color.White
        Me.ThemeWhite.ToolMenuStatus.ToolStrip.ToolStripPanelGradientEnd = System.Drawing.Color.White
        '
        'imgCover2
        '
        Me.imgCover2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.imgCover2.Location = New System.Drawing.Point(0, 0)
        Me.imgCover2.Name = "imgCover2"
        Me.imgCover2.Size = New System.Drawing.Size(609, 140)
        Me.imgCover2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgCover2.TabIndex = 8
        Me.imgCover2.TabStop = false
        Me.imgCover2.Visible = false
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(609, 140)
        Me.Controls.Add(Me.panelBackground)
        Me.Controls.Add(Me.ssMain)
        Me.Controls.Add(Me.imgCover2)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.MainMenuStrip = Me.menuMain
        Me.MinimumSize = New System.Drawing.Size(625, 178)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RenreLin Cyravo"
        Me.menuMain.ResumeLayout(false)
        Me.menuMain.PerformLayout
        Me.tabcMain.ResumeLayout(false)
        Me.tabPlayer.ResumeLayout(false)
        CType(Me.pbPlayer,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabHome.ResumeLayout(false)
        Me.tabHome.PerformLayout
        Me.tabPodcasts.ResumeLayout(false)
        Me.tabPodcasts.PerformLayout
        Me.tabYouTube.ResumeLayout(false)
        Me.tabYouTube.PerformLayout
        CType(Me.imgMywnSearch,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabLyrics.ResumeLayout(false)
        Me.tabLyrics.PerformLayout
        Me.tsLyrics.ResumeLayout(false)
        Me.tsLyrics.PerformLayout
        Me.tsPlayerControls.ResumeLayout(false)
        Me.tsPlayerControls.PerformLayout
        Me.niMenu.ResumeLayout(false)
        CType(Me.panelBackground,System.ComponentModel.ISupportInitialize).EndInit
        Me.panelBackground.ResumeLayout(false)
        Me.panelBackground.PerformLayout
        CType(Me.imgSpeaker,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tagArt,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ctlPannel,System.ComponentModel.ISupportInitialize).EndInit
        Me.ctlPannel.ResumeLayout(false)
        Me.ctlPannel.PerformLayout
        CType(Me.pbBuyNow,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.pbAdvert,System.ComponentModel.ISupportInitialize).EndInit
        Me.ssMain.ResumeLayout(false)
        Me.ssMain.PerformLayout
        CType(Me.imgCover2,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
