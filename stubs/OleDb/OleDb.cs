// Stand-in for the Jet 4.0 OLE DB provider (System.Data.OleDb), which Mono does not have.
// Only the classes and members that Valtevan.DBI.OleDBHelper calls; they hand the work on to
// SQLite through Mono.Data.Sqlite. The file comes from "Data Source=" of the connection string
// (Provider and password are ignored), and the few Jet SQL forms the program's statements use
// are turned into SQLite's: SELECT TOP n ... -> ... LIMIT n, and DELETE table WHERE -> DELETE FROM.
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    public enum OleDbType { BigInt = 20, Date = 7, VarChar = 200 }

    public class OleDbConnection
    {
        internal SqliteConnection Sqlite;
        public string ConnectionString { get; set; }

        public void Open()
        {
            string file = null;
            foreach (string part in ConnectionString.Split(';'))
            {
                int eq = part.IndexOf('=');
                if (eq > 0 && part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
                    file = part.Substring(eq + 1).Trim().Replace('\\', '/');
            }
            // Jet fails on a missing file rather than making an empty database.
            Sqlite = new SqliteConnection("Data Source=" + file + ";FailIfMissing=True");
            Sqlite.Open();
        }

        public void Close() { Sqlite.Close(); }
    }

    public class OleDbParameter
    {
        public OleDbParameter(string name, OleDbType dataType) { ParameterName = name; OleDbType = dataType; }
        public string ParameterName { get; set; }
        public OleDbType OleDbType { get; set; }
        public object Value { get; set; }
    }

    public class OleDbParameterCollection
    {
        internal readonly List<OleDbParameter> List = new List<OleDbParameter>();
        public OleDbParameter Add(OleDbParameter value) { List.Add(value); return value; }
    }

    public class OleDbCommand
    {
        public OleDbConnection Connection { get; set; }
        public string CommandText { get; set; }
        public OleDbParameterCollection Parameters { get; } = new OleDbParameterCollection();

        public int ExecuteNonQuery() { using (var c = ToSqlite()) return c.ExecuteNonQuery(); }
        public object ExecuteScalar() { using (var c = ToSqlite()) return c.ExecuteScalar(); }

        internal SqliteCommand ToSqlite()
        {
            var c = new SqliteCommand(JetToSqlite(CommandText), Connection.Sqlite);
            // Unnamed parameters bind to the ? placeholders in order, as OLE DB does.
            foreach (OleDbParameter p in Parameters.List)
                c.Parameters.Add(new SqliteParameter { Value = p.Value ?? DBNull.Value });
            return c;
        }

        static readonly Regex Top = new Regex(@"\bSELECT\s+TOP\s+(\d+)\s+", RegexOptions.IgnoreCase);
        static readonly Regex DeleteWithoutFrom = new Regex(@"^\s*DELETE\s+(?!FROM\b)", RegexOptions.IgnoreCase);

        internal static string JetToSqlite(string sql)
        {
            sql = DeleteWithoutFrom.Replace(sql, "DELETE FROM ");
            Match m;
            while ((m = Top.Match(sql)).Success)
            {
                // The LIMIT goes where this SELECT ends: at its closing bracket or the end of the text.
                int end = m.Index + m.Length, depth = 0;
                for (; end < sql.Length; end++)
                {
                    if (sql[end] == '(') depth++;
                    else if (sql[end] == ')' && depth-- == 0) break;
                }
                sql = sql.Substring(0, m.Index) + "SELECT " + sql.Substring(m.Index + m.Length, end - m.Index - m.Length)
                    + " LIMIT " + m.Groups[1].Value + sql.Substring(end);
            }
            return sql;
        }
    }

    public class OleDbDataAdapter
    {
        public OleDbCommand SelectCommand { get; set; }

        public int Fill(DataSet dataSet)
        {
            using (var c = SelectCommand.ToSqlite())
            using (var a = new SqliteDataAdapter(c))
                return a.Fill(dataSet);
        }
    }
}
