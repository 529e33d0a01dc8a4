// Stand-in for the outside CButtonLib library (CButton, cBlendItems, DesignerRectTracker), which no registry serves.
// Written from its callers in ZalteVio, GridButtons and Scheduler2, with only the members they use: a button control
// that paints its shape (rectangle with rounded corners) filled solid or with a colour blend, its image, side image
// and text; it lightens while hovered, darkens while pressed, and raises ClickButtonArea when a left click is released
// inside its shape, besides the usual mouse events.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace CButtonLib
{
    public class CButton : Control
    {
        public enum eFillType { Solid, Gradient, GradientLinear }
        public enum eShape { Rectangle }

        private cBlendItems colorFillBlend = new cBlendItems(new[] { Color.White, Color.LightGray }, new[] { 0f, 1f });
        private Color colorFillSolid = SystemColors.Control;
        private eFillType fillType = eFillType.Solid;
        private LinearGradientMode fillTypeLinear = LinearGradientMode.Vertical;
        private eShape shape = eShape.Rectangle;
        private Image image, sideImage;
        private ContentAlignment imageAlign = ContentAlignment.MiddleCenter, sideImageAlign = ContentAlignment.MiddleLeft,
            textAlign = ContentAlignment.MiddleCenter;
        private Size imageSize = new Size(16, 16), sideImageSize = new Size(48, 48);
        private TextImageRelation textImageRelation = TextImageRelation.Overlay;
        private Padding textMargin;
        private bool hovered, pressed;

        public event EventHandler ClickButtonArea;

        public CButton()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint |
                     ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
            Corners = new CornersProperty(Invalidate);
            FocalPoints = new cFocalPoints();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public CornersProperty Corners { get; }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public cFocalPoints FocalPoints { get; }
        public DesignerRectTracker CenterPtTracker { get; set; } = new DesignerRectTracker();
        public DesignerRectTracker FocusPtTracker { get; set; } = new DesignerRectTracker();
        public int DimFactorClick { get; set; } = -2;
        public int DimFactorHover { get; set; } = 2;
        public int ImageIndex { get; set; } = -1;

        public cBlendItems ColorFillBlend { get => colorFillBlend; set { colorFillBlend = value; Invalidate(); } }
        public Color ColorFillSolid { get => colorFillSolid; set { colorFillSolid = value; Invalidate(); } }
        public eFillType FillType { get => fillType; set { fillType = value; Invalidate(); } }
        public LinearGradientMode FillTypeLinear { get => fillTypeLinear; set { fillTypeLinear = value; Invalidate(); } }
        public eShape Shape { get => shape; set { shape = value; Invalidate(); } }
        public Image Image { get => image; set { image = value; Invalidate(); } }
        public ContentAlignment ImageAlign { get => imageAlign; set { imageAlign = value; Invalidate(); } }
        public Size ImageSize { get => imageSize; set { imageSize = value; Invalidate(); } }
        public Image SideImage { get => sideImage; set { sideImage = value; Invalidate(); } }
        public ContentAlignment SideImageAlign { get => sideImageAlign; set { sideImageAlign = value; Invalidate(); } }
        public Size SideImageSize { get => sideImageSize; set { sideImageSize = value; Invalidate(); } }
        public ContentAlignment TextAlign { get => textAlign; set { textAlign = value; Invalidate(); } }
        public TextImageRelation TextImageRelation { get => textImageRelation; set { textImageRelation = value; Invalidate(); } }
        public Padding TextMargin { get => textMargin; set { textMargin = value; Invalidate(); } }

        protected override void OnTextChanged(EventArgs e) { Invalidate(); base.OnTextChanged(e); }

        protected override void OnMouseEnter(EventArgs e) { hovered = true; Invalidate(); base.OnMouseEnter(e); }

        protected override void OnMouseLeave(EventArgs e) { hovered = false; pressed = false; Invalidate(); base.OnMouseLeave(e); }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Left) { pressed = true; Invalidate(); }
            base.OnMouseDown(e);
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            bool click = pressed && e.Button == MouseButtons.Left;
            pressed = false;
            Invalidate();
            base.OnMouseUp(e);
            if (click)
                using (GraphicsPath path = ShapePath())
                    if (path.IsVisible(e.Location)) ClickButtonArea?.Invoke(this, EventArgs.Empty);
        }

        // The outline: a rectangle whose corners are rounded by the Corners radii.
        private GraphicsPath ShapePath()
        {
            var r = new Rectangle(0, 0, Math.Max(Width - 1, 1), Math.Max(Height - 1, 1));
            int max = Math.Min(r.Width, r.Height) / 2;
            int ul = Math.Min(Math.Max((int)Corners.UpperLeft, 0), max), ur = Math.Min(Math.Max((int)Corners.UpperRight, 0), max);
            int lr = Math.Min(Math.Max((int)Corners.LowerRight, 0), max), ll = Math.Min(Math.Max((int)Corners.LowerLeft, 0), max);
            var p = new GraphicsPath();
            if (ul > 0) p.AddArc(r.X, r.Y, ul * 2, ul * 2, 180, 90); else p.AddLine(r.X, r.Y, r.X, r.Y);
            if (ur > 0) p.AddArc(r.Right - ur * 2, r.Y, ur * 2, ur * 2, 270, 90); else p.AddLine(r.Right, r.Y, r.Right, r.Y);
            if (lr > 0) p.AddArc(r.Right - lr * 2, r.Bottom - lr * 2, lr * 2, lr * 2, 0, 90); else p.AddLine(r.Right, r.Bottom, r.Right, r.Bottom);
            if (ll > 0) p.AddArc(r.X, r.Bottom - ll * 2, ll * 2, ll * 2, 90, 90); else p.AddLine(r.X, r.Bottom, r.X, r.Bottom);
            p.CloseFigure();
            return p;
        }

        // While hovered or pressed, every fill colour's red, green and blue move by ten steps a unit of the dim factor.
        private Color Dim(Color c)
        {
            int f = (pressed ? DimFactorClick : hovered ? DimFactorHover : 0) * 10;
            if (f == 0 || c.A == 0) return c;
            return Color.FromArgb(c.A, Clamp(c.R + f), Clamp(c.G + f), Clamp(c.B + f));
        }

        private static int Clamp(int v) => Math.Min(255, Math.Max(0, v));

        // Gradient and GradientLinear both blend the ColorFillBlend colours along FillTypeLinear (top to bottom when
        // Vertical), as GridButton describes its fill.
        private Brush FillBrush()
        {
            cBlendItems b = colorFillBlend;
            bool blendOk = b != null && b.iColor != null && b.iPoint != null && b.iColor.Length >= 2 && b.iColor.Length == b.iPoint.Length;
            if (fillType == eFillType.Solid || !blendOk || Width < 2 || Height < 2)
                return new SolidBrush(Dim(colorFillSolid));
            var blend = new ColorBlend { Colors = Array.ConvertAll(b.iColor, Dim), Positions = (float[])b.iPoint.Clone() };
            return new LinearGradientBrush(ClientRectangle, blend.Colors[0], blend.Colors[blend.Colors.Length - 1], fillTypeLinear) { InterpolationColors = blend };
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            using (GraphicsPath path = ShapePath())
            using (Brush brush = FillBrush())
                g.FillPath(brush, path);
            Rectangle inner = Rectangle.FromLTRB(textMargin.Left, textMargin.Top, Width - textMargin.Right, Height - textMargin.Bottom);
            if (sideImage != null) g.DrawImage(sideImage, Align(ClientRectangle, sideImageSize, sideImageAlign));
            Rectangle textRect = inner;
            if (image != null)
            {
                Rectangle ir = Align(inner, imageSize, imageAlign);
                g.DrawImage(image, ir);
                if (textImageRelation == TextImageRelation.ImageBeforeText) textRect = Rectangle.FromLTRB(ir.Right, inner.Top, inner.Right, inner.Bottom);
                else if (textImageRelation == TextImageRelation.TextBeforeImage) textRect = Rectangle.FromLTRB(inner.Left, inner.Top, ir.Left, inner.Bottom);
                else if (textImageRelation == TextImageRelation.ImageAboveText) textRect = Rectangle.FromLTRB(inner.Left, ir.Bottom, inner.Right, inner.Bottom);
                else if (textImageRelation == TextImageRelation.TextAboveImage) textRect = Rectangle.FromLTRB(inner.Left, inner.Top, inner.Right, ir.Top);
            }
            TextRenderer.DrawText(g, Text, Font, textRect, Enabled ? ForeColor : SystemColors.GrayText, TextFlags(textAlign));
        }

        private static Rectangle Align(Rectangle r, Size s, ContentAlignment a)
        {
            int x = r.Left, y = r.Top;
            if ((a & (ContentAlignment.TopCenter | ContentAlignment.MiddleCenter | ContentAlignment.BottomCenter)) != 0) x = r.Left + (r.Width - s.Width) / 2;
            if ((a & (ContentAlignment.TopRight | ContentAlignment.MiddleRight | ContentAlignment.BottomRight)) != 0) x = r.Right - s.Width;
            if ((a & (ContentAlignment.MiddleLeft | ContentAlignment.MiddleCenter | ContentAlignment.MiddleRight)) != 0) y = r.Top + (r.Height - s.Height) / 2;
            if ((a & (ContentAlignment.BottomLeft | ContentAlignment.BottomCenter | ContentAlignment.BottomRight)) != 0) y = r.Bottom - s.Height;
            return new Rectangle(new Point(x, y), s);
        }

        private static TextFormatFlags TextFlags(ContentAlignment a)
        {
            TextFormatFlags f = TextFormatFlags.WordBreak;
            if ((a & (ContentAlignment.TopCenter | ContentAlignment.MiddleCenter | ContentAlignment.BottomCenter)) != 0) f |= TextFormatFlags.HorizontalCenter;
            if ((a & (ContentAlignment.TopRight | ContentAlignment.MiddleRight | ContentAlignment.BottomRight)) != 0) f |= TextFormatFlags.Right;
            if ((a & (ContentAlignment.MiddleLeft | ContentAlignment.MiddleCenter | ContentAlignment.MiddleRight)) != 0) f |= TextFormatFlags.VerticalCenter;
            if ((a & (ContentAlignment.BottomLeft | ContentAlignment.BottomCenter | ContentAlignment.BottomRight)) != 0) f |= TextFormatFlags.Bottom;
            return f;
        }
    }

    // The colours of a blend and their positions (0 to 1).
    [Serializable]
    public class cBlendItems
    {
        public Color[] iColor;
        public float[] iPoint;

        public cBlendItems() { }

        public cBlendItems(Color[] color, float[] pt)
        {
            iColor = color;
            iPoint = pt;
        }
    }

    // The corner radii. All sets the four at once and reads -1 when they differ.
    public class CornersProperty
    {
        private readonly Action changed;
        private short upperLeft, upperRight, lowerLeft, lowerRight;

        internal CornersProperty(Action changed) { this.changed = changed; }

        public short All
        {
            get => upperLeft == upperRight && upperLeft == lowerLeft && upperLeft == lowerRight ? upperLeft : (short)-1;
            set { if (value >= 0) { upperLeft = upperRight = lowerLeft = lowerRight = value; changed(); } }
        }
        public short UpperLeft { get => upperLeft; set { upperLeft = value; changed(); } }
        public short UpperRight { get => upperRight; set { upperRight = value; changed(); } }
        public short LowerLeft { get => lowerLeft; set { lowerLeft = value; changed(); } }
        public short LowerRight { get => lowerRight; set { lowerRight = value; changed(); } }
    }

    // The centre and focus points the designer places for a path blend, as fractions of the width and height; stored only.
    public class cFocalPoints
    {
        public float CenterPtX { get; set; } = 0.5f;
        public float CenterPtY { get; set; } = 0.5f;
        public float FocusPtX { get; set; }
        public float FocusPtY { get; set; }
    }

    // The designer's handle for dragging a focal point; the program only stores it. Its rectangle comes from the
    // form's .resx (a binary-serialised System.Drawing.RectangleF, which has no TypeConverter).
    [Serializable]
    public class DesignerRectTracker
    {
        public bool IsActive { get; set; }
        public RectangleF TrackerRectangle { get; set; }
    }
}
