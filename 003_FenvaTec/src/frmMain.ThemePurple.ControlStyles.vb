Imports System.Data.OleDb
Imports System.Web
Imports CoreAudio
Imports ComponentFactory.Krypton.Toolkit
Imports System.Runtime.InteropServices
Imports JCS
Imports TagLib
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell
Imports Cyravo.Lyricifier
Partial Public Class frmMain
    Inherits KryptonForm
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        '
        'ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAliasGridFit
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.Padding = New System.Windows.Forms.Padding(7, 1, 6, 0)
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAliasGridFit
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.Show
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.AdjacentGap = 1
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAliasGridFit
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.Padding = New System.Windows.Forms.Padding(9, 1, 7, 0)
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAliasGridFit
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.Show
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextStandard.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        '
        'ThemePurple.ControlStyles.ControlAlternate.StateDisabled
        '
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.Rounding = 0
        Me.ThemePurple.ControlStyles.ControlAlternate.StateDisabled.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlAlternate.StateNormal
        '
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.Rounding = 0
        Me.ThemePurple.ControlStyles.ControlAlternate.StateNormal.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlClient.StateDisabled
        '
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.Rounding = 0
        Me.ThemePurple.ControlStyles.ControlClient.StateDisabled.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlClient.StateNormal
        '
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.Rounding = 0
        Me.ThemePurple.ControlStyles.ControlClient.StateNormal.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlRibbon.StateDisabled
        '
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.Rounding = 3
        Me.ThemePurple.ControlStyles.ControlRibbon.StateDisabled.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlRibbon.StateNormal
        '
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.Rounding = 3
        Me.ThemePurple.ControlStyles.ControlRibbon.StateNormal.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled
        '
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.Color1 = System.Drawing.Color.White
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.Rounding = 3
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateDisabled.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal
        '
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.Rounding = 3
        Me.ThemePurple.ControlStyles.ControlRibbonAppMenu.StateNormal.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlToolTip.StateDisabled
        '
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearShadow
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.Rounding = 1
        Me.ThemePurple.ControlStyles.ControlToolTip.StateDisabled.Border.Width = 1
        '
        'ThemePurple.ControlStyles.ControlToolTip.StateNormal
        '
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearShadow
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.Rounding = 1
        Me.ThemePurple.ControlStyles.ControlToolTip.StateNormal.Border.Width = 1
        '
        'ThemePurple.DragDrop
        '
        Me.ThemePurple.DragDrop.DropDockActive = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.ThemePurple.DragDrop.DropDockBack = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.ThemePurple.DragDrop.DropDockBorder = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.ThemePurple.DragDrop.DropDockInactive = System.Drawing.SystemColors.InactiveCaption
        Me.ThemePurple.DragDrop.SolidBack = System.Drawing.SystemColors.ActiveCaption
        Me.ThemePurple.DragDrop.SolidBorder = System.Drawing.SystemColors.ActiveCaption
        Me.ThemePurple.DragDrop.SolidOpacity = 0.37!
        '
        'ThemePurple.FormStyles.FormMain.StateActive
        '
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.ColorAngle = 90.0!
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Sigma
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.FormStyles.FormMain.StateActive.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.ColorAngle = 90.0!
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.Rounding = 5
        Me.ThemePurple.FormStyles.FormMain.StateActive.Border.Width = 1
        '
        'ThemePurple.FormStyles.FormMain.StateInactive
        '
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.ColorAngle = 90.0!
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Sigma
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.ColorAngle = 90.0!
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.Rounding = 5
        Me.ThemePurple.FormStyles.FormMain.StateInactive.Border.Width = 1
        '
        'ThemePurple.GridStyles.GridList.StateDisabled
        '
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.Color1 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.Color2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.Background.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.Color1 = System.Drawing.SystemColors.Window
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.Color2 = System.Drawing.SystemColors.Window
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.Rounding = 0
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Border.Width = 1
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAliasGridFit
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.ThemePurple.GridStyles.GridList.StateDisabled.DataCell.Content.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Switch90
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Border.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.ThemePurple.GridStyles.GridList.StateDisabled.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
            ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    End Sub
End Class
