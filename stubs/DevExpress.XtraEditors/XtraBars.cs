// Stand-in for the WinForms control suite's bars: a bar manager whose bars show their items as a status strip inside
// the dock control of the bar's side; static items as labels, edit items with progress-bar editors as progress bars.
// Items may be changed from a worker thread: the change is passed to the strip's thread.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public enum BarItemVisibility { Always, Never, OnlyInCustomizing, OnlyInRuntime }

    public enum BarCanDockStyle { Left = 1, Top = 2, Right = 4, Bottom = 8, All = 15 }

    public enum BarDockStyle { None, Left, Top, Right, Bottom }

    public enum BarLinkUserDefines { None = 0, Width = 1 }

    public enum BarItemLinkAlignment { Default, Left, Right }

    public class BarDockControl : Control { }

    public class BarAppearance
    {
        public DevExpress.Utils.AppearanceObject Normal { get; } = new DevExpress.Utils.AppearanceObject();
    }

    public class BarOptions
    {
        public bool AllowQuickCustomization { get; set; }
        public bool DrawDragBorder { get; set; }
        public bool UseWholeRow { get; set; }
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) { Item = item; }

        /// <summary>
        /// Only the width is taken from these arguments; keyTip, beginGroup, visible and
        /// mostRecentlyUsed are ignored, so a link the library would hide or start a group with
        /// shows here as a plain item.
        /// </summary>
        public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, string keyTip, bool beginGroup, bool visible, bool mostRecentlyUsed, int width)
            : this(item)
        {
            if ((userDefine & BarLinkUserDefines.Width) != 0)
            {
                item.Width = width;
            }
        }

        public BarItem Item { get; }
    }

    public abstract class BarItem : Component
    {
        private BarItemVisibility visibility;
        private int width = 100;

        public string Caption { get; set; }
        public int Id { get; set; }
        public string Name { get; set; }
        public BarItemLinkAlignment Alignment { get; set; }

        /// <summary>The strip item that shows this item once its bar is built.</summary>
        internal ToolStripItem Shown { get; private set; }

        public BarItemVisibility Visibility
        {
            get { return visibility; }
            // Only Never hides the item, so OnlyInCustomizing still shows it at run time here,
            // where the library hides it outside customization.
            set { visibility = value; Show(i => i.Visible = value != BarItemVisibility.Never); }
        }

        public int Width
        {
            get { return width; }
            set { width = value; Show(i => i.Width = value); }
        }

        internal void ShowIn(ToolStripItem item, Font font)
        {
            Shown = item;
            item.Font = font ?? item.Font;
            item.Visible = visibility != BarItemVisibility.Never;
            Show(item);
        }

        protected abstract void Show(ToolStripItem item);

        protected void Show(Action<ToolStripItem> change)
        {
            ToolStripItem item = Shown;
            if (item == null)
            {
                return;
            }
            ToolStrip strip = item.Owner;
            if (strip != null && strip.IsHandleCreated && strip.InvokeRequired)
            {
                strip.BeginInvoke(change, item);
            }
            else
            {
                change(item);
            }
        }
    }

    public class BarStaticItem : BarItem
    {
        private string caption;

        public StringAlignment TextAlignment { get; set; }

        public new string Caption
        {
            get { return caption; }
            set { caption = value; Show(i => i.Text = value); }
        }

        protected override void Show(ToolStripItem item)
        {
            var label = (ToolStripStatusLabel)item;
            label.Spring = true;
            label.TextAlign = TextAlignment == StringAlignment.Near ? ContentAlignment.MiddleLeft : ContentAlignment.MiddleRight;
            label.Text = caption;
        }
    }

    /// <summary>An item holding an editor; progress-bar editors show its value (0..100) as a progress bar.</summary>
    public class BarEditItem : BarItem
    {
        private object editValue;

        public RepositoryItem Edit { get; set; }
        public int EditHeight { get; set; }
        public bool AutoFillWidth { get; set; }

        public object EditValue
        {
            get { return editValue; }
            set { editValue = value; Show(i => Show(i)); }
        }

        protected override void Show(ToolStripItem item)
        {
            var bar = (ToolStripProgressBar)item;
            bar.Width = Width;
            bar.Style = Edit is RepositoryItemMarqueeProgressBar ? ProgressBarStyle.Marquee : ProgressBarStyle.Blocks;
            // The value is clamped to a fixed 0..100 range, whereas the library's progress-bar
            // editor uses its own Minimum and Maximum.
            bar.Value = Math.Max(0, Math.Min(100, Convert.ToInt32(editValue ?? 0)));
        }
    }

    public class Bar
    {
        private bool visible = true;

        public BarAppearance BarAppearance { get; } = new BarAppearance();
        public string BarName { get; set; }
        public BarCanDockStyle CanDockStyle { get; set; }
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public List<LinkPersistInfo> LinksPersistInfo { get; } = new List<LinkPersistInfo>();
        public BarOptions OptionsBar { get; } = new BarOptions();
        public string Text { get; set; }

        /// <summary>The status strip that shows the bar's items.</summary>
        internal StatusStrip Strip { get; set; }

        public bool Visible
        {
            get { return visible; }
            set { visible = value; if (Strip != null) Strip.Visible = value; }
        }
    }

    /// <summary>Holds the bars and items; at EndInit each bar is built into the dock control of its side.</summary>
    public class BarManager : Component, ISupportInitialize
    {
        public BarManager(IContainer container) { container.Add(this); }

        public List<Bar> Bars { get; } = new List<Bar>();
        public List<BarDockControl> DockControls { get; } = new List<BarDockControl>();
        public List<BarItem> Items { get; } = new List<BarItem>();
        public List<RepositoryItem> RepositoryItems { get; } = new List<RepositoryItem>();
        public Control Form { get; set; }
        public int MaxItemId { get; set; }
        public Bar StatusBar { get; set; }

        public void BeginInit() { }

        public void EndInit()
        {
            foreach (Bar bar in Bars)
            {
                // A bar docked None goes to the bottom dock here, whereas in the library it
                // floats.
                DockStyle side = bar.DockStyle == BarDockStyle.Top ? DockStyle.Top : bar.DockStyle == BarDockStyle.Left ? DockStyle.Left
                    : bar.DockStyle == BarDockStyle.Right ? DockStyle.Right : DockStyle.Bottom;
                BarDockControl dock = DockControls.Find(d => d.Dock == side);
                var strip = new StatusStrip { Dock = DockStyle.Fill, SizingGrip = false, Text = bar.Text, Visible = bar.Visible };
                foreach (LinkPersistInfo link in bar.LinksPersistInfo)
                {
                    ToolStripItem item = link.Item is BarEditItem ? new ToolStripProgressBar() : (ToolStripItem)new ToolStripStatusLabel();
                    strip.Items.Add(item);
                    link.Item.ShowIn(item, bar.BarAppearance.Normal.Font);
                }
                bar.Strip = strip;
                (dock ?? Form).Controls.Add(strip);
            }
        }
    }
}
