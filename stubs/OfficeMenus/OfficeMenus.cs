// Stand-in for Dev4Arabs.OfficeMenus (a skin that draws AnaForm's menus with pictures): a plain
// stand-in; the menus keep their ordinary look. Only the members TS825 calls.
using System.ComponentModel;
using System.Windows.Forms;

namespace Dev4Arabs
{
    public class OfficeMenus : Component
    {
        public OfficeMenus(IContainer container) { container.Add(this); }

        public ImageList ImageList { get; set; }

        public void AddPicture(MenuItem item, int imageIndex) { }

        public void Start(Form form) { }
    }
}
