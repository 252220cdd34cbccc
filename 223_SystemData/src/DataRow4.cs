/*
 * A typed row for the NOM, Prénom, Age and Sexe string columns. Each column gets a property that
 * reads and writes the underlying cell by name, an IsNull flag and a SetXNull method. Each row
 * also owns one extension data object, shown through two dictionary views built over it.
 * SetRowExtensionProperties swaps that object and repoints both views so all three stay in step.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Runtime.CompilerServices;

#nullable enable
namespace System.Data
{
    /// <summary>
    /// Ties this row type to the NestedDataRow4 display model by name.
    /// </summary>
    [KeyValue("NestedModelTypeName", "NestedDataRow4")]
    public sealed class DataRow4 : DataRow
    {
        /// <summary>
        /// The extension data this row owns. The two dictionaries below read through it, so replace
        /// it only via SetRowExtensionProperties.
        /// </summary>
        RowExtensionPropertiesData4 _rowData;
        private readonly RowExtensionPropertiesDictionary4 _rowDataDictionary;
        private readonly NestedRowExtensionPropertiesDictionary4 _nestedRowDataDictionary;

        internal DataRow4(DataRowBuilder builder) : base(builder)
        {
            // The data object is created first because both dictionary views take it in their
            // constructors.
            _rowData = new();
            _rowDataDictionary = new(_rowData);
            _nestedRowDataDictionary = new(_rowData);
        }

        [Column("NOM", Order = 0)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "NOM", Order = 1)]
        public string? NOM
        {
            get
            {
                // A DBNull cell comes back as null instead of failing the string cast below.
                if (this.IsNull("NOM")) return default!;
                return (string)this["NOM"];
            }
            // The row stores an assigned null as DBNull, as SetNOMNull does.
            set => this["NOM"] = (string)value!;
        }

        /// <summary>
        /// Display orders 4001 to 4004 place the null flags after the four value properties, which
        /// use orders 1 to 4.
        /// </summary>
        [Display(Order = 4001)]
        public bool NOMIsNull => this.IsNull("NOM");

        /// <summary>
        /// After the cell is cleared to DBNull, NOMIsNull is true and NOM reads as null.
        /// </summary>
        public void SetNOMNull() => this["NOM"] = System.DBNull.Value;


        [Column("Prénom", Order = 1)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "Prénom", Order = 2)]
        public string? Prénom
        {
            get
            {
                if (this.IsNull("Prénom")) return default!;
                return (string)this["Prénom"];
            }
            set => this["Prénom"] = (string)value!;
        }

        [Display(Order = 4002)]
        public bool PrénomIsNull => this.IsNull("Prénom");

        public void SetPrénomNull() => this["Prénom"] = System.DBNull.Value;


        [Column("Age", Order = 2)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "Age", Order = 3)]
        public string? Age
        {
            get
            {
                if (this.IsNull("Age")) return default!;
                return (string)this["Age"];
            }
            set => this["Age"] = (string)value!;
        }

        [Display(Order = 4003)]
        public bool AgeIsNull => this.IsNull("Age");

        public void SetAgeNull() => this["Age"] = System.DBNull.Value;


        [Column("Sexe", Order = 3)]
        [KeyValue("IsColumn", "true")]
        [KeyValue("ColumnName", @"")]
        [Display(Name = "Sexe", Order = 4)]
        public string? Sexe
        {
            get
            {
                if (this.IsNull("Sexe")) return default!;
                return (string)this["Sexe"];
            }
            set => this["Sexe"] = (string)value!;
        }

        [Display(Order = 4004)]
        public bool SexeIsNull => this.IsNull("Sexe");

        public void SetSexeNull() => this["Sexe"] = System.DBNull.Value;

        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public IDictionary<string, object> RowExtensionProperties => _rowDataDictionary;

        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public IDictionary<(string, string), object> NestedRowExtensionProperties => _nestedRowDataDictionary;

        /// <summary>
        /// Returns the live object, not a copy, so a caller that stores it elsewhere shares it with
        /// this row.
        /// </summary>
        internal RowExtensionPropertiesData4 GetRowExtensionProperties() => this._rowData;

        /// <summary>
        /// Both views are repointed after the field is set. Without Update they would keep reading
        /// and writing the previous data object.
        /// </summary>
        internal void SetRowExtensionProperties(RowExtensionPropertiesData4 rowData)
        {
            this._rowData = rowData;
            this._rowDataDictionary.Update(rowData);
            this._nestedRowDataDictionary.Update(rowData);
        }
    }
}
