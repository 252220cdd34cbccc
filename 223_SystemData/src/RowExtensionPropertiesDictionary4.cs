/*
 * A string-keyed dictionary view over a row's extension data whose key set is the private static
 * Schema set. Nothing in the class adds to that set, so Count is zero and ContainsKey, Contains
 * and TryGetValue return false. Enumeration and CopyTo produce nothing, and the indexer throws
 * ArgumentException for any key. Adding, removing and clearing throw NotSupportedException.
 */
using System.Collections.Generic;
using System.Linq;

#nullable enable
namespace System.Data
{

    internal sealed class RowExtensionPropertiesDictionary4 : IDictionary<string, object>
    {
        static readonly HashSet<string> Schema = new();

        private RowExtensionPropertiesData4 _storage;
        public RowExtensionPropertiesDictionary4(RowExtensionPropertiesData4 storage)
        {
            this.Update(storage);
        }
        /// <summary>
        /// Called by the owning row when it replaces its data object, which keeps this view pointed
        /// at the same object as the row.
        /// </summary>
        internal void Update(RowExtensionPropertiesData4 storage) => this._storage = storage;

        private IEnumerable<KeyValuePair<string, object>> EnumerateBySchema()
        {        yield break;
        }

        public IEnumerator<KeyValuePair<string, object>> GetEnumerator() => EnumerateBySchema().GetEnumerator();
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => EnumerateBySchema().GetEnumerator();

        public void Add(KeyValuePair<string, object> item)
        {
            throw new NotSupportedException();
        }

        public void Clear()
        {
            throw new NotSupportedException();
        }

        public bool Contains(KeyValuePair<string, object> item)
        {
            if (!Schema.Contains(item.Key)) return false;
            return object.Equals(this[item.Key], item.Value);
        }

        public void CopyTo(KeyValuePair<string, object>[] array, int arrayIndex)
        {
            foreach (var item in EnumerateBySchema())
            {
                array[arrayIndex++] = item;
            }
        }

        public bool Remove(KeyValuePair<string, object> item)
        {
            throw new NotSupportedException();
        }

        public int Count => Schema.Count;

        public bool IsReadOnly => false;

        public void Add(string key, object value)
        {
            throw new NotSupportedException();
        }

        public bool ContainsKey(string key)
        {
            return Schema.Contains(key);
        }

        public bool Remove(string key)
        {
            throw new NotSupportedException();
        }

        public bool TryGetValue(string key, out object value)
        {
            value = default!;
            // The schema check comes first so that unknown keys return false instead of reaching
            // the indexer, which throws for every key.
            if (!Schema.Contains(key)) return false;
            value = this[key];
            return true;
        }

        public object this[string key]
        {
            get => throw new ArgumentException($"Row extension property not found: {key}");
            set => throw new ArgumentException($"Row extension property not found: {key}");
        }

        /// <summary>
        /// Returns the schema set itself, not a copy.
        /// </summary>
        public ICollection<string> Keys => Schema;

        /// <summary>
        /// Built from the enumeration, so this is an empty array.
        /// </summary>
        public ICollection<object> Values => EnumerateBySchema().Select(kp => kp.Value).ToArray();


    }
}
