// Stand-in for DevExpress.Utils tooltips (see README.md, Stand-ins): ToolTipController shows the
// texts and super tips of the controls through a System.Windows.Forms.ToolTip.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public class ToolTipItem
    {
        public string Text { get; set; } = "";
        public Image Image { get; set; }
        public int LeftIndent { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    public class ToolTipTitleItem : ToolTipItem { }

    /// <summary>A tooltip made of title and text items.</summary>
    public class SuperToolTip
    {
        public List<ToolTipItem> Items { get; } = new List<ToolTipItem>();
        public DefaultBoolean AllowHtmlText { get; set; } = DefaultBoolean.Default;

        /// <summary>The items' texts as plain text, one block an item.</summary>
        public override string ToString() =>
            string.Join(Environment.NewLine + Environment.NewLine,
                Items.Select(i => AllowHtmlText == DefaultBoolean.True ? Regex.Replace(i.Text ?? "", "<[^>]*>", "") : i.Text)
                     .Where(t => !string.IsNullOrEmpty(t)));
    }

    /// <summary>
    /// Shows tooltips for the controls that name it (SetToolTip, SetTitle, SetSuperTip), and hints
    /// at a screen point (ShowHint/HideHint).
    /// </summary>
    public class ToolTipController : Component
    {
        class Tip { public string Text = "", Title = ""; public SuperToolTip Super; public ToolTipIconType IconType; }

        readonly ToolTip tip = new ToolTip { ShowAlways = true, AutoPopDelay = 20000 };
        readonly Dictionary<Control, Tip> tips = new Dictionary<Control, Tip>();
        IWin32Window hintWindow;

        public ToolTipController() { }
        public ToolTipController(IContainer container) { container?.Add(this); }

        /// <summary>The controller of controls that name none.</summary>
        public static ToolTipController DefaultController { get; } = new ToolTipController();

        /// <summary>
        /// The appearances, ImageIndex, ImageList, Rounded, ShowBeak and ToolTipType are only
        /// stored here, because the tip is a plain Windows Forms ToolTip; DevExpress paints its
        /// tooltips with these settings.
        /// </summary>
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceTitle { get; } = new AppearanceObject();
        public int ImageIndex { get; set; } = -1;
        public object ImageList { get; set; }
        public bool Rounded { get; set; }
        public bool ShowBeak { get; set; }
        public int AutoPopDelay { get => tip.AutoPopDelay; set => tip.AutoPopDelay = value; }
        public ToolTipType ToolTipType { get; set; }
        public bool Active { get => tip.Active; set => tip.Active = value; }

        public void SetToolTip(Control control, string text) { Get(control).Text = text ?? ""; Apply(control); }
        public void SetTitle(Control control, string title) { Get(control).Title = title ?? ""; Apply(control); }
        public void SetSuperTip(Control control, SuperToolTip superTip) { Get(control).Super = superTip; Apply(control); }
        /// <summary>
        /// The icon type is stored but never reaches the shown tip, while DevExpress draws that
        /// icon in the tooltip.
        /// </summary>
        public void SetToolTipIconType(Control control, ToolTipIconType iconType) { Get(control).IconType = iconType; }

        // A control's tips stand in one controller: the last that was given them.
        static readonly Dictionary<Control, ToolTipController> owners = new Dictionary<Control, ToolTipController>();

        Tip Get(Control control)
        {
            if (owners.TryGetValue(control, out var owner) && owner != this)
            {
                owner.tip.SetToolTip(control, null);
                owner.tips.Remove(control);
            }
            if (!owners.ContainsKey(control)) control.Disposed += (s, e) =>
            {
                if (owners.TryGetValue(control, out var o)) o.tips.Remove(control);
                owners.Remove(control);
            };
            owners[control] = this;
            if (!tips.TryGetValue(control, out var t)) tips[control] = t = new Tip();
            return t;
        }

        void Apply(Control control)
        {
            var t = tips[control];
            string text = string.Join(Environment.NewLine + Environment.NewLine,
                new[] { t.Title, t.Text, t.Super?.ToString() }.Where(s => !string.IsNullOrEmpty(s)));
            tip.SetToolTip(control, text);
        }

        /// <summary>Shows text near a point given in screen coordinates.</summary>
        public void ShowHint(string text, ToolTipLocation location, Point screenPoint)
        {
            HideHint();
            Form form = Form.ActiveForm ?? Application.OpenForms.Cast<Form>().LastOrDefault();
            if (form == null || string.IsNullOrEmpty(text)) return;
            hintWindow = form;
            Point p = form.PointToClient(screenPoint);
            // Only the locations whose names start with Bottom move the hint, and only 20 pixels
            // down; every other location shows it at the point itself, whereas DevExpress places
            // the hint around the point as the location says.
            if (location.ToString().StartsWith("Bottom")) p.Offset(0, 20);
            tip.Show(text, form, p, tip.AutoPopDelay);
        }

        public void HideHint()
        {
            if (hintWindow != null) tip.Hide(hintWindow);
            hintWindow = null;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) tip.Dispose();
            base.Dispose(disposing);
        }
    }
}
