// Stand-in for the handles of UiPath's Excel package (UiPath.Excel) that scopes give their bodies
// and that range arguments take: the Excel process, a workbook, its sheets.
using System.Collections.Generic;
using System.Data;

namespace UiPath.Excel
{
    /// <summary>What ExcelProcessScopeX gives its body; the code reads nothing of it.</summary>
    public interface IExcelProcess
    {
    }

    public interface IReadRangeRef
    {
    }

    public interface IReadWriteRangeRef : IReadRangeRef
    {
    }

    public interface ISheetRef
    {
    }

    /// <summary>The workbook an ExcelApplicationCard gives its body ("Excel").</summary>
    public interface IWorkbookQuickHandle
    {
        /// <summary>The sheet of that name (looked up when it is used).</summary>
        WorksheetQuickHandle Sheet(string name);
    }

    /// <summary>The workbook an ExcelApplicationScope gives its body ("ExcelWorkbookScope").</summary>
    public class WorkbookApplication
    {
        internal WorkbookApplication(Workbook workbook)
        {
            Workbook = workbook;
        }

        internal Workbook Workbook { get; }
    }

    internal sealed class ExcelProcess : IExcelProcess
    {
    }

    internal sealed class WorkbookQuickHandle : IWorkbookQuickHandle
    {
        internal WorkbookQuickHandle(Workbook workbook)
        {
            Workbook = workbook;
        }

        internal Workbook Workbook { get; }

        public WorksheetQuickHandle Sheet(string name) => new WorksheetQuickHandle(Workbook, name);
    }

    /// <summary>A sheet of an open workbook, as a range (its used cells) and as a sheet.</summary>
    public class WorksheetQuickHandle : ISheetRef, IReadWriteRangeRef
    {
        internal WorksheetQuickHandle(Workbook workbook, string name)
        {
            Workbook = workbook;
            Name = name;
        }

        internal Workbook Workbook { get; }

        public string Name { get; }

        /// <summary>Reads the sheet's cells without a header row; setting it writes the table's rows
        /// from A1 on (creating the sheet where it is missing).</summary>
        public DataTable DataTableOutValue
        {
            get => Workbook.ReadTable(Name, null, false, false, false);
            set => Workbook.WriteTable(Name, value);
        }

        public override string ToString() => Name;
    }
}
