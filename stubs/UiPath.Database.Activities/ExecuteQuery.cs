// Stand-in for UiPath's Execute Query activity (UiPath.Database.Activities): runs its Sql on a
// connection of the ADO.NET provider its ProviderName names and fills DataTable with what the
// statement returns. Providers that cannot run on this machine are mapped:
//   System.Data.Odbc      -> System.Data.Odbc (unixODBC; the DSN UIPATH_MYSQL is the local MariaDB);
//   System.Data.SqlClient -> the same local MariaDB, through the ODBC DSN UIPATH_MYSQL (no SQL Server
//                            here: the SQL Server connection string is not used);
//   System.Data.OleDb     -> a SQLite file database (Microsoft.Data.Sqlite) at the connection
//                            string's Data Source (no Access engine here).
using System;
using System.Activities;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Data.Odbc;
using System.Net;
using System.Security;
using Microsoft.Data.Sqlite;

namespace UiPath.Database.Activities
{
    public class ExecuteQuery : CodeActivity
    {
        /// <summary>What a System.Data.SqlClient connection opens instead of its SQL Server.</summary>
        public const string SqlClientOdbcConnectionString = "Dsn=UIPATH_MYSQL";

        public InArgument<string> ProviderName { get; set; }

        public InArgument<string> ConnectionString { get; set; }

        public InArgument<SecureString> ConnectionSecureString { get; set; }

        public InArgument<UiPath.Database.DatabaseConnection> ExistingDbConnection { get; set; }

        public InArgument<string> Sql { get; set; }

        public CommandType CommandType { get; set; } = CommandType.Text;

        public Dictionary<string, Argument> Parameters { get; set; } = new Dictionary<string, Argument>();

        public InArgument<int> TimeoutMS { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        public OutArgument<DataTable> DataTable { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            try
            {
                var connectionString = ConnectionString?.Get(context);
                if (connectionString == null && ConnectionSecureString?.Get(context) is SecureString secure)
                    connectionString = new NetworkCredential(string.Empty, secure).Password;
                using var connection = Open(ProviderName?.Get(context), connectionString);
                using var command = connection.CreateCommand();
                command.CommandText = Sql.Get(context);
                command.CommandType = CommandType;
                if (TimeoutMS != null)
                    command.CommandTimeout = Math.Max(1, TimeoutMS.Get(context) / 1000);
                foreach (var (name, argument) in Parameters ?? new Dictionary<string, Argument>())
                {
                    var parameter = command.CreateParameter();
                    parameter.ParameterName = name;
                    parameter.Value = argument.Get(context) ?? DBNull.Value;
                    command.Parameters.Add(parameter);
                }
                var table = new DataTable();
                using (var reader = command.ExecuteReader())
                    if (reader.FieldCount > 0)
                        table.Load(reader);
                DataTable?.Set(context, table);
            }
            catch (Exception) when (ContinueOnError?.Get(context) == true)
            {
            }
        }

        private static DbConnection Open(string providerName, string connectionString)
        {
            DbConnection connection = providerName switch
            {
                "System.Data.Odbc" => new OdbcConnection(connectionString),
                "System.Data.SqlClient" => new OdbcConnection(SqlClientOdbcConnectionString),
                "System.Data.OleDb" => new SqliteConnection(new SqliteConnectionStringBuilder
                {
                    DataSource = (string)new DbConnectionStringBuilder { ConnectionString = connectionString }["Data Source"],
                    Mode = SqliteOpenMode.ReadWrite,
                }.ToString()),
                _ => throw new NotSupportedException($"No ADO.NET provider '{providerName}' here."),
            };
            connection.Open();
            return connection;
        }
    }
}
