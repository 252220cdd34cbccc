/*
 * A row type with four string properties mapped to the columns "Column-0" to "Column-3". Each
 * property has an IsNull check and a SetNull helper. The row also owns one
 * RowExtensionPropertiesData2 storage object, which two dictionary views (a flat one and a nested
 * one) read and write. DataTable2 creates these rows through NewRowFromBuilder.
 * SetRowExtensionProperties swaps in new storage and repoints both views, so the views never read
 * stale data.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Runtime.CompilerServices;

#nullable enable
namespace System.Data
{
    [KeyValue("NestedModelTypeName", "NestedDataRow2")]
    public sealed class DataRow2 : DataRow
    {
        /// <summary>
        /// This is not readonly because SetRowExtensionProperties replaces it. Both dictionaries
        /// hold their own reference to it, and those must be kept in step.
        /// </summary>
        RowExtensionPropertiesData2 _rowData;
        private readonly RowExtensionPropertiesDictionary2 _rowDataDictionary;
        private readonly NestedRowExtensionPropertiesDictionary2 _nestedRowDataDictionary;

        /// <summary>
        /// The constructor is internal because only the table's row factory has a DataRowBuilder.
        /// Both views are built over the same new storage instance.
        /// </summary>
        internal DataRow2(DataRowBuilder builder) : base(builder)
        {
            _rowData = new();
            _rowDataDictionary = new(_rowData);
            _nestedRowDataDictionary = new(_rowData);
        }

        [Column("Column-0", Order = 0)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "Column_0", Order = 1)]
        public string? Column_0
        {
            // A DBNull cell returns null here, because casting DBNull to string would throw
            // InvalidCastException. For example, after SetColumn_0Null, Column_0 reads null and
            // Column_0IsNull is true.
            get
            {
                if (this.IsNull("Column-0")) return default!;
                return (string)this["Column-0"];
            }
            set => this["Column-0"] = (string)value!;
        }

        /// <summary>
        /// Display orders from 4001 upward sort these flags after the value properties, which use
        /// orders 1 to 4.
        /// </summary>
        [Display(Order = 4001)]
        public bool Column_0IsNull => this.IsNull("Column-0");

        /// <summary>
        /// This stores DBNull.Value, which IsNull recognises and the getter turns into null.
        /// </summary>
        public void SetColumn_0Null() => this["Column-0"] = System.DBNull.Value;


        [Column("Column-1", Order = 1)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "Column_1", Order = 2)]
        public string? Column_1
        {
            get
            {
                if (this.IsNull("Column-1")) return default!;
                return (string)this["Column-1"];
            }
            set => this["Column-1"] = (string)value!;
        }

        [Display(Order = 4002)]
        public bool Column_1IsNull => this.IsNull("Column-1");

        public void SetColumn_1Null() => this["Column-1"] = System.DBNull.Value;


        [Column("Column-2", Order = 2)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "Column_2", Order = 3)]
        public string? Column_2
        {
            get
            {
                if (this.IsNull("Column-2")) return default!;
                return (string)this["Column-2"];
            }
            set => this["Column-2"] = (string)value!;
        }

        [Display(Order = 4003)]
        public bool Column_2IsNull => this.IsNull("Column-2");

        public void SetColumn_2Null() => this["Column-2"] = System.DBNull.Value;


        [Column("Column-3", Order = 3)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "Column_3", Order = 4)]
        public string? Column_3
        {
            get
            {
                if (this.IsNull("Column-3")) return default!;
                return (string)this["Column-3"];
            }
            set => this["Column-3"] = (string)value!;
        }

        [Display(Order = 4004)]
        public bool Column_3IsNull => this.IsNull("Column-3");

        public void SetColumn_3Null() => this["Column-3"] = System.DBNull.Value;

        /// <summary>
        /// Hidden from IntelliSense and property grids. It is the flat, string-keyed view over the
        /// current storage.
        /// </summary>
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public IDictionary<string, object> RowExtensionProperties => _rowDataDictionary;

        /// <summary>
        /// The keys here are string pairs, and they are resolved by
        /// NestedRowExtensionPropertiesDictionary2 against its static schema.
        /// </summary>
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public IDictionary<(string, string), object> NestedRowExtensionProperties => _nestedRowDataDictionary;

        /// <summary>
        /// This returns the live storage object, not a copy. DataTable2.Copy hands this same
        /// instance to the destination row, so both rows then share it.
        /// </summary>
        internal RowExtensionPropertiesData2 GetRowExtensionProperties() => this._rowData;

        /// <summary>
        /// The field and both views must all be updated together. If Update were skipped, the
        /// dictionaries would keep reading the old storage.
        /// </summary>
        internal void SetRowExtensionProperties(RowExtensionPropertiesData2 rowData)
        {
            this._rowData = rowData;
            this._rowDataDictionary.Update(rowData);
            this._nestedRowDataDictionary.Update(rowData);
        }
    }


    /// <summary>
    /// This class is a model used to specify display attributes when UI is showing the nested properties as a subnode in Use variables tree
    /// </summary>
    [Description("This class is a model used to specify display attributes when UI is showing the nested properties as a subnode in Use variables tree")]
    internal sealed class NestedDataRow2 { }
}
