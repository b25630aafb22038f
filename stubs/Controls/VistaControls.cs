// Stand-in for VistaControls (SearchTextBox, OsSupport): a search box that types in ActiveFont, and the OS checks.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace VistaControls
{
    public class SearchTextBox : TextBox
    {
        Font idleFont;

        public Font ActiveFont { get; set; }

        // While focused the box uses ActiveFont; on leaving it goes back to its own Font.
        protected override void OnEnter(EventArgs e)
        {
            if (ActiveFont != null) { idleFont = Font; Font = ActiveFont; }
            base.OnEnter(e);
        }

        protected override void OnLeave(EventArgs e)
        {
            if (idleFont != null) { Font = idleFont; idleFont = null; }
            base.OnLeave(e);
        }
    }

    public static class OsSupport
    {
        public static bool IsVistaOrBetter =>
            Environment.OSVersion.Platform == PlatformID.Win32NT && Environment.OSVersion.Version.Major >= 6;

        // No desktop window manager here, so glass composition is never on.
        public static bool IsCompositionEnabled => false;
    }
}
