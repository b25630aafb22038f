Partial Public Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.Padding = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonGallery.StateTracking.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(170, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(171, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(138, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideDefault.Border.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideFocus.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(221, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(240, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.ColorStyle = CType(45, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Back.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(84, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(119, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.ColorStyle = CType(13, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.Rounding = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Border.Width = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.AdjacentGap = 1
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.Image.Effect = CType(1, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.Padding = New System.Windows.Forms.Padding(0)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedNormal.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(54, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(100, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.ColorStyle = CType(44, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Back.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(86, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(48, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.ColorStyle = CType(13, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.Rounding = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Border.Width = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.AdjacentGap = 1
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.Image.Effect = CType(1, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.Padding = New System.Windows.Forms.Padding(0)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedPressed.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(221, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(221, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.ColorStyle = CType(46, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Back.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(86, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(48, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.ColorStyle = CType(13, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.Rounding = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Border.Width = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.AdjacentGap = 1
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.Image.Effect = CType(1, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.Padding = New System.Windows.Forms.Padding(0)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateCheckedTracking.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        '
        'ButtonInputControl.StateDisabled
        '
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(214, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.ColorStyle = CType(42, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Back.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.Rounding = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Border.Width = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.AdjacentGap = 1
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.Image.Effect = CType(2, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(139, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.Color2 = System.Drawing.Color.Transparent
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.Padding = New System.Windows.Forms.Padding(0)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(139, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Transparent
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateDisabled.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        '
        'ButtonInputControl.StateNormal
        '
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(221, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(240, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.ColorStyle = CType(42, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Back.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(169, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.Rounding = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Border.Width = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.AdjacentGap = 1
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.Image.Effect = CType(1, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.Padding = New System.Windows.Forms.Padding(0)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StateNormal.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        '
        'ButtonInputControl.StatePressed
        '
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(54, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(100, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.ColorStyle = CType(44, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Back.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(86, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(48, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.ColorStyle = CType(13, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.ImageStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.Rounding = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Border.Width = 0
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.AdjacentGap = 1
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.Image.Effect = CType(1, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.ColorAngle = 90.0!
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.Hint = CType(2, ComponentFactory.Krypton.Toolkit.PaletteTextHint)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.ImageStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.Padding = New System.Windows.Forms.Padding(0)
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType( _
        CType(130, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType( _
        CType(164, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.ButtonStyles.ButtonInputControl.StatePressed.Content.ShortText.ColorAngle = 90.0!
    End Sub

End Class
