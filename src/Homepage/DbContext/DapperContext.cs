/*
 * Hands out a new SQLite connection, built from one fixed connection string, on every call;
 * callers dispose each one.
 */
using Microsoft.Data.Sqlite;
using System.Data;

namespace HomePage.DbContext
{
    public class DapperContext
    {
        private readonly string _connectionString;

        public DapperContext(string connectionString)
        {
            _connectionString = connectionString;
        }

        public IDbConnection CreateConnection() => new SqliteConnection(_connectionString);
    }
}
