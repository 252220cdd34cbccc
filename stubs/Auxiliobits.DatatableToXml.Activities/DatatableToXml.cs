// Stand-in for the DatatableToXml activity of the third-party package
// Auxiliobits.DatatableToXml.Activities: writes a DataTable as XML to a file.
using System.Activities;
using System.Data;
using System.IO;

namespace Auxiliobits.DatatableToXml.Activities
{
    /// <summary>Writes the rows of Datatable to FilePath as the table's XML form (by default without
    /// schema: a DocumentElement holding one element per row, one child per column), and gives the
    /// same text in Converted. A table with no name is written under the name "Table".</summary>
    public class DatatableToXml : CodeActivity
    {
        public InArgument<DataTable> Datatable { get; set; }

        public InArgument<string> FilePath { get; set; }

        public InArgument<XmlWriteMode> WriteMode { get; set; }

        public OutArgument<string> Converted { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var table = Datatable.Get(context);
            if (string.IsNullOrEmpty(table.TableName))
            {
                table = table.Copy();
                table.TableName = "Table";
            }
            var text = new StringWriter();
            table.WriteXml(text, WriteMode?.Get(context) ?? XmlWriteMode.IgnoreSchema);
            File.WriteAllText(FilePath.Get(context), text.ToString());
            Converted?.Set(context, text.ToString());
        }
    }
}
