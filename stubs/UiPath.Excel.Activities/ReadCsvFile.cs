// Stand-in for UiPath's Read CSV activity (UiPath.CSV.Activities.ReadCsvFile): reads a CSV file
// into a DataTable of text columns.
using System.Activities;
using System.Data;

namespace UiPath.CSV.Activities
{
    public class ReadCsvFile : CodeActivity
    {
        public InArgument<string> FilePath { get; set; }

        public InArgument<object> PathResource { get; set; }

        public OutArgument<DataTable> DataTable { get; set; }

        public DelimitatorOptions Delimitator { get; set; }

        public DelimiterOptions DelimitatorForViewModel { get; set; }

        /// <summary>Whether the first line names the columns (Column1, Column2... otherwise).</summary>
        public bool IncludeColumnNames { get; set; }

        /// <summary>The encoding's name; UTF-8 (or what the file's byte order mark says) when unset.</summary>
        public InArgument<string> Encoding { get; set; }

        public InArgument<bool> IgnoreQuotes { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var table = Csv.Read(FilePath.Get(context), Csv.Separator(Delimitator), IncludeColumnNames, Csv.EncodingOf(Encoding?.Get(context)));
            DataTable?.Set(context, table);
        }
    }
}
