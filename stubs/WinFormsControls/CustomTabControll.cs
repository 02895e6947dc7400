// Stand-in for the third-party styled tab control that frmMainTabbed places in the
// System.Windows.Forms namespace (CustomTabControll, TabStyle, TabStyleProvider): a TabControl that
// draws its tabs with the provider's colours and a closer on each tab; a click on a closer raises
// TabClosing and, unless a handler cancels it, removes the tab.
using System.Drawing;

namespace System.Windows.Forms
{
    public enum TabStyle
    {
        VS2005
    }

    /// <summary>Colours and layout that CustomTabControll draws its tabs with.</summary>
    public class TabStyleProvider
    {
        private readonly CustomTabControll owner;
        private Point padding = new Point(6, 3);
        private bool showTabCloser;

        internal TabStyleProvider(CustomTabControll owner) { this.owner = owner; }

        public Color BorderColor { get; set; } = SystemColors.ControlDark;
        public Color BorderColorHot { get; set; } = SystemColors.ControlDark;
        public Color BorderColorSelected { get; set; } = SystemColors.ControlDark;
        public Color CloserColor { get; set; } = Color.DarkGray;
        public Color CloserColorActive { get; set; } = Color.Black;
        public Color TextColor { get; set; } = SystemColors.ControlText;
        public Color TextColorDisabled { get; set; } = SystemColors.ControlDark;
        public Color TextColorSelected { get; set; } = SystemColors.ControlText;
        public bool FocusTrack { get; set; }
        public bool HotTrack { get; set; }
        public ContentAlignment ImageAlign { get; set; } = ContentAlignment.MiddleLeft;
        public float Opacity { get; set; } = 1f;
        public int Overlap { get; set; }
        public int Radius { get; set; }

        public Point Padding
        {
            get { return padding; }
            set { padding = value; owner.ApplyPadding(); }
        }

        public bool ShowTabCloser
        {
            get { return showTabCloser; }
            set { showTabCloser = value; owner.ApplyPadding(); owner.Invalidate(); }
        }
    }

    public class CustomTabControll : TabControl
    {
        private const int CloserSize = 9;
        private int hotCloserIndex = -1;

        public CustomTabControll()
        {
            DisplayStyleProvider = new TabStyleProvider(this);
            DrawMode = TabDrawMode.OwnerDrawFixed;
        }

        public TabStyle DisplayStyle { get; set; }

        public TabStyleProvider DisplayStyleProvider { get; }

        /// <summary>Raised before a tab is closed by its closer; setting Cancel keeps the tab.</summary>
        public event EventHandler<TabControlCancelEventArgs> TabClosing;

        internal void ApplyPadding()
        {
            Point p = DisplayStyleProvider.Padding;
            Padding = new Point(p.X + (DisplayStyleProvider.ShowTabCloser ? CloserSize : 0), p.Y);
        }

        private Rectangle CloserRect(int index)
        {
            Rectangle tab = GetTabRect(index);
            return new Rectangle(tab.Right - CloserSize - 4, tab.Top + (tab.Height - CloserSize) / 2, CloserSize, CloserSize);
        }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            if (e.Index < 0 || e.Index >= TabCount) return;
            TabPage page = TabPages[e.Index];
            bool selected = e.Index == SelectedIndex;
            Rectangle tab = GetTabRect(e.Index);
            Color text = !page.Enabled ? DisplayStyleProvider.TextColorDisabled : selected ? DisplayStyleProvider.TextColorSelected : DisplayStyleProvider.TextColor;
            using (Pen border = new Pen(selected ? DisplayStyleProvider.BorderColorSelected : DisplayStyleProvider.BorderColor))
                e.Graphics.DrawRectangle(border, tab.X, tab.Y, tab.Width - 1, tab.Height - 1);
            Rectangle textRect = new Rectangle(tab.X + DisplayStyleProvider.Padding.X / 2, tab.Y, tab.Width - (DisplayStyleProvider.ShowTabCloser ? CloserSize + 4 : 0), tab.Height);
            TextRenderer.DrawText(e.Graphics, page.Text, Font, textRect, text, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
            if (DisplayStyleProvider.ShowTabCloser)
            {
                Rectangle c = CloserRect(e.Index);
                using (Pen pen = new Pen(e.Index == hotCloserIndex ? DisplayStyleProvider.CloserColorActive : DisplayStyleProvider.CloserColor, 2))
                {
                    e.Graphics.DrawLine(pen, c.Left, c.Top, c.Right, c.Bottom);
                    e.Graphics.DrawLine(pen, c.Right, c.Top, c.Left, c.Bottom);
                }
            }
        }

        // Mono's TabControl, removing the selected last page while a control on it has the focus, moves the focus here
        // before it corrects SelectedIndex; its OnEnter would then read the page that is gone and leave the index stale.
        protected override void OnEnter(EventArgs e)
        {
            if (SelectedIndex < TabCount) base.OnEnter(e);
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            int hot = -1;
            for (int i = 0; DisplayStyleProvider.ShowTabCloser && i < TabCount; i++)
                if (CloserRect(i).Contains(e.Location)) hot = i;
            if (hot != hotCloserIndex) { hotCloserIndex = hot; Invalidate(); }
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            if (e.Button != MouseButtons.Left || !DisplayStyleProvider.ShowTabCloser) return;
            for (int i = 0; i < TabCount; i++)
            {
                if (!CloserRect(i).Contains(e.Location)) continue;
                TabPage page = TabPages[i];
                TabControlCancelEventArgs args = new TabControlCancelEventArgs(page, i, false, TabControlAction.Deselecting);
                TabClosing?.Invoke(this, args);
                if (!args.Cancel) TabPages.Remove(page);
                return;
            }
        }
    }
}
