// Stand-in for Infragistics.Win.UltraWinEditors (numeric/currency editors, option set) and
// Infragistics.Win.UltraWinSchedule (calendar combo).
// Written for this project from the callers' use on System.Windows.Forms; not the vendor's code.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinMaskedEdit;

namespace Infragistics.Win.UltraWinEditors
{
    public enum NumericType { Integer, Double, Decimal }

    /// <summary>Text box holding a number: Value takes numbers or numeric text and gives back a number.</summary>
    public class UltraNumericEditorBase : TextBox, ISupportInitialize
    {
        object value;
        bool setting;
        protected UltraNumericEditorBase() { TextAlign = HorizontalAlignment.Right; }
        public void BeginInit() { }
        public void EndInit() { if (value == null) Value = 0; }

        public new UIElementBorderStyle BorderStyle { get; set; }
        public Appearance Appearance { get { return app; } set { app = value; if (value != null) value.ApplyTo(this); } }
        Appearance app;
        public UIElementButtonStyle ButtonStyle { get; set; }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        /// <summary>
        /// No spin buttons are drawn whatever SpinButtonDisplayStyle holds, since this is a plain
        /// TextBox; the Infragistics numeric editor shows them when asked to.
        /// </summary>
        public ButtonDisplayStyle SpinButtonDisplayStyle { get; set; }
        public AlphaBlendMode AlphaBlendMode { get; set; }
        public ShowInkButton ShowInkButton { get; set; }
        public MaskMode MaskDisplayMode { get; set; }
        public char PromptChar { get; set; }
        /// <summary>
        /// MaskInput and MaskDisplayMode are kept, but no mask governs typing here: keys are only
        /// filtered to digits and a few symbols, and UltraNumericEditor reads MaskInput just for
        /// the number of places after the dot, whereas the Infragistics editors hold input to the
        /// mask.
        /// </summary>
        public string MaskInput { get; set; }
        public string FormatString { get; set; }
        public string NullText { get; set; }
        /// <summary>
        /// MinValue and MaxValue are stored but never checked, so any number is taken; the
        /// Infragistics numeric editor keeps its value within them.
        /// </summary>
        public object MinValue { get; set; }
        public object MaxValue { get; set; }
        public bool AlwaysInEditMode { get; set; }
        public bool FlatMode { get; set; }

        public event EventHandler ValueChanged;

        internal virtual object Convert(decimal d) { return d; }
        internal virtual string Show(object v)
        {
            IFormattable f = v as IFormattable;
            return f != null && !string.IsNullOrEmpty(FormatString) ? f.ToString(FormatString, null) : System.Convert.ToString(v, CultureInfo.CurrentCulture);
        }
        static bool TryParse(object v, out decimal d)
        {
            d = 0;
            if (v == null || v is DBNull) return true;
            if (v is IConvertible && !(v is string)) { try { d = System.Convert.ToDecimal(v, CultureInfo.CurrentCulture); return true; } catch (Exception) { return false; } }
            string s = v.ToString().Trim();
            NumberFormatInfo n = NumberFormatInfo.CurrentInfo;
            s = s.Replace("$", "");
            s = s.Replace(n.CurrencySymbol, "").Replace(n.PercentSymbol, "").Replace(n.NumberGroupSeparator, "").Trim();
            if (s.Length == 0) return true;
            if (s.StartsWith("(") && s.EndsWith(")")) s = "-" + s.Substring(1, s.Length - 2);
            return decimal.TryParse(s, NumberStyles.Float, CultureInfo.CurrentCulture, out d)
                || decimal.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out d);
        }

        /// <summary>The number shown; VB assigns numbers, numeric text or dates' parts alike.</summary>
        [Browsable(false)]
        public object Value
        {
            get { if (!setting) { decimal d; if (TryParse(base.Text, out d)) value = Convert(d); } return value ?? Convert(0m); }
            set
            {
                decimal d;
                if (!TryParse(value, out d)) throw new ArgumentException("Not a number: " + value);
                object nv = Convert(d);
                bool changed = !Equals(nv, this.value);
                this.value = nv;
                setting = true;
                try { base.Text = Show(nv); } finally { setting = false; }
                if (changed && ValueChanged != null) ValueChanged(this, EventArgs.Empty);
            }
        }
        public override string Text { get { return base.Text; } set { decimal d; if (TryParse(value, out d)) Value = value; else base.Text = value; } }
        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (setting) return;
            decimal d;
            if (TryParse(base.Text, out d)) { object nv = Convert(d); if (!Equals(nv, value)) { value = nv; if (ValueChanged != null) ValueChanged(this, EventArgs.Empty); } }
        }
        protected override void OnLeave(EventArgs e) { base.OnLeave(e); setting = true; try { base.Text = Show(Value); } finally { setting = false; } }
        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            char c = e.KeyChar;
            if (!char.IsControl(c) && !char.IsDigit(c) && "-.,$%()".IndexOf(c) < 0) e.Handled = true;
            base.OnKeyPress(e);
        }
    }

    public class UltraCurrencyEditor : UltraNumericEditorBase
    {
        public UltraCurrencyEditor() { Value = 0m; }
        internal override string Show(object v) { return string.IsNullOrEmpty(FormatString) ? ((decimal)v).ToString("0.00", CultureInfo.CurrentCulture) : base.Show(v); }
    }

    public class UltraNumericEditor : UltraNumericEditorBase
    {
        public UltraNumericEditor() { Value = 0; }
        NumericType type;
        public NumericType NumericType { get { return type; } set { type = value; Value = Value; } }
        internal override object Convert(decimal d)
        {
            switch (type)
            {
                case NumericType.Double: return (double)d;
                case NumericType.Decimal: return d;
                default: return (int)Math.Round(d);
            }
        }
        internal override string Show(object v)
        {
            if (!string.IsNullOrEmpty(FormatString) || type == NumericType.Integer || string.IsNullOrEmpty(MaskInput)) return base.Show(v);
            int dot = MaskInput.IndexOf('.'), places = 0;
            if (dot >= 0) while (dot + 1 + places < MaskInput.Length && MaskInput[dot + 1 + places] == 'n') places++;
            return System.Convert.ToDecimal(v).ToString("0." + new string('0', places)).TrimEnd('.');
        }
    }

    /// <summary>Radio buttons, one per item; Value is the checked item's DataValue.</summary>
    public class UltraOptionSet : Panel, ISupportInitialize
    {
        readonly ValueListItemsCollection items = new ValueListItemsCollection();
        int checkedIndex = -1;
        bool init;
        public UltraOptionSet() { items.Changed += (s, e) => Build(); ItemSpacingVertical = 2; }
        public void BeginInit() { init = true; }
        public void EndInit() { init = false; Build(); }

        public ValueListItemsCollection Items { get { return items; } }
        public new UIElementBorderStyle BorderStyle { get; set; }
        public Appearance Appearance { get { return app; } set { app = value; if (value != null) value.ApplyTo(this); } }
        Appearance app;
        public Appearance ItemAppearance { get; set; }
        public Point ItemOrigin { get; set; }
        public int ItemSpacingVertical { get; set; }
        public int ItemSpacingHorizontal { get; set; }
        public int TextIndentation { get; set; }

        public event EventHandler ValueChanged;

        public int CheckedIndex
        {
            get { return checkedIndex; }
            set
            {
                if (value < -1 || (value >= items.Count && !init)) value = -1;
                if (value == checkedIndex) return;
                checkedIndex = value;
                for (int i = 0; i < Controls.Count; i++) ((RadioButton)Controls[i]).Checked = i == value;
                if (ValueChanged != null && !init) ValueChanged(this, EventArgs.Empty);
            }
        }
        public ValueListItem CheckedItem { get { return checkedIndex >= 0 && checkedIndex < items.Count ? items[checkedIndex] : null; } set { CheckedIndex = value == null ? -1 : items.IndexOf(value); } }
        public object Value
        {
            get { ValueListItem i = CheckedItem; return i == null ? null : i.DataValue; }
            set
            {
                for (int i = 0; i < items.Count; i++)
                    if (Equals(items[i].DataValue, value) || (value != null && items[i].DataValue != null && items[i].DataValue.ToString() == value.ToString())) { CheckedIndex = i; return; }
                CheckedIndex = -1;
            }
        }
        public override string Text
        {
            get { ValueListItem i = CheckedItem; return i == null ? "" : i.DisplayText; }
            set
            {
                for (int i = 0; i < items.Count; i++) if (string.Equals(items[i].DisplayText, value, StringComparison.OrdinalIgnoreCase)) { CheckedIndex = i; return; }
                if (!init) CheckedIndex = -1;
            }
        }

        void Build()
        {
            if (init) return;
            SuspendLayout();
            Controls.Clear();
            int x = ItemOrigin.X, y = ItemOrigin.Y, colW = 0;
            for (int i = 0; i < items.Count; i++)
            {
                RadioButton r = new RadioButton { Text = items[i].DisplayText, AutoSize = true, Tag = i, Checked = i == checkedIndex, BackColor = Color.Transparent };
                if (ItemAppearance != null && !ItemAppearance.ForeColor.IsEmpty) r.ForeColor = ItemAppearance.ForeColor;
                r.Font = ItemAppearance == null ? Font : ItemAppearance.FontData.ToFont(Font); // the items' font, else the set's own
                Size s = new Size(r.GetPreferredSize(Size.Empty).Width, r.Font.Height); // a row as high as its text
                r.AutoSize = false; r.Size = s;
                if (y > ItemOrigin.Y && y + s.Height > Height) { x += colW + ItemSpacingHorizontal + 4; y = ItemOrigin.Y; colW = 0; }
                r.Location = new Point(x, y);
                y += s.Height + ItemSpacingVertical;
                colW = Math.Max(colW, s.Width);
                r.CheckedChanged += (s2, e) => { RadioButton b = (RadioButton)s2; if (b.Checked) CheckedIndex = (int)b.Tag; };
                Controls.Add(r);
            }
            ResumeLayout();
        }
    }
}

namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
{
    public class DateButton
    {
        public string Caption { get; set; }
    }
}

namespace Infragistics.Win.UltraWinSchedule
{
    using Infragistics.Win.UltraWinSchedule.CalendarCombo;

    /// <summary>Date picker whose Value also takes date text.</summary>
    public class UltraCalendarCombo : DateTimePicker, ISupportInitialize
    {
        public UltraCalendarCombo() { Format = DateTimePickerFormat.Short; DateButtons = new System.Collections.Generic.List<DateButton>(); }
        public void BeginInit() { }
        public void EndInit() { }
        /// <summary>
        /// The date buttons are kept in a list but nothing is shown for them; the Infragistics
        /// calendar combo draws them in its drop-down.
        /// </summary>
        public System.Collections.Generic.List<DateButton> DateButtons { get; private set; }
        public int NonAutoSizeHeight { get; set; }
        public new object Value
        {
            get { return base.Value; }
            set
            {
                // Null or DBNull becomes today's date in this stub, since DateTimePicker always
                // holds a date; the Infragistics calendar combo can hold no date at all.
                DateTime d = value == null || value is DBNull ? DateTime.Today : value is DateTime ? (DateTime)value : DateTime.Parse(value.ToString(), CultureInfo.CurrentCulture);
                if (d < MinDate) d = MinDate; if (d > MaxDate) d = MaxDate;
                base.Value = d;
            }
        }
    }
}
