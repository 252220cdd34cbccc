// Stand-in for the CSV reading and writing of UiPath's CSV activities (UiPath.CSV.Activities):
// fields separated by a delimiter, quoted with '"' where they hold it, a quote or a line break.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Text;

namespace UiPath.CSV.Activities
{
    internal static class Csv
    {
        /// <summary>
        /// Only comma and semicolon map to a character, and any other value throws
        /// ArgumentOutOfRangeException, whereas UiPath's CSV activities also offer tab, caret and
        /// pipe delimiters.
        /// </summary>
        internal static char Separator(DelimitatorOptions delimitator) => delimitator switch
        {
            DelimitatorOptions.Comma => ',',
            DelimitatorOptions.Semicolon => ';',
            _ => throw new ArgumentOutOfRangeException(nameof(delimitator)),
        };

        internal static Encoding EncodingOf(string name) =>
            string.IsNullOrWhiteSpace(name) ? new UTF8Encoding(false) : Encoding.GetEncoding(name);

        /// <summary>The records of a CSV text, each a list of fields.</summary>
        internal static List<List<string>> Parse(string text, char separator)
        {
            var records = new List<List<string>>();
            var record = new List<string>();
            var field = new StringBuilder();
            var quoted = false;
            var atFieldStart = true;
            for (var i = 0; i < text.Length; i++)
            {
                var c = text[i];
                if (quoted)
                {
                    if (c != '"')
                        field.Append(c);
                    else if (i + 1 < text.Length && text[i + 1] == '"')
                        field.Append(text[++i]);
                    else
                        quoted = false;
                }
                else if (c == '"' && atFieldStart)
                {
                    quoted = true;
                    atFieldStart = false;
                }
                else if (c == separator)
                {
                    record.Add(field.ToString());
                    field.Clear();
                    atFieldStart = true;
                }
                else if (c == '\r' || c == '\n')
                {
                    if (c == '\r' && i + 1 < text.Length && text[i + 1] == '\n')
                        i++;
                    record.Add(field.ToString());
                    field.Clear();
                    records.Add(record);
                    record = new List<string>();
                    atFieldStart = true;
                }
                else
                {
                    field.Append(c);
                    atFieldStart = false;
                }
            }
            if (!atFieldStart || field.Length > 0 || record.Count > 0)
            {
                record.Add(field.ToString());
                records.Add(record);
            }
            records.RemoveAll(r => r.Count == 1 && r[0].Length == 0);
            return records;
        }

        /// <summary>Reads a CSV file into a table of text columns, named by its first line where it has them.</summary>
        internal static DataTable Read(string path, char separator, bool includeColumnNames, Encoding encoding)
        {
            var records = Parse(File.ReadAllText(Path.GetFullPath(path), encoding), separator);
            var table = new DataTable();
            var width = records.Count == 0 ? 0 : records.Max(r => r.Count);
            if (includeColumnNames && records.Count > 0)
            {
                foreach (var name in records[0])
                    table.Columns.Add(name.Length == 0 || table.Columns.Contains(name) ? null : name, typeof(string));
                records.RemoveAt(0);
            }
            while (table.Columns.Count < width)
                table.Columns.Add(null, typeof(string));
            foreach (var record in records)
                table.Rows.Add(record.Cast<object>().ToArray());
            return table;
        }

        internal static string Field(string value, char separator, bool alwaysQuote) =>
            alwaysQuote || value.IndexOfAny(new[] { separator, '"', '\r', '\n' }) >= 0
                ? "\"" + value.Replace("\"", "\"\"") + "\""
                : value;

        /// <summary>Writes a table to a CSV file, its column names first where asked.</summary>
        internal static void Write(string path, DataTable table, char separator, bool addHeaders, bool alwaysQuote, Encoding encoding)
        {
            var lines = new List<string>();
            if (addHeaders)
                lines.Add(string.Join(separator, table.Columns.Cast<DataColumn>().Select(c => Field(c.ColumnName, separator, alwaysQuote))));
            foreach (DataRow row in table.Rows)
                lines.Add(string.Join(separator, row.ItemArray.Select(v => Field(Convert.ToString(v, global::System.Globalization.CultureInfo.CurrentCulture) ?? "", separator, alwaysQuote))));
            File.WriteAllLines(Path.GetFullPath(path), lines, encoding);
        }
    }
}
