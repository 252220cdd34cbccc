// Stand-in for UiPath's Write CSV activity (UiPath.CSV.Activities.WriteCsvFile): writes a DataTable
// to a CSV file, replacing it.
using System.Activities;
using System.Data;

namespace UiPath.CSV.Activities
{
    public class WriteCsvFile : CodeActivity
    {
        public InArgument<string> FilePath { get; set; }

        public InArgument<DataTable> DataTable { get; set; }

        public DelimitatorOptions Delimitator { get; set; }

        /// <summary>Whether the column names make the first line.</summary>
        public bool AddHeaders { get; set; }

        /// <summary>Whether every field is quoted (otherwise only those that need it).</summary>
        public bool ShouldQuote { get; set; }

        /// <summary>The encoding's name; UTF-8 when unset.</summary>
        public InArgument<string> Encoding { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            Csv.Write(FilePath.Get(context), DataTable.Get(context), Csv.Separator(Delimitator), AddHeaders, ShouldQuote, Csv.EncodingOf(Encoding?.Get(context)));
    }
}
