// Placeholders for namespaces of UiPath's Excel package that the code imports with `using` but
// takes no type from (UiPath.Excel.Activities.API..., .Design..., .Properties, UiPath.Excel.Enums),
// and for UiPath.Shared.Activities.Business, which the Excel workflows import alongside it: a C#
// `using` needs at least one type in its namespace.
namespace UiPath.Excel.Enums
{
    internal sealed class ExcelEnumsPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.API
{
    internal sealed class ExcelApiPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.API.Models
{
    internal sealed class ExcelApiModelsPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.API.Separated
{
    internal sealed class ExcelApiSeparatedPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.Design
{
    internal sealed class ExcelDesignPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.Design.DataTableProperty
{
    internal sealed class ExcelDesignDataTablePropertyPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.Design.Validators
{
    internal sealed class ExcelDesignValidatorsPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.Design.ValueConverters
{
    internal sealed class ExcelDesignValueConvertersPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.Design.Views.ExcelApplicationScopeProperties
{
    internal sealed class ExcelDesignViewsPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.Design.Properties
{
    internal sealed class ExcelDesignPropertiesPlaceholder
    {
    }
}

namespace UiPath.Excel.Activities.Properties
{
    internal sealed class ExcelPropertiesPlaceholder
    {
    }
}

namespace UiPath.Shared.Activities.Business
{
    internal sealed class ExcelSharedBusinessPlaceholder
    {
    }
}
