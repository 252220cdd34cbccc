using ClosedXML.Excel;

namespace Workflows.Tests
{
    /// <summary>The riders' workbook the MELLETIA workflows work on: sheet COUREUR with its header row
    /// and the given riders (bib, name, country, team), plus the extra sheets named.</summary>
    internal static class Melletia
    {
        public static readonly string[] Header = { "DOSSARD_COUREUR", "IDENTITE_COUREUR", "CODE_PAYS_COUREUR", "CODE_EQUIPE_COUREUR" };

        public static void Save(string path, object[][] riders, params string[] otherSheets)
        {
            using var book = new XLWorkbook();
            var sheet = book.AddWorksheet("COUREUR");
            for (var c = 0; c < Header.Length; c++)
                sheet.Cell(1, c + 1).Value = Header[c];
            for (var r = 0; r < riders.Length; r++)
                for (var c = 0; c < riders[r].Length; c++)
                    sheet.Cell(r + 2, c + 1).Value = XLCellValue.FromObject(riders[r][c]);
            foreach (var name in otherSheets)
                book.AddWorksheet(name).Cell("A1").Value = name;
            book.SaveAs(path);
        }

        /// <summary>The used cells of a sheet, row by row, as displayed.</summary>
        public static string[][] Rows(string path, string sheetName)
        {
            using var book = new XLWorkbook(path);
            var used = book.Worksheet(sheetName).RangeUsed();
            if (used == null)
                return new string[0][];
            var rows = new string[used.RowCount()][];
            for (var r = 0; r < rows.Length; r++)
            {
                rows[r] = new string[used.ColumnCount()];
                for (var c = 0; c < rows[r].Length; c++)
                    rows[r][c] = used.Cell(r + 1, c + 1).GetFormattedString();
            }
            return rows;
        }
    }
}
