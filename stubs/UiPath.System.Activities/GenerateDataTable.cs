// Stand-in for UiPath's GenerateDataTable activity (UiPath.Core.Activities).
using System;
using System.Activities;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Text;

namespace UiPath.Core.Activities
{
    /// <summary>Makes a table of delimited text: one row per non-empty line, fields split on any of
    /// ColumnSeparators (with CSVParsing, a field in double quotes may hold a separator and "" stands
    /// for a quote); with UseColumnHeader the first line names the columns (else Column1, Column2...);
    /// with AutoDetectTypes a column whose every value is an integer, a number or a boolean gets that
    /// type, the others stay text.</summary>
    public class GenerateDataTable : CodeActivity
    {
        public InArgument<string> Input { get; set; }

        public InArgument<string> ColumnSeparators { get; set; }

        public InArgument<string> NewLineSeparator { get; set; }

        public InArgument<bool> CSVParsing { get; set; }

        public bool AutoDetectTypes { get; set; }

        public bool UseColumnHeader { get; set; }

        public bool UseRowHeader { get; set; }

        public bool PreserveStrings { get; set; }

        public bool PreserveNewLines { get; set; }

        public InArgument<int[]> ColumnSizes { get; set; }

        public InArgument<int[]> Positions { get; set; }

        public OutArgument<global::System.Data.DataTable> DataTable { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        /// <summary>
        /// UseRowHeader, PreserveStrings, PreserveNewLines, ColumnSizes, Positions and
        /// ContinueOnError are read nowhere in this stub, while UiPath's activity applies them, for
        /// instance ColumnSizes for fixed-width text.
        /// </summary>
        protected override void Execute(CodeActivityContext context)
        {
            var separators = (ColumnSeparators?.Get(context) ?? ",").ToCharArray();
            var quoted = CSVParsing?.Get(context) ?? false;
            // Rows are split only on a line feed, so NewLineSeparator is ignored here, unlike
            // UiPath, which splits rows on the separator it is given.
            var lines = (Input.Get(context) ?? string.Empty).Split('\n').Select(l => l.TrimEnd('\r')).Where(l => l.Length > 0)
                .Select(l => Fields(l, separators, quoted)).ToList();
            var width = lines.Count == 0 ? 0 : lines.Max(l => l.Count);
            var names = UseColumnHeader && lines.Count > 0 ? lines[0] : new List<string>();
            var rows = UseColumnHeader ? lines.Skip(1).ToList() : lines;
            var table = new global::System.Data.DataTable();
            for (var i = 0; i < width; i++)
            {
                var values = rows.Select(r => i < r.Count ? r[i] : string.Empty).ToList();
                var name = i < names.Count && names[i].Length > 0 ? names[i] : "Column" + (i + 1);
                table.Columns.Add(name, AutoDetectTypes ? TypeOf(values) : typeof(string));
            }
            foreach (var row in rows)
                table.Rows.Add(row.Select((v, i) => (object)Convert(v, table.Columns[i].DataType)).ToArray());
            DataTable.Set(context, table);
        }

        private static List<string> Fields(string line, char[] separators, bool quoted)
        {
            var fields = new List<string>();
            var field = new StringBuilder();
            var inQuotes = false;
            for (var i = 0; i < line.Length; i++)
            {
                var c = line[i];
                if (quoted && c == '"' && inQuotes && i + 1 < line.Length && line[i + 1] == '"')
                    field.Append(line[++i]);
                else if (quoted && c == '"')
                    inQuotes = !inQuotes;
                else if (!inQuotes && separators.Contains(c))
                {
                    fields.Add(field.ToString());
                    field.Clear();
                }
                else
                    field.Append(c);
            }
            fields.Add(field.ToString());
            return fields;
        }

        private static Type TypeOf(List<string> values)
        {
            var present = values.Where(v => v.Length > 0).ToList();
            if (present.Count == 0)
                return typeof(string);
            if (present.All(v => int.TryParse(v, NumberStyles.Integer, CultureInfo.InvariantCulture, out _)))
                return typeof(int);
            if (present.All(v => double.TryParse(v, NumberStyles.Float, CultureInfo.InvariantCulture, out _)))
                return typeof(double);
            if (present.All(v => bool.TryParse(v, out _)))
                return typeof(bool);
            return typeof(string);
        }

        private static object Convert(string value, Type type) =>
            type == typeof(string) ? value
            : value.Length == 0 ? DBNull.Value
            : global::System.Convert.ChangeType(value, type, CultureInfo.InvariantCulture);
    }
}
