// Stand-in for vbAccelerator.Components.Controls (acclExplorerBar, ExplorerBar, ExplorerBarLinkItem and their
// collections): a scrolling panel that shows each bar as a title with its link items under it; clicking an item
// (or calling its Click method) raises the control's ItemClick event with the item as sender.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace vbAccelerator.Components.Controls
{
    public enum ExplorerBarDrawingStyle
    {
        XP,
    }

    public enum ExplorerBarMode
    {
        VBalETProgBar,
    }

    public class acclExplorerBar : Panel
    {
        private bool _redraw = true;

        public acclExplorerBar()
        {
            AutoScroll = true;
            Bars = new ExplorerBarCollection(this);
        }

        /// <summary>Raised when an item is clicked; sender is the ExplorerBarItem.</summary>
        public event EventHandler ItemClick;

        public ExplorerBarCollection Bars { get; }
        public bool AnimateStateChanges { get; set; }
        public Color BackColorStart { get; set; }
        public Color BackColorEnd { get; set; }
        public ExplorerBarDrawingStyle DrawingStyle { get; set; }
        public ExplorerBarMode Mode { get; set; }
        public ImageList ImageList { get; set; }
        public ImageList TitleImageList { get; set; }
        public ToolTip ToolTip { get; set; }
        public bool ShowFocusRect { get; set; }

        /// <summary>While False, changes to bars and items are not shown; setting True lays the bar out again.</summary>
        public bool Redraw
        {
            get => _redraw;
            set
            {
                _redraw = value;
                if (value) Rebuild();
            }
        }

        internal void RaiseItemClick(ExplorerBarItem item) => ItemClick?.Invoke(item, EventArgs.Empty);

        internal void Changed()
        {
            if (_redraw) Rebuild();
        }

        private void Rebuild()
        {
            SuspendLayout();
            foreach (Control c in Controls.Cast<Control>().ToArray()) c.Dispose();
            Controls.Clear();
            int y = 8;
            foreach (ExplorerBar bar in Bars)
            {
                var title = new Label
                {
                    Text = bar.Title ?? string.Empty,
                    Font = new Font(Font, FontStyle.Bold),
                    ForeColor = Color.White,
                    BackColor = Color.FromArgb(49, 106, 197),
                    Location = new Point(8, y),
                    Size = new Size(Math.Max(10, ClientSize.Width - 16), 22),
                    TextAlign = ContentAlignment.MiddleLeft,
                    Anchor = AnchorStyles.Left | AnchorStyles.Top | AnchorStyles.Right,
                };
                Controls.Add(title);
                y += title.Height + 2;
                foreach (ExplorerBarItem item in bar.Items)
                {
                    var link = new LinkLabel
                    {
                        Text = item.Text ?? string.Empty,
                        Font = (item as ExplorerBarLinkItem)?.Bold == true ? new Font(Font, FontStyle.Bold) : Font,
                        BackColor = Color.White,
                        // indented by place, not by Padding: Mono's LinkLabel drops the first letter of a padded text
                        Location = new Point(16, y),
                        Size = new Size(Math.Max(10, ClientSize.Width - 24), 20),
                        TextAlign = ContentAlignment.MiddleLeft,
                        Anchor = AnchorStyles.Left | AnchorStyles.Top | AnchorStyles.Right,
                    };
                    var clicked = item;
                    link.LinkClicked += (s, e) => clicked.Click();
                    Controls.Add(link);
                    y += link.Height;
                }
                y += 10;
            }
            ResumeLayout();
        }
    }

    public class ExplorerBarCollection : IEnumerable
    {
        private readonly List<ExplorerBar> _bars = new List<ExplorerBar>();
        private readonly acclExplorerBar _owner;

        internal ExplorerBarCollection(acclExplorerBar owner) { _owner = owner; }

        public int Count => _bars.Count;

        public ExplorerBar this[int index] => _bars[index];

        public void Add(ExplorerBar bar)
        {
            bar.Owner = _owner;
            _bars.Add(bar);
            _owner.Changed();
        }

        public IEnumerator GetEnumerator() => _bars.GetEnumerator();
    }

    public class ExplorerBar
    {
        public ExplorerBar()
        {
            Items = new ExplorerBarItemCollection(this);
        }

        internal acclExplorerBar Owner { get; set; }

        public string Title { get; set; }
        public ExplorerBarItemCollection Items { get; }
        public bool Focused { get; set; }
        public bool MouseDown { get; set; }
    }

    public class ExplorerBarItemCollection : IEnumerable
    {
        private readonly List<ExplorerBarItem> _items = new List<ExplorerBarItem>();
        private readonly ExplorerBar _bar;

        internal ExplorerBarItemCollection(ExplorerBar bar) { _bar = bar; }

        public int Count => _items.Count;

        public ExplorerBarItem this[int index] => _items[index];

        public void Add(ExplorerBarItem item)
        {
            item.Bar = _bar;
            _items.Add(item);
            _bar.Owner?.Changed();
        }

        public void InsertBefore(ExplorerBarItem before, ExplorerBarItem item)
        {
            int i = _items.IndexOf(before);
            if (i < 0) throw new ArgumentException("The item is not in this bar.", nameof(before));
            item.Bar = _bar;
            _items.Insert(i, item);
            _bar.Owner?.Changed();
        }

        public void RemoveAt(int index)
        {
            _items[index].Bar = null;
            _items.RemoveAt(index);
            _bar.Owner?.Changed();
        }

        public bool Contains(ExplorerBarItem item) => _items.Contains(item);

        public IEnumerator GetEnumerator() => _items.GetEnumerator();
    }

    public class ExplorerBarItem
    {
        internal ExplorerBar Bar { get; set; }

        public object Tag { get; set; }
        public string Text { get; set; }

        /// <summary>Clicks the item: the control raises ItemClick for it.</summary>
        public void Click() => Bar?.Owner?.RaiseItemClick(this);
    }

    public class ExplorerBarLinkItem : ExplorerBarItem
    {
        public bool Bold { get; set; }
    }
}
