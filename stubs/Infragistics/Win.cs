// Stand-in for the Infragistics.Win core types (appearances, value lists, shared enums).
// Written for this project from the callers' use on System.Windows.Forms; not the vendor's code.
using System;
using System.Collections;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win
{
    public enum DefaultableBoolean { Default, True, False }
    public enum Alpha { Opaque, Transparent }
    public enum AlphaBlendMode { Optimized }
    public enum ButtonDisplayStyle { Always, OnMouseEnter }
    public enum EmbeddableElementDisplayStyle { Office2000 = 2, OfficeXP, System }
    public enum GradientStyle { Vertical = 2 }
    public enum HAlign { Left, Center, Right }
    public enum VAlign { Top, Middle, Bottom }
    public enum ShowInkButton { Always }
    public enum TextTrimming { None, EllipsisPath }
    public enum UIElementBorderStyle { Dashed, InsetSoft, Raised, Solid }
    public enum UIElementButtonStyle { Borderless = 1, Button, Button3D, FlatBorderless, VisualStudio2005DockingPaneHelperButton, WindowsXPClose }

    /// <summary>Font settings of an appearance; applied to the control's font.</summary>
    public class FontData
    {
        public string Name { get; set; }
        public float SizeInPoints { get; set; }
        public string BoldAsString { get; set; }
        public bool IsSet { get { return Name != null || SizeInPoints > 0 || BoldAsString != null; } }
        public Font ToFont(Font b)
        {
            if (!IsSet) return b;
            FontStyle s = b.Style;
            if (BoldAsString != null) s = BoldAsString == "True" ? s | FontStyle.Bold : s & ~FontStyle.Bold;
            return new Font(Name ?? b.Name, SizeInPoints > 0 ? SizeInPoints : b.SizeInPoints, s);
        }
    }

    /// <summary>Look of an element; colours, font and image are applied where WinForms has the like.</summary>
    public class Appearance
    {
        public Appearance() { FontData = new FontData(); }
        public Color BackColor { get; set; }
        /// <summary>
        /// BackColor2, BorderColor, BackGradientStyle, ThemedElementAlpha and the alignment and
        /// trimming settings are only stored in this stub, and nothing here draws with them, while
        /// the real Appearance renders gradients, borders and alignment from them.
        /// </summary>
        public Color BackColor2 { get; set; }
        public Color ForeColor { get; set; }
        public Color BorderColor { get; set; }
        public GradientStyle BackGradientStyle { get; set; }
        public FontData FontData { get; private set; }
        public object Image { get; set; }
        public Alpha ThemedElementAlpha { get; set; }
        public HAlign TextHAlign { get; set; }
        public VAlign TextVAlign { get; set; }
        public HAlign ImageHAlign { get; set; }
        public VAlign ImageVAlign { get; set; }
        public TextTrimming TextTrimming { get; set; }

        public void ApplyTo(Control c)
        {
            if (c == null) return;
            try { if (!BackColor.IsEmpty) c.BackColor = BackColor; } catch (ArgumentException) { }
            if (!ForeColor.IsEmpty) c.ForeColor = ForeColor;
            if (FontData.IsSet) c.Font = FontData.ToFont(c.Font);
        }
        public void ApplyTo(DataGridViewCellStyle s, Font b)
        {
            if (!BackColor.IsEmpty && BackColor.A == 255) s.BackColor = BackColor;
            if (!ForeColor.IsEmpty) s.ForeColor = ForeColor;
            if (FontData.IsSet) s.Font = FontData.ToFont(b);
        }
        public static Image ImageOf(Appearance a) { return a == null ? null : a.Image as Image; }
    }

    /// <summary>An entry of a value list or option set.</summary>
    public class ValueListItem
    {
        public object DataValue { get; set; }
        string text;
        public string DisplayText { get { return text ?? (DataValue == null ? "" : DataValue.ToString()); } set { text = value; } }
        public object Tag { get; set; }
        Appearance app;
        public Appearance Appearance { get { return app ?? (app = new Appearance()); } set { app = value; } }
        internal int index = -1;
        public int Index { get { return index; } }
        public override string ToString() { return DisplayText; }
    }

    public class ValueListItemsCollection : CollectionBase
    {
        internal event EventHandler Changed;
        public ValueListItem this[int i] { get { return (ValueListItem)List[i]; } }
        public ValueListItem Add(ValueListItem item) { List.Add(item); return item; }
        public int IndexOf(ValueListItem i) { return List.IndexOf(i); }
        protected override void OnInsertComplete(int index, object value) { Renumber(); }
        protected override void OnRemoveComplete(int index, object value) { Renumber(); }
        protected override void OnClearComplete() { Renumber(); }
        void Renumber() { for (int i = 0; i < Count; i++) this[i].index = i; if (Changed != null) Changed(this, EventArgs.Empty); }
    }
}

namespace Infragistics.Win.UltraWinMaskedEdit
{
    public enum MaskMode { Raw, IncludeLiterals }
}

namespace Infragistics.Win.UltraWinTabs
{
    public enum TabLayoutStyle { SingleRowFixed = 1, SingleRowSizeToFit }
    public enum TextOrientation { Horizontal, VerticalLeftFacing90 }
}
