// Stand-in for XPToolsControl.rpaulo.toolbar.ToolBarManager (AnaForm's toolbar holder): AddControl
// docks the toolbar along the whole given edge of the holder. Only the members TS825 calls.
using System.Windows.Forms;

namespace XPToolsControl.rpaulo.toolbar
{
    public class ToolBarManager
    {
        readonly ScrollableControl holder;

        public ToolBarManager(ScrollableControl holder, Form form) { this.holder = holder; }

        public void AddControl(Control control, DockStyle dock)
        {
            control.Dock = dock;
            holder.Controls.Add(control);
            control.SendToBack(); // docked first, so it spans the whole edge
        }
    }
}
