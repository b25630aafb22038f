// Stand-in for AC.ExtendedRenderer's KryptonTabControl: a TabControl keeping the designer's look settings
// and drawing each tab's text itself (the designer sets DrawMode to OwnerDrawFixed).
using System.Drawing;
using System.Windows.Forms;
using AC.ExtendedRenderer.Toolkit.Drawing;

namespace AC.ExtendedRenderer.Navigator
{
    public class KryptonTabControl : TabControl
    {
        public enum CornSymmetry { All }
        public enum CornWidth { None }

        public bool AllowCloseButton { get; set; }
        public bool AllowContextButton { get; set; }
        public bool AllowNavigatorButtons { get; set; }
        public bool AllowSelectedTabHigh { get; set; }
        public bool PreserveTabColor { get; set; }
        public bool UseExtendedLayout { get; set; }
        public int BorderWidth { get; set; }
        public int CornerRoundRadiusWidth { get; set; }
        public CornSymmetry CornerSymmetry { get; set; }
        public DrawingMethods.CornerType CornerType { get; set; }
        public CornWidth CornerWidth { get; set; }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            if (e.Index >= 0 && e.Index < TabPages.Count)
                TextRenderer.DrawText(e.Graphics, TabPages[e.Index].Text, Font, e.Bounds, ForeColor,
                    TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
            base.OnDrawItem(e);
        }
    }
}
