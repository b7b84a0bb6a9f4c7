// Stand-in for the obroRel popup-menu component, a Windows COM DLL that can't be had here.
// libole32.so creates it for "New obroRel.PopUp"; Mono then calls it through the interfaces of
// the interop library. Show opens a real Windows Forms context menu of the added items.
namespace obroRel.StandIn
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Runtime.InteropServices;
    using System.Threading;
    using System.Windows.Forms;
    using stdole;

    [ComVisible(true)]
    [ClassInterface(ClassInterfaceType.None)]
    public class PopUp : obroRel._PopUp, obroRel.PopUp
    {
        private class Item
        {
            public string Text;
            public string Key;
            public bool Enabled;
            public bool Checked;
        }

        private readonly List<Item> items = new List<Item>();

        /// <summary>Set by Show: the next AddItem starts a new menu.</summary>
        private bool shown;

        /// <summary>
        /// Called by libole32.so: a new component, as the IUnknown pointer that COM hands out.
        /// </summary>
        public static IntPtr Create()
        {
            return Marshal.GetIUnknownForObject(new PopUp());
        }

        public event __PopUp_ClickEventHandler Click { add { } remove { } }

        public StdFont MenuFont { get; set; }
        public uint BackColor { get; set; }
        public uint BackColorChecked { get; set; }
        public uint BackColorHover { get; set; }
        public uint BorderColor { get; set; }
        public uint CheckMarkColorFrom { get; set; }
        public uint CheckMarkColorTo { get; set; }
        public uint ForeColor { get; set; }
        public uint ForeColorHover { get; set; }
        public obroRelMenuStyle Style { get; set; }
        public uint MaskColor { get; set; }
        public bool UseMaskColor { get; set; }
        public object ImageList { get; set; }
        public int hwnd { set { } }

        [System.Runtime.CompilerServices.IndexerName("ItemChecked")]
        public bool this[string vKey]
        {
            get { return this.items.Find(item => item.Key == vKey).Checked; }
            set { this.items.Find(item => item.Key == vKey).Checked = value; }
        }

        public bool get_ItemEnabled(string vKey)
        {
            return this.items.Find(item => item.Key == vKey).Enabled;
        }

        public void set_ItemEnabled(string vKey, bool p1)
        {
            this.items.Find(item => item.Key == vKey).Enabled = p1;
        }

        public void Clear()
        {
            this.items.Clear();
        }

        /// <summary>
        /// The text "-" adds a separator. sParentKey and oIcon are not used by the program. A menu
        /// lasts until the next one is built: the first item added after a Show starts it.
        /// </summary>
        public void AddItem(string sText, string sKey, string sParentKey, ref object oIcon, bool bEnabled, bool bChecked)
        {
            if (this.shown)
            {
                this.Clear();
                this.shown = false;
            }
            this.items.Add(new Item { Text = sText, Key = sKey, Enabled = bEnabled, Checked = bChecked });
        }

        /// <summary>
        /// Opens the menu at x, y (at the mouse where they are -1) and waits until it closes.
        /// Returns the chosen item's 1-based position in the order added, 0 without a choice.
        /// </summary>
        public int Show(int x, int y)
        {
            int chosen = 0;
            bool open = true;
            this.shown = true;
            using (ContextMenuStrip menu = new ContextMenuStrip())
            {
                for (int i = 0; i < this.items.Count; i++)
                {
                    Item item = this.items[i];
                    if (item.Text == "-")
                    {
                        menu.Items.Add(new ToolStripSeparator());
                        continue;
                    }
                    int id = i + 1;
                    ToolStripMenuItem entry = new ToolStripMenuItem(item.Text) { Enabled = item.Enabled, Checked = item.Checked };
                    entry.Click += delegate { chosen = id; };
                    menu.Items.Add(entry);
                }
                menu.Closed += delegate { open = false; };
                Point mouse = Control.MousePosition;
                menu.Show(new Point(x == -1 ? mouse.X : x, y == -1 ? mouse.Y : y));
                // Like a Windows popup menu, the menu takes the mouse, which the control whose
                // click opened it may still hold.
                menu.Capture = true;
                while (open)
                {
                    Application.DoEvents();
                    Thread.Sleep(10);
                }
            }
            return chosen;
        }

        public string get_KeyFromID(int nID)
        {
            return nID >= 1 && nID <= this.items.Count ? this.items[nID - 1].Key : "";
        }

        /// <summary>
        /// The component's licence check. The stand-in holds no licence and accepts no key.
        /// </summary>
        public bool Init(string sInit)
        {
            return false;
        }
    }
}
