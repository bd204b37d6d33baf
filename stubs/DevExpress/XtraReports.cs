// Stand-in for DevExpress.XtraReports.UI (the report engine of rptGrafik): a plain stand-in. It
// holds the bands and their controls as the designer code sets them, and ShowPreview opens a window
// that shows the bands one under the other (page header, group header, detail, page footer) with
// their labels, pictures and the charts of their WinControlContainers. Only the members TS825 calls.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public class StyleUsing
    {
        public bool UseFont { get; set; } = true;
        public bool UseBorders { get; set; } = true;
        public bool UseBorderColor { get; set; } = true;
        public bool UseBorderWidth { get; set; } = true;
    }

    public class XRControl
    {
        public string Name { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }

        // The window control that shows this report control in the preview.
        internal virtual Control Render() { return new Control(); }
    }

    public class XRLabel : XRControl
    {
        public virtual string Text { get; set; } = "";
        public Font Font { get; set; } = new Font("Times New Roman", 9.75f);
        public PaddingInfo Padding { get; set; } = new PaddingInfo(0, 0, 0, 0, 100f);
        public StyleUsing ParentStyleUsing { get; } = new StyleUsing();
        public TextAlignment TextAlignment { get; set; }
        public BorderSide Borders { get; set; }
        public Color BorderColor { get; set; } = Color.Black;
        public float BorderWidth { get; set; } = 1;

        internal override Control Render()
        {
            var l = new Label { Text = Text, Font = Font, AutoSize = false,
                TextAlign = TextAlignment == TextAlignment.MiddleCenter ? ContentAlignment.MiddleCenter : ContentAlignment.TopLeft,
                Padding = new Padding(Padding.Left, Padding.Top, Padding.Right, Padding.Bottom) };
            if (Borders == BorderSide.All)
                l.Paint += (s, e) => { using (var p = new Pen(BorderColor, BorderWidth)) e.Graphics.DrawRectangle(p, BorderWidth / 2, BorderWidth / 2, l.Width - BorderWidth, l.Height - BorderWidth); };
            return l;
        }
    }

    // The page number: the preview is one page.
    public class XRPageInfo : XRLabel
    {
        public override string Text { get { return "1"; } set { } }
    }

    public class XRPictureBox : XRControl
    {
        public string ImageUrl { get; set; }
        public ImageSizeMode Sizing { get; set; }

        internal override Control Render()
        {
            var p = new PictureBox { SizeMode = Sizing == ImageSizeMode.StretchImage ? PictureBoxSizeMode.StretchImage : PictureBoxSizeMode.Normal };
            if (File.Exists(ImageUrl)) p.Image = Image.FromFile(ImageUrl);
            return p;
        }
    }

    public class WinControlContainer : XRControl
    {
        public Control WinControl { get; set; }

        internal override Control Render() { return WinControl ?? new Control(); }
    }

    public class Band : XRControl
    {
        public int Height { get; set; }
        public List<XRControl> Controls { get; } = new List<XRControl>();
    }

    public class DetailBand : Band { }
    public class PageHeaderBand : Band { }
    public class PageFooterBand : Band { }
    public class GroupHeaderBand : Band { }

    public class XtraReport : Component, ISupportInitialize
    {
        static readonly Type[] BandOrder = { typeof(PageHeaderBand), typeof(GroupHeaderBand), typeof(DetailBand), typeof(PageFooterBand) };

        public List<Band> Bands { get; } = new List<Band>();
        public object DataSource { get; set; }
        public string DataMember { get; set; }

        public void BeginInit() { }
        public void EndInit() { }

        public void ShowPreview()
        {
            var page = new Panel { BackColor = Color.White, Location = new Point(10, 10) };
            int y = 0, width = 0;
            foreach (var band in Bands.OrderBy(b => Array.IndexOf(BandOrder, b.GetType())))
            {
                foreach (var c in band.Controls)
                {
                    var w = c.Render();
                    w.Bounds = new Rectangle(c.Location.X, y + c.Location.Y, c.Size.Width, c.Size.Height);
                    page.Controls.Add(w);
                    width = Math.Max(width, w.Right);
                }
                y += band.Height;
            }
            page.Size = new Size(width + 10, y);
            var f = new Form { Text = "Önizleme", AutoScroll = true, BackColor = Color.Gray, Size = new Size(Math.Min(width + 60, 900), 700) };
            f.Controls.Add(page);
            f.Show();
        }
    }
}
