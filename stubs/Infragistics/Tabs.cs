// Stand-in for Infragistics.Win.UltraWinTabControl: a tab strip drawn over pages that are panels.
// Written for this project from the callers' use on System.Windows.Forms; not the vendor's code.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinTabs;

namespace Infragistics.Win.UltraWinTabControl
{
    public enum UltraTabControlStyle { Office2003, VisualStudio2005, Wizard }
    public enum NavigationStyle { }

    public class UltraTabPageControl : Panel
    {
        public UltraTab Tab { get; internal set; }
    }
    public class UltraTabSharedControlsPage : Panel { }

    public class UltraTab
    {
        internal UltraTabControl owner;
        UltraTabPageControl page;
        string text; bool visible = true;
        public UltraTab() { }
        public UltraTab(bool allowTabClosing) { }
        public string Key { get; set; }
        public object Tag { get; set; }
        public Appearance Appearance { get; set; }
        public string Text { get { return text; } set { text = value; if (owner != null) owner.Invalidate(); } }
        public bool Visible { get { return visible; } set { visible = value; if (owner != null) owner.Reselect(); } }
        public bool Enabled { get; set; } = true;
        public int Index { get { return owner == null ? -1 : owner.Tabs.IndexOf(this); } }
        public UltraTabPageControl TabPage { get { return page; } set { page = value; if (value != null) value.Tab = this; } }
        public bool Selected { get { return owner != null && owner.SelectedTab == this; } set { if (value && owner != null) owner.SelectedTab = this; } }
        public bool Active { get { return Selected; } set { Selected = value; } }
    }

    public class UltraTabsCollection : IEnumerable
    {
        readonly UltraTabControl owner;
        readonly List<UltraTab> list = new List<UltraTab>();
        internal UltraTabsCollection(UltraTabControl o) { owner = o; }
        public int Count { get { return list.Count; } }
        public UltraTab this[int i] { get { return list[i]; } }
        public int IndexOf(UltraTab t) { return list.IndexOf(t); }
        public void AddRange(UltraTab[] tabs) { foreach (UltraTab t in tabs) { list.Add(t); t.owner = owner; } owner.Reselect(); }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    public class SharedControlsCollection : List<Control>
    {
        internal UltraTabControl owner;
        public new void AddRange(IEnumerable<Control> c) { base.AddRange(c); owner.Reselect(); }
    }

    /// <summary>Tabs drawn along the top; the selected tab's page fills the rest, shared controls move onto it.</summary>
    public class UltraTabControl : Control, ISupportInitialize
    {
        UltraTab selected;
        readonly List<Rectangle> heads = new List<Rectangle>();
        public UltraTabControl()
        {
            Tabs = new UltraTabsCollection(this);
            SharedControls = new SharedControlsCollection { owner = this };
            SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint, true);
        }
        public void BeginInit() { }
        public void EndInit() { Reselect(); }

        public UltraTabsCollection Tabs { get; private set; }
        public SharedControlsCollection SharedControls { get; private set; }
        public UltraTabSharedControlsPage SharedControlsPage { get; set; }
        /// <summary>
        /// Style, TabLayoutStyle, TabButtonStyle, TextOrientation, NavigationStyle and HotTrack are
        /// only stored in this stub, and painting never reads them, whereas the real control draws
        /// its tabs according to these settings.
        /// </summary>
        public UltraTabControlStyle Style { get; set; }
        public TabLayoutStyle TabLayoutStyle { get; set; }
        /// <summary>
        /// Painting reads only a positive width from TabSize, which fixes every tab's width; the
        /// strip height always comes from the font here.
        /// </summary>
        public Size TabSize { get; set; }
        public UIElementButtonStyle TabButtonStyle { get; set; }
        public TextOrientation TextOrientation { get; set; }
        public NavigationStyle NavigationStyle { get; set; }
        public bool HotTrack { get; set; }

        public UltraTab SelectedTab
        {
            get { return selected; }
            set
            {
                if (value == selected || (value != null && !value.Visible)) return;
                selected = value;
                ShowSelected();
            }
        }

        internal void Reselect()
        {
            if (selected == null || !selected.Visible || Tabs.IndexOf(selected) < 0)
            {
                selected = null;
                foreach (UltraTab t in Tabs) if (t.Visible) { selected = t; break; }
            }
            ShowSelected();
        }

        void ShowSelected()
        {
            UltraTabPageControl page = selected == null ? null : selected.TabPage;
            if (page != null)
            {
                if (page.Parent != this) Controls.Add(page);
                foreach (Control c in SharedControls) if (c.Parent != page) c.Parent = page;
            }
            foreach (Control c in Controls) c.Visible = c == page;
            OnLayout(new LayoutEventArgs(this, null));
            Invalidate();
        }

        int StripHeight { get { return Font.Height + 10; } }

        protected override void OnControlAdded(ControlEventArgs e) { base.OnControlAdded(e); e.Control.Visible = selected != null && e.Control == selected.TabPage; }
        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            Rectangle r = new Rectangle(1, StripHeight, Math.Max(0, Width - 2), Math.Max(0, Height - StripHeight - 1));
            foreach (Control c in Controls) if (c is UltraTabPageControl || c is UltraTabSharedControlsPage) c.Bounds = r;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            heads.Clear();
            int x = 2, h = StripHeight;
            if (h == 0) return;
            foreach (UltraTab t in Tabs)
            {
                if (!t.Visible) { heads.Add(Rectangle.Empty); continue; }
                int w = TabSize.Width > 0 ? TabSize.Width : TextRenderer.MeasureText(t.Text ?? "", Font).Width + 16;
                Rectangle r = new Rectangle(x, t == selected ? 1 : 3, w, h - (t == selected ? 1 : 3));
                heads.Add(r);
                Appearance a = t.Appearance;
                Color back = t == selected ? SystemColors.Window : a != null && !a.BackColor.IsEmpty ? a.BackColor : SystemColors.Control;
                using (Brush b = new SolidBrush(back)) g.FillRectangle(b, r);
                g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height);
                Color fore = a != null && !a.ForeColor.IsEmpty ? a.ForeColor : ForeColor;
                TextRenderer.DrawText(g, t.Text ?? "", Font, r, fore, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
                x += w + 1;
            }
            g.DrawLine(SystemPens.ControlDark, 0, h - 1, Width, h - 1);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            // Any visible tab whose header holds the click point is selected, even if its Enabled
            // is false; the real control does not let the user select a disabled tab.
            for (int i = 0; i < heads.Count && i < Tabs.Count; i++)
                if (heads[i].Contains(e.Location)) { SelectedTab = Tabs[i]; break; }
        }
    }
}
