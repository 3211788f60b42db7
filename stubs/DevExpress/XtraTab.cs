// Stand-in for DevExpress.XtraTab (see README.md, Stand-ins): XtraTabControl and XtraTabPage are
// the Windows Forms TabControl and TabPage with the settings the forms give them.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    public enum TabOrientation { Default, Horizontal, Vertical }

    /// <summary>Appearances of a tab page's header in each state and of its client area.</summary>
    public class PageAppearance
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
        public AppearanceObject HeaderActive { get; } = new AppearanceObject();
        public AppearanceObject HeaderDisabled { get; } = new AppearanceObject();
        public AppearanceObject HeaderHotTracked { get; } = new AppearanceObject();
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }

    public class TabPageChangedEventArgs : EventArgs
    {
        public TabPageChangedEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }

    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

    public class XtraTabPage : TabPage
    {
        internal int hiddenIndex = -1;
        XtraTabControl hiddenFrom;

        public XtraTabPage()
        {
            Appearance.PageClient.Changed += (s, e) => { if (Appearance.PageClient.Options.UseBackColor) BackColor = Appearance.PageClient.BackColor; };
        }

        public PageAppearance Appearance { get; } = new PageAppearance();

        /// <summary>Whether the page stands among its control's tabs. A hidden page is taken out and put back in its
        /// place; it keeps its number, so the pages after it keep theirs (see SelectedTabPageIndex).</summary>
        public bool PageVisible
        {
            get => hiddenFrom == null;
            set
            {
                if (value && hiddenFrom != null)
                {
                    hiddenFrom.hidden.Remove(this);
                    hiddenFrom.TabPages.Insert(hiddenFrom.ShownIndex(hiddenIndex), this);
                    hiddenFrom = null;
                }
                else if (!value && hiddenFrom == null && Parent is XtraTabControl tc)
                {
                    int shown = tc.TabPages.IndexOf(this);
                    // A selected page hands the selection to its neighbour first, which shows it and raises
                    // SelectedPageChanged; Mono leaves the page that moves into a removed selected page's place hidden.
                    if (tc.SelectedTab == this && tc.TabCount > 1) tc.SelectedIndex = shown + 1 < tc.TabCount ? shown + 1 : shown - 1;
                    hiddenIndex = tc.PageIndex(shown);
                    hiddenFrom = tc;
                    tc.hidden.Add(this);
                    tc.TabPages.Remove(this);
                }
            }
        }
    }

    public class XtraTabControl : TabControl, ISupportInitialize
    {
        XtraTabPage previous;
        internal readonly List<XtraTabPage> hidden = new List<XtraTabPage>();
        object images;
        bool initializing;

        public XtraTabControl()
        {
            LookAndFeel = new UserLookAndFeel(this);
            Appearance.Changed += (s, e) =>
            {
                if (Appearance.Options.UseBackColor && Appearance.BackColor != Color.Transparent) BackColor = Appearance.BackColor;
            };
        }

        public event TabPageChangedEventHandler SelectedPageChanged;

        public new AppearanceObject Appearance { get; } = new AppearanceObject();
        public PageAppearance AppearancePage { get; } = new PageAppearance();
        public UserLookAndFeel LookAndFeel { get; }
        public DefaultBoolean HeaderAutoFill { get; set; }
        public DefaultBoolean ShowTabHeader { get; set; }
        public DefaultBoolean ShowHeaderFocus { get; set; }
        public TabOrientation HeaderOrientation { get; set; }
        public string PaintStyleName { get; set; }
        public XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
        public XtraEditors.Controls.BorderStyles BorderStylePage { get; set; }

        public XtraTabPage SelectedTabPage
        {
            get => SelectedTab as XtraTabPage;
            set => SelectedTab = value;
        }

        /// <summary>The selected page's number among all pages, hidden ones counted.</summary>
        public int SelectedTabPageIndex
        {
            get => SelectedIndex < 0 ? -1 : PageIndex(SelectedIndex);
            set => SelectedIndex = ShownIndex(value);
        }

        /// <summary>The number among all pages of the page shown at this place among the tabs.</summary>
        internal int PageIndex(int shown)
        {
            foreach (var i in hidden.Select(p => p.hiddenIndex).OrderBy(i => i)) if (i <= shown) shown++;
            return shown;
        }

        /// <summary>The place among the tabs of the page with this number among all pages.</summary>
        internal int ShownIndex(int index) => index - hidden.Count(p => p.hiddenIndex < index);

        /// <summary>The images the pages' ImageIndex picks from: an ImageList or an ImageCollection.</summary>
        public object Images
        {
            get => images;
            set
            {
                images = value;
                if (value is ImageList l) ImageList = l;
                else if (value is ImageCollection c)
                {
                    var list = new ImageList { ColorDepth = ColorDepth.Depth32Bit, ImageSize = new Size(Math.Min(c.ImageSize.Width, 256), Math.Min(c.ImageSize.Height, 256)) };
                    foreach (var image in c.Images) list.Images.Add(image);
                    ImageList = list;
                }
            }
        }

        protected override void OnDeselecting(TabControlCancelEventArgs e)
        {
            base.OnDeselecting(e);
            if (!e.Cancel && e.TabPage != null) previous = e.TabPage as XtraTabPage;
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            var page = SelectedTabPage;
            if (page == previous || initializing) return;
            var prev = previous;
            previous = page;
            SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(prev, page));
        }

        public void BeginInit() { initializing = true; }
        public void EndInit() { initializing = false; previous = SelectedTabPage; }
    }
}
