/*
 * Wraps a table's DataColumnCollection in a generic IList<DataColumn>, and forwards reads, adds,
 * removals and clears to the wrapped collection, so both views show the same columns. It also
 * exposes the four schema columns by name as properties and converts implicitly back to the
 * wrapped collection. Inserting at an index throws, and so does replacing a column through the
 * indexer.
 */
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.ComponentModel.DataAnnotations.Schema;
using System.ComponentModel.DataAnnotations;

#nullable enable
namespace System.Data
{
    public sealed class DataColumnCollection4 : IList<DataColumn>
    {
        /// <summary>
        /// The wrapped collection. Every member reads or changes it directly, and nothing is cached
        /// here.
        /// </summary>
        readonly DataColumnCollection Columns;
        public DataColumnCollection4(DataColumnCollection columns)
        {
            this.Columns = columns;
        }

        [Column("NOM", Order = 0)]
        public DataColumn NOMColumn => Columns["NOM"]!;

        [Column("Prénom", Order = 1)]
        public DataColumn PrénomColumn => Columns["Prénom"]!;

        [Column("Age", Order = 2)]
        public DataColumn AgeColumn => Columns["Age"]!;

        [Column("Sexe", Order = 3)]
        public DataColumn SexeColumn => Columns["Sexe"]!;

        public static implicit operator DataColumnCollection(DataColumnCollection4 source)
        {
            return source.Columns;
        }
        /// <summary>
        /// OfType turns the non-generic collection into a typed sequence, since
        /// DataColumnCollection only implements the non-generic IEnumerable.
        /// </summary>
        public IEnumerator<DataColumn> GetEnumerator() => Columns.OfType<DataColumn>().GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();

        public void Add(DataColumn item)
        {
            Columns.Add(item);
        }

        public void Clear()
        {
            Columns.Clear();
        }

        public bool Contains(DataColumn item)
        {
            return Columns.IndexOf(item) >= 0;
        }

        public void CopyTo(DataColumn[] array, int arrayIndex)
        {
            Columns.CopyTo(array, arrayIndex);
        }

        /// <summary>
        /// The column is looked up first so that a column not in the collection never reaches
        /// RemoveAt. For example, IndexOf gives -1, the method returns false and the collection
        /// stays unchanged.
        /// </summary>
        public bool Remove(DataColumn item)
        {
            int index = Columns.IndexOf(item);
            if (index < 0) return false;
            Columns.RemoveAt(index);
            return true;
        }

        public int Count => Columns.Count;

        public bool IsReadOnly => Columns.IsReadOnly;

        public int IndexOf(DataColumn item)
        {
            return Columns.IndexOf(item);
        }

        public void Insert(int index, DataColumn item)
        {
            throw new System.InvalidOperationException("Typed Data Table doesn't support inserting columns.");
        }

        public void RemoveAt(int index)
        {
            Columns.RemoveAt(index);
        }

        public DataColumn this[int index]
        {
            get => Columns[index];
            set => throw new System.NotSupportedException();
        }

        public DataColumnCollection Raw => this.Columns;
    }
}
