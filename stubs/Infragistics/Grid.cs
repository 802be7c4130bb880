// Stand-in for Infragistics.Win.UltraWinGrid (UltraGrid, UltraCombo and their layout objects).
// Written for this project from the callers' use on System.Windows.Forms; not the vendor's code.
// The rows are read straight from the bound DataView, so Rows/Selected/Cells work whether or not
// the control is on screen; UltraGrid shows them through DataGridView, UltraCombo through ComboBox.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;

namespace Infragistics.Win.UltraWinGrid
{
    public enum AllowAddNew { Default, No, Yes }
    public enum CellClickAction { Default, RowSelect, EditAndSelectText }
    public enum ColumnAutoSizeMode { Default, AllRowsInBand = 4 }
    public enum HeaderClickAction { Default, SortSingle, SortMulti }
    public enum ScrollBounds { ScrollToLastItem, ScrollToFill }
    public enum ScrollStyle { Immediate }
    public enum SelectType { Default, None, Single, Extended }
    public enum SortIndicator { Default, None, Ascending, Descending }
    public enum TabNavigation { NextControl }
    public enum ViewStyle { SingleBand }

    public class InitializeLayoutEventArgs : EventArgs
    {
        public InitializeLayoutEventArgs(UltraGridLayout layout) { Layout = layout; }
        public UltraGridLayout Layout { get; private set; }
    }
    public delegate void InitializeLayoutEventHandler(object sender, InitializeLayoutEventArgs e);
    public class RowSelectedEventArgs : EventArgs
    {
        public RowSelectedEventArgs(UltraGridRow row) { Row = row; }
        public UltraGridRow Row { get; private set; }
    }
    public delegate void RowSelectedEventHandler(object sender, RowSelectedEventArgs e);
    public class BeforeRowRegionScrollEventArgs : CancelEventArgs { }
    public delegate void BeforeRowRegionScrollEventHandler(object sender, BeforeRowRegionScrollEventArgs e);

    public class UltraGridOverride
    {
        public AllowAddNew AllowAddNew { get; set; }
        public DefaultableBoolean AllowDelete { get; set; }
        public DefaultableBoolean AllowUpdate { get; set; }
        public Appearance CardAreaAppearance { get; set; }
        public CellClickAction CellClickAction { get; set; }
        public ColumnAutoSizeMode ColumnAutoSizeMode { get; set; }
        public Appearance HeaderAppearance { get; set; }
        public HeaderClickAction HeaderClickAction { get; set; }
        public Appearance RowSelectorAppearance { get; set; }
        public Appearance SelectedRowAppearance { get; set; }
        public SelectType SelectTypeCell { get; set; }
        public SelectType SelectTypeCol { get; set; }
        public SelectType SelectTypeRow { get; set; }
    }

    public class UltraGridLayout
    {
        internal UltraGridLayout() { Override = new UltraGridOverride(); Bands = new BandsCollection(); BandsSerializer = Bands; }
        public Appearance Appearance { get; set; }
        public UltraGridOverride Override { get; private set; }
        public BandsCollection Bands { get; private set; }
        public BandsCollection BandsSerializer { get; private set; }
        public bool AutoFitColumns { get; set; }
        public ScrollBounds ScrollBounds { get; set; }
        public ScrollStyle ScrollStyle { get; set; }
        public TabNavigation TabNavigation { get; set; }
        public ViewStyle ViewStyle { get; set; }
    }

    public class BandsCollection : CollectionBase
    {
        public UltraGridBand this[int i] { get { return (UltraGridBand)List[i]; } }
        public void Add(UltraGridBand b) { List.Add(b); }
    }

    public class UltraGridBand
    {
        public UltraGridBand() : this("", -1) { }
        /// <summary>
        /// parentIndex is ignored, so every band has no parent; in UltraGrid a band built with a
        /// parent index is a child band.
        /// </summary>
        public UltraGridBand(string key, int parentIndex) { Key = key; Columns = new ColumnsCollection(this); ColHeadersVisible = true; }
        public string Key { get; set; }
        public string AddButtonCaption { get; set; }
        public bool ColHeadersVisible { get { return headers; } set { headers = value; if (Changed != null) Changed(); } }
        bool headers;
        public ColumnsCollection Columns { get; private set; }
        internal Action Changed;
    }

    public class ColumnsCollection : IEnumerable
    {
        internal readonly List<UltraGridColumn> list = new List<UltraGridColumn>();
        internal ColumnsCollection(UltraGridBand band) { Band = band; }
        public UltraGridBand Band { get; private set; }
        public int Count { get { return list.Count; } }
        public UltraGridColumn this[int i] { get { return list[i]; } }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    public class ColumnHeader
    {
        internal UltraGridColumn col;
        string caption;
        public string Caption { get { return caption ?? col.Key; } set { caption = value; col.Apply(); } }
    }

    public class UltraGridColumn
    {
        internal UltraGridColumn(UltraGridBand band, string key, int index) { Band = band; Key = key; Index = index; Header = new ColumnHeader { col = this }; }
        public UltraGridBand Band { get; private set; }
        public string Key { get; private set; }
        public int Index { get; private set; }
        public ColumnHeader Header { get; private set; }
        internal DataGridViewColumn view;
        internal GridData data;
        bool hidden; string format; int width; SortIndicator sort;
        public bool Hidden { get { return hidden; } set { hidden = value; Apply(); } }
        public string Format { get { return format; } set { format = value; Apply(); } }
        public int Width { get { return width > 0 ? width : (view != null ? view.Width : 100); } set { width = value; Apply(); } }
        /// <summary>Ascending/Descending sorts the bound view on this column; None drops its sort.</summary>
        public SortIndicator SortIndicator
        {
            get { return sort; }
            set
            {
                sort = value;
                DataView v = data == null ? null : data.View;
                if (v == null) return;
                // Sorting sets the bound DataView's Sort, so every control sharing that view sees
                // the new order; UltraGrid sorts its own rows and leaves the source view as it is.
                if (value == SortIndicator.Ascending || value == SortIndicator.Descending) v.Sort = "[" + Key + "]" + (value == SortIndicator.Ascending ? " ASC" : " DESC");
                else if ((v.Sort ?? "").StartsWith("[" + Key + "]")) v.Sort = "";
            }
        }
        internal void Apply()
        {
            if (view == null) return;
            view.Visible = !hidden;
            view.HeaderText = Header.Caption;
            if (format != null) view.DefaultCellStyle.Format = format;
            if (width > 0) view.Width = width;
        }
        public override string ToString() { return Key; }
    }

    public class UltraGridCell
    {
        internal UltraGridCell(UltraGridRow row, UltraGridColumn col) { Row = row; Column = col; }
        public UltraGridRow Row { get; private set; }
        public UltraGridColumn Column { get; private set; }
        public object Value
        {
            get { return Row.view[Column.Index]; }
            set { Row.view[Column.Index] = value ?? DBNull.Value; }
        }
        public string Text
        {
            get
            {
                object v = Value;
                if (v == null || v is DBNull) return "";
                IFormattable f = v as IFormattable;
                if (f != null && !string.IsNullOrEmpty(Column.Format)) return f.ToString(Column.Format, null);
                if (v is DateTime && ((DateTime)v).TimeOfDay == TimeSpan.Zero) return ((DateTime)v).ToShortDateString();
                return v.ToString();
            }
        }
        public override string ToString() { return Text; }
    }

    public class CellsCollection
    {
        readonly UltraGridRow row;
        internal CellsCollection(UltraGridRow r) { row = r; }
        public int Count { get { return row.Band.Columns.Count; } }
        public UltraGridCell this[int i] { get { return new UltraGridCell(row, row.Band.Columns[i]); } }
    }

    public class UltraGridRow
    {
        readonly GridData owner;
        internal readonly DataRowView view;
        internal UltraGridRow(GridData o, DataRowView v) { owner = o; view = v; }
        public UltraGridBand Band { get { return owner.Band; } }
        public CellsCollection Cells { get { return new CellsCollection(this); } }
        public int Index { get { return owner.IndexOf(view); } }
        public object GetCellValue(UltraGridColumn column) { return view[column.Index]; }
        public bool Selected { get { return owner.IsSelected(view); } set { owner.SelectRow(view, value); } }
        public override bool Equals(object o) { UltraGridRow r = o as UltraGridRow; return r != null && r.view.Row == view.Row; }
        public override int GetHashCode() { return view.Row.GetHashCode(); }
    }

    public class RowsCollection : IEnumerable
    {
        readonly GridData owner;
        internal RowsCollection(GridData o) { owner = o; }
        public UltraGridBand Band { get { return owner.Band; } }
        public int Count { get { return owner.View == null ? 0 : owner.View.Count; } }
        public UltraGridRow this[int i] { get { return new UltraGridRow(owner, owner.View[i]); } }
        public IEnumerator GetEnumerator() { for (int i = 0; i < Count; i++) yield return this[i]; }
    }

    public class SelectedRowsCollection : IEnumerable
    {
        readonly GridData owner;
        internal SelectedRowsCollection(GridData o) { owner = o; }
        List<UltraGridRow> Items() { List<UltraGridRow> l = new List<UltraGridRow>(); foreach (DataRowView v in owner.Selection()) l.Add(new UltraGridRow(owner, v)); return l; }
        public int Count { get { return Items().Count; } }
        public UltraGridRow this[int i] { get { return Items()[i]; } }
        public void Clear() { owner.ClearSelection(); }
        public IEnumerator GetEnumerator() { return Items().GetEnumerator(); }
    }

    public class Selected
    {
        internal Selected(GridData o) { Rows = new SelectedRowsCollection(o); }
        public SelectedRowsCollection Rows { get; private set; }
    }

    /// <summary>What UltraGrid and UltraCombo share: the bound view, the layout and the row objects.</summary>
    internal class GridData
    {
        internal DataView View;
        internal UltraGridLayout Layout = new UltraGridLayout();
        internal readonly List<DataRow> selected = new List<DataRow>();
        internal Action<DataRow, bool> OnSelect;
        internal UltraGridBand Band { get { if (Layout.Bands.Count == 0) Layout.Bands.Add(new UltraGridBand()); return Layout.Bands[0]; } }

        /// <summary>
        /// A DataSet yields one table here, the named one or else the first, and its relations are
        /// ignored; UltraGrid itself shows related tables as child bands under their parent rows.
        /// </summary>
        internal static DataView ViewOf(object src, string member)
        {
            DataSet ds = src as DataSet;
            if (ds != null) src = string.IsNullOrEmpty(member) ? (ds.Tables.Count > 0 ? ds.Tables[0] : null) : ds.Tables[member];
            DataTable t = src as DataTable;
            if (t != null) return t.DefaultView;
            return src as DataView;
        }
        internal void Bind(object src, string member)
        {
            View = ViewOf(src, member);
            selected.Clear();
            UltraGridBand b = Band;
            b.Columns.list.Clear();
            if (View != null)
                foreach (DataColumn c in View.Table.Columns) b.Columns.list.Add(new UltraGridColumn(b, c.ColumnName, b.Columns.list.Count) { data = this });
        }
        internal int IndexOf(DataRowView v)
        {
            if (View != null) for (int i = 0; i < View.Count; i++) if (View[i].Row == v.Row) return i;
            return -1;
        }
        internal List<DataRowView> Selection()
        {
            List<DataRowView> l = new List<DataRowView>();
            if (View == null) return l;
            for (int i = 0; i < View.Count; i++) if (selected.Contains(View[i].Row)) l.Add(View[i]);
            return l;
        }
        internal bool IsSelected(DataRowView v) { foreach (DataRowView s in Selection()) if (s.Row == v.Row) return true; return false; }
        internal void SelectRow(DataRowView v, bool on)
        {
            if (on && Layout.Override.SelectTypeRow != SelectType.Extended) selected.Clear();
            selected.Remove(v.Row);
            if (on) selected.Add(v.Row);
            if (OnSelect != null) OnSelect(v.Row, on);
        }
        internal void ClearSelection() { foreach (DataRow r in new List<DataRow>(selected)) { selected.Remove(r); if (OnSelect != null) OnSelect(r, false); } }
    }

    /// <summary>Grid shown through a DataGridView bound to the same DataView.</summary>
    public class UltraGrid : DataGridView
    {
        readonly GridData g = new GridData();
        object source; bool syncing, touched;

        public UltraGrid()
        {
            AllowUserToAddRows = false; AllowUserToDeleteRows = false; AllowUserToResizeRows = false;
            RowHeadersWidth = 20; ReadOnly = true; BackgroundColor = SystemColors.Window;
            SelectionMode = DataGridViewSelectionMode.FullRowSelect; MultiSelect = false;
            g.OnSelect = (r, on) => SyncToView();
            Rows = new RowsCollection(g);
            Selected = new Selected(g);
        }

        public UltraGridLayout DisplayLayout { get { return g.Layout; } }
        public new RowsCollection Rows { get; private set; }
        public Selected Selected { get; private set; }
        public new object DataSource
        {
            get { return source; }
            set { source = value; Rebind(); }
        }

        public event InitializeLayoutEventHandler InitializeLayout;
        public event BeforeRowRegionScrollEventHandler BeforeRowRegionScroll;

        // Mono's DataGridView throws while disposing bound rows; unbind first.
        protected override void Dispose(bool disposing)
        {
            if (disposing) base.DataSource = null;
            base.Dispose(disposing);
        }

        void Rebind()
        {
            syncing = true;
            touched = false;
            try
            {
                g.Bind(source, null);
                base.DataSource = g.View;
                if (InitializeLayout != null && source != null) InitializeLayout(this, new InitializeLayoutEventArgs(g.Layout));
                ApplyLayout();
            }
            finally { syncing = false; }
            SyncToView();
        }

        void ApplyLayout()
        {
            UltraGridLayout l = g.Layout;
            UltraGridOverride o = l.Override;
            if (l.Appearance != null) { try { if (!l.Appearance.BackColor.IsEmpty && l.Appearance.BackColor.A == 255) BackgroundColor = l.Appearance.BackColor; } catch (ArgumentException) { } }
            if (o.HeaderAppearance != null) { EnableHeadersVisualStyles = false; o.HeaderAppearance.ApplyTo(ColumnHeadersDefaultCellStyle, Font); }
            if (o.SelectedRowAppearance != null && !o.SelectedRowAppearance.BackColor.IsEmpty) { DefaultCellStyle.SelectionBackColor = o.SelectedRowAppearance.BackColor; DefaultCellStyle.SelectionForeColor = o.SelectedRowAppearance.ForeColor.IsEmpty ? Color.Black : o.SelectedRowAppearance.ForeColor; }
            bool edit = o.AllowUpdate != DefaultableBoolean.False && o.CellClickAction != CellClickAction.RowSelect;
            ReadOnly = !edit;
            AllowUserToAddRows = o.AllowAddNew == AllowAddNew.Yes;
            AllowUserToDeleteRows = o.AllowDelete == DefaultableBoolean.True;
            SelectionMode = o.CellClickAction == CellClickAction.RowSelect || !edit ? DataGridViewSelectionMode.FullRowSelect : DataGridViewSelectionMode.RowHeaderSelect;
            MultiSelect = o.SelectTypeRow == SelectType.Extended;
            AutoSizeColumnsMode = l.AutoFitColumns ? DataGridViewAutoSizeColumnsMode.None : o.ColumnAutoSizeMode == ColumnAutoSizeMode.AllRowsInBand ? DataGridViewAutoSizeColumnsMode.AllCells : DataGridViewAutoSizeColumnsMode.None;
            UltraGridBand b = g.Band;
            b.Changed = () => ColumnHeadersVisible = b.ColHeadersVisible;
            ColumnHeadersVisible = b.ColHeadersVisible;
            foreach (UltraGridColumn c in b.Columns)
            {
                c.view = c.Index < Columns.Count ? Columns[c.Index] : null;
                if (c.view != null && c.view.DataPropertyName != c.Key)
                    foreach (DataGridViewColumn dc in Columns) if (dc.DataPropertyName == c.Key) c.view = dc;
                if (c.view != null && HeaderClickActionSorts) c.view.SortMode = DataGridViewColumnSortMode.Automatic;
                c.Apply();
            }
            FitColumns();
        }

        // AutoFitColumns: the visible columns share the grid's width.
        void FitColumns()
        {
            if (!g.Layout.AutoFitColumns) return;
            List<DataGridViewColumn> vis = new List<DataGridViewColumn>();
            foreach (DataGridViewColumn c in Columns) if (c.Visible) vis.Add(c);
            int w = ClientSize.Width - (RowHeadersVisible ? RowHeadersWidth : 0) - 3;
            if (DisplayedRowCount(false) < base.Rows.Count) w -= SystemInformation.VerticalScrollBarWidth;
            if (vis.Count == 0 || w < vis.Count * 10) return;
            for (int i = 0; i < vis.Count; i++) vis[i].Width = i < vis.Count - 1 ? w / vis.Count : w - (w / vis.Count) * (vis.Count - 1);
        }
        protected override void OnSizeChanged(EventArgs e) { base.OnSizeChanged(e); FitColumns(); }
        bool HeaderClickActionSorts { get { var h = g.Layout.Override.HeaderClickAction; return h == HeaderClickAction.SortMulti || h == HeaderClickAction.SortSingle; } }

        protected override void OnDataBindingComplete(DataGridViewBindingCompleteEventArgs e)
        {
            base.OnDataBindingComplete(e);
            if (e.ListChangedType == ListChangedType.Reset) { ApplyLayout(); SyncToView(); }
        }

        void SyncToView()
        {
            if (base.Rows.Count == 0) return;
            bool was = syncing;
            syncing = true;
            try
            {
                foreach (DataGridViewRow r in base.Rows)
                {
                    DataRowView v = r.DataBoundItem as DataRowView;
                    bool on = v != null && g.selected.Contains(v.Row);
                    if (r.Selected != on) r.Selected = on;
                }
            }
            catch (InvalidOperationException) { }
            finally { syncing = was; }
        }

        protected override void OnSelectionChanged(EventArgs e)
        {
            base.OnSelectionChanged(e);
            if (syncing) return;
            // Until the user works the grid, only the program's selection counts (the view picks its first row itself).
            if (!touched) { SyncToView(); return; }
            g.selected.Clear();
            foreach (DataGridViewRow r in base.Rows) if (r.Selected && r.DataBoundItem is DataRowView) g.selected.Add(((DataRowView)r.DataBoundItem).Row);
        }
        protected override void OnMouseDown(MouseEventArgs e) { touched = true; base.OnMouseDown(e); }
        // Mono's DataGridView hit-tests after raising DoubleClick; a handler may have closed the form.
        protected override void OnDoubleClick(EventArgs e) { try { base.OnDoubleClick(e); } catch (ObjectDisposedException) when (IsDisposed) { } }
        protected override void OnKeyDown(KeyEventArgs e) { touched = true; base.OnKeyDown(e); }
        protected override void OnScroll(ScrollEventArgs e)
        {
            if (e.ScrollOrientation == ScrollOrientation.VerticalScroll && BeforeRowRegionScroll != null) BeforeRowRegionScroll(this, new BeforeRowRegionScrollEventArgs());
            base.OnScroll(e);
        }
        protected override void OnDataError(bool displayErrorDialogIfNoHandler, DataGridViewDataErrorEventArgs e) { base.OnDataError(false, e); }
    }

    /// <summary>Drop-down of a table's rows, shown through a ComboBox of the display column's text.</summary>
    public class UltraCombo : ComboBox, ISupportInitialize
    {
        readonly GridData g = new GridData();
        object source; string display, valueMember; bool filling;

        public UltraCombo()
        {
            g.OnSelect = (r, on) => { if (!filling) SelectedIndex = on ? IndexOfRow(r) : -1; };
            Rows = new RowsCollection(g);
        }
        // Mono's ComboBox does not implement ISupportInitialize; the designer code casts to it.
        public void BeginInit() { }
        public void EndInit() { }
        int IndexOfRow(DataRow r) { for (int i = 0; i < Rows.Count; i++) if (g.View[i].Row == r) return i; return -1; }

        public UltraGridLayout DisplayLayout { get { return g.Layout; } }
        public RowsCollection Rows { get; private set; }
        public new object DataSource { get { return source; } set { source = value; Rebind(); } }
        public new string DisplayMember { get { return display ?? ""; } set { display = value; Fill(); } }
        public new string ValueMember { get { return valueMember ?? ""; } set { valueMember = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public bool ReadOnly { get; set; }
        public HorizontalAlignment TextAlign { get; set; }
        public bool FlatMode { get; set; }
        public CharacterCasing CharacterCasing { get; set; }

        public event InitializeLayoutEventHandler InitializeLayout;
        public event RowSelectedEventHandler RowSelected;

        void Rebind()
        {
            g.Bind(source, null);
            if (InitializeLayout != null && source != null) InitializeLayout(this, new InitializeLayoutEventArgs(g.Layout));
            Fill();
        }
        int DisplayIndex
        {
            get
            {
                UltraGridBand b = g.Band;
                if (!string.IsNullOrEmpty(display)) foreach (UltraGridColumn c in b.Columns) if (string.Equals(c.Key, display, StringComparison.OrdinalIgnoreCase)) return c.Index;
                return b.Columns.Count > 0 ? 0 : -1;
            }
        }
        int ValueIndex
        {
            get
            {
                if (!string.IsNullOrEmpty(valueMember)) foreach (UltraGridColumn c in g.Band.Columns) if (string.Equals(c.Key, valueMember, StringComparison.OrdinalIgnoreCase)) return c.Index;
                return DisplayIndex;
            }
        }
        /// <summary>
        /// Only the display column's text is listed, one entry per view row; UltraCombo itself
        /// drops down a grid showing the band's columns.
        /// </summary>
        void Fill()
        {
            string text = base.Text;
            filling = true;
            try
            {
                BeginUpdate();
                Items.Clear();
                int d = DisplayIndex;
                if (g.View != null && d >= 0)
                {
                    object[] texts = new object[g.View.Count];
                    for (int i = 0; i < texts.Length; i++) texts[i] = Rows[i].Cells[d].Text;
                    Items.AddRange(texts);
                }
                EndUpdate();
            }
            finally { filling = false; }
            g.selected.Clear();
            if (!string.IsNullOrEmpty(text)) Text = text;
        }

        public UltraGridRow SelectedRow
        {
            get { int i = SelectedIndex; return i >= 0 && g.View != null && i < g.View.Count ? Rows[i] : null; }
            set { SelectedIndex = value == null ? -1 : value.Index; }
        }
        public object Value
        {
            get { UltraGridRow r = SelectedRow; int v = ValueIndex; return r != null && v >= 0 ? r.GetCellValue(g.Band.Columns[v]) : (base.Text.Length == 0 ? null : base.Text); }
            set
            {
                int v = ValueIndex;
                if (value != null && !(value is DBNull) && v >= 0)
                    for (int i = 0; i < Rows.Count; i++) if (Equals(g.View[i][v].ToString(), value.ToString())) { SelectedIndex = i; return; }
                SelectedIndex = -1;
                base.Text = value == null ? "" : value.ToString();
            }
        }
        public override string Text
        {
            get { return base.Text; }
            set
            {
                string t = value ?? "";
                if (CharacterCasing == CharacterCasing.Upper) t = t.ToUpper(); else if (CharacterCasing == CharacterCasing.Lower) t = t.ToLower();
                int i = -1;
                for (int k = 0; k < Items.Count && i < 0; k++) if (string.Equals((string)Items[k], t, StringComparison.OrdinalIgnoreCase)) i = k;
                if (i >= 0) { if (SelectedIndex != i) SelectedIndex = i; }
                else { if (SelectedIndex != -1) SelectedIndex = -1; base.Text = t; }
            }
        }
        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (filling) return;
            g.selected.Clear();
            UltraGridRow r = SelectedRow;
            if (r != null) g.selected.Add(r.view.Row);
            if (r != null && RowSelected != null) RowSelected(this, new RowSelectedEventArgs(r));
        }
        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (ReadOnly) e.Handled = true;
            else if (CharacterCasing == CharacterCasing.Upper) e.KeyChar = char.ToUpper(e.KeyChar);
            base.OnKeyPress(e);
        }
    }
}
