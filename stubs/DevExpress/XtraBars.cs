// Stand-in for DevExpress.XtraBars (DevExpress can't be had; see README.md, Stand-ins): the bar
// manager and its bars and items, drawn as Windows Forms MenuStrip, ToolStrip and StatusStrip in the
// form's bar dock controls. Items raise ItemClick when clicked; styling is kept as plain values.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public enum BarItemVisibility { Always, Never }
    public enum BarDockStyle { None, Top, Bottom }
    [Flags] public enum BarCanDockStyle { Top = 4, Bottom = 16 }
    public enum BarItemCaptionAlignment { Bottom, Top }
    public enum BarStaticItemSize { Content, Spring }
    public enum BarLinkUserDefines { None, PaintStyle }
    public enum BarItemPaintStyle { Standard, CaptionGlyph }
    public enum BarButtonStyle { Default, DropDown }

    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);
    public delegate void ListItemClickEventHandler(object sender, ListItemClickEventArgs e);

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItemLink link) { Link = link; }
        public BarItemLink Link { get; }
    }

    public class ListItemClickEventArgs : EventArgs
    {
        public ListItemClickEventArgs(int index) { Index = index; }
        public int Index { get; }
    }

    /// <summary>A list that tells its owner of each entry added (designer AddRange calls).</summary>
    public class BarCollection<T> : Collection<T>
    {
        readonly Action<T> added;
        public BarCollection(Action<T> added = null) { this.added = added; }
        public void AddRange(T[] items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); added?.Invoke(item); }
    }

    public class BarShortcut
    {
        internal readonly Keys Key;
        public BarShortcut(Keys key) { Key = key; }
    }

    /// <summary>A group of items in the customization window, which the stand-in does not have.</summary>
    public class BarManagerCategory
    {
        /// <summary>
        /// The name, guid and visibility are dropped, while a DevExpress category keeps them as its
        /// Name, Guid and Visible.
        /// </summary>
        public BarManagerCategory(string name, Guid guid, bool visible = true) { }
    }

    /// <summary>Where an item stands in a bar or sub-menu: the item and a group line before it.</summary>
    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) : this(item, false) { }
        public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        /// <summary>
        /// The user defines and paint style are ignored, so the item is drawn as without them,
        /// while DevExpress gives that link the paint style passed here.
        /// </summary>
        public LinkPersistInfo(BarLinkUserDefines userDefines, BarItem item, BarItemPaintStyle paintStyle) { Item = item; }
        internal BarItem Item { get; }
        internal bool BeginGroup { get; }
    }

    /// <summary>One place an item is shown: the tool strip item drawn for it.</summary>
    public class BarItemLink
    {
        internal BarItemLink(BarItem item, ToolStripItem stripItem) { Item = item; StripItem = stripItem; }
        internal BarItem Item { get; }
        internal ToolStripItem StripItem { get; }
    }

    public class BarButtonItemLink : BarItemLink
    {
        internal BarButtonItemLink(BarItem item, ToolStripItem stripItem) : base(item, stripItem) { }

        /// <summary>Drops the button's DropDownControl down under the button.</summary>
        public void ShowPopup() => ((BarButtonItem)Item).DropDownControl?.ShowUnder(StripItem);
    }

    public class BarAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Hovered { get; } = new AppearanceObject();
        public AppearanceObject Pressed { get; } = new AppearanceObject();
    }

    public class BarAndDockingController : Component, ISupportInitialize
    {
        public class BarAppearancesSettings
        {
            public BarAppearances BarAppearance { get; } = new BarAppearances();
            public Font ItemsFont { get; set; }
        }
        public class BarPropertiesSettings
        {
            public Size DefaultGlyphSize { get; set; } = new Size(16, 16);
            public Size DefaultLargeGlyphSize { get; set; } = new Size(32, 32);
        }
        /// <summary>
        /// Of the controller's settings only AppearancesBar.ItemsFont reaches the strips, when a
        /// bar is built; the bar appearances, glyph sizes, LookAndFeel and PaintStyleName are only
        /// stored, whereas DevExpress paints bars with them.
        /// </summary>
        public BarAndDockingController() { LookAndFeel = new UserLookAndFeel(this); }
        public BarAppearancesSettings AppearancesBar { get; } = new BarAppearancesSettings();
        public BarPropertiesSettings PropertiesBar { get; } = new BarPropertiesSettings();
        public UserLookAndFeel LookAndFeel { get; }
        public string PaintStyleName { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class DefaultBarAndDockingController : Component
    {
        public DefaultBarAndDockingController(IContainer container) { container?.Add(this); }
        public BarAndDockingController Controller { get; } = new BarAndDockingController();
    }

    /// <summary>
    /// Holds the bars and items of a form. On EndInit each bar gets its tool strip, placed in the
    /// bar dock control of its side, rows by DockRow, side by side by DockCol.
    /// </summary>
    public class BarManager : Component, ISupportInitialize
    {
        BarAndDockingController controller;
        bool built;

        public BarManager() { Bars = new BarCollection<Bar>(b => { b.Manager = this; if (built) Layout(); }); }
        public BarManager(IContainer container) : this() { container?.Add(this); }

        /// <summary>
        /// These customization switches and LargeIcons are only stored, so no customization is
        /// offered and toolbars never switch to large images, both of which DevExpress provides.
        /// </summary>
        public bool AllowCustomization { get; set; } = true;
        public bool AllowQuickCustomization { get; set; } = true;
        public bool AllowShowToolbarsPopup { get; set; } = true;
        public bool AllowMoveBarOnToolbar { get; set; } = true;
        public bool CloseButtonAffectAllTabs { get; set; } = true;
        public bool LargeIcons { get; set; }
        public int MaxItemId { get; set; }
        public BarCollection<Bar> Bars { get; }
        public BarCollection<BarManagerCategory> Categories { get; } = new BarCollection<BarManagerCategory>();
        public BarCollection<BarDockControl> DockControls { get; } = new BarCollection<BarDockControl>();
        public BarCollection<RepositoryItem> RepositoryItems { get; } = new BarCollection<RepositoryItem>();
        public BarCollection<BarItem> Items { get; } = new BarCollection<BarItem>();
        public BarAndDockingController Controller { get => GetController(); set => controller = value; }
        public BarAndDockingController GetController() => controller ?? (controller = new BarAndDockingController());
        public Docking.DockManager DockManager { get; set; }
        public Control Form { get; set; }
        public object Images { get; set; }
        public object LargeImages { get; set; }
        public Bar MainMenu { get; set; }
        public Bar StatusBar { get; set; }

        public void BeginInit() { }

        public void EndInit()
        {
            foreach (var item in Items) item.Manager = this;
            built = true;
            Layout();
        }

        /// <summary>Puts each bar's strip into the dock control of its side and lays the rows out.</summary>
        internal void Layout()
        {
            if (!built) return;
            foreach (var bar in Bars)
            {
                bar.Build();
                // A bar docked None is put at the top here, while in DevExpress BarDockStyle.None
                // means the bar floats.
                var dock = bar.DockStyle == BarDockStyle.Bottom ? DockStyle.Bottom : DockStyle.Top;
                Control host = DockControls.FirstOrDefault(d => d.Dock == dock);
                if (host == null && Form != null)
                {
                    host = new BarDockControl { Dock = dock };
                    DockControls.Add((BarDockControl)host);
                    Form.Controls.Add(host);
                }
                if (host != null && bar.Strip.Parent != host) host.Controls.Add(bar.Strip);
                if (bar.IsMainMenu && Form is Form f) f.MainMenuStrip = bar.Strip as MenuStrip;
            }
            foreach (var d in DockControls) d.PerformLayout();
        }

        internal Image ImageAt(bool large, int index) => ImageCollection.GetImageListImage(large ? LargeImages : Images, index);
    }

    /// <summary>Side of the form that holds bars; lays its bars out in rows and takes their height.</summary>
    public class BarDockControl : Panel
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();

        protected override void OnLayout(LayoutEventArgs e)
        {
            if (Dock != DockStyle.Top && Dock != DockStyle.Bottom) return;
            var bars = Controls.OfType<ToolStrip>().Select(s => s.Tag as Bar).Where(b => b != null && b.Visible)
                .OrderBy(b => b.DockRow).ThenBy(b => b.DockCol).ToList();
            int x = 0, y = 0, rowHeight = 0;
            Bar previous = null;
            foreach (var bar in bars)
            {
                if (previous != null && (previous.DockRow != bar.DockRow || previous.OptionsBar.UseWholeRow || bar.OptionsBar.UseWholeRow))
                {
                    y += rowHeight; x = 0; rowHeight = 0;
                }
                var size = bar.PreferredSize();
                int width = bar.OptionsBar.UseWholeRow ? ClientSize.Width : Math.Min(size.Width, Math.Max(ClientSize.Width - x, 0));
                bar.Strip.Bounds = new Rectangle(x, y, width, size.Height);
                x += width; rowHeight = Math.Max(rowHeight, size.Height);
                previous = bar;
            }
            if (Height != y + rowHeight) Height = y + rowHeight;
        }
    }

    public class Bar
    {
        public class BarOptions
        {
            readonly Bar bar;
            bool? useWholeRow;
            internal BarOptions(Bar bar) { this.bar = bar; }
            public bool AllowQuickCustomization { get; set; } = true;
            public bool DisableClose { get; set; }
            public bool DisableCustomization { get; set; }
            public bool DrawDragBorder { get; set; } = true;
            /// <summary>The bar takes a row of its own; so do the main menu and status bar unless told otherwise.</summary>
            public bool UseWholeRow { get => useWholeRow ?? (bar.IsMainMenu || bar.IsStatusBar); set { useWholeRow = value; bar.Relayout(); } }
        }

        bool visible = true;

        public Bar() { OptionsBar = new BarOptions(this); }

        public BarManager Manager { get; internal set; }
        /// <summary>
        /// BarAppearance and Appearance never reach the strip, so colours and fonts set on them
        /// don't show, unlike DevExpress, which paints the bar with them.
        /// </summary>
        public BarAppearances BarAppearance { get; } = new BarAppearances();
        public AppearanceObject Appearance => BarAppearance.Normal;
        public BarOptions OptionsBar { get; }
        public BarCollection<LinkPersistInfo> LinksPersistInfo { get; } = new BarCollection<LinkPersistInfo>();
        public string BarName { get; set; }
        public string Text { get; set; }
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        /// <summary>
        /// Offset, CanDockStyle and FloatLocation are only stored; bars in a row sit edge to edge
        /// in DockCol order and can't be dragged, while DevExpress shifts a bar along its row by
        /// Offset and lets it move between the allowed sides.
        /// </summary>
        public int Offset { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public BarCanDockStyle CanDockStyle { get; set; }
        public Point FloatLocation { get; set; }
        public bool IsMainMenu => Manager != null && Manager.MainMenu == this;
        public bool IsStatusBar => Manager != null && Manager.StatusBar == this;
        public bool Visible { get => visible; set { visible = value; if (Strip != null) Strip.Visible = value; Relayout(); } }

        /// <summary>Lays the bars out again after DockRow or DockCol changed.</summary>
        public void ApplyDockRowCol() => Relayout();

        internal ToolStrip Strip { get; private set; }

        void Relayout() { if (Strip?.Parent != null) Strip.Parent.PerformLayout(); }

        /// <summary>The strip's size from its shown items (the strip's own answer grows with its height).</summary>
        internal Size PreferredSize()
        {
            var sizes = Strip.Items.Cast<ToolStripItem>().Where(i => i.Available)
                .Select(i => { var p = i.GetPreferredSize(Size.Empty); return new Size(p.Width + i.Margin.Horizontal, p.Height + i.Margin.Vertical); }).ToList();
            return new Size(sizes.Sum(z => z.Width) + Strip.Padding.Horizontal + 4, sizes.Select(z => z.Height).DefaultIfEmpty(16).Max() + Strip.Padding.Vertical + 2);
        }

        /// <summary>Makes the bar's strip: a menu strip for the main menu, a status strip for the status bar.</summary>
        internal void Build()
        {
            if (Strip != null) return;
            Strip = IsMainMenu ? new MenuStrip() : IsStatusBar ? new StatusStrip { SizingGrip = false } : new ToolStrip { GripStyle = ToolStripGripStyle.Hidden };
            Strip.Dock = System.Windows.Forms.DockStyle.None;
            if (Strip is StatusStrip) Strip.LayoutStyle = ToolStripLayoutStyle.Table;
            Strip.AutoSize = false;
            Strip.Tag = this;
            Strip.Text = Text;
            Strip.Visible = visible;
            var font = Manager?.GetController().AppearancesBar.ItemsFont;
            if (font != null) Strip.Font = font;
            foreach (var info in LinksPersistInfo) info.Item.AddLink(Strip.Items, info, IsMainMenu);
        }
    }

    /// <summary>Base of every bar item: caption, image, shortcut, visibility, and the strip items showing it.</summary>
    public class BarItem : Component
    {
        string caption = "";
        bool enabled = true;
        BarItemVisibility visibility;
        Image glyph;
        int imageIndex = -1;
        internal readonly List<BarItemLink> Links = new List<BarItemLink>();

        public event ItemClickEventHandler ItemClick;

        public string Name { get; set; }
        public int Id { get; set; }
        public Guid CategoryGuid { get; set; }
        public int Width { get; set; }
        public BarShortcut ItemShortcut { get; set; }
        public string Caption { get => caption; set { caption = value ?? ""; Refresh(); } }
        public bool Enabled { get => enabled; set { enabled = value; Refresh(); } }
        public BarItemVisibility Visibility { get => visibility; set { visibility = value; Refresh(); } }
        public Image Glyph { get => glyph; set { glyph = value; Refresh(); } }
        public int ImageIndex { get => imageIndex; set { imageIndex = value; Refresh(); } }

        internal BarManager Manager { get; set; }

        /// <summary>Adds the strip item(s) showing this item to a bar or drop-down.</summary>
        internal virtual void AddLink(ToolStripItemCollection target, LinkPersistInfo info, bool inMenu)
        {
            if (info.BeginGroup && target.Count > 0) target.Add(new ToolStripSeparator());
            var stripItem = CreateStripItem(inMenu);
            var link = this is BarButtonItem ? new BarButtonItemLink(this, stripItem) : new BarItemLink(this, stripItem);
            Links.Add(link);
            stripItem.Click += (s, e) => OnClick(link);
            // Only a link in a menu gets the shortcut, and only when Windows Forms accepts the
            // key, so an item shown just on a toolbar answers no key; DevExpress runs ItemShortcut
            // for an item wherever its links are.
            if (stripItem is ToolStripMenuItem mi && ItemShortcut != null && ToolStripManager.IsValidShortcut(ItemShortcut.Key))
                mi.ShortcutKeys = ItemShortcut.Key;
            target.Add(stripItem);
            Update(stripItem);
        }

        internal virtual ToolStripItem CreateStripItem(bool inMenu)
        {
            return inMenu ? new ToolStripMenuItem() : (ToolStripItem)new ToolStripButton { ImageScaling = ToolStripItemImageScaling.None };
        }

        /// <summary>Carries the item's settings onto one of its strip items.</summary>
        internal virtual void Update(ToolStripItem t)
        {
            t.Text = caption;
            t.Enabled = enabled;
            t.Available = visibility != BarItemVisibility.Never;
            t.Image = glyph ?? Manager?.ImageAt(false, imageIndex);
        }

        internal void Refresh()
        {
            foreach (var l in Links)
            {
                Update(l.StripItem);
                (l.StripItem.Owner?.Parent as BarDockControl)?.PerformLayout();
            }
        }

        internal virtual void OnClick(BarItemLink link) => RaiseItemClick(link);
        internal void RaiseItemClick(BarItemLink link) => ItemClick?.Invoke(this, new ItemClickEventArgs(link));
    }

    public class BarButtonItem : BarItem
    {
        /// <summary>
        /// ButtonStyle is only stored, so no drop-down arrow is drawn and the DropDownControl opens
        /// only when a handler calls ShowPopup on the link; DevExpress opens it from the button's
        /// arrow.
        /// </summary>
        public BarButtonStyle ButtonStyle { get; set; }
        public PopupControlContainer DropDownControl { get; set; }
    }

    /// <summary>A toolbar button with a large image and its caption above or below it.</summary>
    public class BarLargeButtonItem : BarButtonItem
    {
        Image largeGlyph;
        int largeImageIndex = -1;
        bool showCaptionOnBar = true;

        public BarItemCaptionAlignment CaptionAlignment { get; set; }
        public Image LargeGlyph { get => largeGlyph; set { largeGlyph = value; Refresh(); } }
        public int LargeImageIndex { get => largeImageIndex; set { largeImageIndex = value; Refresh(); } }
        public bool ShowCaptionOnBar { get => showCaptionOnBar; set { showCaptionOnBar = value; Refresh(); } }

        internal override void Update(ToolStripItem t)
        {
            base.Update(t);
            if (t is ToolStripMenuItem) return;
            t.Image = largeGlyph ?? Manager?.ImageAt(true, largeImageIndex) ?? t.Image;
            t.TextImageRelation = CaptionAlignment == BarItemCaptionAlignment.Top ? TextImageRelation.TextAboveImage : TextImageRelation.ImageAboveText;
            t.DisplayStyle = showCaptionOnBar || t.Image == null ? ToolStripItemDisplayStyle.ImageAndText : ToolStripItemDisplayStyle.Image;
        }
    }

    /// <summary>An item that turns its check on and off with each click.</summary>
    public class BarCheckItem : BarItem
    {
        bool isChecked;

        public event ItemClickEventHandler CheckedChanged;

        public bool Checked
        {
            get => isChecked;
            set
            {
                if (isChecked == value) return;
                isChecked = value;
                Refresh();
                CheckedChanged?.Invoke(this, new ItemClickEventArgs(null));
            }
        }

        internal override void Update(ToolStripItem t)
        {
            base.Update(t);
            if (t is ToolStripMenuItem m) m.Checked = isChecked;
            else if (t is ToolStripButton b) b.Checked = isChecked;
        }

        internal override void OnClick(BarItemLink link)
        {
            Checked = !Checked;
            RaiseItemClick(link);
        }
    }

    /// <summary>A menu of its own links: a drop-down in a bar, a sub-menu in a menu.</summary>
    public class BarSubItem : BarItem
    {
        public BarCollection<LinkPersistInfo> LinksPersistInfo { get; } = new BarCollection<LinkPersistInfo>();

        internal override ToolStripItem CreateStripItem(bool inMenu)
        {
            ToolStripDropDownItem t = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
            foreach (var info in LinksPersistInfo) info.Item.AddLink(t.DropDownItems, info, true);
            return t;
        }

        internal override void OnClick(BarItemLink link) { }
    }

    /// <summary>A list of strings shown as menu entries in its place; a pick raises ListItemClick.</summary>
    public class BarListItem : BarItem
    {
        public BarCollection<object> Strings { get; } = new BarCollection<object>();
        public int ItemIndex { get; set; } = -1;
        public event ListItemClickEventHandler ListItemClick;

        internal override void AddLink(ToolStripItemCollection target, LinkPersistInfo info, bool inMenu)
        {
            if (info.BeginGroup && target.Count > 0 && Strings.Count > 0) target.Add(new ToolStripSeparator());
            for (int i = 0; i < Strings.Count; i++)
            {
                int index = i;
                var t = new ToolStripMenuItem { Tag = index };
                var link = new BarItemLink(this, t);
                Links.Add(link);
                t.Click += (s, e) => { ItemIndex = index; ListItemClick?.Invoke(this, new ListItemClickEventArgs(index)); };
                target.Add(t);
                Update(t);
            }
        }

        internal override void Update(ToolStripItem t)
        {
            base.Update(t);
            if (t.Tag is int i && i < Strings.Count) t.Text = Convert.ToString(Strings[i]);
            t.Image = null;
        }
    }

    /// <summary>A text in a bar; in the status bar it can take the room the other items leave.</summary>
    public class BarStaticItem : BarItem
    {
        public BarStaticItemSize AutoSize { get; set; }
        public StringAlignment TextAlignment { get; set; } = StringAlignment.Near;

        internal override ToolStripItem CreateStripItem(bool inMenu)
        {
            return new ToolStripStatusLabel
            {
                Spring = AutoSize == BarStaticItemSize.Spring,
                TextAlign = TextAlignment == StringAlignment.Center ? ContentAlignment.MiddleCenter : TextAlignment == StringAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleLeft,
            };
        }
    }

    /// <summary>An editor in a bar: a progress bar for RepositoryItemProgressBar, else a text box.</summary>
    public class BarEditItem : BarItem
    {
        object editValue;

        public RepositoryItem Edit { get; set; }
        public object EditValue { get => editValue; set { editValue = value; Refresh(); } }

        internal override ToolStripItem CreateStripItem(bool inMenu)
        {
            ToolStripItem t;
            // Any repository item other than a progress bar becomes a plain text box, so combo
            // boxes, check edits and other editors lose their own behaviour, while DevExpress
            // shows the editor the repository item describes.
            if (Edit is RepositoryItemProgressBar p) t = new ToolStripProgressBar { Minimum = p.Minimum, Maximum = p.Maximum };
            else
            {
                var box = new ToolStripTextBox();
                box.TextChanged += (s, e) => editValue = box.Text;
                t = box;
            }
            if (Width > 0) t.Width = Width;
            return t;
        }

        /// <summary>
        /// Neither the caption nor the images are shown for an edit item, whereas DevExpress draws
        /// the caption beside the editor.
        /// </summary>
        internal override void Update(ToolStripItem t)
        {
            bool show = Visibility != BarItemVisibility.Never;
            t.Enabled = Enabled;
            t.Available = show;
            if (t is ToolStripProgressBar p)
            {
                int v = editValue == null || editValue is DBNull ? p.Minimum : Convert.ToInt32(editValue);
                p.Value = Math.Max(p.Minimum, Math.Min(p.Maximum, v));
            }
            else if (t.Text != Convert.ToString(editValue)) t.Text = Convert.ToString(editValue);
        }
    }

    /// <summary>
    /// A panel of controls that a bar button drops down. Until then it stays where the designer put
    /// it, hidden.
    /// </summary>
    public class PopupControlContainer : Panel, ISupportInitialize
    {
        ToolStripDropDown dropDown;

        public PopupControlContainer() { LookAndFeel = new UserLookAndFeel(this); }
        public PopupControlContainer(IContainer container) : this() { container?.Add(this); }

        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>
        /// The border style hides the panel's own and is only stored, so no border is drawn from
        /// it, while DevExpress draws the chosen border.
        /// </summary>
        public new DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
        public UserLookAndFeel LookAndFeel { get; }
        public BarManager Manager { get; set; }
        public void BeginInit() { }
        public void EndInit() { }

        internal void ShowUnder(ToolStripItem anchor)
        {
            if (dropDown == null)
            {
                var size = Size;
                dropDown = new ToolStripDropDown { Padding = Padding.Empty };
                Parent?.Controls.Remove(this);
                Visible = true;
                dropDown.Items.Add(new ToolStripControlHost(this) { Margin = Padding.Empty, AutoSize = false, Size = size });
            }
            if (anchor?.Owner != null) dropDown.Show(anchor.Owner, new Point(anchor.Bounds.Left, anchor.Bounds.Bottom));
            else dropDown.Show(Cursor.Position);
            // The host keeps the place the designer gave the panel; in the drop-down it starts at the corner.
            Location = Point.Empty;
        }

        protected override void Dispose(bool disposing)
        {
            var d = dropDown;
            dropDown = null;
            if (disposing) d?.Dispose();
            base.Dispose(disposing);
        }
    }
}
