/*
 * Gives the tests the same database the workflows use. Query loads a whole result into a
 * DataTable, Count reads the first cell of Query's result as a long, and Execute returns the
 * affected row count. Each call opens and disposes its own connection.
 */
using System;
using System.Data;
using System.Data.Odbc;

namespace Workflows.Tests
{
    /// <summary>The MySQL database of the database workflows (db/setup.sh), reached as they reach it:
    /// through the ODBC DSN UIPATH_MYSQL. Values go in as parameters.</summary>
    internal static class Database
    {
        private const string ConnectionString = "Dsn=UIPATH_MYSQL;uid=root";

        public static DataTable Query(string sql, params object[] values)
        {
            using var connection = new OdbcConnection(ConnectionString);
            connection.Open();
            using var command = Command(connection, sql, values);
            var table = new DataTable();
            using (var reader = command.ExecuteReader())
                table.Load(reader);
            return table;
        }

        /// <summary>
        /// Throws when the query yields no rows, so it suits count(*)-style queries that always
        /// return one.
        /// </summary>
        public static long Count(string sql, params object[] values) => Convert.ToInt64(Query(sql, values).Rows[0][0]);

        public static int Execute(string sql, params object[] values)
        {
            using var connection = new OdbcConnection(ConnectionString);
            connection.Open();
            using var command = Command(connection, sql, values);
            return command.ExecuteNonQuery();
        }

        /// <summary>
        /// ODBC parameters are positional: each value binds to the next ? in the SQL, in order, and
        /// a null value is sent as DBNull so it reaches the database as SQL NULL.
        /// </summary>
        private static OdbcCommand Command(OdbcConnection connection, string sql, object[] values)
        {
            var command = new OdbcCommand(sql, connection);
            foreach (var value in values)
                command.Parameters.AddWithValue("?", value ?? DBNull.Value);
            return command;
        }
    }
}
