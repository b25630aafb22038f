// Stand-in for VistaControls.Dwm (DwmManager, Margins): glass frames; there is no desktop window manager here, so none is drawn.
using System.Windows.Forms;

namespace VistaControls.Dwm
{
    public struct Margins
    {
        public int Left, Right, Top, Bottom;

        public Margins(int left, int right, int top, int bottom)
        {
            Left = left; Right = right; Top = top; Bottom = bottom;
        }
    }

    public static class DwmManager
    {
        // Without composition (OsSupport.IsCompositionEnabled is False) there is no glass to extend.
        public static void EnableGlassFrame(IWin32Window window, Margins margins) { }
    }
}
