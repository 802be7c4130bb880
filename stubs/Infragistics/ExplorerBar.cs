// Stand-in for Infragistics.Win.UltraWinExplorerBar: groups of clickable items in a side pane.
// Written for this project from the callers' use on System.Windows.Forms; not the vendor's code.
// Item.Index and Group.Index are positions in their collections, hidden entries counted.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;

namespace Infragistics.Win.UltraWinExplorerBar
{
    public enum UltraExplorerBarStyle { OutlookNavigationPane }
    public enum UltraExplorerBarViewStyle { Office2003 }
    public enum GroupStyle { Outlook }
    public enum ItemDragStyle { None }

    public class ItemEventArgs : EventArgs
    {
        public ItemEventArgs(UltraExplorerBarItem item) { Item = item; }
        public UltraExplorerBarItem Item { get; private set; }
    }
    public delegate void ItemClickEventHandler(object sender, ItemEventArgs e);

    public class AppearancesSmall { public Appearance Appearance { get; set; } }
    public class ItemSettings
    {
        public ItemSettings() { AppearancesSmall = new AppearancesSmall(); }
        public AppearancesSmall AppearancesSmall { get; private set; }
        public DefaultableBoolean UseDefaultImage { get; set; }
        public DefaultableBoolean AllowEdit { get; set; }
        public ItemDragStyle AllowDragCopy { get; set; }
        public ItemDragStyle AllowDragMove { get; set; }
    }
    public class GroupSettings
    {
        /// <summary>
        /// Drag, drop, edit and hide settings are stored but have no effect: the pane offers none
        /// of these actions, unlike the Infragistics explorer bar.
        /// </summary>
        public DefaultableBoolean AllowDrag { get; set; }
        public DefaultableBoolean AllowEdit { get; set; }
        public DefaultableBoolean AllowItemDrop { get; set; }
        public DefaultableBoolean NavigationAllowHide { get; set; }
        public GroupStyle Style { get; set; }
    }

    public class UltraExplorerBarItem
    {
        string text; bool visible = true;
        public UltraExplorerBarItem() { Settings = new ItemSettings(); }
        public string Key { get; set; }
        public object Tag { get; set; }
        public ItemSettings Settings { get; private set; }
        public string Text { get { return text; } set { text = value; Refresh(); } }
        public bool Visible { get { return visible; } set { visible = value; Refresh(); } }
        public UltraExplorerBarGroup Group { get; internal set; }
        public int Index { get { return Group == null ? -1 : Group.Items.IndexOf(this); } }
        void Refresh() { if (Group != null) Group.Refresh(); }
    }

    public class UltraExplorerBarItemsCollection : IEnumerable
    {
        readonly UltraExplorerBarGroup group;
        readonly List<UltraExplorerBarItem> list = new List<UltraExplorerBarItem>();
        internal UltraExplorerBarItemsCollection(UltraExplorerBarGroup g) { group = g; }
        public int Count { get { return list.Count; } }
        public UltraExplorerBarItem this[int i] { get { return list[i]; } }
        public int IndexOf(UltraExplorerBarItem i) { return list.IndexOf(i); }
        public void AddRange(UltraExplorerBarItem[] items) { foreach (UltraExplorerBarItem i in items) { list.Add(i); i.Group = group; } group.Refresh(); }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    public class UltraExplorerBarGroup
    {
        string text; bool visible = true;
        public UltraExplorerBarGroup() { Items = new UltraExplorerBarItemsCollection(this); Settings = new GroupSettings(); }
        public string Key { get; set; }
        public object Tag { get; set; }
        public GroupSettings Settings { get; private set; }
        public UltraExplorerBarItemsCollection Items { get; private set; }
        public string Text { get { return text; } set { text = value; Refresh(); } }
        public bool Visible { get { return visible; } set { visible = value; Refresh(); } }
        public UltraExplorerBar ExplorerBar { get; internal set; }
        public int Index { get { return ExplorerBar == null ? -1 : ExplorerBar.Groups.IndexOf(this); } }
        public bool Selected { get { return ExplorerBar != null && ExplorerBar.SelectedGroup == this; } set { if (value && ExplorerBar != null) ExplorerBar.SelectedGroup = this; } }
        internal void Refresh() { if (ExplorerBar != null) ExplorerBar.Rebuild(); }
    }

    public class UltraExplorerBarGroupsCollection : IEnumerable
    {
        readonly UltraExplorerBar bar;
        readonly List<UltraExplorerBarGroup> list = new List<UltraExplorerBarGroup>();
        internal UltraExplorerBarGroupsCollection(UltraExplorerBar b) { bar = b; }
        public int Count { get { return list.Count; } }
        public UltraExplorerBarGroup this[int i] { get { return list[i]; } }
        public int IndexOf(UltraExplorerBarGroup g) { return list.IndexOf(g); }
        public void AddRange(UltraExplorerBarGroup[] groups) { foreach (UltraExplorerBarGroup g in groups) { list.Add(g); g.ExplorerBar = bar; } bar.Rebuild(); }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    /// <summary>A pane of group headers; the selected group's items show below its header as buttons.</summary>
    public class UltraExplorerBar : Panel, ISupportInitialize
    {
        bool init;
        UltraExplorerBarGroup selectedGroup;
        public UltraExplorerBar()
        {
            Groups = new UltraExplorerBarGroupsCollection(this);
            GroupSettings = new GroupSettings(); ItemSettings = new ItemSettings();
            AutoScroll = true; BackColor = Color.FromArgb(227, 239, 255);
        }
        public void BeginInit() { init = true; }
        public void EndInit() { init = false; Rebuild(); }

        public UltraExplorerBarGroupsCollection Groups { get; private set; }
        public GroupSettings GroupSettings { get; private set; }
        public ItemSettings ItemSettings { get; private set; }
        public UltraExplorerBarStyle Style { get; set; }
        public UltraExplorerBarViewStyle ViewStyle { get; set; }
        public DefaultableBoolean AcceptsFocus { get; set; }
        public bool NavigationAllowGroupReorder { get; set; }

        public event ItemClickEventHandler ItemClick;

        public UltraExplorerBarGroup SelectedGroup
        {
            get { return selectedGroup; }
            set { selectedGroup = value; Rebuild(); }
        }

        /// <summary>Raises ItemClick for the item, as a click on its button does.</summary>
        public void PerformItemClick(UltraExplorerBarItem item) { if (ItemClick != null) ItemClick(this, new ItemEventArgs(item)); }

        /// <summary>
        /// Group headers are stacked at the top, with the selected group's items directly under its
        /// own header; the Infragistics OutlookNavigationPane style instead puts the group buttons
        /// at the bottom of the pane and the selected group's items above them.
        /// </summary>
        internal void Rebuild()
        {
            if (init) return;
            if (selectedGroup == null || !selectedGroup.Visible || Groups.IndexOf(selectedGroup) < 0)
            {
                selectedGroup = null;
                foreach (UltraExplorerBarGroup g in Groups) if (g.Visible) { selectedGroup = g; break; }
            }
            SuspendLayout();
            while (Controls.Count > 0) Controls[0].Dispose();
            List<Control> list = new List<Control>();
            foreach (UltraExplorerBarGroup g in Groups)
            {
                if (!g.Visible) continue;
                UltraExplorerBarGroup grp = g;
                Button head = new Button { Text = g.Text, Dock = DockStyle.Top, Height = Font.Height + 14, FlatStyle = FlatStyle.Flat, TextAlign = ContentAlignment.MiddleLeft, Font = new Font(Font, FontStyle.Bold), BackColor = Color.FromArgb(180, 205, 240), TabStop = false };
                // The pane is rebuilt after the click has finished, not inside the clicked button's handler.
                head.Click += (s, e) => { if (IsHandleCreated) BeginInvoke((Action)(() => SelectedGroup = grp)); else SelectedGroup = grp; };
                list.Add(head);
                if (g != selectedGroup) continue;
                foreach (UltraExplorerBarItem it in g.Items)
                {
                    if (!it.Visible) continue;
                    UltraExplorerBarItem item = it;
                    Appearance a = it.Settings.AppearancesSmall.Appearance;
                    Button b = new Button { Text = it.Text, Dock = DockStyle.Top, Height = Font.Height + 12, FlatStyle = FlatStyle.Flat, TextAlign = ContentAlignment.MiddleLeft, Image = Appearance.ImageOf(a), ImageAlign = ContentAlignment.MiddleLeft, TextImageRelation = TextImageRelation.ImageBeforeText, TabStop = false, Padding = new Padding(12, 0, 0, 0) };
                    b.FlatAppearance.BorderSize = 0;
                    b.Click += (s, e) => PerformItemClick(item);
                    list.Add(b);
                }
            }
            for (int i = list.Count - 1; i >= 0; i--) Controls.Add(list[i]);
            ResumeLayout();
        }
    }
}
