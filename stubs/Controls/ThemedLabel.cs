// Stand-in for VistaControls.ThemeText.ThemedLabel: a label that draws its Text aligned inside its Padding.
using System;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace VistaControls.ThemeText
{
    public class ThemedLabel : Control
    {
        HorizontalAlignment textAlign;
        VerticalAlignment textAlignVertical;

        public ThemedLabel()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer |
                     ControlStyles.ResizeRedraw | ControlStyles.SupportsTransparentBackColor, true);
            SetStyle(ControlStyles.Selectable, false);
        }

        public HorizontalAlignment TextAlign { get => textAlign; set { textAlign = value; Invalidate(); } }
        public VerticalAlignment TextAlignVertical { get => textAlignVertical; set { textAlignVertical = value; Invalidate(); } }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var f = TextFormatFlags.EndEllipsis |
                (textAlign == HorizontalAlignment.Right ? TextFormatFlags.Right : textAlign == HorizontalAlignment.Center ? TextFormatFlags.HorizontalCenter : TextFormatFlags.Left) |
                (textAlignVertical == VerticalAlignment.Bottom ? TextFormatFlags.Bottom : textAlignVertical == VerticalAlignment.Center ? TextFormatFlags.VerticalCenter : TextFormatFlags.Top);
            var r = new System.Drawing.Rectangle(Padding.Left, Padding.Top, Width - Padding.Horizontal, Height - Padding.Vertical);
            TextRenderer.DrawText(e.Graphics, Text, Font, r, ForeColor, f);
        }

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }
        protected override void OnPaddingChanged(EventArgs e) { base.OnPaddingChanged(e); Invalidate(); }
    }
}
