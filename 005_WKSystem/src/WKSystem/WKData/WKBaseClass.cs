using System;
using System.Collections;

namespace WKSystem
{
    /// <summary>The root of the vendor's objects: each can be disposed of.</summary>
    public abstract class WKBaseClass : IDisposable
    {
        public virtual void Dispose() { }
    }

    /// <summary>The root of the vendor's collections: disposing of one empties it.</summary>
    public abstract class WKBaseCollection : CollectionBase, IDisposable
    {
        public virtual void Dispose() { Clear(); }
    }
}
