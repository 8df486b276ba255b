// Stand-in for ADODB (Microsoft ActiveX Data Objects), which can't be had here. The console talks ADO in
// SQL Server's dialect; this hands each statement on to SQLite through Mono.Data.Sqlite, translating in
// Translate() what SQLite reads differently. Only the members the program calls.
using System;
using System.Collections.Generic;
using System.Data.Common;
using System.Globalization;
using System.Runtime.CompilerServices;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace ADODB
{
    public enum CursorLocationEnum { adUseServer = 2, adUseClient = 3 }
    public enum CursorTypeEnum { adOpenUnspecified = -1, adOpenForwardOnly = 0, adOpenKeyset = 1, adOpenDynamic = 2, adOpenStatic = 3 }
    public enum LockTypeEnum { adLockUnspecified = -1, adLockReadOnly = 1, adLockPessimistic = 2, adLockOptimistic = 3 }
    public enum ObjectStateEnum { adStateClosed = 0, adStateOpen = 1 }

    public class Connection
    {
        internal SqliteConnection Db;
        // The table whose SET IDENTITY_INSERT is ON: like the server, the session then takes inserts into it
        // only with an explicit value for its identity column.
        private string identityInsert;

        public string ConnectionString { get; set; }

        public ObjectStateEnum State
        {
            get { return Db != null && Db.State == System.Data.ConnectionState.Open ? ObjectStateEnum.adStateOpen : ObjectStateEnum.adStateClosed; }
        }

        /// <summary>Opens the SQLite file named by the connection string's Data Source.</summary>
        public void Open(string ConnectionString = null, string UserID = null, string Password = null, int Options = -1)
        {
            if (ConnectionString != null) this.ConnectionString = ConnectionString;
            var b = new DbConnectionStringBuilder { ConnectionString = this.ConnectionString };
            object file;
            if (!b.TryGetValue("Data Source", out file)) throw new ArgumentException("The connection string names no Data Source.");
            Db = new SqliteConnection("Data Source=" + file);
            Db.Open();
        }

        public Recordset Execute(string CommandText, object RecordsAffected = null, int Options = -1)
        {
            return Run(CommandText, null);
        }

        public void Close()
        {
            if (Db != null) Db.Close();
            Db = null;
            identityInsert = null;
        }

        internal Recordset Run(string sql, object[] values)
        {
            if (Db == null) throw new InvalidOperationException("The connection is closed.");
            var rs = new Recordset();
            foreach (Match m in Regex.Matches(sql, @"SET\s+IDENTITY_INSERT\s+(?:\[dbo\]\.)?\[?(\w+)\]?\s+(ON|OFF)", RegexOptions.IgnoreCase))
                identityInsert = m.Groups[2].Value.ToUpperInvariant() == "ON" ? m.Groups[1].Value : null;
            if (identityInsert != null)
                foreach (Match m in Regex.Matches(sql, @"INSERT\s+INTO\s+(?:\[dbo\]\.)?\[?(\w+)\]?\s*\(([^)]*)\)", RegexOptions.IgnoreCase))
                    if (string.Equals(m.Groups[1].Value, identityInsert, StringComparison.OrdinalIgnoreCase) && !Regex.IsMatch(m.Groups[2].Value, @"\b" + IdentityColumn(identityInsert) + @"\b", RegexOptions.IgnoreCase))
                        throw new SqliteException("Explicit value must be specified for identity column in table '" + identityInsert + "' when IDENTITY_INSERT is set to ON.");
            string text = Translate(sql);
            if (text.Trim().Length == 0) return rs;
            using (var cmd = Db.CreateCommand())
            {
                cmd.CommandText = text;
                if (values != null)
                    foreach (var v in values) cmd.Parameters.Add(new SqliteParameter { Value = v ?? DBNull.Value });
                using (var r = cmd.ExecuteReader()) rs.Load(r);
            }
            return rs;
        }

        /// <summary>The table's identity column: the one that Translate made its numbering key.</summary>
        private string IdentityColumn(string table)
        {
            using (var cmd = Db.CreateCommand())
            {
                cmd.CommandText = "PRAGMA table_info([" + table + "])";
                using (var r = cmd.ExecuteReader())
                    while (r.Read())
                        if (Convert.ToInt32(r["pk"]) > 0) return (string)r["name"];
            }
            return null;
        }

        /// <summary>
        /// Rewrites SQL Server's dialect as SQLite reads it: no [dbo]. owner prefix; an IDENTITY column
        /// becomes SQLite's numbering key, so the table's own PRIMARY KEY CLUSTERED becomes a UNIQUE
        /// constraint; the case-insensitive collations compare as NOCASE; SET IDENTITY_INSERT has nothing to
        /// do, since SQLite takes explicit ids anyway; and statements that T-SQL separates by a line break
        /// alone get their ';'.
        /// </summary>
        public static string Translate(string sql)
        {
            string s = Regex.Replace(sql, @"\[dbo\]\.", "", RegexOptions.IgnoreCase);
            s = Regex.Replace(s, @"^\s*SET\s+IDENTITY_INSERT\b[^;\r\n]*;?", "", RegexOptions.IgnoreCase | RegexOptions.Multiline);
            bool identity = Regex.IsMatch(s, @"\bIDENTITY\s*\(", RegexOptions.IgnoreCase);
            s = Regex.Replace(s, @"\[?\w+\]?\s*(\(\s*\d+\s*(,\s*\d+\s*)?\))?\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase);
            s = Regex.Replace(s, @"PRIMARY\s+KEY\s+(NON)?CLUSTERED", identity ? "UNIQUE" : "PRIMARY KEY", RegexOptions.IgnoreCase);
            s = Regex.Replace(s, @"COLLATE\s+\w*_CI_\w*", "COLLATE NOCASE", RegexOptions.IgnoreCase);
            return Regex.Replace(s, @"(?<=[^;\s][ \t]*)(\r?\n)(?=\s*(INSERT|UPDATE|DELETE|SELECT|CREATE)\b)", ";$1", RegexOptions.IgnoreCase);
        }
    }

    public class Command
    {
        public Connection ActiveConnection { get; set; }
        public string CommandText { get; set; }

        /// <summary>Runs CommandText with its '?' placeholders bound, in order, to the values in Parameters.</summary>
        public Recordset Execute(object RecordsAffected = null, object Parameters = null, int Options = -1)
        {
            return ActiveConnection.Run(CommandText, Parameters as object[]);
        }
    }

    public class Field
    {
        private readonly Recordset rs;
        private readonly int index;
        internal Field(Recordset rs, int index) { this.rs = rs; this.index = index; }
        public string Name { get { return rs.Names[index]; } }

        public object Value
        {
            get
            {
                if (rs.EOF) throw new InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.");
                return rs.Rows[rs.Position][index];
            }
        }
    }

    public class Fields
    {
        private readonly Recordset rs;
        internal Fields(Recordset rs) { this.rs = rs; }
        public int Count { get { return rs.Names.Count; } }

        [IndexerName("Item")]
        public Field this[object Index]
        {
            get
            {
                int i = Index is string ? rs.Names.FindIndex(n => string.Equals(n, (string)Index, StringComparison.OrdinalIgnoreCase)) : Convert.ToInt32(Index);
                if (i < 0 || i >= rs.Names.Count) throw new IndexOutOfRangeException("Item cannot be found in the collection: " + Index);
                return new Field(rs, i);
            }
        }
    }

    /// <summary>A client-side recordset: every row is read when it opens.</summary>
    public class Recordset
    {
        internal readonly List<string> Names = new List<string>();
        internal readonly List<object[]> Rows = new List<object[]>();
        internal int Position;

        public Recordset() { Fields = new Fields(this); }

        public CursorLocationEnum CursorLocation { get; set; } = CursorLocationEnum.adUseServer;
        public Fields Fields { get; }
        public int RecordCount { get { return Rows.Count; } }
        public bool EOF { get { return Position >= Rows.Count; } }

        public void Open(object Source, object ActiveConnection, CursorTypeEnum CursorType = CursorTypeEnum.adOpenUnspecified, LockTypeEnum LockType = LockTypeEnum.adLockUnspecified, int Options = -1)
        {
            var rs = ((Connection)ActiveConnection).Run((string)Source, null);
            Names.Clear(); Names.AddRange(rs.Names);
            Rows.Clear(); Rows.AddRange(rs.Rows);
            Position = 0;
        }

        public void MoveNext()
        {
            if (EOF) throw new InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.");
            Position++;
        }

        public void Close()
        {
            Names.Clear();
            Rows.Clear();
        }

        /// <summary>Reads the rows; datetime text SQLite can't parse itself (such as '1900/01/01 06:00:00 PM') comes back as that date and time.</summary>
        internal void Load(SqliteDataReader r)
        {
            for (int i = 0; i < r.FieldCount; i++) Names.Add(r.GetName(i));
            while (r.Read())
            {
                var row = new object[r.FieldCount];
                for (int i = 0; i < r.FieldCount; i++)
                {
                    try { row[i] = r.GetValue(i); }
                    catch (FormatException) { row[i] = DateTime.Parse(r.GetString(i), CultureInfo.InvariantCulture); }
                }
                Rows.Add(row);
            }
        }
    }
}
