// Stand-in for DevExpress.XtraLayout (see README.md, Stand-ins): LayoutControl is a container that
// puts each item's control where the item's bounds say; items touching the root group's right or
// bottom edge stretch with the container. Groups and items are plain components with their settings.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraTab;

namespace DevExpress.XtraLayout.Utils
{
    public struct Padding
    {
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
    }
}

namespace DevExpress.XtraLayout
{
    using Padding = DevExpress.XtraLayout.Utils.Padding;

    public class BaseLayoutItem : Component, ISupportInitialize
    {
        public string Name { get; set; }
        public string CustomizationFormText { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }
        public Padding Padding { get; set; }
        /// <summary>
        /// TextVisible and TextSize are only stored. Place draws no item caption and gives the
        /// whole item rectangle to the control, whereas DevExpress LayoutControl shows each item's
        /// text beside its control.
        /// </summary>
        public bool TextVisible { get; set; } = true;
        public Size TextSize { get; set; }
        public Rectangle Bounds => new Rectangle(Location, Size);
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class LayoutControlItem : BaseLayoutItem
    {
        public Control Control { get; set; }
    }

    public class OptionsItemText
    {
        public int TextToControlDistance { get; set; }
    }

    public class LayoutControlGroup : BaseLayoutItem
    {
        public List<BaseLayoutItem> Items { get; } = new List<BaseLayoutItem>();
        public AppearanceObject AppearanceGroup { get; } = new AppearanceObject();
        public PageAppearance AppearanceTabPage { get; } = new PageAppearance();
        public OptionsItemText OptionsItemText { get; } = new OptionsItemText();
        /// <summary>
        /// GroupBordersVisible is only stored. This stub draws no group border or caption and
        /// places a group's items straight from its location, unlike DevExpress, which draws them
        /// for groups with visible borders.
        /// </summary>
        public bool GroupBordersVisible { get; set; } = true;
        public Padding CaptionImagePadding { get; set; }
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
    }

    public class LayoutAppearance
    {
        public AppearanceObject Control { get; } = new AppearanceObject();
    }

    public class OptionsView
    {
        public Color ItemBorderColor { get; set; }
    }

    public class LayoutControl : ContainerControl, ISupportInitialize
    {
        LayoutControlGroup root;

        public LayoutAppearance Appearance { get; } = new LayoutAppearance();
        public OptionsView OptionsView { get; } = new OptionsView();

        public LayoutControlGroup Root
        {
            get => root;
            set { root = value; PerformLayout(); }
        }

        public void BeginInit() { }
        public void EndInit() { PerformLayout(); }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            if (root != null) Place(root, new Point(0, 0));
        }

        /// <summary>Puts the controls of a group's items at the items' bounds, inside the client area.</summary>
        void Place(LayoutControlGroup group, Point origin)
        {
            Size full = root.Size, client = ClientSize;
            foreach (var item in group.Items)
            {
                var r = new Rectangle(origin + (Size)item.Location, item.Size);
                if (item is LayoutControlGroup g) { Place(g, r.Location); continue; }
                var c = (item as LayoutControlItem)?.Control;
                if (c == null || c.Parent != this) continue;
                // Edges at the root's right or bottom follow the client area.
                int right = r.Right >= full.Width ? client.Width : r.Right;
                int bottom = r.Bottom >= full.Height ? client.Height : r.Bottom;
                var p = item.Padding;
                c.Bounds = new Rectangle(r.X + p.Left, r.Y + p.Top,
                    Math.Max(0, right - r.X - p.Left - p.Right), Math.Max(0, bottom - r.Y - p.Top - p.Bottom));
            }
        }
    }
}
