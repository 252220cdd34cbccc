/*
 * A typed DataTable whose constructor adds the four string columns from a JSON schema, and whose
 * row factory overrides make every row a DataRow4. Columns and Rows are replaced by typed wrappers
 * over the base collections. XML writing emits the schema, then the data, then a RowExtensions
 * element holding each row's extension data as JSON. Reading consumes them in that same order and
 * matches extension data to rows by position, and Copy uses the same positional matching.
 */
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using Newtonsoft.Json;
using System.Xml;
using System.Collections.Generic;
using System.Linq;
using System.Xml.Serialization;
using System.ComponentModel.DataAnnotations.Schema;

#nullable enable
namespace System.Data
{
    /// <summary>
    /// This class provides simplified APIs for adding columns and rows.
    /// And displays the data table in a grid view.
    /// 
    /// Please use `Datatable` to access the full API.
    /// </summary>
    [Serializable]
    public sealed class DataTable4 : DataTable, IXmlSerializable
    {

        /// <summary>
        /// The schema is automatically generated from the data table's schema from typed datatable.
        ///
        /// The underlying type of `DataColumn4` and `DataRow4` can be `internal`,
        /// while this type must be `public`.
        ///
        /// The columns are those of the table on the page "Table des 'personnes'" (personnes.html).
        /// </summary>

        readonly static Lazy<IReadOnlyList<DataColumn>> _lazySchema = new(() => JsonConvert.DeserializeObject<DataColumn[]>(@"[{""ColumnName"":""NOM"",""DataType"":""System.String, System.Private.CoreLib""},{""ColumnName"":""Prénom"",""DataType"":""System.String, System.Private.CoreLib""},{""ColumnName"":""Age"",""DataType"":""System.String, System.Private.CoreLib""},{""ColumnName"":""Sexe"",""DataType"":""System.String, System.Private.CoreLib""}]")!);
        /// <summary>
        /// The row extension schema parses to an empty column list.
        /// </summary>
        readonly static Lazy<IReadOnlyList<DataColumn>> _lazyRowExtensionPropertiesSchema = new(() => JsonConvert.DeserializeObject<DataColumn[]>(@"[]")!);
        /// <summary>
        /// Auto writes a $type name only where a value's runtime type differs from its declared
        /// type, and null and default values are left out of the JSON.
        /// </summary>
        static readonly JsonSerializerSettings SerializerSettings = new()
        {
            TypeNameAssemblyFormatHandling = TypeNameAssemblyFormatHandling.Simple,
            TypeNameHandling = TypeNameHandling.Auto,
            NullValueHandling = NullValueHandling.Ignore,
            DefaultValueHandling = DefaultValueHandling.Ignore
        };
        /// <summary>
        /// Type names are not honored when reading, so no $type entry in the RowExtensions JSON
        /// picks the created types.
        /// </summary>
        static readonly JsonSerializerSettings DeserializerSettings = new()
        {
            TypeNameHandling = TypeNameHandling.None,
            NullValueHandling = NullValueHandling.Ignore,
            DefaultValueHandling = DefaultValueHandling.Ignore
        };

        public DataTable4() : base()
        {
            this.TableName = "DataTable4";
            // The wrappers are assigned before any column is added, since the loop below adds
            // through this.Columns.
            this.Rows = new DataRowCollection4(this);
            this.Columns = new(base.Columns);

            foreach (var column in Schema)
            {
                // A new DataColumn is built from each schema entry's name and type, because the
                // static schema columns are shared by every table and a DataColumn can belong to
                // only one table.
                this.Columns.Add(new DataColumn(column.ColumnName, column.DataType));
            }
        }
        /// <summary>
        /// These two overrides make every row this table creates a DataRow4, which the casts in
        /// DataRowCollection4 and NewRow depend on.
        /// </summary>
        protected override Type GetRowType() => typeof(DataRow4);
        protected override DataRow NewRowFromBuilder(DataRowBuilder builder) => new DataRow4(builder);

        private static IReadOnlyList<DataColumn> Schema => _lazySchema.Value;
        private static IReadOnlyList<DataColumn> RowExtensionPropertiesSchema => _lazyRowExtensionPropertiesSchema.Value;
        public static Type RowType => typeof(DataRow4);

        [JsonIgnore]
        [Category("Simplified")]
        [Display(Order = 0)]
        public new DataColumnCollection4 Columns { get; }
        [JsonIgnore]
        [Category("Simplified")]
        [Display(Order = 1)]
        public new DataRowCollection4 Rows { get; }

        public new DataRow4 NewRow() => (DataRow4)base.NewRow();

        public DataTable DataTable
        {
            get => this;
            set
            {
                this.Clear();
                // Clearing first removes the existing rows. The source rows are then loaded with
                // OverwriteChanges, so loaded values replace both current and original values.
                value.AsEnumerable().CopyToDataTable(this, LoadOption.OverwriteChanges);
            }
        }

        void IXmlSerializable.ReadXml(XmlReader reader)
        {
            // Existing columns are removed so that the schema read next defines them, not the
            // columns added by the constructor.
            Columns.Clear();
            base.ReadXmlSchema(reader);
            base.ReadXml(reader);

            // Reads the element that WriteXml writes last. A JSON null leaves every row's
            // extension data unchanged.
            var rowsData = JsonConvert.DeserializeObject<List<RowExtensionPropertiesData4>>(reader.ReadElementContentAsString(), DeserializerSettings);
            if (rowsData is null) return;

            for (int i = 0; i < Rows.Count; i++)
            {
                var row = Rows[i];
                // Data is matched to rows by index. Extra entries are ignored, and rows beyond the
                // list keep the data they already have.
                if (i < rowsData.Count)
                {
                    row.SetRowExtensionProperties(rowsData[i]);
                }
            }
        }

        void IXmlSerializable.WriteXml(XmlWriter writer)
        {
            base.WriteXmlSchema(writer);
            base.WriteXml(writer, XmlWriteMode.IgnoreSchema);

            string rowsSerializeObject = JsonConvert.SerializeObject(Rows.Cast<DataRow4>().Select(row => row.GetRowExtensionProperties()).ToList(), SerializerSettings);
            writer.WriteElementString("RowExtensions", "", rowsSerializeObject);
        }

        public new DataTable4 Copy()
        {
            // The cast relies on base.Copy creating an instance of this same table type.
            var dataTable4 = (DataTable4)base.Copy();
            for (int i = 0; i < dataTable4.Rows.Count; i++)
            {
                var srcRow = Rows[i];
                var dstRow = dataTable4.Rows[i];

                if (i < this.Rows.Count)
                {
                    // The same extension data object is handed to the copied row, so the source
                    // row and the copied row share it afterwards.
                    dstRow.SetRowExtensionProperties(srcRow.GetRowExtensionProperties());
                }
            }
            return dataTable4;
        }


    }
}
