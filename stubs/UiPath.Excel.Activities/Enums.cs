// Stand-in for the option enums of UiPath's Excel package (UiPath.Excel, UiPath.Excel.Model):
// the code sets only their defaults or the members named here; none changes how the stand-in works.
namespace UiPath.Excel
{
    public enum ReadFormattingOptions
    {
        Default,
    }

    public enum ExcelProcessMode
    {
        Default,
    }

    public enum ExcelStartMethod
    {
        Default,
    }

    public enum ExcelFileConflictResolution
    {
        Default,
    }

    public enum ExistingExcelProcessAction
    {
        Default,
    }

    public enum MacroSetting
    {
        Default,
        EnableAll,
    }

    public enum ExcelLabelOperation
    {
        None,
    }

    public enum ColumnsCompare
    {
        Default,
    }
}

namespace UiPath.Excel.Model
{
    public enum ResizeWindowOptions
    {
        None,
    }
}
