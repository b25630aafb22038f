// Stand-in for the Krypton Toolkit's controls the player uses (KryptonForm, KryptonPanel, KryptonRichTextBox,
// KryptonComboBox): the plain WinForms controls, with the palette state the designers set held, not drawn.
using System.ComponentModel;
using System.Windows.Forms;

namespace ComponentFactory.Krypton.Toolkit
{
    public class KryptonForm : Form { }

    public class KryptonPanel : Panel, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class KryptonRichTextBox : RichTextBox
    {
        public PaletteNode StateNormal { get; } = PaletteNode.Make();
    }

    public class KryptonComboBox : ComboBox, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }
}
