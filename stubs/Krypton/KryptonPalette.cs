// Stand-in for the Krypton Toolkit's KryptonPalette: a component holding the palette values the player's
// designers set (through PaletteNode); it draws nothing.
using System.ComponentModel;

namespace ComponentFactory.Krypton.Toolkit
{
    public class KryptonPalette : PaletteBase
    {
        public KryptonPalette() { }
        public KryptonPalette(IContainer container) { container.Add(this); }

        public PaletteNode ButtonSpecs { get; } = PaletteNode.Make();
        public PaletteNode ButtonStyles { get; } = PaletteNode.Make();
        public PaletteNode ContextMenu { get; } = PaletteNode.Make();
        public PaletteNode ControlStyles { get; } = PaletteNode.Make();
        public PaletteNode DragDrop { get; } = PaletteNode.Make();
        public PaletteNode FormStyles { get; } = PaletteNode.Make();
        public PaletteNode GridStyles { get; } = PaletteNode.Make();
        public PaletteNode HeaderGroup { get; } = PaletteNode.Make();
        public PaletteNode HeaderStyles { get; } = PaletteNode.Make();
        public PaletteNode InputControlStyles { get; } = PaletteNode.Make();
        public PaletteNode LabelStyles { get; } = PaletteNode.Make();
        public PaletteNode Navigator { get; } = PaletteNode.Make();
        public PaletteNode PanelStyles { get; } = PaletteNode.Make();
        public PaletteNode Ribbon { get; } = PaletteNode.Make();
        public PaletteNode SeparatorStyles { get; } = PaletteNode.Make();
        public PaletteNode TabStyles { get; } = PaletteNode.Make();
        public PaletteNode ToolMenuStatus { get; } = PaletteNode.Make();
        public InheritBool AllowFormChrome { get; set; }
        public PaletteMode BasePaletteMode { get; set; }
    }
}
