/*
 * Defines DataTable3, a DataTable subclass whose rows are DataRow3 objects. Its constructor
 * creates four string columns, "Column-0" to "Column-3", from a lazily parsed JSON column list.
 * DataColumnCollection3 and DataRowCollection3 wrap the base table's own column and row
 * collections to give typed access, and DataRow3 exposes each column as a string property. Each
 * row also carries a RowExtensionPropertiesData3 object, reached through two dictionary views that
 * look values up via a static per-class schema. XML serialization writes the table schema, then
 * the rows, then a RowExtensions element holding those objects as JSON, and reading expects
 * exactly that order.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Xml;
using System.Xml.Serialization;

using Newtonsoft.Json;

namespace System.Data
{
    using System.Collections;
    using System.Collections.Generic;

    using System.ComponentModel;
    using System.ComponentModel.DataAnnotations;
    using System.ComponentModel.DataAnnotations.Schema;

    /// <summary>
    /// Overriding GetRowType and NewRowFromBuilder makes the base DataTable build DataRow3 objects,
    /// which the casts in NewRow, Rows, WriteXml and Copy depend on. The Columns and Rows
    /// properties hide the base members with typed wrappers over the same underlying collections.
    /// </summary>
    [System.Serializable]
    public sealed class DataTable3 : DataTable, IXmlSerializable
    {
        public DataTable3()
        {
            // Rows and Columns must be assigned before the loop, because columns are added through
            // the Columns wrapper. Each schema entry yields a fresh DataColumn because a
            // DataColumn can belong to only one table, while the parsed Schema list is shared by
            // every instance.
            TableName = "DataTable3";
            Rows = new DataRowCollection3(this);
            Columns = new DataColumnCollection3(base.Columns);

            foreach (DataColumn schemaColumn in Schema)
            {
                this.Columns.Add(new DataColumn(schemaColumn.ColumnName, schemaColumn.DataType));
            }
        }
    
        protected override Type GetRowType() => typeof(DataRow3);
    
        protected override DataRow NewRowFromBuilder(DataRowBuilder builder) => new DataRow3(builder);

        private static IReadOnlyList<DataColumn> Schema => _lazySchema.Value;
        private static IReadOnlyList<DataColumn> RowExtensionPropertiesSchema => _lazyRowExtensionPropertiesSchema.Value;
        /// <summary>
        /// Parsed from JSON on first access and then shared by all instances; each entry supplies
        /// only a column name and a type name, which the constructor copies into new columns.
        /// </summary>
        private static Lazy<IReadOnlyList<DataColumn>> _lazySchema = new(() => JsonConvert.DeserializeObject<DataColumn[]>(@"[{""ColumnName"":""Column-0"",""DataType"":""System.String, System.Private.CoreLib""},{""ColumnName"":""Column-1"",""DataType"":""System.String, System.Private.CoreLib""},{""ColumnName"":""Column-2"",""DataType"":""System.String, System.Private.CoreLib""},{""ColumnName"":""Column-3"",""DataType"":""System.String, System.Private.CoreLib""}]"));
        /// <summary>
        /// The JSON here is an empty array, so this list holds no columns.
        /// </summary>
        private static Lazy<IReadOnlyList<DataColumn>> _lazyRowExtensionPropertiesSchema = new(() => JsonConvert.DeserializeObject<DataColumn[]>(@"[]"));

        public static Type RowType => typeof(DataRow3);

        /// <summary>
        /// Display orders 0 and 1 list Columns before Rows, and JsonIgnore keeps both out of JSON
        /// output.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Display(Order = 0)]
        [JsonIgnore]
        [Category("Simplified")]
        public DataColumnCollection3 Columns { get; }
    
        [System.ComponentModel.DataAnnotations.Display(Order = 1)]
        [JsonIgnore]
        [Category("Simplified")]
        public DataRowCollection3 Rows { get; }

        /// <summary>
        /// The cast succeeds because NewRowFromBuilder creates DataRow3 for this table; the
        /// returned row is detached until added through Rows.Add.
        /// </summary>
        public DataRow3 NewRow() => (DataRow3)base.NewRow();

        /// <summary>
        /// Reading returns this table itself. Assigning first clears the current rows, then copies
        /// every row of the given table in with OverwriteChanges, which sets both current and
        /// original values.
        /// </summary>
        public DataTable DataTable
        {
            get => this;
            set
            {
                Clear();

                value.AsEnumerable().CopyToDataTable(this, LoadOption.OverwriteChanges);
            }
        }

        void IXmlSerializable.ReadXml(XmlReader reader)
        {
            // Clearing first lets the schema read from the stream define the columns, instead of
            // adding to the four the constructor created.
            Columns.Clear();
            ReadXmlSchema(reader);
            ReadXml(reader);

            // The element written by WriteXml is read last. A JSON literal null gives a null list
            // and leaves every row with the extension data it was built with.
            var rowsData = JsonConvert.DeserializeObject<List<RowExtensionPropertiesData3>>(reader.ReadElementContentAsString(), SerializerSettings);
            if (rowsData is null)
                return;

            // Entries are matched to rows by position. With 5 rows and 3 entries, rows 0 to 2
            // receive entries and rows 3 and 4 keep their own data; any extra entries are ignored.
            for (int i = 0; i < Rows.Count; i++)
            {
                var row = Rows[i];
                if (i < rowsData.Count)
                    row.SetRowExtensionProperties(rowsData[i]);
            }
        }

        void IXmlSerializable.WriteXml(XmlWriter writer)
        {
            // The order must match ReadXml: schema, then rows without repeating the schema, then
            // RowExtensions.
            WriteXmlSchema(writer);
            WriteXml(writer, XmlWriteMode.IgnoreSchema);

            // One JSON entry per row in row order, so ReadXml can reassign them by index.
            var rowsData = JsonConvert.SerializeObject(
                Rows.Cast<DataRow3>()
                    .Select(row => row.GetRowExtensionProperties())
                    .ToList(),
                SerializerSettings);
            writer.WriteElementString("RowExtensions", "", rowsData);
        }
        public DataTable3 Copy()
        {
            // base.Copy copies schema and data and, through NewRowFromBuilder, fills the copy with
            // DataRow3 rows.
            var result = (DataTable3)base.Copy();

            // Each copied row is pointed at the same extension object as the source row at that
            // index, so the data object is shared, not cloned.
            for (int i = 0; i < result.Rows.Count; i++)
            {
                var domRow = Rows[i];
                var copyRow = result.Rows[i];
                if (i < Rows.Count)
                    copyRow.SetRowExtensionProperties(domRow.GetRowExtensionProperties());
            }
            return result;
        }
        /// <summary>
        /// Used by both WriteXml and ReadXml so the two sides agree. Null and default-valued
        /// members are omitted, and TypeNameHandling.None writes and honours no type names.
        /// </summary>
        private static readonly JsonSerializerSettings SerializerSettings = new() { TypeNameAssemblyFormatHandling = TypeNameAssemblyFormatHandling.Simple, TypeNameHandling = TypeNameHandling.None, NullValueHandling = NullValueHandling.Ignore, DefaultValueHandling = DefaultValueHandling.Ignore };
    }

    /// <summary>
    /// Column collection that's adapted to the column properties.
    /// </summary>
    public sealed class DataColumnCollection3 : IList<DataColumn>
    {
        /// <summary>
        /// This is the same collection the table holds, so every change made through the wrapper
        /// goes straight to the table.
        /// </summary>
        private readonly DataColumnCollection Columns;

        public DataColumnCollection3(DataColumnCollection columns)
        {
            Columns = columns;
        }

        /// <summary>
        /// Each accessor looks its column up by name in the wrapped collection; the
        /// DataColumnCollection string indexer returns null when no column has that name.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Schema.Column("Column-0", Order = 0)]
        public DataColumn Column_0Column => Columns["Column-0"];

        [System.ComponentModel.DataAnnotations.Schema.Column("Column-1", Order = 1)]
        public DataColumn Column_1Column => Columns["Column-1"];

        [System.ComponentModel.DataAnnotations.Schema.Column("Column-2", Order = 2)]
        public DataColumn Column_2Column => Columns["Column-2"];

        [System.ComponentModel.DataAnnotations.Schema.Column("Column-3", Order = 3)]
        public DataColumn Column_3Column => Columns["Column-3"];
    
        /// <summary>
        /// Lets the wrapper be passed where the base collection is expected; the wrapped instance
        /// itself is returned.
        /// </summary>
        public static implicit operator DataColumnCollection(DataColumnCollection3 source) => source.Columns;
    
        /// <summary>
        /// OfType turns the non-generic collection into a sequence of DataColumn.
        /// </summary>
        public IEnumerator<DataColumn> GetEnumerator() => Columns.OfType<DataColumn>().GetEnumerator();

        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();

        public void Add(DataColumn item) => Columns.Add(item);

        public void Clear() => Columns.Clear();

        public bool Contains(DataColumn item) => Columns.IndexOf(item) >= 0;

        public void CopyTo(DataColumn[] array, int arrayIndex) => Columns.CopyTo(array, arrayIndex);

        /// <summary>
        /// Returns false rather than throwing when the column is not in the table.
        /// </summary>
        public bool Remove(DataColumn item)
        {
            var index = Columns.IndexOf(item);
            if (index < 0)
                return false;

            Columns.RemoveAt(index);
            return true;
        }

        public int Count => Columns.Count;

        public bool IsReadOnly => Columns.IsReadOnly;
    
        public int IndexOf(DataColumn item) => Columns.IndexOf(item);

        /// <summary>
        /// Insertion at a position is rejected; Add appends instead.
        /// </summary>
        public void Insert(int index, DataColumn item) => throw new InvalidOperationException("Typed Data Table doesn't support inserting columns.");

        public void RemoveAt(int index) => Columns.RemoveAt(index);

        public DataColumn this[int index]
        {
            get => Columns[index];
            // Columns can't be replaced by index; use Remove and Add.
            set => throw new NotSupportedException();
        }

        public DataColumnCollection Raw => Columns;
    }

    /// <summary>
    /// Per-row extension data. It declares no members, so each row serializes as an empty JSON
    /// object.
    /// </summary>
    internal sealed class RowExtensionPropertiesData3
    {
        public RowExtensionPropertiesData3()
        { }
    }

    /// <summary>
    /// Dictionary view over a row's extension data, with keys taken from the static Schema set.
    /// Nothing fills that set, so Count is 0, enumeration yields nothing, ContainsKey and
    /// TryGetValue return false, and the indexer throws ArgumentException for any key. Add, Clear
    /// and Remove throw NotSupportedException.
    /// </summary>
    internal sealed class RowExtensionPropertiesDictionary3 : IDictionary<string, object>
    {
        private static readonly HashSet<string> Schema = new();
        private RowExtensionPropertiesData3 _storage;

        public RowExtensionPropertiesDictionary3(RowExtensionPropertiesData3 storage)
        {
            Update(storage);
        }

        /// <summary>
        /// Called by DataRow3.SetRowExtensionProperties so the view follows the row's current data
        /// object.
        /// </summary>
        internal void Update(RowExtensionPropertiesData3 storage)
        {
            _storage = storage;
        }

        private IEnumerable<KeyValuePair<string, object>> EnumerateBySchema()
        {
            yield break;
        }

        public IEnumerator<KeyValuePair<string, object>> GetEnumerator()
            => EnumerateBySchema().GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator()
            => ((IEnumerable)EnumerateBySchema()).GetEnumerator();

        public void Add(KeyValuePair<string, object> item) => throw new NotSupportedException();
        public void Clear() => throw new NotSupportedException();
        /// <summary>
        /// The key is checked first so the throwing indexer is reached only for keys that are in
        /// Schema.
        /// </summary>
        public bool Contains(KeyValuePair<string, object> item)
        {
            if (!Schema.Contains(item.Key))
                return false;

            return Equals(this[item.Key], item.Value);
        }

        /// <summary>
        /// Copies entries in enumeration order starting at arrayIndex; with an empty schema nothing
        /// is written.
        /// </summary>
        public void CopyTo(KeyValuePair<string, object>[] array, int arrayIndex)
        {
            foreach (var kp in EnumerateBySchema())
                array[arrayIndex++] = kp;
        }

        public bool Remove(KeyValuePair<string, object> item) => throw new NotSupportedException();
        public int Count => Schema.Count;
        public bool IsReadOnly => false;

        public void Add(string key, object value) => throw new NotSupportedException();
        public bool ContainsKey(string key) => Schema.Contains(key);
        public bool Remove(string key) => throw new NotSupportedException();
        public bool TryGetValue(string key, out object value)
        {
            value = null;

            if (!Schema.Contains(key))
                return false;

            value = this[key];
            return true;
        }

        public object this[string key]
        {
            get => throw new ArgumentException("Row extension property not found: " + key);
            set => throw new ArgumentException("Row extension property not found: " + key);
        }

        public ICollection<string> Keys => Schema;
        public ICollection<object> Values => EnumerateBySchema().Select(kp => kp.Value).ToArray();
    }

    /// <summary>
    /// Same pattern as RowExtensionPropertiesDictionary3, but keyed by pairs of strings. Each
    /// Schema entry holds a getter and a setter delegate applied to the current storage object, so
    /// reads and writes go straight to the row's data. Schema is private and nothing here fills it,
    /// so the view stays empty.
    /// </summary>
    internal sealed class NestedRowExtensionPropertiesDictionary3 : IDictionary<ValueTuple<string, string>, object>, ICollection<KeyValuePair<ValueTuple<string, string>, object>>, IEnumerable<KeyValuePair<ValueTuple<string, string>, object>>, IEnumerable
    {
        private RowExtensionPropertiesData3 _storage;

        public NestedRowExtensionPropertiesDictionary3(RowExtensionPropertiesData3 storage)
        {
            Update(storage);
        }

        internal void Update(RowExtensionPropertiesData3 storage)
        {
            _storage = storage;
        }

        /// <summary>
        /// Evaluated lazily: values are read through the getters at enumeration time, from whatever
        /// storage object is current then.
        /// </summary>
        private IEnumerable<KeyValuePair<ValueTuple<string, string>, object>> EnumerateBySchema()
            => Schema.Select(kp => new KeyValuePair<ValueTuple<string, string>, object>(kp.Key, kp.Value.Getter(_storage)));

        public IEnumerator<KeyValuePair<ValueTuple<string, string>, object>> GetEnumerator()
            => EnumerateBySchema().GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator()
            => ((IEnumerable)EnumerateBySchema()).GetEnumerator();

        public void Add(KeyValuePair<ValueTuple<string, string>, object> item) => throw new NotSupportedException();
        public void Clear() => throw new NotSupportedException();
        public bool Contains(KeyValuePair<ValueTuple<string, string>, object> item)
        {
            if (!Schema.ContainsKey(item.Key))
                return false;

            return Equals(this[item.Key], item.Value);
        }

        public void CopyTo(KeyValuePair<ValueTuple<string, string>, object>[] array, int arrayIndex)
        {
            foreach (var kp in EnumerateBySchema())
                array[arrayIndex++] = kp;
        }

        public bool Remove(KeyValuePair<ValueTuple<string, string>, object> item) => throw new NotSupportedException();
        public int Count => Schema.Count;
        public bool IsReadOnly => false;

        public void Add(ValueTuple<string, string> key, object value) => throw new NotSupportedException();
        public bool ContainsKey(ValueTuple<string, string> key) => Schema.ContainsKey(key);
        public bool Remove(ValueTuple<string, string> key) => throw new NotSupportedException();
        public bool TryGetValue(ValueTuple<string, string> key, out object value)
        {
            value = null;
            if (!Schema.ContainsKey(key))
                return false;

            value = this[key];
            return true;
        }

        /// <summary>
        /// Unlike Add and Remove, the setter changes a value in place, and only for keys already in
        /// Schema.
        /// </summary>
        public object this[ValueTuple<string, string> key]
        {
            get
            {
                if (!Schema.TryGetValue(key, out var schema))
                    throw new ArgumentException($"Nested row extension property not found: ({key.Item1}, {key.Item2})");

                return schema.Getter(_storage);
            }
            set
            {
                if (!Schema.TryGetValue(key, out var schema))
                    throw new ArgumentException($"Nested row extension property not found: ({key.Item1}, {key.Item2})");

                schema.Setter(_storage, value);
            }
        }

        public ICollection<ValueTuple<string, string>> Keys => Schema.Keys;
        /// <summary>
        /// Materialized with ToArray, so it is a snapshot that does not follow later changes.
        /// </summary>
        public ICollection<object> Values => EnumerateBySchema().Select(kp => kp.Value).ToArray();

        private static readonly Dictionary<ValueTuple<string, string>, SchemaEntry> Schema = new();

        /// <summary>
        /// Pairs the delegates that read and write one nested value on a
        /// RowExtensionPropertiesData3.
        /// </summary>
        private class SchemaEntry
        {
            public Func<RowExtensionPropertiesData3, object> Getter { get; set; }
            public Action<RowExtensionPropertiesData3, object> Setter { get; set; }
        }
    }
}

namespace System.Data
{
    /// <summary>
    /// Each row starts with its own new extension data object, and both dictionary views are built
    /// over it. The KeyValue attribute names NestedDataRow3 as its nested model type.
    /// </summary>
    [KeyValueAttribute("NestedModelTypeName", "NestedDataRow3")]
    public sealed class DataRow3 : DataRow
    {
        private RowExtensionPropertiesData3 _rowData;
        private readonly RowExtensionPropertiesDictionary3 _rowDataDictionary;
        private readonly NestedRowExtensionPropertiesDictionary3 _nestedRowDataDictionary;

        /// <summary>
        /// Internal, so rows are created only through the table's NewRowFromBuilder.
        /// </summary>
        internal DataRow3(DataRowBuilder builder) : base(builder)
        {
            _rowData = new RowExtensionPropertiesData3();
            _rowDataDictionary = new RowExtensionPropertiesDictionary3(_rowData);
            _nestedRowDataDictionary = new NestedRowExtensionPropertiesDictionary3(_rowData);
        }

        /// <summary>
        /// The getter maps DBNull to null instead of failing the cast. Display orders 1 to 4 list
        /// the values first; each IsNull flag uses 4000 plus the same number (Column_2IsNull is
        /// 4003), so the flags sort after all values.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Schema.Column("Column-0", Order = 0)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", @"")]
        [System.ComponentModel.DataAnnotations.Display(Name = @"Column_0", Order = 1)]
        public global::System.String Column_0
        {
            get => IsNull("Column-0") ? default : (System.String)this["Column-0"];
            set => this["Column-0"] = value;
        }

        [System.ComponentModel.DataAnnotations.Display(Order = ((int)4e3)+1)]
        public bool Column_0IsNull => IsNull("Column-0");

        /// <summary>
        /// Stores DBNull, which the getter then returns as null and Column_0IsNull reports as true.
        /// </summary>
        public void SetColumn_0Null() => this["Column-0"] = System.DBNull.Value;
        [System.ComponentModel.DataAnnotations.Schema.Column("Column-1", Order = 1)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", @"")]
        [System.ComponentModel.DataAnnotations.Display(Name = @"Column_1", Order = 2)]
        public global::System.String Column_1
        {
            get => IsNull("Column-1") ? default : (System.String)this["Column-1"];
            set => this["Column-1"] = value;
        }

        [System.ComponentModel.DataAnnotations.Display(Order = ((int)4e3)+2)]
        public bool Column_1IsNull => IsNull("Column-1");

        public void SetColumn_1Null() => this["Column-1"] = System.DBNull.Value;
        [System.ComponentModel.DataAnnotations.Schema.Column("Column-2", Order = 2)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", @"")]
        [System.ComponentModel.DataAnnotations.Display(Name = @"Column_2", Order = 3)]
        public global::System.String Column_2
        {
            get => IsNull("Column-2") ? default : (System.String)this["Column-2"];
            set => this["Column-2"] = value;
        }

        [System.ComponentModel.DataAnnotations.Display(Order = ((int)4e3)+3)]
        public bool Column_2IsNull => IsNull("Column-2");

        public void SetColumn_2Null() => this["Column-2"] = System.DBNull.Value;
        [System.ComponentModel.DataAnnotations.Schema.Column("Column-3", Order = 3)]
        [KeyValueAttribute("IsColumn", "true")]
        [KeyValueAttribute("ColumnName", @"")]
        [System.ComponentModel.DataAnnotations.Display(Name = @"Column_3", Order = 4)]
        public global::System.String Column_3
        {
            get => IsNull("Column-3") ? default : (System.String)this["Column-3"];
            set => this["Column-3"] = value;
        }

        [System.ComponentModel.DataAnnotations.Display(Order = ((int)4e3)+4)]
        public bool Column_3IsNull => IsNull("Column-3");

        public void SetColumn_3Null() => this["Column-3"] = System.DBNull.Value;
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]

        public IDictionary<string, object> RowExtensionProperties => _rowDataDictionary;

        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]

        public IDictionary<ValueTuple<string, string>, object> NestedRowExtensionProperties => _nestedRowDataDictionary;

        /// <summary>
        /// Returns the live object, not a copy; DataTable3.Copy and WriteXml pass this reference
        /// on.
        /// </summary>
        internal RowExtensionPropertiesData3 GetRowExtensionProperties() => _rowData;

        /// <summary>
        /// Both dictionary views must be updated as well, or they would keep reading the previous
        /// data object.
        /// </summary>
        internal void SetRowExtensionProperties(RowExtensionPropertiesData3 rowData)
        {
            _rowData = rowData;
            _rowDataDictionary.Update(rowData);
            _nestedRowDataDictionary.Update(rowData);
        }
    }

    /// <summary>
    /// This class is a model used to specify display attributes when UI is showing the nested properties as a subnode in Use variables tree
    /// </summary>
    [Description("This class is a model used to specify display attributes when UI is showing the nested properties as a subnode in Use variables tree")]
    internal sealed class NestedDataRow3
    {
    }
}

namespace System.Data
{
    using System.Collections;
    using System.Collections.Generic;

    /// <summary>
    /// Row collection that's adapted to the column properties.
    /// </summary>
    public sealed class DataRowCollection3 : IReadOnlyList<DataRow3>
    {
        /// <summary>
        /// Typed view over the table's own row collection; it holds no rows itself.
        /// </summary>
        public DataRowCollection3(DataTable table)
        {
            _table = table;
        }

        private readonly DataTable _table;

        /// <summary>
        /// Casts each row, so a row that is not a DataRow3 throws InvalidCastException here, while
        /// enumeration uses OfType and skips such rows.
        /// </summary>
        public DataRow3 this[int index] => (DataRow3)_table.Rows[index];
        public int Count => _table.Rows.Count;

        /// <summary>
        /// The row should come from this table's NewRow; DataRowCollection.Add rejects a row that
        /// is already in a table.
        /// </summary>
        public void Add(DataRow3 row)
            => _table.Rows.Add(row);

        public IEnumerator<DataRow3> GetEnumerator() => _table.Rows.OfType<DataRow3>().GetEnumerator();

        /// <summary>
        /// Removes the row from the collection at once, unlike DataRow.Delete, which only marks it
        /// deleted.
        /// </summary>
        public void Remove(DataRow3 row)
            => _table.Rows.Remove(row);

        public void RemoveAt(int index)
            => _table.Rows.RemoveAt(index);

        IEnumerator IEnumerable.GetEnumerator() => _table.Rows.OfType<DataRow3>().GetEnumerator();
        /// <summary>
        /// Both the conversion and Raw hand back the table's own collection.
        /// </summary>
        public static implicit operator DataRowCollection(DataRowCollection3 source) => source._table.Rows;
        public DataRowCollection Raw => _table.Rows;
    }
}

namespace System.Data
{
    using System.Text;

    /// <summary>
    /// Replaces numbered placeholders such as {0} in a string; text that isn't a valid placeholder
    /// is copied unchanged.
    /// </summary>
    internal static class SimpleParser
    {
        /// <summary>
        /// Scans left to right. At a '{' followed by a digit or whitespace, it reads all following
        /// digits and whitespace up to j. If s[j] is '}', the trimmed contents are parsed as an int
        /// and replaced with callback(n). For example, "a{ 1 }b" calls callback(1), while "{ }" and
        /// "{1 2}" stay literal because their trimmed text isn't a number.
        /// </summary>
        public static string StringFormat(string s, Func<int, string> callback)
        {
            // A null template gives null without calling the callback.
            if (s == null)
                return null;

            int i;
            var result = new StringBuilder(s.Length * 2);
            for (i = 0; i < s.Length;)
            {
                // "{-1}" and "{x}" are copied as written, because '-' and 'x' do not start a
                // placeholder.
                if (s[i] == '{' && i+1 < s.Length && IsPlaceHolder(s[i + 1]))
                {
                    int j = (i + 1);
                    for (; j < s.Length && IsPlaceHolder(s[j]); ++j) { }

                    // Without a closing brace, control falls through and only the '{' is copied;
                    // scanning resumes at the next character, so "{12" comes out unchanged.
                    if (j < s.Length && s[j] == '}')
                    {
                        var num = s.Substring(i + 1, j - i - 1);
                        // A number too large for int, such as {99999999999}, fails TryParse and is
                        // re-emitted as written.
                        if (int.TryParse(num.Trim(), out var n))
                            result.Append(callback(n));
                        else
                        {
                            result.Append('{');
                            result.Append(num);
                            result.Append('}');
                        }

                        // Resume after the closing brace.
                        i = j + 1;
                        continue;
                    }
                }
                result.Append(s[i]);
                ++i;
            }

            return result.ToString();

            static bool IsPlaceHolder(char c)
                => char.IsDigit(c) || char.IsWhiteSpace(c);
        }
    
        /// <summary>
        /// Every failing lookup becomes "(null)": a null array, an index outside the array, a null
        /// element, or a null ToString result. For example, "{0}-{2}" with ["a", "b"] gives
        /// "a-(null)".
        /// </summary>
        public static string StringFormat(string format, object[] args)
        {
            return StringFormat(format, (idx) => args == null ? "(null)"
                : idx < 0 || idx >= args.Length ? "(null)"
                : args[idx]?.ToString() ?? "(null)"
            );
        }
    }
}

namespace System.Data
{
    /// <summary>
    /// Attaches a string key and value to any kind of target. AllowMultiple lets one member carry
    /// several pairs, as DataRow3's properties do with IsColumn and ColumnName. The attribute is
    /// hidden from property grids and IntelliSense.
    /// </summary>
    [AttributeUsage(AttributeTargets.All, AllowMultiple = true)]
    [BrowsableAttribute(false)]
    [EditorBrowsable(EditorBrowsableState.Never)]
    internal class KeyValueAttribute : Attribute
    {
        public string Key { get; }
        public string Value { get; }

        public KeyValueAttribute(string key, string value)
        {
            Key = key;
            Value = value;
        }
    }
}
