/*
 * A dictionary view over one row's extension data, keyed by string pairs, whose keys come only
 * from the static Schema map shared by every instance. Each schema entry holds a getter and a
 * setter that the indexer applies to the current storage object. Values are therefore read from
 * and written to that object and never kept here. The key set is fixed: adding, removing and
 * clearing throw, while existing keys can be set through the indexer.
 */
using System.Collections.Generic;
using System.Diagnostics.CodeAnalysis;
using System.Linq;

#nullable enable

namespace System.Data
{
    /// <summary>
    /// The same kind of view as RowExtensionPropertiesDictionary4, but keyed by a pair of strings,
    /// with a getter and setter stored for each key.
    /// </summary>
    internal sealed class NestedRowExtensionPropertiesDictionary4 : IDictionary<(string, string), object>
    {
        /// <summary>
        /// One key's accessors: Getter reads the value from a data object and Setter writes it
        /// back.
        /// </summary>
        class SchemaEntry
        {
            public Func<RowExtensionPropertiesData4, object> Getter { get; set; }
            public Action<RowExtensionPropertiesData4, object> Setter { get; set; }
        }
        /// <summary>
        /// Static, so every instance sees the same keys. Values differ per row only through the
        /// storage object passed to the accessors.
        /// </summary>
        static readonly Dictionary<(string, string), SchemaEntry> Schema = new();
        private RowExtensionPropertiesData4 _storage;
        public NestedRowExtensionPropertiesDictionary4(RowExtensionPropertiesData4 storage)
        {
            this.Update(storage);
        }
        /// <summary>
        /// Called by the owning row when its data object is replaced, so later reads and writes use
        /// the new object.
        /// </summary>
        internal void Update(RowExtensionPropertiesData4 storage) => this._storage = storage;

        private IEnumerable<KeyValuePair<(string, string), object>> EnumerateBySchema()
        {
            return Schema.Select(kp => new KeyValuePair<(string, string), object>(kp.Key, kp.Value.Getter(_storage)));
        }

        public IEnumerator<KeyValuePair<(string, string), object>> GetEnumerator() => EnumerateBySchema().GetEnumerator();
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => EnumerateBySchema().GetEnumerator();

        public void Add(KeyValuePair<(string, string), object> item)
        {
            throw new NotSupportedException();
        }

        public void Clear()
        {
            throw new NotSupportedException();
        }

        public bool Contains(KeyValuePair<(string, string), object> item)
        {
            // Keys outside the schema give false before the indexer is reached, since the indexer
            // would throw for them.
            if (!Schema.ContainsKey(item.Key)) return false;
            return object.Equals(this[item.Key], item.Value);
        }

        public void CopyTo(KeyValuePair<(string, string), object>[] array, int arrayIndex)
        {
            // Items are written in schema enumeration order. The array needs Count free slots from
            // arrayIndex, or the array indexing throws.
            foreach (var item in EnumerateBySchema())
            {
                array[arrayIndex++] = item;
            }
        }

        public bool Remove(KeyValuePair<(string, string), object> item)
        {
            throw new NotSupportedException();
        }

        /// <summary>
        /// Counts schema keys, not anything held in the data object.
        /// </summary>
        public int Count => Schema.Count;

        public bool IsReadOnly => false;

        public void Add((string, string) key, object value)
        {
            throw new NotSupportedException();
        }

        public bool ContainsKey((string, string) key)
        {
            return Schema.ContainsKey(key);
        }

        public bool Remove((string, string) key)
        {
            throw new NotSupportedException();
        }

        public bool TryGetValue((string, string) key, [NotNullWhen(true)] out object? value)
        {
            value = default!;
            if (!Schema.ContainsKey(key)) return false;
            value = this[key];
            return true;
        }

        public object this[(string, string) key]
        {
            get
            {
                // An unknown key raises ArgumentException, not KeyNotFoundException.
                if (!Schema.TryGetValue(key, out var entry))
                {
                    throw new ArgumentException($"Nested row extension property not found: ({key.Item1}, {key.Item2})");
                }
                return entry.Getter(_storage);
            }
            set
            {
                if (!Schema.TryGetValue(key, out var entry))
                {
                    throw new ArgumentException($"Nested row extension property not found: ({key.Item1}, {key.Item2})");
                }
                entry.Setter(_storage, value);
            }
        }

        public ICollection<(string, string)> Keys => Schema.Keys;

        /// <summary>
        /// Returns a snapshot array of the current values, so later changes to the storage do not
        /// show in it, unlike Keys, which is the live schema key collection.
        /// </summary>
        public ICollection<object> Values => EnumerateBySchema().Select(kp => kp.Value).ToArray();
    }
}
