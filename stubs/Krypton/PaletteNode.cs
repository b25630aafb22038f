// Stand-in for the Krypton Toolkit's palette storage (the objects under KryptonPalette and a control's
// StateNormal): one node class holding the names the player's designers set. Generated from those lines.
using System.Collections.Generic;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace ComponentFactory.Krypton.Toolkit
{
    // An intermediate name returns a node made on first use; a leaf holds the value it is given.
    public class PaletteNode
    {
        readonly Dictionary<string, object> _v = new Dictionary<string, object>();

        internal static PaletteNode Make() => new KryptonPaletteRibbonGroupBaseText();
        PaletteNode N([CallerMemberName] string n = null) =>
            _v.TryGetValue(n, out var o) ? (PaletteNode)o : (PaletteNode)(_v[n] = Make());
        T G<T>([CallerMemberName] string n = null) => _v.TryGetValue(n, out var o) ? (T)o : default(T);
        void S(object v, [CallerMemberName] string n = null) => _v[n] = v;

        public PaletteNode ArrowDown => N();
        public PaletteNode ArrowLeft => N();
        public PaletteNode ArrowRight => N();
        public PaletteNode ArrowUp => N();
        public PaletteNode Back => N();
        public PaletteNode Background => N();
        public PaletteNode Bar => N();
        public PaletteNode Border => N();
        public PaletteNode Button => N();
        public PaletteNode ButtonAlternate => N();
        public PaletteNode ButtonBreadCrumb => N();
        public PaletteNode ButtonButtonSpec => N();
        public PaletteNode ButtonCluster => N();
        public PaletteNode ButtonCommon => N();
        public PaletteNode ButtonForm => N();
        public PaletteNode ButtonGallery => N();
        public PaletteNode ButtonInputControl => N();
        public PaletteNode ButtonListItem => N();
        public PaletteNode ButtonLowProfile => N();
        public PaletteNode ButtonNavigatorMini => N();
        public PaletteNode ButtonNavigatorOverflow => N();
        public PaletteNode ButtonNavigatorStack => N();
        public PaletteNode ButtonStandalone => N();
        public PaletteNode Close => N();
        public PaletteNode Content => N();
        public PaletteNode Context => N();
        public PaletteNode ControlAlternate => N();
        public PaletteNode ControlClient => N();
        public PaletteNode ControlCommon => N();
        public PaletteNode ControlInner => N();
        public PaletteNode ControlOuter => N();
        public PaletteNode ControlRibbon => N();
        public PaletteNode ControlRibbonAppMenu => N();
        public PaletteNode ControlToolTip => N();
        public PaletteNode DataCell => N();
        public PaletteNode DropDown => N();
        public PaletteNode FormClose => N();
        public PaletteNode FormMain => N();
        public PaletteNode FormMax => N();
        public PaletteNode FormMin => N();
        public PaletteNode FormRestore => N();
        public PaletteNode Generic => N();
        public PaletteNode GridCommon => N();
        public PaletteNode GridList => N();
        public PaletteNode GridSheet => N();
        public PaletteNode Grip => N();
        public PaletteNode HeaderColumn => N();
        public PaletteNode HeaderCommon => N();
        public PaletteNode HeaderForm => N();
        public PaletteNode HeaderPrimary => N();
        public PaletteNode HeaderRow => N();
        public PaletteNode HeaderSecondary => N();
        public PaletteNode Heading => N();
        public PaletteNode Image => N();
        public PaletteNode InputControlCommon => N();
        public PaletteNode InputControlRibbon => N();
        public PaletteNode InputControlStandalone => N();
        public PaletteNode ItemHighlight => N();
        public PaletteNode ItemImage => N();
        public PaletteNode ItemImageColumn => N();
        public PaletteNode ItemShortcutText => N();
        public PaletteNode ItemSplit => N();
        public PaletteNode ItemTextAlternate => N();
        public PaletteNode ItemTextStandard => N();
        public PaletteNode LabelKeyTip => N();
        public PaletteNode LabelNormalControl => N();
        public PaletteNode LabelNormalPanel => N();
        public PaletteNode LabelSuperTip => N();
        public PaletteNode LabelTitleControl => N();
        public PaletteNode LabelTitlePanel => N();
        public PaletteNode LabelToolTip => N();
        public PaletteNode LongText => N();
        public PaletteNode Menu => N();
        public PaletteNode MenuStrip => N();
        public PaletteNode Next => N();
        public PaletteNode OverrideDefault => N();
        public PaletteNode OverrideFocus => N();
        public PaletteNode OverrideNotVisited => N();
        public PaletteNode OverridePressed => N();
        public PaletteNode OverrideVisited => N();
        public PaletteNode PanelAlternate => N();
        public PaletteNode PanelClient => N();
        public PaletteNode PanelCommon => N();
        public PaletteNode PendantClose => N();
        public PaletteNode PendantMin => N();
        public PaletteNode PendantRestore => N();
        public PaletteNode Previous => N();
        public PaletteNode Rafting => N();
        public PaletteNode RibbonAppButton => N();
        public PaletteNode RibbonAppMenuDocs => N();
        public PaletteNode RibbonAppMenuDocsEntry => N();
        public PaletteNode RibbonAppMenuDocsTitle => N();
        public PaletteNode RibbonAppMenuInner => N();
        public PaletteNode RibbonAppMenuOuter => N();
        public PaletteNode RibbonGalleryBack => N();
        public PaletteNode RibbonGalleryBorder => N();
        public PaletteNode RibbonGeneral => N();
        public PaletteNode RibbonGroupArea => N();
        public PaletteNode RibbonGroupButtonText => N();
        public PaletteNode RibbonGroupCheckBoxText => N();
        public PaletteNode RibbonGroupCollapsedBack => N();
        public PaletteNode RibbonGroupCollapsedBorder => N();
        public PaletteNode RibbonGroupCollapsedFrameBack => N();
        public PaletteNode RibbonGroupCollapsedFrameBorder => N();
        public PaletteNode RibbonGroupCollapsedText => N();
        public PaletteNode RibbonGroupLabelText => N();
        public PaletteNode RibbonGroupNormalBorder => N();
        public PaletteNode RibbonGroupNormalTitle => N();
        public PaletteNode RibbonGroupRadioButtonText => N();
        public PaletteNode RibbonQATFullbar => N();
        public PaletteNode RibbonQATMinibar => N();
        public PaletteNode RibbonQATOverflow => N();
        public PaletteNode RibbonTab => N();
        public PaletteNode Separator => N();
        public PaletteNode SeparatorCommon => N();
        public PaletteNode SeparatorHighInternalProfile => N();
        public PaletteNode SeparatorHighProfile => N();
        public PaletteNode SeparatorLowProfile => N();
        public PaletteNode ShortText => N();
        public PaletteNode StateActive => N();
        public PaletteNode StateChecked => N();
        public PaletteNode StateCheckedNormal => N();
        public PaletteNode StateCheckedPressed => N();
        public PaletteNode StateCheckedTracking => N();
        public PaletteNode StateCommon => N();
        public PaletteNode StateContextCheckedNormal => N();
        public PaletteNode StateContextCheckedTracking => N();
        public PaletteNode StateContextNormal => N();
        public PaletteNode StateContextTracking => N();
        public PaletteNode StateDisabled => N();
        public PaletteNode StateHighlight => N();
        public PaletteNode StateInactive => N();
        public PaletteNode StateNormal => N();
        public PaletteNode StatePressed => N();
        public PaletteNode StateSelected => N();
        public PaletteNode StateTracking => N();
        public PaletteNode StatusStrip => N();
        public PaletteNode TabCommon => N();
        public PaletteNode TabHighProfile => N();
        public PaletteNode TabLowProfile => N();
        public PaletteNode TabOneNote => N();
        public PaletteNode TabStandardProfile => N();
        public PaletteNode ToolStrip => N();

        public int AdjacentGap { get => G<int>(); set => S(value); }
        public Color BackColor1 { get => G<Color>(); set => S(value); }
        public Color BackColor2 { get => G<Color>(); set => S(value); }
        public Color BackColor3 { get => G<Color>(); set => S(value); }
        public Color BackColor4 { get => G<Color>(); set => S(value); }
        public Color BackColor5 { get => G<Color>(); set => S(value); }
        public PaletteBackStyle BackStyle { get => G<PaletteBackStyle>(); set => S(value); }
        public Padding BarPaddingInside { get => G<Padding>(); set => S(value); }
        public Padding BarPaddingOnly { get => G<Padding>(); set => S(value); }
        public Padding BarPaddingOutside { get => G<Padding>(); set => S(value); }
        public Color ButtonCheckedGradientBegin { get => G<Color>(); set => S(value); }
        public Color ButtonCheckedGradientEnd { get => G<Color>(); set => S(value); }
        public Color ButtonCheckedGradientMiddle { get => G<Color>(); set => S(value); }
        public Color ButtonCheckedHighlight { get => G<Color>(); set => S(value); }
        public Color ButtonCheckedHighlightBorder { get => G<Color>(); set => S(value); }
        public int ButtonEdgeInside { get => G<int>(); set => S(value); }
        public int ButtonEdgeOutside { get => G<int>(); set => S(value); }
        public Padding ButtonPadding { get => G<Padding>(); set => S(value); }
        public Color ButtonPressedBorder { get => G<Color>(); set => S(value); }
        public Color ButtonPressedGradientBegin { get => G<Color>(); set => S(value); }
        public Color ButtonPressedGradientEnd { get => G<Color>(); set => S(value); }
        public Color ButtonPressedGradientMiddle { get => G<Color>(); set => S(value); }
        public Color ButtonPressedHighlight { get => G<Color>(); set => S(value); }
        public Color ButtonPressedHighlightBorder { get => G<Color>(); set => S(value); }
        public Color ButtonSelectedBorder { get => G<Color>(); set => S(value); }
        public Color ButtonSelectedGradientBegin { get => G<Color>(); set => S(value); }
        public Color ButtonSelectedGradientEnd { get => G<Color>(); set => S(value); }
        public Color ButtonSelectedGradientMiddle { get => G<Color>(); set => S(value); }
        public Color ButtonSelectedHighlight { get => G<Color>(); set => S(value); }
        public Color ButtonSelectedHighlightBorder { get => G<Color>(); set => S(value); }
        public Color CheckBackground { get => G<Color>(); set => S(value); }
        public int CheckButtonGap { get => G<int>(); set => S(value); }
        public Color CheckPressedBackground { get => G<Color>(); set => S(value); }
        public Color CheckSelectedBackground { get => G<Color>(); set => S(value); }
        public Color Color1 { get => G<Color>(); set => S(value); }
        public Color Color2 { get => G<Color>(); set => S(value); }
        public PaletteRectangleAlign ColorAlign { get => G<PaletteRectangleAlign>(); set => S(value); }
        public float ColorAngle { get => G<float>(); set => S(value); }
        public Color ColorMap { get => G<Color>(); set => S(value); }
        public PaletteColorStyle ColorStyle { get => G<PaletteColorStyle>(); set => S(value); }
        public Color DisabledDark { get => G<Color>(); set => S(value); }
        public Color DisabledLight { get => G<Color>(); set => S(value); }
        public InheritBool Draw { get => G<InheritBool>(); set => S(value); }
        public PaletteDrawBorders DrawBorders { get => G<PaletteDrawBorders>(); set => S(value); }
        public InheritBool DrawFocus { get => G<InheritBool>(); set => S(value); }
        public Color DropDockActive { get => G<Color>(); set => S(value); }
        public Color DropDockBack { get => G<Color>(); set => S(value); }
        public Color DropDockBorder { get => G<Color>(); set => S(value); }
        public Color DropDockInactive { get => G<Color>(); set => S(value); }
        public PaletteRelativeEdgeAlign Edge { get => G<PaletteRelativeEdgeAlign>(); set => S(value); }
        public PaletteImageEffect Effect { get => G<PaletteImageEffect>(); set => S(value); }
        public Font Font { get => G<Font>(); set => S(value); }
        public PaletteGraphicsHint GraphicsHint { get => G<PaletteGraphicsHint>(); set => S(value); }
        public Color GripDark { get => G<Color>(); set => S(value); }
        public Color GripLight { get => G<Color>(); set => S(value); }
        public Color GroupDialogDark { get => G<Color>(); set => S(value); }
        public Color GroupDialogLight { get => G<Color>(); set => S(value); }
        public Color GroupSeparatorDark { get => G<Color>(); set => S(value); }
        public Color GroupSeparatorLight { get => G<Color>(); set => S(value); }
        public PaletteTextHint Hint { get => G<PaletteTextHint>(); set => S(value); }
        public PaletteRectangleAlign ImageAlign { get => G<PaletteRectangleAlign>(); set => S(value); }
        public PaletteRelativeAlign ImageH { get => G<PaletteRelativeAlign>(); set => S(value); }
        public Color ImageMarginGradientBegin { get => G<Color>(); set => S(value); }
        public Color ImageMarginGradientEnd { get => G<Color>(); set => S(value); }
        public Color ImageMarginGradientMiddle { get => G<Color>(); set => S(value); }
        public Color ImageMarginRevealedGradientBegin { get => G<Color>(); set => S(value); }
        public Color ImageMarginRevealedGradientEnd { get => G<Color>(); set => S(value); }
        public Color ImageMarginRevealedGradientMiddle { get => G<Color>(); set => S(value); }
        public PaletteImageStyle ImageStyle { get => G<PaletteImageStyle>(); set => S(value); }
        public PaletteRelativeAlign ImageV { get => G<PaletteRelativeAlign>(); set => S(value); }
        public Color MenuBorder { get => G<Color>(); set => S(value); }
        public Color MenuItemBorder { get => G<Color>(); set => S(value); }
        public Color MenuItemPressedGradientBegin { get => G<Color>(); set => S(value); }
        public Color MenuItemPressedGradientEnd { get => G<Color>(); set => S(value); }
        public Color MenuItemPressedGradientMiddle { get => G<Color>(); set => S(value); }
        public Color MenuItemSelected { get => G<Color>(); set => S(value); }
        public Color MenuItemSelectedGradientBegin { get => G<Color>(); set => S(value); }
        public Color MenuItemSelectedGradientEnd { get => G<Color>(); set => S(value); }
        public Color MenuItemText { get => G<Color>(); set => S(value); }
        public Color MenuStripGradientBegin { get => G<Color>(); set => S(value); }
        public Color MenuStripGradientEnd { get => G<Color>(); set => S(value); }
        public Color MenuStripText { get => G<Color>(); set => S(value); }
        public Color MinimizeBarDarkColor { get => G<Color>(); set => S(value); }
        public Color MinimizeBarLightColor { get => G<Color>(); set => S(value); }
        public InheritBool MultiLine { get => G<InheritBool>(); set => S(value); }
        public PaletteRelativeAlign MultiLineH { get => G<PaletteRelativeAlign>(); set => S(value); }
        public PaletteButtonOrientation Orientation { get => G<PaletteButtonOrientation>(); set => S(value); }
        public Color OverflowButtonGradientBegin { get => G<Color>(); set => S(value); }
        public Color OverflowButtonGradientEnd { get => G<Color>(); set => S(value); }
        public Color OverflowButtonGradientMiddle { get => G<Color>(); set => S(value); }
        public InheritBool OverlayHeaders { get => G<InheritBool>(); set => S(value); }
        public Padding Padding { get => G<Padding>(); set => S(value); }
        public PaletteTextHotkeyPrefix Prefix { get => G<PaletteTextHotkeyPrefix>(); set => S(value); }
        public Padding PrimaryHeaderPadding { get => G<Padding>(); set => S(value); }
        public Color QATButtonDarkColor { get => G<Color>(); set => S(value); }
        public Color QATButtonLightColor { get => G<Color>(); set => S(value); }
        public Color RaftingContainerGradientBegin { get => G<Color>(); set => S(value); }
        public Color RaftingContainerGradientEnd { get => G<Color>(); set => S(value); }
        public int RibbonTabGap { get => G<int>(); set => S(value); }
        public float Rounding { get => G<float>(); set => S(value); }
        public Padding SecondaryHeaderPadding { get => G<Padding>(); set => S(value); }
        public Color SeparatorDark { get => G<Color>(); set => S(value); }
        public Color SeparatorLight { get => G<Color>(); set => S(value); }
        public Color SolidBack { get => G<Color>(); set => S(value); }
        public Color SolidBorder { get => G<Color>(); set => S(value); }
        public float SolidOpacity { get => G<float>(); set => S(value); }
        public Font StatusStripFont { get => G<Font>(); set => S(value); }
        public Color StatusStripGradientBegin { get => G<Color>(); set => S(value); }
        public Color StatusStripGradientEnd { get => G<Color>(); set => S(value); }
        public Color StatusStripText { get => G<Color>(); set => S(value); }
        public PaletteButtonStyle Style { get => G<PaletteButtonStyle>(); set => S(value); }
        public Color TabSeparatorColor { get => G<Color>(); set => S(value); }
        public Color TextColor { get => G<Color>(); set => S(value); }
        public Font TextFont { get => G<Font>(); set => S(value); }
        public PaletteRelativeAlign TextH { get => G<PaletteRelativeAlign>(); set => S(value); }
        public PaletteTextHint TextHint { get => G<PaletteTextHint>(); set => S(value); }
        public PaletteRelativeAlign TextV { get => G<PaletteRelativeAlign>(); set => S(value); }
        public Color ToolStripBorder { get => G<Color>(); set => S(value); }
        public Color ToolStripContentPanelGradientBegin { get => G<Color>(); set => S(value); }
        public Color ToolStripContentPanelGradientEnd { get => G<Color>(); set => S(value); }
        public Color ToolStripDropDownBackground { get => G<Color>(); set => S(value); }
        public Font ToolStripFont { get => G<Font>(); set => S(value); }
        public Color ToolStripGradientBegin { get => G<Color>(); set => S(value); }
        public Color ToolStripGradientEnd { get => G<Color>(); set => S(value); }
        public Color ToolStripGradientMiddle { get => G<Color>(); set => S(value); }
        public Color ToolStripPanelGradientBegin { get => G<Color>(); set => S(value); }
        public Color ToolStripPanelGradientEnd { get => G<Color>(); set => S(value); }
        public Color ToolStripText { get => G<Color>(); set => S(value); }
        public PaletteTextTrim Trim { get => G<PaletteTextTrim>(); set => S(value); }
        public InheritBool UseRoundedEdges { get => G<InheritBool>(); set => S(value); }
        public int Width { get => G<int>(); set => S(value); }
    }

    // The designers cast nodes to these names. They form one chain under PaletteNode and every node is made
    // as the last of them, so each cast holds.
    public class PaletteBorder : PaletteNode { }
    public class PaletteDouble : PaletteBorder { }
    public class PaletteDoubleRedirect : PaletteDouble { }
    public class PaletteTriple : PaletteDoubleRedirect { }
    public class PaletteTripleRedirect : PaletteTriple { }
    public class PaletteDataGridViewCells : PaletteTripleRedirect { }
    public class KryptonPaletteButtonSpecBase : PaletteDataGridViewCells { }
    public class KryptonPaletteRibbonGroupBaseText : KryptonPaletteButtonSpecBase { }
}
