// Stand-in for TD.Eyefinder (the navigation bar of AnaForm that holds its five trees): one header
// button per pane at the bottom, a click selects that pane and shows its content, the selected
// pane's name is shown on top. Only the members TS825 calls.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace TD.Eyefinder
{
    public class NavigationPane : Panel
    {
        public Image LargeImage { get; set; }
        public Image SmallImage { get; set; }
    }

    public class NavigationBar : Control
    {
        readonly List<NavigationPane> panes = new List<NavigationPane>();
        readonly Dictionary<NavigationPane, Button> buttons = new Dictionary<NavigationPane, Button>();
        NavigationPane selected;
        int showPanes = int.MaxValue;

        public NavigationBar() { SetStyle(ControlStyles.ResizeRedraw, true); }

        public string AddRemoveButtonsText { get; set; }
        public string FewerButtonsText { get; set; }
        public string MoreButtonsText { get; set; }
        public string PaneOptionsText { get; set; }
        public Font HeaderFont { get; set; } = new Font("Tahoma", 11f, FontStyle.Bold);
        public Font PaneFont { get; set; } = new Font("Tahoma", 8.25f, FontStyle.Bold);

        // How many panes get a button; the others are left out.
        public int ShowPanes { get { return showPanes; } set { showPanes = value; PerformLayout(); } }

        public NavigationPane SelectedPane
        {
            get { return selected; }
            set
            {
                selected = value;
                foreach (var p in panes) p.Visible = p == value;
                PerformLayout();
                Invalidate();
            }
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            var pane = e.Control as NavigationPane;
            if (pane == null) return;
            panes.Add(pane);
            var b = new Button { FlatStyle = FlatStyle.Flat, TextAlign = ContentAlignment.MiddleLeft, ImageAlign = ContentAlignment.MiddleLeft, TextImageRelation = TextImageRelation.ImageBeforeText };
            b.Click += (s, a) => SelectedPane = pane;
            buttons[pane] = b;
            Controls.Add(b);
            if (selected == null) SelectedPane = pane; else pane.Visible = false;
        }

        int HeaderHeight { get { return HeaderFont.Height + 8; } }

        protected override void OnLayout(LayoutEventArgs e)
        {
            int h = PaneFont.Height + 14, y = Height;
            for (int i = panes.Count - 1; i >= 0; i--)
            {
                var b = buttons[panes[i]];
                b.Visible = i < showPanes;
                if (!b.Visible) continue;
                y -= h;
                b.Text = panes[i].Text;
                b.Font = PaneFont;
                b.Image = panes[i].SmallImage;
                b.BackColor = panes[i] == selected ? SystemColors.ControlLight : SystemColors.Control;
                b.SetBounds(0, y, Width, h);
            }
            if (selected != null) selected.SetBounds(0, HeaderHeight, Width, Math.Max(0, y - HeaderHeight));
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            TextRenderer.DrawText(e.Graphics, selected?.Text ?? "", HeaderFont, new Rectangle(4, 0, Width - 8, HeaderHeight), ForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
        }
    }
}
