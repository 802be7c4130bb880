// Stand-in for the Infragistics.Win core types (appearances, value lists, shared enums).
// Written for this project from the callers' use on System.Windows.Forms; not the vendor's code.
using System;
using System.Collections;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win
{
    public enum DefaultableBoolean { Default, True, False }
    public enum Alpha { Default, Opaque, Transparent, UseAlphaLevel }
    public enum AlphaBlendMode { Default, Optimized, Standard, Disabled }
    public enum ButtonDisplayStyle { Always, Never, OnMouseEnter, OnMouseHover }
    public enum EmbeddableElementDisplayStyle { Default, Standard, Office2000, OfficeXP, System, WindowsXPCommandButton }
    public enum GradientStyle { Default, None, Vertical, Horizontal }
    public enum HAlign { Default, Left, Center, Right }
    public enum VAlign { Default, Top, Middle, Bottom }
    public enum ShowInkButton { Default, Always, Never, WhenInkAvailable }
    public enum TextTrimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }
    public enum UIElementBorderStyle { Default, None, Dashed, Dotted, Inset, InsetSoft, Raised, RaisedSoft, Rounded1, Rounded4, Solid, TwoColor, WindowsVista, Etched }
    public enum UIElementButtonStyle { Default, Borderless, Button, Button3D, Flat, FlatBorderless, VisualStudio2005DockingPaneHelperButton, WindowsXPClose, WindowsXPCommandButton }

    /// <summary>Font settings of an appearance; applied to the control's font.</summary>
    public class FontData
    {
        public string Name { get; set; }
        public float SizeInPoints { get; set; }
        public string BoldAsString { get; set; }
        public string ItalicAsString { get; set; }
        public string UnderlineAsString { get; set; }
        public bool IsSet { get { return Name != null || SizeInPoints > 0 || BoldAsString != null || ItalicAsString != null || UnderlineAsString != null; } }
        public Font ToFont(Font b)
        {
            if (!IsSet) return b;
            FontStyle s = b.Style;
            if (BoldAsString != null) s = BoldAsString == "True" ? s | FontStyle.Bold : s & ~FontStyle.Bold;
            if (ItalicAsString != null) s = ItalicAsString == "True" ? s | FontStyle.Italic : s & ~FontStyle.Italic;
            if (UnderlineAsString != null) s = UnderlineAsString == "True" ? s | FontStyle.Underline : s & ~FontStyle.Underline;
            return new Font(Name ?? b.Name, SizeInPoints > 0 ? SizeInPoints : b.SizeInPoints, s);
        }
    }

    /// <summary>Look of an element; colours, font and image are applied where WinForms has the like.</summary>
    public class Appearance
    {
        public Appearance() { FontData = new FontData(); }
        public Color BackColor { get; set; }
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
        public static ContentAlignment Align(HAlign h, VAlign v)
        {
            int row = v == VAlign.Top ? 0 : v == VAlign.Bottom ? 2 : 1;
            int col = h == HAlign.Center ? 1 : h == HAlign.Right ? 2 : 0;
            return (ContentAlignment)(1 << (row * 4 + col));
        }
    }

    /// <summary>An entry of a value list or option set.</summary>
    public class ValueListItem
    {
        public ValueListItem() { }
        public ValueListItem(object dataValue) { DataValue = dataValue; }
        public ValueListItem(object dataValue, string displayText) { DataValue = dataValue; DisplayText = displayText; }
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
        public ValueListItem Add(object dataValue, string displayText) { return Add(new ValueListItem(dataValue, displayText)); }
        public ValueListItem Add(object dataValue) { return Add(new ValueListItem(dataValue)); }
        public void AddRange(ValueListItem[] items) { foreach (ValueListItem i in items) List.Add(i); }
        public int IndexOf(ValueListItem i) { return List.IndexOf(i); }
        protected override void OnInsertComplete(int index, object value) { Renumber(); }
        protected override void OnRemoveComplete(int index, object value) { Renumber(); }
        protected override void OnClearComplete() { Renumber(); }
        void Renumber() { for (int i = 0; i < Count; i++) this[i].index = i; if (Changed != null) Changed(this, EventArgs.Empty); }
    }
}

namespace Infragistics.Win.UltraWinMaskedEdit
{
    public enum MaskMode { Raw, IncludeLiterals, IncludePromptChars, IncludeBoth }
}

namespace Infragistics.Win.UltraWinTabs
{
    public enum TabLayoutStyle { SingleRowAutoSize, SingleRowFixed, SingleRowSizeToFit, SingleRowCompressed, MultiRowAutoSize, MultiRowFixed, MultiRowSizeToFit }
    public enum TextOrientation { Default, Horizontal, VerticalLeftFacing90, VerticalRightFacing270 }
}
