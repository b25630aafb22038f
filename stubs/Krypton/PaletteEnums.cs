// Stand-in for the Krypton Toolkit's palette enums: the members the player's designers name.
using System;

namespace ComponentFactory.Krypton.Toolkit
{
    public enum InheritBool { False, True }
    public enum PaletteBackStyle { GridBackgroundSheet }
    public enum PaletteButtonOrientation { Auto, FixedTop }
    public enum PaletteButtonStyle { ButtonSpec, Form }
    public enum PaletteColorStyle
    {
        Dashed, GhostReverse, GlassBottom, GlassCheckedFull, GlassCheckedTrackingFull, GlassDouble,
        GlassLower, GlassMiddle, GlassNormalFull, GlassNormalStump, GlassPressedFull, GlassTop,
        GlassTrackingFull, GlassTrackingStump, Glow, GlowPercentage50, GlowReverse, GlowReversePercentage50,
        GlowSimple, HorizontalSmooth, HorizontalSmoothCircleOver, HorizontalSmoothReverse,
        HorizontalThreeSigma, Linear, Linear225BottomLeft, Linear225TopLeft, Linear270BottomRight,
        LinearReverse, LinearShadow, LinearThreeSigma, LinearVertical, LinearVertical50, LinearVerticalEdge,
        OneNoteFormMouseOverButton, PanelAlternate, Rounded, Sheet, SheetBorder, Sigma, Solid, SolidBottom,
        Switch90, TabOffice2007Hot, TabProfile, TinyAngularLeft, VerticalRotatedLogarithmic
    }
    [Flags]
    public enum PaletteDrawBorders { None = 0, Top = 1, Bottom = 2, Left = 4, Right = 8, All = 15 }
    public enum PaletteGraphicsHint { AntiAlias, ImageAntiAlias, Inherit, None, SystemDefault }
    public enum PaletteImageEffect { Disable, Disabled, Glow, GrayScale, Light, LightLight, Normal }
    public enum PaletteImageStyle
    {
        BottomRight, CenterAndShrink, CenterMiddle, CenterRight, Control, DockNorth, Inherit, LinearSigma70,
        Tile, TileFlipXY, Tile_Center
    }
    public enum PaletteMode { Office2007Silver }
    public enum PaletteModeManager { Custom }
    public enum PaletteRectangleAlign { Control, Local }
    public enum PaletteRelativeAlign { Center, Far, Inherit, Near }
    public enum PaletteRelativeEdgeAlign { Far }
    public enum PaletteTextHint { AntiAlias, AntiAliasGridFit, ClearTypeGridFit, Inherit }
    public enum PaletteTextHotkeyPrefix { No, None, Show }
    public enum PaletteTextTrim { EllipsisCharacter, Word }
}
