/*
 * Stand-in for the commercial DevExpress XtraBars toolbars: a bar manager holding bars, whose item
 * links the preview window (XtraPrinting.cs) shows as buttons. Only the members the suite calls.
 */
using System;
using System.Collections;
using System.Collections.Generic;

namespace DevExpress.XtraBars
{
    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class ItemClickEventArgs : EventArgs { }

    public class BarManager
    {
        public List<Bar> Bars { get; } = new List<Bar>();
    }

    public class BarItem
    {
        /// <summary>
        /// This stub ignores the manager argument, whereas in DevExpress this constructor adds the
        /// item to the manager's Items collection.
        /// </summary>
        public BarItem(BarManager manager, string caption)
        {
            Caption = caption;
        }

        public string Caption { get; set; }
        public int ImageIndex { get; set; } = -1;
        public event ItemClickEventHandler ItemClick;

        internal void PerformClick()
        {
            ItemClick?.Invoke(this, new ItemClickEventArgs());
        }
    }

    public class BarButtonItem : BarItem
    {
        public BarButtonItem(BarManager manager, string caption) : base(manager, caption) { }
    }

    public class BarItemLink
    {
        internal BarItemLink(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }

    public class BarItemLinkCollection : IEnumerable
    {
        internal readonly List<BarItemLink> Links = new List<BarItemLink>();

        public int Count { get { return Links.Count; } }
        public BarItemLink this[int index] { get { return Links[index]; } }
        public IEnumerator GetEnumerator() { return Links.GetEnumerator(); }
    }

    public class Bar
    {
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        internal event EventHandler Changed;

        public BarItemLink AddItem(BarItem item)
        {
            BarItemLink link = new BarItemLink(item);
            ItemLinks.Links.Add(link);
            Changed?.Invoke(this, EventArgs.Empty);
            return link;
        }

        /// <summary>Puts the item before the given link.</summary>
        public BarItemLink InsertItem(BarItemLink beforeLink, BarItem item)
        {
            BarItemLink link = new BarItemLink(item);
            int index = ItemLinks.Links.IndexOf(beforeLink);
            ItemLinks.Links.Insert(index < 0 ? ItemLinks.Count : index, link);
            Changed?.Invoke(this, EventArgs.Empty);
            return link;
        }

        public void RemoveLink(BarItemLink link)
        {
            ItemLinks.Links.Remove(link);
            Changed?.Invoke(this, EventArgs.Empty);
        }
    }
}
