/*
 * Checks the generated typed DataTable classes on four points: their XML form and its reading
 * back, how the row extension JSON is read, the DataTable setter, and null handling of columns.
 * Write and Read pass a table through an XmlSerializer built for its static type. Some tests edit
 * the XML in between with LINQ to XML. Hyphenated column names such as Column-1 are read and
 * written through underscore properties such as Column_1.
 */
using System.Data;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using System.Xml.Serialization;
using Xunit;

namespace TypedDataTables.Tests
{
    /// <summary>
    /// The rules the typed DataTables carry. Tables 1 to 3 are the same generated code over the
    /// same four columns, so each rule is checked on one table.
    /// </summary>
    public class TypedDataTablesTests
    {
        static string Write<T>(T table)
        {
            var writer = new StringWriter();
            // The serializer is built for T, the static type passed in.
            new XmlSerializer(typeof(T)).Serialize(writer, table);
            return writer.ToString();
        }

        static T Read<T>(string xml) => (T)new XmlSerializer(typeof(T)).Deserialize(new StringReader(xml));

        // DataTable4 (223): the table ObleRix extracts, with a column name outside ASCII.
        [Fact]
        public void XmlFormHoldsSchemaRowsAndRowExtensionsAndReadsBack()
        {
            var table = new DataTable4();
            var first = table.NewRow();
            first.NOM = "DUPONT"; first.Prénom = "Jérôme"; first.Age = "42"; first.Sexe = "M";
            table.Rows.Add(first);
            var second = table.NewRow();
            // SetAgeNull stores DBNull, and after reading back this shows as AgeIsNull.
            second.NOM = "MARTIN"; second.Prénom = "Anaïs"; second.SetAgeNull(); second.Sexe = "F";
            table.Rows.Add(second);

            string xml = Write(table);

            var root = XDocument.Parse(xml).Root;
            // The root holds exactly three elements in this order: the schema, the rows under
            // DocumentElement, then RowExtensions.
            Assert.Equal(new[] { "schema", "DocumentElement", "RowExtensions" }, root.Elements().Select(e => e.Name.LocalName));
            // RowExtensions is a JSON array with one object per row, so two rows with no extension
            // data give "[{},{}]".
            Assert.Equal("[{},{}]", root.Element("RowExtensions").Value);

            var back = Read<DataTable4>(xml);
            // The column names, including the non-ASCII Prénom, come back from the schema in their
            // original order.
            Assert.Equal(new[] { "NOM", "Prénom", "Age", "Sexe" }, back.Columns.Select(c => c.ColumnName));
            Assert.Collection(back.Rows,
                row => Assert.Equal(("DUPONT", "Jérôme", "42", "M"), (row.NOM, row.Prénom, row.Age, row.Sexe)),
                row =>
                {
                    Assert.Equal(("MARTIN", "Anaïs", "F"), (row.NOM, row.Prénom, row.Sexe));
                    Assert.True(row.AgeIsNull);
                });
            Assert.All(back.Rows, row => Assert.Empty(row.RowExtensionProperties));
        }

        // DataTable3 (179) reads the row extensions with settings of its own. A JSON null, or a
        // list shorter than the rows, leaves the rows their own extension data.
        [Theory]
        [InlineData("null")]
        [InlineData("[{}]")]
        public void ReadingKeepsRowsWhoseExtensionsAreMissing(string rowExtensions)
        {
            var table = new DataTable3();
            foreach (var name in new[] { "a", "b" })
            {
                var row = table.NewRow();
                row.Column_0 = name;
                table.Rows.Add(row);
            }
            var doc = XDocument.Parse(Write(table));
            // Only the RowExtensions text is replaced, and the schema and rows stay as written.
            // "[{}]" covers just one of the two rows.
            doc.Root.Element("RowExtensions").Value = rowExtensions;

            var back = Read<DataTable3>(doc.ToString());

            // Both rows survive reading, whatever the extension list holds.
            Assert.Equal(new[] { "a", "b" }, back.Rows.Select(row => row.Column_0));
            Assert.All(back.Rows, row => Assert.Empty(row.RowExtensionProperties));
        }

        // DataTable2 (173).
        [Fact]
        public void DataTableSetterReplacesTheRowsWithCopies()
        {
            var table = new DataTable2();
            var old = table.NewRow();
            old.Column_0 = "ancien";
            table.Rows.Add(old);
            var source = new DataTable();
            // The untyped source uses the same hyphenated names as the typed columns, so each
            // value finds its column.
            foreach (var name in new[] { "Column-0", "Column-1", "Column-2", "Column-3" })
                source.Columns.Add(name);
            source.Rows.Add("a0", "a1", "a2", "a3");
            source.Rows.Add("b0", null, "b2", "b3");

            table.DataTable = source;
            // Changing the source after assignment must not reach the typed table, which shows its
            // rows are copies. The old "ancien" row is already gone.
            source.Rows[0]["Column-0"] = "changé";

            Assert.Collection(table.Rows,
                row => Assert.Equal(("a0", "a1", "a2", "a3"), (row.Column_0, row.Column_1, row.Column_2, row.Column_3)),
                row => Assert.Equal(("b0", null, "b2", "b3"), (row.Column_0, row.Column_1, row.Column_2, row.Column_3)));
            // The copied rows are accepted, so they read as Unchanged rather than Added.
            Assert.All(table.Rows, row => Assert.Equal(DataRowState.Unchanged, row.RowState));
            // The getter returns the typed table itself.
            Assert.Same(table, table.DataTable);

            source.Clear();
            // An empty source clears the rows copied before.
            table.DataTable = source;
            Assert.Equal(0, table.Rows.Count);
        }

        // DataTable1 (184).
        [Theory]
        [InlineData("never set")]
        [InlineData("set to null")]
        [InlineData("SetColumn_1Null")]
        public void NullColumnReadsAsNullAndIsNullSaysSo(string how)
        {
            var table = new DataTable1();
            var row = table.NewRow();
            row.Column_0 = "valeur";
            // The three cases reach a null Column_1 in three ways: never setting it, setting it to
            // null, or calling SetColumn_1Null.
            if (how != "never set") row.Column_1 = "à effacer";
            if (how == "set to null") row.Column_1 = null;
            if (how == "SetColumn_1Null") row.SetColumn_1Null();
            table.Rows.Add(row);

            Assert.Null(row.Column_1);
            Assert.True(row.Column_1IsNull);
            // Underneath, the value is DBNull.Value stored under the hyphenated column name.
            Assert.Equal(System.DBNull.Value, row["Column-1"]);
            Assert.Equal("valeur", row.Column_0);
            Assert.False(row.Column_0IsNull);
        }
    }
}
