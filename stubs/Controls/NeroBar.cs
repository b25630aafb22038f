// Stand-in for JCS.Components.NeroBar: a level meter that fills with Value (0 to 100), turning to Segment2Color past the threshold.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace JCS.Components
{
    public class NeroBar : Panel
    {
        public enum NeroBarPercentageCalculationModes { FromMinToMax, ValueBasedOnMaximumPercentage }

        const int Min = 0, Max = 100;
        int val;
        ContentAlignment textAlign = ContentAlignment.MiddleCenter;

        public NeroBar()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer |
                     ControlStyles.ResizeRedraw | ControlStyles.SupportsTransparentBackColor, true);
        }

        public int Value
        {
            get => val;
            set { value = Math.Max(Min, Math.Min(Max, value)); if (value != val) { val = value; Invalidate(); } }
        }
        public NeroBarPercentageCalculationModes PercentageBasedOn { get; set; }
        public Color Segment2Color { get; set; } = Color.Orange;
        public double Segment2StartThreshold { get; set; } = 75;
        public ContentAlignment TextAlign { get => textAlign; set { textAlign = value; Invalidate(); } }

        // The filled share in percent: of the span Min..Max, or of Max alone.
        double Percent => PercentageBasedOn == NeroBarPercentageCalculationModes.FromMinToMax
            ? 100.0 * (val - Min) / (Max - Min) : 100.0 * val / Max;

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            var r = new Rectangle(0, 0, Width - 1, Height - 1);
            int full = (int)(r.Width * Percent / 100), split = (int)(r.Width * Segment2StartThreshold / 100);
            using (var b = new SolidBrush(Color.LimeGreen)) g.FillRectangle(b, 1, 1, Math.Min(full, split), r.Height - 1);
            if (full > split)
                using (var b = new SolidBrush(Segment2Color)) g.FillRectangle(b, 1 + split, 1, full - split, r.Height - 1);
            g.DrawRectangle(SystemPens.ControlDark, r);
            if (Text.Length == 0) return;
            int a = (int)textAlign;
            using (var sf = new StringFormat())
            using (var b = new SolidBrush(ForeColor))
            {
                sf.Alignment = (a & 0x111) != 0 ? StringAlignment.Near : (a & 0x222) != 0 ? StringAlignment.Center : StringAlignment.Far;
                sf.LineAlignment = a < 0x10 ? StringAlignment.Near : a < 0x100 ? StringAlignment.Center : StringAlignment.Far;
                g.DrawString(Text, Font, b, ClientRectangle, sf);
            }
        }

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }
    }
}
