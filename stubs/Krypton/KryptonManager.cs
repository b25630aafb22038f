// Stand-in for the Krypton Toolkit's KryptonManager and palette base: the manager holds the global palette
// (a KryptonPalette or one of the built-in palettes) for the whole program; nothing is drawn with it.
using System.ComponentModel;

namespace ComponentFactory.Krypton.Toolkit
{
    public class PaletteBase : Component { }

    public class KryptonManager : Component
    {
        static PaletteBase _palette;
        static PaletteModeManager _mode;

        public KryptonManager() { }
        public KryptonManager(IContainer container) { container.Add(this); }

        public static PaletteBase PaletteSparkleBlue { get; } = new PaletteBase();
        public static PaletteBase PaletteOffice2007Blue { get; } = new PaletteBase();
        public static PaletteBase PaletteOffice2007Black { get; } = new PaletteBase();
        public static PaletteBase PaletteOffice2010Black { get; } = new PaletteBase();
        public static PaletteBase PaletteProfessionalSystem { get; } = new PaletteBase();

        public PaletteBase GlobalPalette { get => _palette; set => _palette = value; }
        public PaletteModeManager GlobalPaletteMode { get => _mode; set => _mode = value; }
    }
}
