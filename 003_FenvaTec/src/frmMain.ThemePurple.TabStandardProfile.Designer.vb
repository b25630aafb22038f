Partial Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        '
        'Theme resources
        '

        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.Padding = New System.Windows.Forms.Padding(3, 3, 3, 2)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateDisabled.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.ColorStyle = CType(26, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Border.Width = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.AdjacentGap = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Normal
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.Padding = New System.Windows.Forms.Padding(3, 3, 3, 2)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateNormal.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.ColorStyle = CType(26, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Border.Width = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.AdjacentGap = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Normal
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.Padding = New System.Windows.Forms.Padding(3, 3, 3, 2)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StatePressed.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.ColorStyle = CType(26, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Border.Width = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.AdjacentGap = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Normal
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.Padding = New System.Windows.Forms.Padding(3, 3, 3, 2)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateSelected.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.ColorStyle = CType(26, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Border.Width = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.AdjacentGap = 1
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Normal
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.Padding = New System.Windows.Forms.Padding(3, 3, 3, 2)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.No
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.TabStyles.TabStandardProfile.StateTracking.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.ToolMenuStatus.Button.ButtonCheckedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonCheckedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonCheckedGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonCheckedHighlight = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonCheckedHighlightBorder = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonPressedBorder = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonPressedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonPressedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonPressedGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonPressedHighlight = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonPressedHighlightBorder = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonSelectedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonSelectedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonSelectedGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonSelectedHighlight = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.ButtonSelectedHighlightBorder = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.CheckBackground = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.CheckPressedBackground = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.CheckSelectedBackground = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.OverflowButtonGradientBegin = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.OverflowButtonGradientEnd = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Button.OverflowButtonGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Grip.GripDark = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Grip.GripLight = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.ImageMarginGradientBegin = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.ImageMarginGradientEnd = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.ImageMarginGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.ImageMarginRevealedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.ImageMarginRevealedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.ImageMarginRevealedGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuBorder = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemBorder = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemPressedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemPressedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemPressedGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemSelected = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemSelectedGradientBegin = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemSelectedGradientEnd = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Menu.MenuItemText = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.MenuStrip.MenuStripGradientBegin = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.MenuStrip.MenuStripGradientEnd = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.MenuStrip.MenuStripText = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Rafting.RaftingContainerGradientBegin = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Rafting.RaftingContainerGradientEnd = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Separator.SeparatorDark = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.Separator.SeparatorLight = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.StatusStrip.StatusStripFont = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ThemePurple.ToolMenuStatus.StatusStrip.StatusStripGradientBegin = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.StatusStrip.StatusStripGradientEnd = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.StatusStrip.StatusStripText = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripBorder = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripContentPanelGradientBegin = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripContentPanelGradientEnd = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripDropDownBackground = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripFont = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripGradientBegin = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripGradientEnd = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripGradientMiddle = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripPanelGradientBegin = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripPanelGradientEnd = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.ToolStrip.ToolStripText = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ToolMenuStatus.UseRoundedEdges = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        '
        'panelBackground
        '
        Me.panelBackground.Controls.Add(Me.rtbLFL)
        Me.panelBackground.Controls.Add(Me.imgSpeaker)
        Me.panelBackground.Controls.Add(Me.tagArt)
        Me.panelBackground.Controls.Add(Me.tabcMain)
        Me.panelBackground.Controls.Add(Me.wbAutoUpdate)
        Me.panelBackground.Controls.Add(Me.menuMain)
        Me.panelBackground.Controls.Add(Me.sbProcess)
        Me.panelBackground.Controls.Add(Me.ctlPannel)
        Me.panelBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelBackground.Location = New System.Drawing.Point(0, 0)
        Me.panelBackground.Name = "panelBackground"
        Me.panelBackground.Size = New System.Drawing.Size(609, 118)
        Me.panelBackground.TabIndex = 7
        '
        'rtbLFL
        '
        Me.rtbLFL.Location = New System.Drawing.Point(-10, -10)
        Me.rtbLFL.Name = "rtbLFL"
        Me.rtbLFL.ReadOnly = True
        Me.rtbLFL.Size = New System.Drawing.Size(10, 10)
        Me.rtbLFL.TabIndex = 8
        Me.rtbLFL.Text = ""
        Me.rtbLFL.Visible = False
        '
        'imgSpeaker
        '
        Me.imgSpeaker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgSpeaker.BackColor = System.Drawing.Color.Transparent
        Me.imgSpeaker.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imgSpeaker.Image = My.Resources.Resources.resCyravo48
        Me.imgSpeaker.Location = New System.Drawing.Point(564, 2)
        Me.imgSpeaker.Name = "imgSpeaker"
        Me.imgSpeaker.Size = New System.Drawing.Size(41, 40)
        Me.imgSpeaker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgSpeaker.TabIndex = 4
        Me.imgSpeaker.TabStop = False
        '
        'tagArt
        '
        Me.tagArt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tagArt.BackColor = System.Drawing.Color.Transparent
        Me.tagArt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tagArt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tagArt.Image = My.Resources.Resources.resNocoverartblack
        Me.tagArt.Location = New System.Drawing.Point(518, 2)
        Me.tagArt.Name = "tagArt"
        Me.tagArt.Size = New System.Drawing.Size(40, 40)
        Me.tagArt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tagArt.TabIndex = 6
        Me.tagArt.TabStop = False
        '
        'wbAutoUpdate
        '
        Me.wbAutoUpdate.AllowWebBrowserDrop = False
        Me.wbAutoUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbAutoUpdate.IsWebBrowserContextMenuEnabled = False
        Me.wbAutoUpdate.Location = New System.Drawing.Point(492, 0)
        Me.wbAutoUpdate.Name = "wbAutoUpdate"
        Me.wbAutoUpdate.ScrollBarsEnabled = False
        Me.wbAutoUpdate.Size = New System.Drawing.Size(0, 0)
        Me.wbAutoUpdate.TabIndex = 7
        Me.wbAutoUpdate.Visible = False
        Me.wbAutoUpdate.WebBrowserShortcutsEnabled = False
        '
        'sbProcess
        '
        Me.sbProcess.BackColor = System.Drawing.Color.Transparent
        Me.sbProcess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sbProcess.BarInnerColor = System.Drawing.Color.LightSlateGray
        Me.sbProcess.BarOuterColor = System.Drawing.Color.LightSteelBlue
        Me.sbProcess.BorderRoundRectSize = New System.Drawing.Size(1, 1)
        Me.sbProcess.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.sbProcess.Enabled = False
        Me.sbProcess.LargeChange = CType(1, UInteger)
        Me.sbProcess.Location = New System.Drawing.Point(0, 53)
        Me.sbProcess.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.sbProcess.Maximum = 1000
        Me.sbProcess.Name = "sbProcess"
        Me.sbProcess.Size = New System.Drawing.Size(609, 20)
        Me.sbProcess.SmallChange = CType(1, UInteger)
        Me.sbProcess.TabIndex = 10
        Me.sbProcess.Text = "ColorSlider1"
        Me.sbProcess.ThumbRoundRectSize = New System.Drawing.Size(8, 8)
        Me.sbProcess.Value = 0
        '
        'ctlPannel
        '
        Me.ctlPannel.BackColor = System.Drawing.SystemColors.Control
        Me.ctlPannel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ctlPannel.Controls.Add(Me.pbBuyNow)
        Me.ctlPannel.Controls.Add(Me.pbAdvert)
        Me.ctlPannel.Controls.Add(Me.btnOpenDiskN)
        Me.ctlPannel.Controls.Add(Me.btnFullscreenN)
        Me.ctlPannel.Controls.Add(Me.btnOpenn)
        Me.ctlPannel.Controls.Add(Me.btnStopn)
        Me.ctlPannel.Controls.Add(Me.btnPlayn)
        Me.ctlPannel.Controls.Add(Me.trackVolume)
        Me.ctlPannel.Controls.Add(Me.btnMute2)
        Me.ctlPannel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ctlPannel.Location = New System.Drawing.Point(0, 73)
        Me.ctlPannel.Margin = New System.Windows.Forms.Padding(0)
        Me.ctlPannel.Name = "ctlPannel"
        Me.ctlPannel.Size = New System.Drawing.Size(609, 45)
        Me.ctlPannel.TabIndex = 9
        '
        'pbBuyNow
        '
        Me.pbBuyNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBuyNow.BackColor = System.Drawing.Color.Transparent
        Me.pbBuyNow.Image = My.Resources.Resources.resBuynow
        Me.pbBuyNow.Location = New System.Drawing.Point(457, -2)

    End Sub

End Class
