// Stand-in for DevExpress.XtraBars.Docking (DevExpress can't be had; see README.md, Stand-ins): dock
// panels as Windows Forms panels docked to a side of their form, with a caption; an auto-hidden
// panel shrinks to a strip at its side and opens while the mouse is over it.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraBars.Docking
{
    public enum DockVisibility { Visible, Hidden, AutoHide }
    public enum DockingStyle { Float, Top, Bottom, Left, Right, Fill }

    public class DockManager : Component, ISupportInitialize
    {
        public class DockingSettings
        {
            public bool HideImmediatelyOnAutoHide { get; set; }
            public bool ShowCloseButton { get; set; } = true;
        }

        public DockManager()
        {
            RootPanels = new BarCollection<DockPanel>(p => p.DockManager = this);
            HiddenPanels = new BarCollection<DockPanel>(p => p.DockManager = this);
        }
        public DockManager(IContainer container) : this() { container?.Add(this); }

        public int AutoHideSpeed { get; set; }
        public DockingSettings DockingOptions { get; } = new DockingSettings();
        public int DockModeVS2005FadeFramesCount { get; set; }
        /// <summary>The form or user control whose sides the panels dock to.</summary>
        public ContainerControl Form { get; set; }
        public BarManager MenuManager { get; set; }
        public BarCollection<DockPanel> RootPanels { get; }
        public BarCollection<DockPanel> HiddenPanels { get; }
        public BarCollection<string> TopZIndexControls { get; } = new BarCollection<string>();
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>The client area of a dock panel, holding its controls.</summary>
    public class ControlContainer : Panel { }

    public class DockPanel : Panel
    {
        /// <summary>
        /// Only ShowAutoHideButton is read, when the panel gets a parent; the Allow options and the
        /// close and maximize switches are only stored. No close or maximize button is drawn, while
        /// DevExpress uses these options to limit docking and to show its caption buttons.
        /// </summary>
        public class PanelOptions
        {
            public bool AllowDockAsTabbedDocument { get; set; } = true;
            public bool AllowDockBottom { get; set; } = true;
            public bool AllowDockFill { get; set; } = true;
            public bool AllowDockLeft { get; set; } = true;
            public bool AllowDockTop { get; set; } = true;
            public bool ShowAutoHideButton { get; set; } = true;
            public bool ShowCloseButton { get; set; } = true;
            public bool ShowMaximizeButton { get; set; } = true;
        }

        const int StripWidth = 24;
        readonly Label header = new Label { Dock = DockStyle.Top, Height = 20, BackColor = SystemColors.ActiveCaption, ForeColor = SystemColors.ActiveCaptionText, TextAlign = ContentAlignment.MiddleLeft, UseMnemonic = false };
        readonly Label pin = new Label { Dock = DockStyle.Right, Width = 20, Text = "«", Cursor = Cursors.Hand, TextAlign = ContentAlignment.MiddleCenter };
        /// <summary>
        /// The open or shut state follows a 200 ms poll of the mouse position, not AutoHideSpeed or
        /// HideImmediatelyOnAutoHide, which are only stored on the manager.
        /// </summary>
        readonly Timer hoverTimer = new Timer { Interval = 200 };
        DockingStyle dock;
        DockVisibility visibility;
        bool collapsed;
        int fullWidth;

        public DockPanel()
        {
            header.Controls.Add(pin);
            Controls.Add(header);
            pin.Click += (s, e) => Visibility = visibility == DockVisibility.AutoHide ? DockVisibility.Visible : DockVisibility.AutoHide;
            hoverTimer.Tick += (s, e) =>
            {
                bool inside = RectangleToScreen(ClientRectangle).Contains(Cursor.Position);
                if (collapsed && inside) Expand();
                else if (!collapsed && !inside && !ContainsFocus) Collapse();
            };
        }

        public PanelOptions Options { get; } = new PanelOptions();
        public Guid ID { get; set; }
        public Size FloatSize { get; set; }
        public bool FloatVertical { get; set; }
        public Size OriginalSize { get; set; }
        public DockingStyle SavedDock { get; set; }
        public int SavedIndex { get; set; }
        public string TabText { get; set; }
        internal DockManager DockManager { get; set; }

        public override string Text { get => base.Text; set { base.Text = value; header.Text = value; } }

        public new DockingStyle Dock
        {
            get => dock;
            set
            {
                dock = value;
                // Float gives DockStyle.None, so the panel stays on its form at its own bounds
                // rather than floating in a window of its own as a DevExpress float panel does.
                base.Dock = value == DockingStyle.Top ? DockStyle.Top : value == DockingStyle.Bottom ? DockStyle.Bottom : value == DockingStyle.Left ? DockStyle.Left
                    : value == DockingStyle.Right ? DockStyle.Right : value == DockingStyle.Fill ? DockStyle.Fill : DockStyle.None;
            }
        }

        /// <summary>The open width, also while the panel is auto-hidden to a strip.</summary>
        public new int Width
        {
            get => collapsed ? fullWidth : base.Width;
            set { if (collapsed) fullWidth = value; else base.Width = value; }
        }

        /// <summary>Shown, hidden, or auto-hidden to a strip at its side; a hidden panel joins its manager's form when shown.</summary>
        public DockVisibility Visibility
        {
            get => visibility;
            set
            {
                visibility = value;
                if (value != DockVisibility.Hidden && Parent == null) DockManager?.Form?.Controls.Add(this);
                Visible = value != DockVisibility.Hidden;
                pin.Text = value == DockVisibility.AutoHide ? "»" : "«";
                if (value == DockVisibility.AutoHide) { Collapse(); hoverTimer.Start(); }
                else { hoverTimer.Stop(); Expand(); }
            }
        }

        /// <summary>
        /// Only the width shrinks, so a panel docked to the top or bottom keeps its height when
        /// auto-hidden, while DevExpress hides a panel to a tab on its own side whatever the side.
        /// </summary>
        void Collapse()
        {
            if (collapsed) return;
            fullWidth = base.Width;
            collapsed = true;
            foreach (Control c in Controls) c.Visible = false;
            base.Width = StripWidth;
            Invalidate();
        }

        void Expand()
        {
            if (!collapsed) return;
            collapsed = false;
            base.Width = fullWidth;
            foreach (Control c in Controls) c.Visible = true;
        }

        protected override void OnParentChanged(EventArgs e)
        {
            base.OnParentChanged(e);
            pin.Visible = Options.ShowAutoHideButton;
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is ControlContainer) { e.Control.Dock = DockStyle.Fill; e.Control.BringToFront(); }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (!collapsed) return;
            e.Graphics.TranslateTransform(StripWidth - 4, 4);
            e.Graphics.RotateTransform(90);
            e.Graphics.DrawString(TabText ?? Text, Font, SystemBrushes.ControlText, 0, 0);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) hoverTimer.Dispose();
            base.Dispose(disposing);
        }
    }
}
