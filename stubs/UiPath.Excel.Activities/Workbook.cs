// Stand-in for the workbook behind UiPath's Excel handles (UiPath.Excel): an .xlsx/.xlsm file opened
// with ClosedXML, read and changed in memory, saved when its scope ends.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using ClosedXML.Excel;

namespace UiPath.Excel
{
    internal sealed class Workbook : IDisposable
    {
        private Workbook(string path, XLWorkbook book, bool created)
        {
            Path = path;
            Book = book;
            Modified = created;
        }

        /// <summary>The full path of the file.</summary>
        internal string Path { get; }

        internal XLWorkbook Book { get; }

        /// <summary>Whether the workbook differs from the file (new, or changed since it was opened).</summary>
        internal bool Modified { get; private set; }

        /// <summary>Opens the file, relative paths from the current folder; a missing file is created
        /// (with one empty sheet, as Excel does) where the scope allows it.</summary>
        internal static Workbook Open(string path, bool createNewFile)
        {
            if (string.IsNullOrWhiteSpace(path))
                throw new ArgumentException("Le chemin du classeur est vide.");
            var fullPath = global::System.IO.Path.GetFullPath(path);
            if (File.Exists(fullPath))
                return new Workbook(fullPath, new XLWorkbook(fullPath), false);
            if (!createNewFile)
                throw new FileNotFoundException($"Le classeur '{path}' n'existe pas.", fullPath);
            var book = new XLWorkbook();
            book.AddWorksheet("Feuil1");
            return new Workbook(fullPath, book, true);
        }

        /// <summary>Writes the workbook back to its file if it has changed.</summary>
        internal void SaveIfModified()
        {
            if (!Modified)
                return;
            Book.SaveAs(Path);
            Modified = false;
        }

        public void Dispose() => Book.Dispose();

        internal IXLWorksheet Sheet(string name) =>
            Book.Worksheets.TryGetWorksheet(name, out var sheet)
                ? sheet
                : throw new InvalidOperationException($"La feuille '{name}' n'existe pas dans le classeur '{(global::System.IO.Path.GetFileName(Path))}'.");

        private IXLWorksheet SheetToWrite(string name)
        {
            Modified = true;
            return Book.Worksheets.TryGetWorksheet(name, out var sheet) ? sheet : Book.AddWorksheet(name);
        }

        internal IEnumerable<string> SheetNames => Book.Worksheets.Select(s => s.Name).ToList();

        internal void DeleteSheet(string name)
        {
            Sheet(name).Delete();
            Modified = true;
        }

        /// <summary>The given range ("A1:C5", or "A1" for what starts there) of a sheet, or its used
        /// cells when none is given; null when the sheet is empty.</summary>
        private static IXLRange RangeOf(IXLWorksheet sheet, string range)
        {
            var used = sheet.RangeUsed();
            if (string.IsNullOrWhiteSpace(range))
                return used;
            if (range.Contains(':'))
                return sheet.Range(range);
            if (used == null)
                return null;
            var start = sheet.Cell(range).Address;
            var end = used.RangeAddress.LastAddress;
            return sheet.Range(start.RowNumber, start.ColumnNumber, Math.Max(start.RowNumber, end.RowNumber), Math.Max(start.ColumnNumber, end.ColumnNumber));
        }

        /// <summary>Reads a range into a table: the first row names the columns where it has headers
        /// (Column1, Column2... otherwise); cells give their values (text, number, boolean, date) or,
        /// with formatting kept, their displayed text; empty cells are DBNull.</summary>
        internal DataTable ReadTable(string sheetName, string range, bool hasHeaders, bool visibleOnly, bool preserveFormat)
        {
            var sheet = Sheet(sheetName);
            var table = new DataTable(sheetName);
            var cells = RangeOf(sheet, range);
            if (cells == null)
                return table;
            var first = cells.RangeAddress.FirstAddress;
            var columns = Enumerable.Range(first.ColumnNumber, cells.ColumnCount())
                .Where(c => !visibleOnly || !sheet.Column(c).IsHidden).ToList();
            var rows = Enumerable.Range(first.RowNumber, cells.RowCount())
                .Where(r => !visibleOnly || !sheet.Row(r).IsHidden).ToList();
            if (hasHeaders && rows.Count > 0)
            {
                foreach (var c in columns)
                {
                    var header = sheet.Cell(rows[0], c).GetFormattedString();
                    if (header.Length == 0 || table.Columns.Contains(header))
                        header = "Column" + (table.Columns.Count + 1);
                    table.Columns.Add(header, typeof(object));
                }
                rows.RemoveAt(0);
            }
            else
            {
                foreach (var _ in columns)
                    table.Columns.Add("Column" + (table.Columns.Count + 1), typeof(object));
            }
            foreach (var r in rows)
                table.Rows.Add(columns.Select(c => ValueOf(sheet.Cell(r, c), preserveFormat)).ToArray());
            return table;
        }

        private static object ValueOf(IXLCell cell, bool preserveFormat)
        {
            var value = cell.Value;
            if (value.IsBlank)
                return DBNull.Value;
            if (preserveFormat)
                return cell.GetFormattedString();
            return value.Type switch
            {
                XLDataType.Boolean => value.GetBoolean(),
                XLDataType.Number => value.GetNumber(),
                XLDataType.DateTime => value.GetDateTime(),
                XLDataType.TimeSpan => value.GetTimeSpan(),
                XLDataType.Error => value.GetError().ToString(),
                _ => value.GetText(),
            };
        }

        /// <summary>Writes a table's rows (no header row) from A1 on.</summary>
        internal void WriteTable(string sheetName, DataTable table)
        {
            var sheet = SheetToWrite(sheetName);
            if (table == null)
                return;
            for (var r = 0; r < table.Rows.Count; r++)
                for (var c = 0; c < table.Columns.Count; c++)
                    SetCell(sheet.Cell(r + 1, c + 1), table.Rows[r][c]);
        }

        /// <summary>Writes one cell ("B3") of a sheet, creating the sheet where it is missing.</summary>
        internal void WriteCell(string sheetName, string cell, object value) => SetCell(SheetToWrite(sheetName).Cell(cell), value);

        /// <summary>Sets a cell as Excel takes a typed entry: "=..." is a formula, a text that reads as
        /// a number becomes that number, other text stays text.</summary>
        private static void SetCell(IXLCell cell, object value)
        {
            switch (value)
            {
                case null:
                case DBNull:
                    cell.Value = Blank.Value;
                    break;
                case string text when text.StartsWith("=", StringComparison.Ordinal) && text.Length > 1:
                    cell.FormulaA1 = text;
                    break;
                case string text when double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, out var number):
                    cell.Value = number;
                    break;
                case string text:
                    cell.Value = text;
                    break;
                case bool flag:
                    cell.Value = flag;
                    break;
                case DateTime date:
                    cell.Value = date;
                    break;
                case TimeSpan span:
                    cell.Value = span;
                    break;
                case IConvertible number when value is not char:
                    cell.Value = number.ToDouble(CultureInfo.InvariantCulture);
                    break;
                default:
                    cell.Value = value.ToString();
                    break;
            }
        }

        /// <summary>Clears the contents of a sheet's used cells, all but the first row where it has headers.</summary>
        internal void Clear(string sheetName, bool hasHeaders)
        {
            var used = Sheet(sheetName).RangeUsed();
            Modified = true;
            if (used == null || (hasHeaders && used.RowCount() < 2))
                return;
            (hasHeaders ? used.Range(2, 1, used.RowCount(), used.ColumnCount()) : used).Clear(XLClearOptions.Contents);
        }

        /// <summary>The 1-based column, within the used cells, whose header (first row) is that name.</summary>
        private static int ColumnNamed(IXLRange used, string name, string sheetName)
        {
            for (var c = 1; c <= used.ColumnCount(); c++)
                if (string.Equals(used.Cell(1, c).GetFormattedString(), name, StringComparison.Ordinal))
                    return c;
            throw new ArgumentException($"La colonne '{name}' n'existe pas dans la feuille '{sheetName}'.");
        }

        /// <summary>Removes the rows of the used cells whose values in the given columns (names with
        /// headers, letters or numbers without; all columns when none) repeat an earlier row's; the
        /// rows below move up.</summary>
        internal int RemoveDuplicates(string sheetName, IList<string> columnNames, bool hasHeaders)
        {
            var used = Sheet(sheetName).RangeUsed();
            if (used == null)
                return 0;
            var columns = columnNames == null || columnNames.Count == 0
                ? Enumerable.Range(1, used.ColumnCount()).ToList()
                : columnNames.Select(n => hasHeaders ? ColumnNamed(used, n, sheetName) : ColumnNumber(n)).ToList();
            var seen = new HashSet<string>();
            var duplicates = new List<int>();
            for (var r = hasHeaders ? 2 : 1; r <= used.RowCount(); r++)
            {
                var key = string.Join("\u001F", columns.Select(c => used.Cell(r, c).Value.ToString(CultureInfo.InvariantCulture)));
                if (!seen.Add(key))
                    duplicates.Add(r);
            }
            for (var i = duplicates.Count - 1; i >= 0; i--)
                used.Row(duplicates[i]).Delete(XLShiftDeletedCells.ShiftCellsUp);
            if (duplicates.Count > 0)
                Modified = true;
            return duplicates.Count;
        }

        private static int ColumnNumber(string column) =>
            int.TryParse(column, out var number) ? number : XLHelper.GetColumnNumberFromLetter(column);

        /// <summary>Sorts the rows of the used cells (below the header row where it has headers) on
        /// the given columns, first one first.</summary>
        internal void Sort(string sheetName, IList<(string Column, bool Descending)> keys, bool hasHeaders)
        {
            var used = Sheet(sheetName).RangeUsed();
            if (used == null || keys.Count == 0)
                return;
            var order = string.Join(", ", keys.Select(k => $"{(hasHeaders ? ColumnNamed(used, k.Column, sheetName) : ColumnNumber(k.Column))} {(k.Descending ? "DESC" : "ASC")}"));
            var rows = hasHeaders ? used.Range(2, 1, Math.Max(2, used.RowCount()), used.ColumnCount()) : used;
            rows.Sort(order);
            Modified = true;
        }

        /// <summary>Writes a sheet's used cells, as displayed, to a CSV file separated by ';' (the
        /// separator Excel uses on a French system, which the CSV workflows read back).</summary>
        internal void ExportCsv(string sheetName, string filePath)
        {
            var used = Sheet(sheetName).RangeUsed();
            var lines = new List<string>();
            if (used != null)
                for (var r = 1; r <= used.RowCount(); r++)
                    lines.Add(string.Join(";", Enumerable.Range(1, used.ColumnCount())
                        .Select(c => UiPath.CSV.Activities.Csv.Field(used.Cell(r, c).GetFormattedString(), ';', false))));
            File.WriteAllLines(global::System.IO.Path.GetFullPath(filePath), lines);
        }
    }
}
