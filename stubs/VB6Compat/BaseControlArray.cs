// Stand-in for Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray: a VB6-style control array that keeps
// controls by their Short index (set by the designer through SetIndex) and re-raises their events with the
// element as sender, so handlers find the element's index with GetIndex.
using System;
using System.Collections.Generic;
using System.ComponentModel;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    public abstract class BaseControlArray : Component, ISupportInitialize
    {
        private readonly SortedList<short, object> _items = new SortedList<short, object>();
        private readonly Dictionary<object, short> _indexes = new Dictionary<object, short>();
        private readonly HashSet<object> _hooked = new HashSet<object>();

        protected BaseControlArray() { }

        protected BaseControlArray(IContainer container)
        {
            if (container != null) container.Add(this);
        }

        /// <summary>Number of elements in the array.</summary>
        public short Count() => (short)_items.Count;

        /// <summary>Lowest index in use (0 for an empty array).</summary>
        public short LBound() => _items.Count == 0 ? (short)0 : _items.Keys[0];

        /// <summary>The element at index, or Nothing when no element has that index.</summary>
        protected object BaseGetItem(short index) => _items.TryGetValue(index, out var o) ? o : null;

        protected void BaseSetIndex(object o, short index)
        {
            if (o == null) throw new ArgumentNullException(nameof(o));
            if (_indexes.TryGetValue(o, out var old)) _items.Remove(old);
            if (_items.TryGetValue(index, out var previous)) _indexes.Remove(previous);
            _items[index] = o;
            _indexes[o] = index;
            if (_hooked.Add(o)) HookUpControlEvents(o);
        }

        protected short BaseGetIndex(object o)
        {
            if (o != null && _indexes.TryGetValue(o, out var index)) return index;
            throw new ArgumentException("The control is not an element of this control array.");
        }

        /// <summary>Subscribes to the element's events so the array raises them.</summary>
        protected abstract void HookUpControlEvents(object o);

        public void BeginInit() { }

        public void EndInit() { }
    }
}
