// Stand-in for MB.Controls.ColorSlider: a slider painted as a coloured bar with a thumb; mouse and keys move it.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace MB.Controls
{
    public class ColorSlider : Control
    {
        int min, max = 100, val = 50;
        bool dragging;

        public event ScrollEventHandler Scroll;

        public ColorSlider()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer |
                     ControlStyles.ResizeRedraw | ControlStyles.Selectable | ControlStyles.SupportsTransparentBackColor, true);
            Size = new Size(200, 20);
        }

        public int Minimum { get => min; set { min = value; if (max < min) max = min; Value = val; Invalidate(); } }
        public int Maximum { get => max; set { max = value; if (min > max) min = max; Value = val; Invalidate(); } }
        public int Value
        {
            get => val;
            set { value = Math.Max(min, Math.Min(max, value)); if (value != val) { val = value; Invalidate(); } }
        }
        public uint SmallChange { get; set; } = 1;
        public uint LargeChange { get; set; } = 5;
        public Color BarInnerColor { get; set; } = Color.DarkGray;
        public Color BarOuterColor { get; set; } = Color.Gray;
        public Color ElapsedInnerColor { get; set; } = Color.DodgerBlue;
        public Color ElapsedOuterColor { get; set; } = Color.LightSkyBlue;
        public Size BorderRoundRectSize { get; set; } = new Size(8, 8);
        public Size ThumbRoundRectSize { get; set; } = new Size(8, 8);

        int ThumbWidth => Math.Max(6, Math.Min(Height / 2, Width / 4));

        // Moves to v as the user did and raises Scroll.
        void UserMove(int v, ScrollEventType type)
        {
            int old = val;
            Value = v;
            Scroll?.Invoke(this, new ScrollEventArgs(type, old, val));
        }

        int ValueAt(int x)
        {
            int span = Width - ThumbWidth;
            if (span <= 0) return min;
            double f = Math.Max(0, Math.Min(1, (x - ThumbWidth / 2.0) / span));
            return min + (int)Math.Round(f * (max - min));
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            if (e.Button != MouseButtons.Left) return;
            Focus();
            dragging = true;
            Capture = true;
            UserMove(ValueAt(e.X), ScrollEventType.ThumbTrack);
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            if (dragging && ValueAt(e.X) != val) UserMove(ValueAt(e.X), ScrollEventType.ThumbTrack);
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            base.OnMouseUp(e);
            if (!dragging) return;
            dragging = false;
            Capture = false;
            UserMove(ValueAt(e.X), ScrollEventType.ThumbPosition);
        }

        protected override bool IsInputKey(Keys keyData) =>
            (keyData & Keys.KeyCode) is Keys.Left or Keys.Right or Keys.Up or Keys.Down || base.IsInputKey(keyData);

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            int s = (int)SmallChange, l = (int)LargeChange;
            switch (e.KeyCode)
            {
                case Keys.Left: case Keys.Down: UserMove(val - s, ScrollEventType.SmallDecrement); break;
                case Keys.Right: case Keys.Up: UserMove(val + s, ScrollEventType.SmallIncrement); break;
                case Keys.PageDown: UserMove(val - l, ScrollEventType.LargeDecrement); break;
                case Keys.PageUp: UserMove(val + l, ScrollEventType.LargeIncrement); break;
            }
        }

        static GraphicsPath RoundRect(RectangleF r, Size corner)
        {
            var p = new GraphicsPath();
            float w = Math.Min(corner.Width, r.Width), h = Math.Min(corner.Height, r.Height);
            if (w < 1 || h < 1) { p.AddRectangle(r); return p; }
            p.AddArc(r.X, r.Y, w, h, 180, 90);
            p.AddArc(r.Right - w, r.Y, w, h, 270, 90);
            p.AddArc(r.Right - w, r.Bottom - h, w, h, 0, 90);
            p.AddArc(r.X, r.Bottom - h, w, h, 90, 90);
            p.CloseFigure();
            return p;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            int tw = ThumbWidth, barH = Math.Max(3, Height / 4);
            float f = max > min ? (float)(val - min) / (max - min) : 0f;
            float tx = f * (Width - tw);
            var bar = new RectangleF(tw / 2f, (Height - barH) / 2f, Math.Max(1, Width - tw), barH);
            Color Off(Color c) => Enabled ? c : Color.FromArgb(c.A, (c.R + 2 * 160) / 3, (c.G + 2 * 160) / 3, (c.B + 2 * 160) / 3);
            using (var path = RoundRect(bar, BorderRoundRectSize))
            {
                using (var b = new SolidBrush(Off(BarInnerColor))) g.FillPath(b, path);
                using (var p = new Pen(Off(BarOuterColor))) g.DrawPath(p, path);
                g.SetClip(new RectangleF(0, 0, tx + tw / 2f, Height));
                using (var b = new SolidBrush(Off(ElapsedInnerColor))) g.FillPath(b, path);
                using (var p = new Pen(Off(ElapsedOuterColor))) g.DrawPath(p, path);
                g.ResetClip();
            }
            using (var thumb = RoundRect(new RectangleF(tx, 1, tw - 1, Height - 3), ThumbRoundRectSize))
            using (var fill = new LinearGradientBrush(new Rectangle(0, 0, 1, Math.Max(2, Height)), Color.White, Off(Color.Silver), 90f))
            using (var pen = new Pen(Off(Focused ? ElapsedInnerColor : Color.DimGray)))
            {
                g.FillPath(fill, thumb);
                g.DrawPath(pen, thumb);
            }
        }

        protected override void OnEnabledChanged(EventArgs e) { base.OnEnabledChanged(e); Invalidate(); }
        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); Invalidate(); }
        protected override void OnLostFocus(EventArgs e) { base.OnLostFocus(e); Invalidate(); }
    }
}
