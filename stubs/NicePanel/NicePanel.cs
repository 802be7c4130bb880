// Stand-in for PureComponents.NicePanel: a panel with a painted caption header and optional footer.
// Written for this project from the callers' use on System.Windows.Forms; not the vendor's code.
// Style enums carry every value the forms name; fill styles are drawn as solid, horizontal,
// vertical or diagonal gradients according to their names.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace PureComponents.NicePanel
{
    /// <summary>
    /// Paints a header bar across the top and, when FooterVisible is set, a footer bar across the
    /// bottom, over the container fill. Each bar is as tall as its style's font height (13 without
    /// a font) plus a margin picked from the size name: 4 for small sizes, 14 for large ones, 8
    /// otherwise. Fill uses a gradient only when both colours are set and differ, at 45° for
    /// diagonal or slash style names, 0° for horizontal ones and 90° for the rest. The first layout
    /// sets the top padding to the highest top- or fill-docked child.
    /// </summary>
    public enum BorderStyle { None, Bevel, Beveled, Bit16, Curved, Docking, Double, FixedSingle, Flat, FlatThin, FullBorder, GradientIn, Inset, InsetSoft, Raised, RaisedAltFid, RaisedOuter, Rounded, Single, Solid, SolidFlat, Square, Standard, ThreeD, UsePanelColors, Windows2003, n3DHighlight }
    public enum CaptionAlign { Left, Center, Default, Far, Fill, Near, NearLeft, None, Normal }
    public enum ContainerImageSize { Original, Actual, Auto, AutoDefault, Automatic, Custom, Default, Icon, Image16, None, Normal, OriginalSize, Small, Stretch, Stretched, TitleArea }
    public enum FillStyle { Solid, B2T, BackwardDiagonal, BackwardSlash, CenterHorizontalTriangle, Centre, Custom, DarkVerticalGradient, DTBKwd, DiagonalBackward, DiagonalForward, DiagonalRight, FadeHorizontal, FadeVertical, Flat, ForwardBiasVertical, ForwardDiagonal, ForwardDiagonalLinear, ForwardSlash, FullMiddle, Glass, Gradiant, Gradient, Gradient100, Gradient80, GradientBackward, GradientForeward, GradientVertical, Gradient_BackwardDiagonal, Gradient_Diagnol, Gradient_DiagonalUp, Gradient_Horizontal, Gradient_Vertical, Gradient_VerticalCenter, Horizontal, HorizontalFading, HorizontalGradient, HorizontalLine, ItemContainer, LeftRight, LightVerticalGradient, LinearForwardDiagonal, LinearGradient, None, RadialEllipse, RadialGradient, RectangleGradient, ReverseStandardGradient, RightToLeftGradient, SolidColor, Solid_Fill, StandardGradient, Strip_Vertical_Right, TiledImage, TopBottom, TopDown, Vertical, VerticalFading, VerticalGradient, Vertical_Solid_Fill, VisualStudio2003, vg, vgb, vglr }
    public enum ImageClipArt { None, AcrobatDocuments, BlankImage, BoltCyan, Briefcase, Configuration_Tools, ContactInformation, Controls, Custom, Default, DriveDisk, Empty, Fence, Find, FunnelOut, IconPersons, ImageIcon35, MinimizePaletteGlyph, NewPast, NoClipArt, NoImage, NoneSelected, Nothing, Previous, ResultBrowser, Star1, Stars, System_Data_32, Truck, UserGroup, Users, Whiteboard, WindowsInfo, ivCorporation }
    public enum PanelHeaderSize { Normal, Bold, Default, Ex_Large, Extended, ExtraSmall, ExtremelySmall, Large, Medium, Short, SizeLarge, SizeNormal, Small, Standard, Thick, VeryLarge }
    public enum Shape { Rectangle, Azure, Cascade, Custom, Default, Flat, Generic, MoveTLRoundBR, None, Normal, RectangleStandard, Rectangular, Round, RoundRectangular, Rounded, RoundedRectangle, SharpCorner, SharpRectangle, Square, SquareCorners, Squared }

    public class HeaderImage
    {
        public Image Image { get; set; }
        public ImageClipArt ClipArt { get; set; }
    }
    public class ContainerImage
    {
        public Image Image { get; set; }
        public ImageClipArt ClipArt { get; set; }
        public ContentAlignment Alignment { get; set; }
        public ContainerImageSize Size { get; set; }
        public int Transparency { get; set; }
    }
    public class PanelHeaderStyle
    {
        public Color BackColor { get; set; }
        public Color FadeColor { get; set; }
        public Color ForeColor { get; set; }
        public Color ButtonColor { get; set; }
        public Color FlashBackColor { get; set; }
        public Color FlashFadeColor { get; set; }
        public Color FlashForeColor { get; set; }
        public FillStyle FillStyle { get; set; }
        public Font Font { get; set; }
        public PanelHeaderSize Size { get; set; }
    }
    public class ContainerStyle
    {
        public Color BackColor { get; set; }
        public Color BaseColor { get; set; }
        public Color BorderColor { get; set; }
        public Color FadeColor { get; set; }
        public Color ForeColor { get; set; }
        public Color FlashItemBackColor { get; set; }
        public Color FocusItemBackColor { get; set; }
        public BorderStyle BorderStyle { get; set; }
        public CaptionAlign CaptionAlign { get; set; }
        public FillStyle FillStyle { get; set; }
        public Font Font { get; set; }
        public Shape Shape { get; set; }
    }
    public class PanelStyle
    {
        public PanelStyle() { HeaderStyle = new PanelHeaderStyle(); FooterStyle = new PanelHeaderStyle(); ContainerStyle = new ContainerStyle(); }
        public PanelHeaderStyle HeaderStyle { get; set; }
        public PanelHeaderStyle FooterStyle { get; set; }
        public ContainerStyle ContainerStyle { get; set; }
    }

    public class NicePanel : Panel, ISupportInitialize
    {
        PanelStyle style = new PanelStyle();
        string header, footer; bool footerVisible;
        public NicePanel()
        {
            HeaderImage = new HeaderImage(); FooterImage = new HeaderImage(); ContainerImage = new ContainerImage();
            SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint, true);
        }
        public void BeginInit() { }
        public void EndInit() { }
        public PanelStyle Style { get { return style; } set { style = value ?? new PanelStyle(); Invalidate(); } }
        public string HeaderText { get { return header; } set { header = value; Invalidate(); } }
        public string FooterText { get { return footer; } set { footer = value; Invalidate(); } }
        public bool FooterVisible { get { return footerVisible; } set { footerVisible = value; Invalidate(); } }
        public HeaderImage HeaderImage { get; set; }
        public HeaderImage FooterImage { get; set; }
        public ContainerImage ContainerImage { get; set; }
        public bool Resizable { get; set; }
        public int OriginalHeight { get; set; }
        public bool OriginalFooterVisible { get; set; }
        public bool IsExpanded { get; set; }
        public bool ContextMenuButton { get; set; }
        public bool CollapseButton { get; set; }

        static int HeightOf(PanelHeaderStyle s)
        {
            string n = s.Size.ToString();
            int font = s.Font != null ? s.Font.Height : 13;
            return font + (n.Contains("Small") || n == "Short" ? 4 : n.Contains("Large") || n == "Thick" || n == "Extended" ? 14 : 8);
        }
        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            // Mono takes the caption of a fixed-border form without a control box out of the client size
            // the designer gave it; a panel filling such a form gives the form that size back.
            Form f = Parent as Form;
            if (f != null && Dock == DockStyle.Fill && f.FormBorderStyle == FormBorderStyle.FixedSingle) f.ClientSize = Size;
        }
        bool placed;
        protected override void OnLayout(LayoutEventArgs e)
        {
            // Some designers put a top spacer under the caption, others start the docked children below
            // it; the first layout keeps whatever room the designer left above them.
            if (!placed)
            {
                placed = true;
                int top = Height;
                foreach (Control c in Controls) if (c.Dock == DockStyle.Top || c.Dock == DockStyle.Fill) top = Math.Min(top, c.Top);
                if (top < Height) Padding = new Padding(0, top, 0, 0);
            }
            base.OnLayout(e);
        }

        static void Fill(Graphics g, Rectangle r, Color a, Color b, FillStyle f)
        {
            if (r.Width <= 0 || r.Height <= 0) return;
            if (a.IsEmpty) return;
            string n = f.ToString();
            if (b.IsEmpty || a == b || n.StartsWith("Solid") || n == "Flat" || n == "None" || n == "Custom" || n == "TiledImage")
            {
                using (Brush br = new SolidBrush(a)) g.FillRectangle(br, r);
                return;
            }
            float angle = n.Contains("Diag") || n.Contains("Slash") ? 45f : n.Contains("Horizontal") || n == "LeftRight" || n.StartsWith("RightToLeft") ? 0f : 90f;
            using (Brush br = new LinearGradientBrush(r, a, b, angle)) g.FillRectangle(br, r);
        }

        protected override void OnPaintBackground(PaintEventArgs e)
        {
            base.OnPaintBackground(e);
            ContainerStyle c = style.ContainerStyle;
            Fill(e.Graphics, ClientRectangle, c.BackColor.IsEmpty || c.BackColor.A == 0 ? BackColor : c.BackColor, c.FadeColor, c.FillStyle);
            Image img = ContainerImage.Image;
            if (img != null)
            {
                Rectangle d = DisplayRectangle;
                int col = (int)Math.Log((double)ContainerImage.Alignment, 2) % 4, row = (int)Math.Log((double)ContainerImage.Alignment, 2) / 4;
                e.Graphics.DrawImage(img, d.X + (d.Width - img.Width) * col / 2, d.Y + (d.Height - img.Height) * row / 2, img.Width, img.Height);
            }
        }

        void Bar(Graphics g, Rectangle r, PanelHeaderStyle s, HeaderImage image, string text)
        {
            Fill(g, r, s.BackColor, s.FadeColor, s.FillStyle);
            int x = r.X + 4;
            if (image.Image != null) { int h = Math.Min(image.Image.Height, r.Height - 2); g.DrawImage(image.Image, x, r.Y + (r.Height - h) / 2, h * image.Image.Width / Math.Max(1, image.Image.Height), h); x += h + 4; }
            TextFormatFlags f = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | TextFormatFlags.NoPrefix;
            if (style.ContainerStyle.CaptionAlign == CaptionAlign.Center) f |= TextFormatFlags.HorizontalCenter;
            TextRenderer.DrawText(g, text ?? "", s.Font ?? Font, new Rectangle(x, r.Y, r.Right - x - 4, r.Height), s.ForeColor.IsEmpty ? ForeColor : s.ForeColor, f);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            // The caption bars are drawn over the top and bottom of the client area; the children keep
            // the area the designer laid them out in (a spacer or the room above them shows the caption).
            int top = HeightOf(style.HeaderStyle), bottom = HeightOf(style.FooterStyle);
            Bar(g, new Rectangle(0, 0, Width, top), style.HeaderStyle, HeaderImage, header);
            if (footerVisible) Bar(g, new Rectangle(0, Height - bottom, Width, bottom), style.FooterStyle, FooterImage, footer);
            ContainerStyle c = style.ContainerStyle;
            if (c.BorderStyle != global::PureComponents.NicePanel.BorderStyle.None)
                using (Pen p = new Pen(c.BorderColor.IsEmpty ? SystemColors.ControlDark : c.BorderColor)) g.DrawRectangle(p, 0, 0, Width - 1, Height - 1);
        }
    }
}
