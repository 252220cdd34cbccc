/*
 * Defines a typed DataTable with four string columns. It wraps the base table's column and row
 * collections in typed views and produces DataRow1 instances through the row-builder override.
 * Each row also holds a separate extension-properties object, exposed through two dictionary
 * views. XML serialization writes the schema and rows, then a JSON array of those objects in a
 * RowExtensions element; reading reattaches them to rows by position, and Copy carries them across
 * by index too. A small placeholder formatter replaces {n} markers through a callback or an
 * argument array.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations.Schema;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Xml;
using System.Xml.Serialization;
using Newtonsoft.Json;

namespace System.Data
{
    
    /// <summary>
    /// Hidden from designers and IntelliSense. AllowMultiple lets one member carry several
    /// key/value pairs, as the DataRow1 column properties do with IsColumn and ColumnName.
    /// </summary>
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::System.ComponentModel.BrowsableAttribute(false)]
    [global::System.AttributeUsage(AttributeTargets.All, AllowMultiple = true)]
    internal class KeyValueAttribute: Attribute
    {
            public string Key { get; }
            public string Value { get; }

            public KeyValueAttribute(string key, string value)
            {
                Key = key;
                Value = value;
            }
    }

    [Serializable]
    public sealed class DataTable1 : System.Data.DataTable, IXmlSerializable
    {
        /// <summary>
        /// Rows and Columns must be assigned before the loop, because Columns.Add goes through the
        /// wrapper into base.Columns. Each table gets new DataColumn objects copied by name and
        /// type from the shared schema, since a DataColumn can belong to only one table.
        /// </summary>
        public DataTable1()
        {
            TableName = "DataTable1";

            Rows = new DataRowCollection1(this);
            Columns = new DataColumnCollection1(base.Columns);
            foreach (var column in Schema)
            {
                Columns.Add(new DataColumn(column.ColumnName, column.DataType));
            }
        }

        /// <summary>
        /// Together with NewRowFromBuilder, this makes every row the base class creates (through
        /// NewRow or while loading data) a DataRow1. The casts in NewRow and DataRowCollection1
        /// depend on that.
        /// </summary>
        protected override global::System.Type GetRowType() => typeof(DataRow1);

        protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) => new global::System.Data.DataRow1(builder);

        /// <summary>
        /// Parsed once on first use and shared by every DataTable1 instance; the constructor only
        /// reads names and types from it.
        /// </summary>
        private static IReadOnlyList<DataColumn> Schema => _lazySchema.Value;

        private static IReadOnlyList<DataColumn> RowExtensionPropertiesSchema => _lazyRowExtensionPropertiesSchema.Value;

        public static Type RowType => typeof(DataRow1);

        [JsonIgnore]
        [Category("Simplified")]
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 0)]
        public DataColumnCollection1 Columns { get; }

        [JsonIgnore]
        [Category("Simplified")]
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 1)]
        public DataRowCollection1 Rows { get; }

        /// <summary>
        /// The cast holds because of NewRowFromBuilder. The row is detached until it is passed to
        /// Rows.Add.
        /// </summary>
        public DataRow1 NewRow() => (DataRow1)base.NewRow();

        /// <summary>
        /// The getter returns this table. The setter first removes all rows, then loads the source
        /// table's rows with OverwriteChanges, so the loaded values become both current and
        /// original. Rows created this way start with fresh extension-properties objects.
        /// </summary>
        public DataTable DataTable
        {
            get { return this; }
            set
            {
                Clear();
                value.AsEnumerable().CopyToDataTable(this, LoadOption.OverwriteChanges);
            }
        }

        
        #region IXmlSerializable Members
        /// <summary>
        /// The order must match WriteXml: schema, row data, then the RowExtensions element.
        /// Clearing the columns first means the resulting columns come only from the schema in the
        /// stream.
        /// </summary>
        void IXmlSerializable.ReadXml(XmlReader reader)
        {
            Columns.Clear();
            this.ReadXmlSchema(reader);
            this.ReadXml(reader);
            // If the JSON text is null, there is nothing to reattach and the rows keep the fresh
            // objects they were built with.
            var deserialized =
                JsonConvert.DeserializeObject<List<RowExtensionPropertiesData1>>(reader.ReadElementContentAsString(),
                    DeserializerSettings);
            if (deserialized == null)
            {
                return;
            }
            // Entries are matched to rows by position. With 3 rows and 2 entries, the third row
            // keeps its own object; entries beyond the row count are ignored.
            for (var i = 0; i < Rows.Count; i++)
            {
                var row = Rows[i];
                if (i < deserialized.Count)
                {
                    row.SetRowExtensionProperties(deserialized[i]);
                }
            }
        }
        /// <summary>
        /// Rows are written without an inline schema, because the schema was just written
        /// separately. The extension objects follow as one JSON array in an element with an empty
        /// namespace.
        /// </summary>
        void IXmlSerializable.WriteXml(XmlWriter writer)
        {
            this.WriteXmlSchema(writer);
            this.WriteXml(writer, XmlWriteMode.IgnoreSchema);
            // Rows are taken in collection order, which is the order ReadXml uses to match entries
            // back. With two rows whose objects have no members, the text is "[{},{}]".
            var rowData = JsonConvert.SerializeObject(Rows.Cast<DataRow1>().Select(row => row.GetRowExtensionProperties())
                .ToList(), SerializerSettings);
            writer.WriteElementString("RowExtensions", "", rowData);
        }
        #endregion

        /// <summary>
        /// The base Copy builds a new DataTable1 with its own DataRow1 rows. The loop then points
        /// each copied row at the extension object of the row at the same index, so both rows refer
        /// to the same object.
        /// </summary>
        public new DataTable1 Copy()
        {
            var newDataTable1 = (DataTable1)base.Copy();
            for (var i = 0; i < newDataTable1.Rows.Count; i++)
            {
                var originalRow = Rows[i];
                var newRow = newDataTable1.Rows[i];
                if (i < Rows.Count)
                {
                    newRow.SetRowExtensionProperties(originalRow.GetRowExtensionProperties());
                }
            }

            return newDataTable1;
        }

        /// <summary>
        /// Describes four columns, Column-0 through Column-3, each of type string. The DataType
        /// strings are resolved to Type values during deserialization.
        /// </summary>
        private static Lazy<IReadOnlyList<DataColumn>> _lazySchema = new Lazy<IReadOnlyList<DataColumn>>(
            () => JsonConvert.DeserializeObject<DataColumn[]>("[{\"ColumnName\":\"Column-0\",\"DataType\":\"System.String, System.Private.CoreLib\"},{\"ColumnName\":\"Column-1\",\"DataType\":\"System.String, System.Private.CoreLib\"},{\"ColumnName\":\"Column-2\",\"DataType\":\"System.String, System.Private.CoreLib\"},{\"ColumnName\":\"Column-3\",\"DataType\":\"System.String, System.Private.CoreLib\"}]"	)
        );

        /// <summary>
        /// Deserializes an empty JSON array, so this list has no entries.
        /// </summary>
        private static Lazy<IReadOnlyList<DataColumn>> _lazyRowExtensionPropertiesSchema = new Lazy<IReadOnlyList<DataColumn>>(
            () => JsonConvert.DeserializeObject<DataColumn[]>("[]")
        );

        /// <summary>
        /// With TypeNameHandling.Auto, $type metadata is written only where an object's runtime
        /// type differs from its declared type. Ignoring default values also drops members that
        /// hold their type's default, such as 0 or false.
        /// </summary>
        private static readonly JsonSerializerSettings SerializerSettings = new JsonSerializerSettings
        {
            TypeNameAssemblyFormatHandling = TypeNameAssemblyFormatHandling.Simple,
            TypeNameHandling = TypeNameHandling.Auto,
            // Use null to signify missing values, in order to differentiate unset values from nulls, i.e. unset columns will be skipped when serializing row extensions
            NullValueHandling = NullValueHandling.Ignore,
            DefaultValueHandling = DefaultValueHandling.Ignore,
        };

        /// <summary>
        /// With TypeNameHandling.None, types come from the declared target, and any $type metadata
        /// in the text does not choose them.
        /// </summary>
        private static readonly JsonSerializerSettings DeserializerSettings = new JsonSerializerSettings
        {
            TypeNameAssemblyFormatHandling = TypeNameAssemblyFormatHandling.Simple,
            TypeNameHandling = TypeNameHandling.None,
            NullValueHandling = NullValueHandling.Ignore,
            DefaultValueHandling = DefaultValueHandling.Ignore,
        };
    }

    /// <summary>
    /// Holds no state of its own. Every member forwards to the wrapped DataColumnCollection of the
    /// owning table, so changes made through either view are visible in both.
    /// </summary>
    public sealed class DataColumnCollection1 : IList<DataColumn>
    {
        private readonly DataColumnCollection Columns;

        public DataColumnCollection1(DataColumnCollection columns)
        {
            Columns = columns;
        }

        /// <summary>
        /// Looks the column up by name on every access. If the column has been removed or renamed,
        /// the name lookup returns null.
        /// </summary>
        [Column("Column-0", Order = 0)]
        public DataColumn Column_0Column => Columns["Column-0"];

        [Column("Column-1", Order = 1)]
        public DataColumn Column_1Column => Columns["Column-1"];

        [Column("Column-2", Order = 2)]
        public DataColumn Column_2Column => Columns["Column-2"];

        [Column("Column-3", Order = 3)]
        public DataColumn Column_3Column => Columns["Column-3"];

        /// <summary>
        /// Lets the typed wrapper be passed wherever the framework's DataColumnCollection is
        /// expected.
        /// </summary>
        public static implicit operator DataColumnCollection(DataColumnCollection1 source) => source.Columns;

        /// <summary>
        /// OfType adapts the non-generic DataColumnCollection to IEnumerator&lt;DataColumn&gt;.
        /// </summary>
        public IEnumerator<DataColumn> GetEnumerator() => Columns.OfType<DataColumn>().GetEnumerator();

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => GetEnumerator();

        #region IList Members
        public void Add(DataColumn item) => Columns.Add(item);

        public void Clear() => Columns.Clear();

        /// <summary>
        /// IndexOf returns -1 for a column that is not in this table, so Contains gives false
        /// instead of throwing.
        /// </summary>
        public bool Contains(DataColumn item) => Columns.IndexOf(item) >= 0;

        public void CopyTo(DataColumn[] array, int arrayIndex) => Columns.CopyTo(array, arrayIndex);

        /// <summary>
        /// Returns false for a column that is not present instead of throwing.
        /// </summary>
        public bool Remove(DataColumn item)
        {
            var index = Columns.IndexOf(item);
            if (index<0)
            {
                return false;
            }

            Columns.RemoveAt(index);
            return true;
        }

        public int Count => Columns.Count;

        public bool IsReadOnly => Columns.IsReadOnly;

        public int IndexOf(DataColumn item) => Columns.IndexOf(item);

        /// <summary>
        /// Columns can only be appended, through Add; inserting at a position always throws.
        /// </summary>
        public void Insert(int index, DataColumn item) => throw new InvalidOperationException("Typed Data Table doesn't support inserting columns.");

        public void RemoveAt(int index) => Columns.RemoveAt(index);

        public DataColumn this[int index]
        {
            get => Columns[index];
            // Replacing a column by index is not supported; only reads are forwarded.
            set => throw new NotSupportedException();
        }
        #endregion

        /// <summary>
        /// Gives direct access to the wrapped framework collection.
        /// </summary>
        public System.Data.DataColumnCollection Raw => Columns;
    }

    /// <summary>
    /// Used to store the user defined row extension properties
    /// </summary>
    internal sealed class RowExtensionPropertiesData1
    { 
    }

    /// <summary>
    /// Dictionary that queries and updates row extension properties from/to data stored in row extension properties store object
    /// </summary>
    internal sealed class RowExtensionPropertiesDictionary1 : IDictionary<string, object>
    {
        /// <summary>
        /// Shared by every instance and empty here. So ContainsKey, TryGetValue and Contains are
        /// false for any key, Count is 0, and enumeration yields nothing.
        /// </summary>
        private static readonly HashSet<string> Schema = new HashSet<string>();
        private RowExtensionPropertiesData1 _storage;

        public RowExtensionPropertiesDictionary1(RowExtensionPropertiesData1 storage)
        {
            Update(storage);
        }

        /// <summary>
        /// Called by DataRow1.SetRowExtensionProperties so this view follows the row's current
        /// storage object.
        /// </summary>
        internal void Update(RowExtensionPropertiesData1 storage)
        {
            _storage = storage;
        }

        private IEnumerable<KeyValuePair<string, object>> EnumerateBySchema()
        {
            // Returns no pairs, which matches the empty key set.
            return Enumerable.Empty<KeyValuePair<string, object>>();
        }
        #region IDictionary implementation
        public IEnumerator<KeyValuePair<string, object>> GetEnumerator() => EnumerateBySchema().GetEnumerator();

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => ((System.Collections.IEnumerable)EnumerateBySchema()).GetEnumerator();

        /// <summary>
        /// The key set is fixed by the schema, so adding, removing and clearing all throw.
        /// </summary>
        public void Add(KeyValuePair<string, object> item) => throw new NotSupportedException();

        public void Clear() => throw new NotSupportedException();

        public bool Contains(KeyValuePair<string, object> item)
        {
            if (!Schema.Contains(item.Key))
            {
                return false;
            }
            return Equals(this[item.Key], item.Value);
        }

        public void CopyTo(KeyValuePair<string, object>[] array, int arrayIndex)
        {
            foreach (var item in EnumerateBySchema())
            {
                array[arrayIndex++] = item;
            }
        }

        public bool Remove(KeyValuePair<string, object> item) => throw new NotSupportedException();

        public int Count => Schema.Count;

        public bool IsReadOnly => false;

        public void Add(string key, object value) => throw new NotSupportedException();

        public bool ContainsKey(string key)
        {
            return Schema.Contains(key);
        }

        public bool Remove(string key) => throw new NotSupportedException();

        /// <summary>
        /// Checks the schema before using the indexer, so an unknown key returns false instead of
        /// raising the indexer's ArgumentException.
        /// </summary>
        public bool TryGetValue(string key, out object value)
        {
            value = null;
            if (!Schema.Contains(key))
            {
                return false;
            }
            value = this[key];
            return true;
        }

        /// <summary>
        /// Both accessors throw ArgumentException for every key.
        /// </summary>
        public object this[string key]
        {
            get
            {
                throw new ArgumentException("Row extension property not found: " + key);
            }
            set
            {
                throw new ArgumentException("Row extension property not found: " + key);
            }
        }

        public ICollection<string> Keys => Schema;

        /// <summary>
        /// Returns a snapshot array built from the enumeration, not a live view.
        /// </summary>
        public ICollection<object> Values => EnumerateBySchema().Select(kp => kp.Value).ToArray();
        #endregion IDictionary implementation
    }

    /// <summary>
    /// Dictionary that queries and updates nested row extension properties from/to data stored in row extension properties store object
    /// </summary>
    internal sealed class NestedRowExtensionPropertiesDictionary1 : IDictionary<(string ObjectName, string PropertyName), object>
    {
        /// <summary>
        /// Maps each (object name, property name) pair to getter and setter delegates that act on a
        /// storage object. The map is static, so every row uses the same entries against its own
        /// storage.
        /// </summary>
        private static readonly Dictionary<(string , string ), SchemaEntry> Schema = new Dictionary<(string ObjectName, string PropertyName), SchemaEntry>();
        private RowExtensionPropertiesData1 _storage;

        public NestedRowExtensionPropertiesDictionary1(RowExtensionPropertiesData1 storage)
        {
            Update(storage);
        }

        internal void Update(RowExtensionPropertiesData1 storage)
        {
            _storage = storage;
        }

        private IEnumerable<KeyValuePair<(string ObjectName, string PropertyName), object>> EnumerateBySchema()
        {
            // Lazy: each getter runs against the current _storage only when the sequence is
            // enumerated. A row whose storage is replaced after this call is read from its new
            // object.
            return Schema.Select(kp => new KeyValuePair<(string ObjectName, string PropertyName), object>(kp.Key, kp.Value.Getter(_storage)));
        }
        #region IDictionary implementation
        public IEnumerator<KeyValuePair<(string ObjectName, string PropertyName), object>> GetEnumerator() => EnumerateBySchema().GetEnumerator();

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => ((System.Collections.IEnumerable)EnumerateBySchema()).GetEnumerator();

        public void Add(KeyValuePair<(string ObjectName, string PropertyName), object> item) => throw new NotSupportedException();

        public void Clear() => throw new NotSupportedException();

        /// <summary>
        /// Compares with object.Equals against the getter's current value, so boxed values compare
        /// by value. For example, a boxed 5 equals 5.
        /// </summary>
        public bool Contains(KeyValuePair<(string ObjectName, string PropertyName), object> item)
        {
            if (!Schema.ContainsKey(item.Key))
            {
                return false;
            }
            return Equals(this[item.Key], item.Value);
        }

        /// <summary>
        /// Writes one item per schema entry starting at arrayIndex, with no length check. An array
        /// that is too short throws IndexOutOfRangeException partway through.
        /// </summary>
        public void CopyTo(KeyValuePair<(string ObjectName, string PropertyName), object>[] array, int arrayIndex)
        {
            foreach (var item in EnumerateBySchema())
            {
                array[arrayIndex++] = item;
            }
        }

        public bool Remove(KeyValuePair<(string ObjectName, string PropertyName), object> item) => throw new NotSupportedException();

        public int Count => Schema.Count;

        public bool IsReadOnly => false;

        public void Add((string ObjectName, string PropertyName) key, object value) => throw new NotSupportedException();

        public bool ContainsKey((string ObjectName, string PropertyName) key)
        {
            return Schema.ContainsKey(key);
        }

        public bool Remove((string ObjectName, string PropertyName) key) => throw new NotSupportedException();

        public bool TryGetValue((string ObjectName, string PropertyName) key, out object value)
        {
            value = null;
            if (!Schema.ContainsKey(key))
            {
                return false;
            }
            value = this[key];
            return true;
        }

        /// <summary>
        /// An unknown pair throws ArgumentException naming both parts. A known pair runs its getter
        /// or setter against whichever storage object Update last assigned.
        /// </summary>
        public object this[(string ObjectName, string PropertyName) key]
        {
            get
            {
                if (!Schema.TryGetValue(key, out var schemaEntry))
                {
                    throw new ArgumentException($"Nested row extension property not found: ({key.ObjectName}, {key.PropertyName})");
                }
                return schemaEntry.Getter(_storage);
            }
            set
            {
                if (!Schema.TryGetValue(key, out var schemaEntry))
                {
                    throw new ArgumentException($"Nested row extension property not found: ({key.ObjectName}, {key.PropertyName})");
                }
                schemaEntry.Setter(_storage, value);
            }
        }

        public ICollection<(string ObjectName, string PropertyName)> Keys => Schema.Keys;

        public ICollection<object> Values => EnumerateBySchema().Select(kp => kp.Value).ToArray();
        #endregion IDictionary implementation

        /// <summary>
        /// Holds the delegate pair for one nested property. Getter receives the storage object;
        /// Setter receives the storage object and the new value.
        /// </summary>
        private class SchemaEntry
        {
            public Func<RowExtensionPropertiesData1, object> Getter { get; set; }

            public Action<RowExtensionPropertiesData1, object> Setter { get; set; }
        }
    }

    [KeyValueAttribute("NestedModelTypeName", "NestedDataRow1")]
    public sealed class DataRow1: global::System.Data.DataRow
    {
        private RowExtensionPropertiesData1 _rowData;
        private readonly RowExtensionPropertiesDictionary1 _rowDataDictionary;
        private readonly NestedRowExtensionPropertiesDictionary1 _nestedRowDataDictionary;
        
        /// <summary>
        /// Both dictionaries are given the same storage object as _rowData, so reads and writes
        /// through either view act on this row's data.
        /// </summary>
        internal DataRow1(global::System.Data.DataRowBuilder builder): base(builder)
        {
            _rowData = new RowExtensionPropertiesData1();
            _rowDataDictionary = new RowExtensionPropertiesDictionary1(_rowData);
            _nestedRowDataDictionary = new NestedRowExtensionPropertiesDictionary1(_rowData);
        }

        /// <summary>
        /// A DBNull cell reads as null, which avoids an InvalidCastException from casting DBNull to
        /// string. Writes go straight into the underlying DataRow cell.
        /// </summary>
        [Column("Column-0", Order = 0)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", "")]
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "Column_0", Order = 1)]         
        public string Column_0
        {
            get
            {
                return this.IsNull("Column-0") ?  null :((string)(this["Column-0"]));
            }
            set
            {
                this["Column-0"] = value;
            }
        }
        
        /// <summary>
        /// Display order 4001 and above places these flags after the column properties, which use
        /// orders 1 through 4.
        /// </summary>
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 4001)]
        public bool Column_0IsNull
        {
            get
            {
                return this.IsNull("Column-0");
            }
        }
        
        /// <summary>
        /// Stores DBNull, after which Column_0IsNull reports true and Column_0 reads as null.
        /// </summary>
        public void SetColumn_0Null()
        {
            this["Column-0"] = global::System.Convert.DBNull;
        }
        /// <summary>
        /// Same pattern as Column_0, bound to the Column-1 cell.
        /// </summary>
        [Column("Column-1", Order = 1)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", "")]
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "Column_1", Order = 2)]         
        public string Column_1
        {
            get
            {
                return this.IsNull("Column-1") ?  null :((string)(this["Column-1"]));
            }
            set
            {
                this["Column-1"] = value;
            }
        }
        
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 4002)]
        public bool Column_1IsNull
        {
            get
            {
                return this.IsNull("Column-1");
            }
        }
        
        public void SetColumn_1Null()
        {
            this["Column-1"] = global::System.Convert.DBNull;
        }
        /// <summary>
        /// Same pattern as Column_0, bound to the Column-2 cell.
        /// </summary>
        [Column("Column-2", Order = 2)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", "")]
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "Column_2", Order = 3)]         
        public string Column_2
        {
            get
            {
                return this.IsNull("Column-2") ?  null :((string)(this["Column-2"]));
            }
            set
            {
                this["Column-2"] = value;
            }
        }
        
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 4003)]
        public bool Column_2IsNull
        {
            get
            {
                return this.IsNull("Column-2");
            }
        }
        
        public void SetColumn_2Null()
        {
            this["Column-2"] = global::System.Convert.DBNull;
        }
        /// <summary>
        /// Same pattern as Column_0, bound to the Column-3 cell.
        /// </summary>
        [Column("Column-3", Order = 3)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", "")]
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Name = "Column_3", Order = 4)]         
        public string Column_3
        {
            get
            {
                return this.IsNull("Column-3") ?  null :((string)(this["Column-3"]));
            }
            set
            {
                this["Column-3"] = value;
            }
        }
        
        [global::System.ComponentModel.DataAnnotations.DisplayAttribute(Order = 4004)]
        public bool Column_3IsNull
        {
            get
            {
                return this.IsNull("Column-3");
            }
        }
        
        public void SetColumn_3Null()
        {
            this["Column-3"] = global::System.Convert.DBNull;
        }

        /// <summary>
        /// Returns the dictionary view over this row's storage object, not a copy; it tracks
        /// storage replaced through SetRowExtensionProperties.
        /// </summary>
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public IDictionary<string, object> RowExtensionProperties => _rowDataDictionary;

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public IDictionary<(string ObjectName, string PropertyName), object> NestedRowExtensionProperties => _nestedRowDataDictionary;

        /// <summary>
        /// Returns the live storage object, which WriteXml serializes and Copy hands to the copied
        /// row.
        /// </summary>
        internal RowExtensionPropertiesData1 GetRowExtensionProperties()
        {
            return _rowData;
        }

        /// <summary>
        /// All three assignments are needed. If a dictionary were not updated, it would keep
        /// reading and writing the previous storage object.
        /// </summary>
        internal void SetRowExtensionProperties(RowExtensionPropertiesData1 rowData)
        {
            _rowData = rowData;
            _rowDataDictionary.Update(rowData);
            _nestedRowDataDictionary.Update(rowData);
        }
    }

    [Description("This class is a model used to specify display attributes when UI is showing the nested properties as a subnode in Use variables tree")]
    internal sealed class NestedDataRow1
    { 
    }

    /// <summary>
    /// The indexer casts each row to DataRow1, which holds for a DataTable1 because of
    /// NewRowFromBuilder. The enumerators use OfType instead, so a row of another type would be
    /// skipped there but would throw InvalidCastException from the indexer.
    /// </summary>
    public sealed class DataRowCollection1: IReadOnlyList<DataRow1>
    {
        public DataRowCollection1(DataTable table)
        {
            _table = table;
        }

        public DataRow1 this[int index] => (DataRow1)_table.Rows[index];

        public int Count => _table.Rows.Count;

        /// <summary>
        /// The row should come from this table's NewRow; the framework rejects a row that belongs
        /// to another table.
        /// </summary>
        public void Add(DataRow1 row)
        {
            _table.Rows.Add(row);
        }

        public IEnumerator<DataRow1> GetEnumerator() => _table.Rows.OfType<DataRow1>().GetEnumerator();

        public void Remove(DataRow1 row)
        {
            _table.Rows.Remove(row);
        }

        public void RemoveAt(int index)
        {
            _table.Rows.RemoveAt(index);
        }

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => _table.Rows.OfType<DataRow1>().GetEnumerator();

        /// <summary>
        /// Lets the typed wrapper be passed wherever the framework's DataRowCollection is expected.
        /// </summary>
        public static implicit operator System.Data.DataRowCollection(DataRowCollection1 source) => source._table.Rows;

        private readonly DataTable _table;

        public DataRowCollection Raw => _table.Rows;
    }

    /// <summary>
    /// Supports only numeric placeholders, with no format specifiers or alignment. Text that does
    /// not form a complete placeholder passes through unchanged.
    /// </summary>
    internal static class SimpleParser
    {
        /// <summary>
        /// Performs a very limited string.Format behavior where arguments are converted from `{n}` to `{0}` and `{1}` and so forth.
        /// This converts the string to have placeholders and then calls `callback` with the index for each placeholder.
        /// </summary>
        public static string? StringFormat(string? s, Func<int, string?> callback)
        {
            // A null format returns null without invoking the callback.
            if (s == null)
            {
                return null;
            }
            int pos = 0;
            // The capacity is only an initial size hint; the builder grows as needed.
            var sb = new System.Text.StringBuilder(s.Length * 2);
            while (pos < s.Length)
            {
                if (s[pos] == '{')
                {
                    // A '{' opens a placeholder only when the next character is a digit or
                    // whitespace. For example, "{x}" is copied literally.
                    if (pos + 1 < s.Length && IsPlaceHolder(s[pos + 1]))
                    {
                        // Found placeholder
                        int placeholderStart = pos + 1;
                        int placeholderEnd = pos + 1;
                        // Scans the run of digits and whitespace; placeholderEnd stops on the
                        // first other character or at the end of the string.
                        while (placeholderEnd < s.Length && IsPlaceHolder(s[placeholderEnd]))
                        {
                            placeholderEnd++;
                        }

                        // Without a closing brace, this '{' falls through and is copied as a
                        // literal. Scanning then resumes one character later, so "{12" is copied
                        // unchanged.
                        if (placeholderEnd < s.Length && s[placeholderEnd] == '}')
                        {
                            var placeholderContent = s.Substring(placeholderStart, placeholderEnd - placeholderStart);
                            // Trim allows inner spaces: "{ 1 }" gives argIndex 1. "{ }" fails to
                            // parse, as does a digit run too large for int.
                            if (int.TryParse(placeholderContent.Trim(), out int argIndex))
                            {
                                // Placeholder is valid
                                sb.Append(callback(argIndex));
                            }
                            else
                            {
                                // Placeholder is invalid, preserve it.
                                sb.Append('{');
                                // Re-emits the braces and the untrimmed content, so "{ }" stays
                                // exactly "{ }".
                                sb.Append(placeholderContent);
                                sb.Append('}');
                            }

                            // Continues just past the '}', so the placeholder text is not copied
                            // again.
                            pos = placeholderEnd + 1;
                            continue;
                        }
                    }
                }

                sb.Append(s[pos]);
                pos++;
            }

            return sb.ToString();
        }

        private static bool IsPlaceHolder(char c)
        {
            // char.IsDigit also accepts non-ASCII decimal digits, but int.TryParse only accepts 0
            // to 9. Such placeholders are therefore preserved as literal text.
            return char.IsDigit(c) || char.IsWhiteSpace(c);
        }

        /// <summary>
        /// Wrapper around `StringFormat(string, Func&lt;int, string>)` that accepts an array
        /// </summary>
        public static string? StringFormat(string? format, object?[]? args)
        {
            // Each of these cases yields the text "(null)": a null array, an out-of-range index,
            // or a null element. For example, "{0}-{2}" with ["a"] gives "a-(null)".
            return StringFormat(format, idx =>
            {
                if (args == null)
                {
                    return "(null)";
                }
                if (idx < 0 || idx >= args.Length)
                {
                    return "(null)";
                }
                return args[idx]?.ToString() ?? "(null)";
            });
        }
    }
}
