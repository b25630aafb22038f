Imports System.Runtime.InteropServices
Imports ComponentFactory.Krypton.Toolkit
Imports System.Drawing.Drawing2D
Imports CoreAudio
Imports System.Xml.XPath
Imports JCS

Partial Class frmMain
    Inherits KryptonForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()

        '
        'ThemePurple
        '
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Border.Rounding = 0
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Border.Width = 1
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.Color1 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.Color2 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderColumn.Content.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassLower
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.Rounding = 0
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Border.Width = 1
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.Color1 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.Color2 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        Me.ThemePurple.GridStyles.GridSheet.StateSelected.HeaderRow.Content.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassLower
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.Rounding = 0
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Border.Width = 1
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.Color1 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.Color2 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderColumn.Content.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassLower
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.Rounding = 0
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Border.Width = 1
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.Color1 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.Color2 = System.Drawing.Color.Black
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.ColorAngle = 90.0!
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        Me.ThemePurple.GridStyles.GridSheet.StateTracking.HeaderRow.Content.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        Me.ThemePurple.HeaderGroup.StateCommon.OverlayHeaders = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.ThemePurple.HeaderGroup.StateCommon.PrimaryHeaderPadding = New System.Windows.Forms.Padding(0)
        Me.ThemePurple.HeaderGroup.StateCommon.SecondaryHeaderPadding = New System.Windows.Forms.Padding(0)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TinyAngularLeft
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(217, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(217, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.AdjacentGap = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Normal
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Segoe UI", 10.5!)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Padding = New System.Windows.Forms.Padding(5, 2, 3, 0)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(237, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(247, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TinyAngularLeft
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(237, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(237, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.AdjacentGap = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Normal
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Segoe UI", 10.5!)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Padding = New System.Windows.Forms.Padding(5, 2, 3, 0)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(143, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(143, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderForm.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Sheet
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SheetBorder
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.AdjacentGap = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Disabled
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Segoe UI", 10.5!)
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 13.5!, System.Drawing.FontStyle.Bold)
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateDisabled, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Word
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(252, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(249, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Sheet
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(186, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SheetBorder
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.AdjacentGap = 1
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.DrawFocus = ComponentFactory.Krypton.Toolkit.InheritBool.False
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.Effect = ComponentFactory.Krypton.Toolkit.PaletteImageEffect.Normal
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(97, Byte), Integer))
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorAngle = 90.0!
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Segoe UI", 10.5!)
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterAndShrink
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.True
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Prefix = ComponentFactory.Krypton.Toolkit.PaletteTextHotkeyPrefix.None
        CType(Me.ThemePurple.HeaderStyles.HeaderPrimary.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    End Sub

#End Region

End Class
