/*
 * A typed list view over a DataTable's Rows that exposes rows as DataRow2. Add, Remove and
 * RemoveAt pass straight through to the table's DataRowCollection. The indexer casts each row,
 * while enumeration filters with OfType.
 */
using System.Collections;
using System.Collections.Generic;
using System.Linq;

#nullable enable
namespace System.Data
{
    public sealed class DataRowCollection2 : IReadOnlyList<DataRow2>
    {
        private readonly DataTable _table;

        public DataRowCollection2(DataTable table)
        {
            this._table = table;
        }

        /// <summary>
        /// The cast relies on the table creating DataRow2 rows. DataTable2 does this in
        /// NewRowFromBuilder.
        /// </summary>
        public DataRow2 this[int index] => (DataRow2)this._table.Rows[index];
        public int Count => this._table.Rows.Count;

        public void Add(DataRow2 row)
        {
            this._table.Rows.Add(row);
        }

        /// <summary>
        /// OfType skips any row that is not a DataRow2 rather than throwing.
        /// </summary>
        public IEnumerator<DataRow2> GetEnumerator() => this._table.Rows.OfType<DataRow2>().GetEnumerator();
        public void Remove(DataRow2 row)
        {
            this._table.Rows.Remove(row);
        }
        public void RemoveAt(int index)
        {
            this._table.Rows.RemoveAt(index);
        }

        IEnumerator IEnumerable.GetEnumerator() => this._table.Rows.OfType<DataRow2>().GetEnumerator();

        /// <summary>
        /// Returns the table's own collection, so code expecting a DataRowCollection gets the real
        /// one.
        /// </summary>
        public static implicit operator DataRowCollection(DataRowCollection2 source)
        {
            return source._table.Rows;
        }

        /// <summary>
        /// Provides access to the original full API.
        /// </summary>
        public DataRowCollection Raw => this._table.Rows;
    }

}
