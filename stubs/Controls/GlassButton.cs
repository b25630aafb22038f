// Stand-in for EnhancedGlassButton.GlassButton: a Button painted as a rounded glass shape with its Image in the middle.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace EnhancedGlassButton
{
    public class GlassButton : Button
    {
        public enum Direction { Left, Right }
        public enum SpecialSymbols { None, Custom }

        bool hover, pressed;
        ToolTip tip;
        string toolTipText = "";

        public GlassButton()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer |
                     ControlStyles.ResizeRedraw | ControlStyles.SupportsTransparentBackColor, true);
        }

        public Color AlternativeFocusBorderColor { get; set; } = Color.Black;
        // AlternativeForm: one side (AlternativeFormDirection) is a half circle, the other square.
        public bool AlternativeForm { get; set; }
        public Direction AlternativeFormDirection { get; set; }
        public bool AnimateGlow { get; set; }
        public int CornerRadius { get; set; } = 8;
        public Color InnerBorderColor { get; set; } = Color.Black;
        public Color OuterBorderColor { get; set; } = Color.White;
        public SpecialSymbols SpecialSymbol { get; set; }
        public string ToolTipText
        {
            get => toolTipText;
            set { toolTipText = value ?? ""; (tip ??= new ToolTip()).SetToolTip(this, toolTipText); }
        }

        GraphicsPath Shape(RectangleF r)
        {
            var p = new GraphicsPath();
            float d = r.Height;
            if (AlternativeForm && AlternativeFormDirection == Direction.Left)
            {
                p.AddArc(r.X, r.Y, d, d, 90, 180);
                p.AddLine(r.X + d / 2, r.Y, r.Right, r.Y);
                p.AddLine(r.Right, r.Bottom, r.X + d / 2, r.Bottom);
            }
            else if (AlternativeForm)
            {
                p.AddLine(r.X, r.Y, r.Right - d / 2, r.Y);
                p.AddArc(r.Right - d, r.Y, d, d, 270, 180);
                p.AddLine(r.Right - d / 2, r.Bottom, r.X, r.Bottom);
            }
            else
            {
                float c = Math.Min(2 * CornerRadius, Math.Min(r.Width, r.Height));
                if (c < 1) p.AddRectangle(r);
                else
                {
                    p.AddArc(r.X, r.Y, c, c, 180, 90);
                    p.AddArc(r.Right - c, r.Y, c, c, 270, 90);
                    p.AddArc(r.Right - c, r.Bottom - c, c, c, 0, 90);
                    p.AddArc(r.X, r.Bottom - c, c, c, 90, 90);
                }
            }
            p.CloseFigure();
            return p;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            var g = e.Graphics;
            Color under = SystemColors.Control;
            for (Control c = Parent; c != null; c = c.Parent)
                if (c.BackColor.A == 255) { under = c.BackColor; break; }
            g.Clear(under);
            g.SmoothingMode = SmoothingMode.AntiAlias;
            var r = new RectangleF(0.5f, 0.5f, Width - 2, Height - 2);
            Color back = pressed ? ControlPaint.Dark(BackColor) : hover && AnimateGlow ? ControlPaint.Light(BackColor) : BackColor;
            if (!Enabled) back = ControlPaint.LightLight(back);
            using (var shape = Shape(r))
            {
                using (var b = new SolidBrush(back)) g.FillPath(b, shape);
                g.SetClip(new RectangleF(0, 0, Width, Height / 2f));
                using (var b = new SolidBrush(Color.FromArgb(60, Color.White))) g.FillPath(b, shape);
                g.ResetClip();
                using (var p = new Pen(Focused && ShowFocusCues ? AlternativeFocusBorderColor : OuterBorderColor)) g.DrawPath(p, shape);
                using (var inner = Shape(RectangleF.Inflate(r, -1.5f, -1.5f)))
                using (var p = new Pen(InnerBorderColor)) g.DrawPath(p, inner);
            }
            if (Image != null)
            {
                var at = new Point((Width - Image.Width) / 2, (Height - Image.Height) / 2);
                if (Enabled) g.DrawImage(Image, at.X, at.Y, Image.Width, Image.Height);
                else ControlPaint.DrawImageDisabled(g, Image, at.X, at.Y, back);
            }
            else TextRenderer.DrawText(g, Text, Font, ClientRectangle, ForeColor);
        }

        protected override void OnMouseEnter(EventArgs e) { hover = true; base.OnMouseEnter(e); Invalidate(); }
        protected override void OnMouseLeave(EventArgs e) { hover = false; base.OnMouseLeave(e); Invalidate(); }
        protected override void OnMouseDown(MouseEventArgs e) { pressed = e.Button == MouseButtons.Left; base.OnMouseDown(e); Invalidate(); }
        protected override void OnMouseUp(MouseEventArgs e) { pressed = false; base.OnMouseUp(e); Invalidate(); }
        protected override void OnEnabledChanged(EventArgs e) { base.OnEnabledChanged(e); Invalidate(); }

        protected override void Dispose(bool disposing)
        {
            if (disposing) tip?.Dispose();
            base.Dispose(disposing);
        }
    }
}
