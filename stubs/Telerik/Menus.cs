// Stand-in for Telerik WinControls (about 2009): RadDropDownMenu and RadMenuItem, the context menus 007_InsurancePro hands
// to a grid in ContextMenuOpening. Shown through a Windows Forms ContextMenuStrip.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadItemOwnerCollection : Collection<RadItem>
    {
    }

    public class RadMenuItem : RadButtonItem
    {
        public RadMenuItem(string text) { Text = text; }

        public event EventHandler Click;

        internal void PerformClick() => Click?.Invoke(this, EventArgs.Empty);
    }

    public class RadDropDownMenu
    {
        private ContextMenuStrip strip;

        public RadItemOwnerCollection Items { get; } = new RadItemOwnerCollection();

        /// <summary>Shows the items at a point of the control, as a Windows Forms context menu.</summary>
        internal void Show(Control control, Point location)
        {
            strip?.Dispose();
            strip = new ContextMenuStrip();
            foreach (RadItem item in Items)
            {
                var tsi = new ToolStripMenuItem(item.Text);
                var menuItem = item as RadMenuItem;
                if (menuItem != null)
                {
                    tsi.Image = menuItem.Image;
                    tsi.Click += (s, e) => menuItem.PerformClick();
                }
                strip.Items.Add(tsi);
            }
            strip.Show(control, location);
        }
    }
}
