/*
 * Runs raw SQL on the context's DbConnection and returns either a filled DataTable or a single
 * value. Each call leaves the connection as it found it, closing it only if the call opened it.
 */
using System.Data;
using System.Data.Common;
using System.Data.Entity;

namespace CMS.Core.Extensions
{
    /// <summary>
    /// Plain SQL on the context's own connection.
    /// </summary>
    public static class DatabaseExtensions
    {
        public static DataTable ExecuteDataTable(this Database database, string sql)
        {
            DataTable table = new DataTable();
            // Records whether this call opened the connection, so finally does not close one the
            // context is still using.
            bool opened = Open(database.Connection);
            try
            {
                using (DbCommand command = database.Connection.CreateCommand())
                {
                    command.CommandText = sql;
                    // Load reads every row and column into the table before the reader is
                    // disposed.
                    using (DbDataReader reader = command.ExecuteReader())
                        table.Load(reader);
                }
            }
            finally
            {
                if (opened) database.Connection.Close();
            }
            return table;
        }

        public static object ExecuteScalar(this Database database, string sql)
        {
            bool opened = Open(database.Connection);
            try
            {
                using (DbCommand command = database.Connection.CreateCommand())
                {
                    command.CommandText = sql;
                    // First column of the first row, or null when the query returns no rows.
                    return command.ExecuteScalar();
                }
            }
            finally
            {
                if (opened) database.Connection.Close();
            }
        }

        // Opens the connection when closed; true when it was opened here.
        private static bool Open(DbConnection connection)
        {
            // An open connection belongs to whoever opened it, so it is left open.
            if (connection.State == ConnectionState.Open) return false;
            connection.Open();
            return true;
        }
    }
}
