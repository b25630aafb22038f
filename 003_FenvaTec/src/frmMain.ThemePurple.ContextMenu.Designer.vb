Partial Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()

        '
        'ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText
        '
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        '
        'ThemePurple.ContextMenu.StateCommon.Heading.Content
        '
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.Padding = New System.Windows.Forms.Padding(8, 2, 8, 0)
        '
        'ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText
        '
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(2, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(2, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.ClearTypeGridFit
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateCommon.Heading.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        '
        'ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back
        '
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border
        '
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.Rounding = 0
        Me.ThemePurple.ContextMenu.StateCommon.ItemImageColumn.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateCommon.Separator.Back
        '
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateCommon.Separator.Border
        '
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.Rounding = 0
        Me.ThemePurple.ContextMenu.StateCommon.Separator.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemHighlight
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.Rounding = 2
        Me.ThemePurple.ContextMenu.StateDisabled.ItemHighlight.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemImage.Back
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemImage.Border
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.Rounding = 1
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemImage.Content
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Light
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateDisabled.ItemImage.Content.Padding = New System.Windows.Forms.Padding(0)
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemShortcutText
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.Padding = New System.Windows.Forms.Padding(3, 1, 4, 0)
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.ClearTypeGridFit
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateDisabled.ItemShortcutText.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.Rounding = 0
        Me.ThemePurple.ContextMenu.StateDisabled.ItemSplit.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.AdjacentGap = 1
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.ClearTypeGridFit
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.Padding = New System.Windows.Forms.Padding(7, 1, 6, 0)
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.ClearTypeGridFit
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.Show
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextAlternate.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemTextStandard
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.AdjacentGap = 1
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.ClearTypeGridFit
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.Padding = New System.Windows.Forms.Padding(9, 1, 7, 0)
        '
        'ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText
        '
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.ClearTypeGridFit
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.Show
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateDisabled.ItemTextStandard.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        '
        'ThemePurple.ContextMenu.StateHighlight.ItemHighlight
        '
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical50
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border
        '
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVerticalEdge
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.Rounding = 2
        Me.ThemePurple.ContextMenu.StateHighlight.ItemHighlight.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back
        '
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical50
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border
        '
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVerticalEdge
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.Rounding = 0
        Me.ThemePurple.ContextMenu.StateHighlight.ItemSplit.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateNormal.ItemHighlight
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.Rounding = 2
        Me.ThemePurple.ContextMenu.StateNormal.ItemHighlight.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateNormal.ItemImage.Back
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateNormal.ItemImage.Border
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.Rounding = 1
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateNormal.ItemImage.Content
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Light
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateNormal.ItemImage.Content.Padding = New System.Windows.Forms.Padding(0)
        '
        'ThemePurple.ContextMenu.StateNormal.ItemShortcutText
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.Padding = New System.Windows.Forms.Padding(3, 1, 4, 0)
        '
        'ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.ClearTypeGridFit
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ContextMenu.StateNormal.ItemShortcutText.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisCharacter
        '
        'ThemePurple.ContextMenu.StateNormal.ItemSplit.Back
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        '
        'ThemePurple.ContextMenu.StateNormal.ItemSplit.Border
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.ColorAngle = 90.0!
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterRight
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.Rounding = 0
        Me.ThemePurple.ContextMenu.StateNormal.ItemSplit.Border.Width = 1
        '
        'ThemePurple.ContextMenu.StateNormal.ItemTextAlternate
        '
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.AdjacentGap = 1
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ContextMenu.StateNormal.ItemTextAlternate.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
    End Sub

End Class
