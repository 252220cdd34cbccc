// Stand-in for UiPath's BuildDataTable activity (UiPath.Core.Activities).
using System.Activities;
using System.IO;

namespace UiPath.Core.Activities
{
    /// <summary>Builds the table its TableInfo describes: the XML form of a DataTable with its inline
    /// schema (columns and their types) followed by its rows.</summary>
    public class BuildDataTable : CodeActivity
    {
        public string TableInfo { get; set; }

        public OutArgument<global::System.Data.DataTable> DataTable { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var table = new global::System.Data.DataTable();
            using (var reader = new StringReader(TableInfo))
                table.ReadXml(reader);
            DataTable.Set(context, table);
        }
    }
}
