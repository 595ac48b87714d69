// Stand-in for the embedded database's direct table API (VistaDB DDA), written from its callers (025's providers,
// 028's maintenance): databases, tables, cursors over an index with Find and scope, rows, schema and indexes, pack.
// The database is an SQLite file (Mono.Data.Sqlite); an index is an SQLite index whose columns are read back with
// PRAGMA index_list/index_info, and a cursor orders and scopes the table's rows by them.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;
using VistaDB.Diagnostic;

namespace VistaDB
{
    public enum VistaDBType { BigInt, UniqueIdentifier }

    public enum VistaDBDatabaseOpenMode { NonexclusiveReadWrite, ExclusiveReadWrite }

    public enum VistaDBReferentialIntegrity { None, Cascade }
}

namespace VistaDB.Diagnostic
{
    public class VistaDBException : System.Data.Common.DbException
    {
        public VistaDBException(int errorId, string message, Exception inner = null) : base(message, inner) { ErrorId = errorId; }

        public int ErrorId { get; }
    }
}

namespace VistaDB.DDA
{
    public interface IVistaDBDDA : IDisposable
    {
        IVistaDBDatabase OpenDatabase(string fileName, VistaDBDatabaseOpenMode mode, string password);
        IVistaDBDatabase OpenIsolatedDatabase(string fileName, VistaDBDatabaseOpenMode mode, string password);
        void PackDatabase(string fileName);
        void PackDatabase(string fileName, string password, bool backup, Action<int> progress);
    }

    public interface IVistaDBDatabase : IDisposable
    {
        CultureInfo Culture { get; }
        IVistaDBTable OpenTable(string name, bool exclusive, bool readOnly);
        void BeginTransaction();
        void CommitTransaction();
        IVistaDBTableNameCollection EnumTablesTyped();
        IVistaDBTableNameCollection GetTableNames();
        IVistaDBTableSchema NewTable(string name);
        IVistaDBTable CreateTable(IVistaDBTableSchema schema, bool exclusive, bool readOnly);
        IVistaDBTableSchema TableSchema(string name);
        void AlterTable(string name, IVistaDBTableSchema schema);
        void Close();
    }

    public interface IVistaDBTable : IDisposable
    {
        string Name { get; }
        string ActiveIndex { get; set; }
        IVistaDBRow CurrentRow { get; set; }
        IVistaDBRow CurrentKey { get; }
        long RowCount { get; }
        bool EndOfTable { get; }
        IVistaDBIndexCollection RegularIndexes { get; }
        void First();
        void Next();
        void MoveBy(int rows);
        bool Find(IVistaDBRow key, string indexName, bool partialMatching, bool softPosition);
        void GetScope(out IVistaDBRow top, out IVistaDBRow bottom);
        void SetScope(IVistaDBRow top, IVistaDBRow bottom);
        void Insert();
        void PutGuid(string column, Guid value);
        void PutString(string column, string value);
        void PutInt64(string column, long value);
        void PutInt32(string column, int value);
        void PutBoolean(string column, bool value);
        void PutDateTime(string column, DateTime value);
        void PutBinary(string column, byte[] value);
        void Post();
        void Delete();
        void CreateIndex(string name, string keyExpression, bool primary, bool unique);
        void DropIndex(string name);
        void CreateIdentity(string column, string seed, string step);
        void CreateForeignKey(string name, string column, string parentTable, VistaDBReferentialIntegrity onUpdate,
            VistaDBReferentialIntegrity onDelete, string description);
        void Close();
    }

    public interface IVistaDBValue
    {
        object Value { get; set; }
        bool IsNull { get; }
    }

    public interface IVistaDBRow
    {
        IVistaDBValue this[string column] { get; }
        void InitTop();
        void InitBottom();
    }

    public interface IVistaDBColumnAttributes
    {
        string Name { get; }
    }

    public interface IVistaDBIndexInformation
    {
        string Name { get; }
        bool FKConstraint { get; }
    }

    public interface IVistaDBIndexCollection : IEnumerable<IVistaDBIndexInformation>
    {
        int Count { get; }
        IVistaDBIndexInformation this[string name] { get; }
        IEnumerable<IVistaDBIndexInformation> Values { get; }
    }

    public interface IVistaDBIdentityCollection : IEnumerable<string>
    {
        int Count { get; }
    }

    public interface IVistaDBTableNameCollection : IEnumerable<string> { }

    public interface IVistaDBTableSchema : IDisposable
    {
        IVistaDBColumnAttributes this[string column] { get; }
        IVistaDBIndexCollection Indexes { get; }
        IVistaDBIdentityCollection Identities { get; }
        void AddColumn(string name, VistaDBType type);
        void DefineColumnAttributes(string name, bool allowNull, bool readOnly, bool encrypted, bool packed,
            string caption, string description);
        void DefineIndex(string name, string keyExpression, bool primary, bool unique);
        void DropIndex(string name);
        void DropConstraint(string name);
    }

    public static class VistaDBEngine
    {
        public static class Connections
        {
            public static IVistaDBDDA OpenDDA() => new DDA();
        }
    }

    sealed class DDA : IVistaDBDDA
    {
        /// <summary>
        /// The password and the open mode are ignored, so every call opens the file for reading and
        /// writing. VistaDB uses the password to open an encrypted database and honours an
        /// exclusive open.
        /// </summary>
        public IVistaDBDatabase OpenDatabase(string fileName, VistaDBDatabaseOpenMode mode, string password)
            => new Database(SqliteFile.Resolve(fileName));

        /// <summary>
        /// The file lives in an IsolatedStorage folder under local application data and is opened
        /// as an ordinary file, not through .NET isolated storage as VistaDB does.
        /// </summary>
        public IVistaDBDatabase OpenIsolatedDatabase(string fileName, VistaDBDatabaseOpenMode mode, string password)
            => new Database(SqliteFile.Resolve(Path.Combine(
                Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "IsolatedStorage", fileName)));

        public void PackDatabase(string fileName) => PackDatabase(fileName, null, false, null);

        public void Dispose() { }

        /// <summary>
        /// The password, backup and progress arguments are ignored. SQLite's VACUUM rewrites the
        /// file, no backup copy is kept and the callback is never called, unlike VistaDB, which
        /// reports packing progress through it.
        /// </summary>
        public void PackDatabase(string fileName, string password, bool backup, Action<int> progress)
        {
            string path = SqliteFile.Resolve(fileName);
            if (SqliteFile.IsOpen(path))
                throw new VistaDBException(336, "The database is in use: " + path);
            try
            {
                using (var conn = SqliteFile.Open(path))
                using (var cmd = new SqliteCommand("VACUUM", conn))
                    cmd.ExecuteNonQuery();
            }
            catch (SqliteException e) when (e.ErrorCode == SQLiteErrorCode.Busy || e.ErrorCode == SQLiteErrorCode.Locked)
            {
                throw new VistaDBException(336, "The database is in use: " + path, e);
            }
        }
    }

    /// <summary>The SQLite file behind a connection string's data source, and who holds it open in this process.</summary>
    static class SqliteFile
    {
        static readonly Dictionary<string, int> open = new Dictionary<string, int>();

        public static string Resolve(string dataSource)
        {
            string dir = AppDomain.CurrentDomain.GetData("DataDirectory") as string ?? AppDomain.CurrentDomain.BaseDirectory;
            string path = dataSource.Trim().Replace("|DataDirectory|", dir + "/");
            if (Path.DirectorySeparatorChar == '/')
                path = path.Replace('\\', '/');
            path = Path.GetFullPath(path);
            // The callers spell the file's name in more than one case.
            if (!File.Exists(path) && Directory.Exists(Path.GetDirectoryName(path)))
                path = Directory.GetFiles(Path.GetDirectoryName(path)).FirstOrDefault(
                    f => string.Equals(Path.GetFileName(f), Path.GetFileName(path), StringComparison.OrdinalIgnoreCase)) ?? path;
            return path;
        }

        public static SqliteConnection Open(string path)
        {
            if (!File.Exists(path))
                throw new FileNotFoundException("Database not found", path);
            var conn = new SqliteConnection("Data Source=" + path);
            conn.Open();
            using (var cmd = new SqliteCommand("PRAGMA foreign_keys = ON", conn))
                cmd.ExecuteNonQuery();
            return conn;
        }

        public static void Hold(string path, int count)
        {
            lock (open)
                open[path] = (open.TryGetValue(path, out int n) ? n : 0) + count;
        }

        public static bool IsOpen(string path)
        {
            lock (open)
                return open.TryGetValue(path, out int n) && n > 0;
        }
    }

    sealed class Database : IVistaDBDatabase
    {
        readonly string path;
        internal SqliteConnection Connection;
        SqliteTransaction transaction;
        int transactionDepth;

        public Database(string path)
        {
            this.path = path;
            Connection = SqliteFile.Open(path);
            SqliteFile.Hold(path, 1);
        }

        /// <summary>
        /// This is always the invariant culture, whereas a VistaDB database carries the culture it
        /// was created with.
        /// </summary>
        public CultureInfo Culture => CultureInfo.InvariantCulture;

        internal SqliteCommand Command(string sql, params object[] values)
        {
            var cmd = new SqliteCommand(sql, Connection, transaction);
            for (int i = 0; i < values.Length; i++)
                cmd.Parameters.Add(new SqliteParameter("@p" + i, values[i] ?? DBNull.Value));
            return cmd;
        }

        internal void Execute(string sql, params object[] values)
        {
            using (var cmd = Command(sql, values))
                cmd.ExecuteNonQuery();
        }

        internal List<object[]> Query(string sql, params object[] values)
        {
            var result = new List<object[]>();
            using (var cmd = Command(sql, values))
            using (var reader = cmd.ExecuteReader())
                while (reader.Read())
                {
                    var row = new object[reader.FieldCount];
                    reader.GetValues(row);
                    result.Add(row);
                }
            return result;
        }

        /// <summary>
        /// The exclusive and readOnly flags are ignored, so no lock is taken and a table opened
        /// read-only still accepts Put, Post and Delete, unlike VistaDB.
        /// </summary>
        public IVistaDBTable OpenTable(string name, bool exclusive, bool readOnly) => new Table(this, name);

        public void BeginTransaction()
        {
            if (transactionDepth++ == 0)
                transaction = Connection.BeginTransaction();
        }

        public void CommitTransaction()
        {
            if (transactionDepth > 0 && --transactionDepth == 0)
            {
                transaction.Commit();
                transaction = null;
            }
        }

        public IVistaDBTableNameCollection EnumTablesTyped() => GetTableNames();

        public IVistaDBTableNameCollection GetTableNames() => new TableNames(
            Query("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%' ORDER BY name")
                .Select(r => (string)r[0]));

        public IVistaDBTableSchema NewTable(string name) => new TableSchema(name);

        public IVistaDBTable CreateTable(IVistaDBTableSchema schema, bool exclusive, bool readOnly)
        {
            var s = (TableSchema)schema;
            Execute($"CREATE TABLE [{s.Name}] ({string.Join(", ", s.Columns.Select(c => c.Definition))})");
            foreach (var index in s.IndexList)
                index.Create(this, s.Name);
            return OpenTable(s.Name, exclusive, readOnly);
        }

        public IVistaDBTableSchema TableSchema(string name) => new TableSchema(this, name);

        public void AlterTable(string name, IVistaDBTableSchema schema)
        {
            var s = (TableSchema)schema;
            var old = new TableSchema(this, name);
            foreach (var c in s.Columns.Where(c => old[c.Name] == null))
                Execute($"ALTER TABLE [{name}] ADD COLUMN {c.Definition}");
            foreach (var index in old.IndexList.Where(i => s.Indexes[i.Name] == null))
                Execute($"DROP INDEX [{index.Name}]");
            foreach (var index in s.IndexList.Where(i => old.Indexes[i.Name] == null))
                index.Create(this, name);
        }

        public void Close() => Dispose();

        public void Dispose()
        {
            if (Connection == null)
                return;
            transaction?.Rollback();
            transaction = null;
            Connection.Dispose();
            Connection = null;
            SqliteFile.Hold(path, -1);
        }
    }

    sealed class TableNames : List<string>, IVistaDBTableNameCollection
    {
        public TableNames(IEnumerable<string> names) : base(names) { }
    }

    sealed class Cell : IVistaDBValue
    {
        public object Value { get; set; }
        public bool IsNull => Value == null;
    }

    /// <summary>A row's values by column name: a copy of a table's row, or a key of an index.</summary>
    sealed class Row : IVistaDBRow
    {
        internal static readonly object Top = new object(), Bottom = new object();
        internal readonly Dictionary<string, Cell> Values = new Dictionary<string, Cell>(StringComparer.OrdinalIgnoreCase);
        internal readonly bool IsKey;
        internal long RowId;
        object fill;

        public Row(bool isKey, object fill = null)
        {
            IsKey = isKey;
            this.fill = fill;
        }

        public IVistaDBValue this[string column]
        {
            get
            {
                if (!Values.TryGetValue(column, out Cell v))
                {
                    if (!IsKey)
                        throw new KeyNotFoundException("No column " + column);
                    Values[column] = v = new Cell { Value = fill };
                }
                return v;
            }
        }

        public object Get(string column) => Values.TryGetValue(column, out Cell v) ? v.Value : fill;

        public void InitTop() => Init(Top);

        public void InitBottom() => Init(Bottom);

        void Init(object value)
        {
            fill = value;
            foreach (var v in Values.Values)
                v.Value = value;
        }

        public Row Copy()
        {
            var copy = new Row(IsKey, fill) { RowId = RowId };
            foreach (var pair in Values)
                copy.Values[pair.Key] = new Cell { Value = pair.Value.Value };
            return copy;
        }

        /// <summary>Orders values as an index does: Top first, then nulls, numbers, other values, Bottom last.</summary>
        public static int Compare(object a, object b)
        {
            if (ReferenceEquals(a, b)) return 0;
            if (a == Top || b == Bottom) return -1;
            if (a == Bottom || b == Top) return 1;
            if (a == null) return -1;
            if (b == null) return 1;
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b));
            if (a is string sa && b is string sb) return string.CompareOrdinal(sa, sb);
            if (a.GetType() == b.GetType() && a is IComparable ca) return ca.CompareTo(b);
            return string.CompareOrdinal(a.ToString(), b.ToString());
        }

        static bool IsNumber(object o) => o is long || o is int || o is short || o is byte || o is decimal || o is double
            || o is float || o is bool;
    }

    sealed class Table : IVistaDBTable
    {
        readonly Database db;
        readonly TableSchema schema;
        string activeIndex;
        Row scopeTop, scopeBottom;
        List<Row> rows;      // the rows in scope, in the active index's order
        int position;
        Row buffer;          // the row being inserted or edited
        bool inserting;

        public Table(Database db, string name)
        {
            this.db = db;
            schema = new TableSchema(db, name);
            if (!schema.Columns.Any())
                throw new VistaDBException(0, "No table " + name);
        }

        public string Name => schema.Name;

        string[] IndexColumns => activeIndex == null ? new string[0] : ((IndexInfo)schema.Indexes[activeIndex]
            ?? throw new VistaDBException(0, $"No index {activeIndex} on {Name}")).Columns;

        public string ActiveIndex
        {
            get => activeIndex;
            set
            {
                activeIndex = value;
                scopeTop = scopeBottom = null;
                rows = null;
            }
        }

        void Load(long? rowId)
        {
            var columns = IndexColumns;
            var all = new List<Row>();
            using (var cmd = db.Command($"SELECT rowid, * FROM [{Name}]"))
            using (var reader = cmd.ExecuteReader())
                while (reader.Read())
                    all.Add(ReadRow(reader));
            rows = all.Where(r => InScope(r, columns)).ToList();
            rows.Sort((a, b) =>
            {
                foreach (var c in columns)
                {
                    int n = Row.Compare(a.Get(c), b.Get(c));
                    if (n != 0) return n;
                }
                return a.RowId.CompareTo(b.RowId);
            });
            if (rowId != null)
                position = rows.FindIndex(r => r.RowId == rowId) is int i && i >= 0 ? i : Math.Min(position, rows.Count);
        }

        static Row ReadRow(SqliteDataReader reader)
        {
            var row = new Row(false) { RowId = reader.GetInt64(0) };
            for (int i = 1; i < reader.FieldCount; i++)
                row.Values[reader.GetName(i)] = new Cell { Value = reader.IsDBNull(i) ? null : reader.GetValue(i) };
            return row;
        }

        bool InScope(Row row, string[] columns)
            => scopeTop == null || (CompareKey(row, scopeTop, columns) >= 0 && CompareKey(row, scopeBottom, columns) <= 0);

        static int CompareKey(Row row, Row key, string[] columns)
        {
            foreach (var c in columns)
            {
                int n = Row.Compare(row.Get(c), key.Get(c));
                if (n != 0) return n;
            }
            return 0;
        }

        List<Row> Rows
        {
            get
            {
                if (rows == null) Load(null);
                return rows;
            }
        }

        public IVistaDBRow CurrentRow
        {
            get
            {
                if (inserting || buffer != null) return buffer.Copy();
                if (EndOfTable) return null;
                using (var cmd = db.Command($"SELECT rowid, * FROM [{Name}] WHERE rowid = @p0", Rows[position].RowId))
                using (var reader = cmd.ExecuteReader())
                    return reader.Read() ? ReadRow(reader) : null;
            }
            set
            {
                // The row to post or delete next; the cursor stays where it is.
                buffer = ((Row)value).Copy();
                inserting = false;
            }
        }

        public IVistaDBRow CurrentKey
        {
            get
            {
                var key = new Row(true, Row.Top);
                foreach (var c in IndexColumns)
                    key[c].Value = EndOfTable ? Row.Top : Rows[position].Get(c);
                return key;
            }
        }

        public long RowCount => Rows.Count;

        public bool EndOfTable => position >= Rows.Count;

        public IVistaDBIndexCollection RegularIndexes
            => new IndexCollection(new TableSchema(db, Name).IndexList.Where(i => !i.FKConstraint));

        public void First()
        {
            buffer = null;
            inserting = false;
            Load(null);
            position = 0;
        }

        public void Next() => MoveBy(1);

        public void MoveBy(int count)
        {
            buffer = null;
            inserting = false;
            position = Math.Max(0, Math.Min(Rows.Count, position + count));
        }

        /// <summary>
        /// softPosition is ignored. When no row matches, the cursor goes past the last row, whereas
        /// VistaDB with softPosition set positions on the nearest row instead.
        /// </summary>
        public bool Find(IVistaDBRow key, string indexName, bool partialMatching, bool softPosition)
        {
            if (!string.Equals(indexName, activeIndex, StringComparison.OrdinalIgnoreCase))
                ActiveIndex = indexName;
            First();
            var k = (Row)key;
            var columns = IndexColumns.Where(c => k.Get(c) != Row.Top && k.Get(c) != Row.Bottom).ToArray();
            int i = rows.FindIndex(r => columns.All(c => Row.Compare(r.Get(c), k.Get(c)) == 0));
            position = i >= 0 ? i : rows.Count;
            return i >= 0;
        }

        public void GetScope(out IVistaDBRow top, out IVistaDBRow bottom)
        {
            top = scopeTop?.Copy() ?? new Row(true, Row.Top);
            bottom = scopeBottom?.Copy() ?? new Row(true, Row.Bottom);
        }

        public void SetScope(IVistaDBRow top, IVistaDBRow bottom)
        {
            scopeTop = ((Row)top).Copy();
            scopeBottom = ((Row)bottom).Copy();
            rows = null;
            position = 0;
        }

        public void Insert()
        {
            buffer = new Row(false);
            foreach (var c in schema.Columns)
                buffer.Values[c.Name] = new Cell();
            inserting = true;
        }

        void Put(string column, object value)
        {
            if (buffer == null)
                buffer = (Row)CurrentRow;
            buffer[column].Value = value;
        }

        public void PutGuid(string column, Guid value) => Put(column, value);
        public void PutString(string column, string value) => Put(column, value);
        public void PutInt64(string column, long value) => Put(column, value);
        public void PutInt32(string column, int value) => Put(column, value);
        public void PutBoolean(string column, bool value) => Put(column, value);
        public void PutDateTime(string column, DateTime value) => Put(column, value);
        public void PutBinary(string column, byte[] value) => Put(column, value);

        public void Post()
        {
            if (buffer == null)
                return;
            long rowId = buffer.RowId;
            long? cursor = EndOfTable ? (long?)null : rows[position].RowId;
            if (inserting)
            {
                var set = buffer.Values.Where(p => p.Value.Value != null).ToList();
                db.Execute($"INSERT INTO [{Name}] ({string.Join(", ", set.Select(p => "[" + p.Key + "]"))}) VALUES ("
                    + string.Join(", ", set.Select((p, i) => "@p" + i)) + ")", set.Select(p => p.Value.Value).ToArray());
                cursor = rowId = (long)db.Query("SELECT last_insert_rowid()")[0][0];
            }
            else
            {
                var set = buffer.Values.ToList();
                db.Execute($"UPDATE [{Name}] SET {string.Join(", ", set.Select((p, i) => $"[{p.Key}] = @p{i}"))} WHERE rowid = @p{set.Count}",
                    set.Select(p => p.Value.Value).Concat(new object[] { rowId }).ToArray());
            }
            buffer = null;
            inserting = false;
            Load(cursor ?? -1);
        }

        public void Delete()
        {
            if (EndOfTable && buffer == null)
                return;
            long rowId = buffer?.RowId ?? Rows[position].RowId;
            buffer = null;
            inserting = false;
            db.Execute($"DELETE FROM [{Name}] WHERE rowid = @p0", rowId);
            // The cursor stays on its row, or on the row after the deleted one.
            Load(EndOfTable ? -1 : rows[position].RowId);
        }

        public void CreateIndex(string name, string keyExpression, bool primary, bool unique)
        {
            new IndexInfo(name, keyExpression, primary, unique).Create(db, Name);
            schema.Reload(db);
        }

        public void DropIndex(string name)
        {
            db.Execute($"DROP INDEX IF EXISTS [{name}]");
            schema.Reload(db);
        }

        /// <summary>An identity column: a trigger numbers each new row that has no value in it.</summary>
        public void CreateIdentity(string column, string seed, string step)
        {
            long first = long.Parse(seed, CultureInfo.InvariantCulture), by = long.Parse(step, CultureInfo.InvariantCulture);
            db.Execute($"CREATE TRIGGER [{Name}_{column}_identity] AFTER INSERT ON [{Name}] WHEN NEW.[{column}] IS NULL BEGIN "
                + $"UPDATE [{Name}] SET [{column}] = (SELECT IFNULL(MAX([{column}]) + {by}, {first}) FROM [{Name}]) WHERE rowid = NEW.rowid; END");
        }

        /// <summary>A foreign key: an index on the column and triggers that carry the parent's changes to this table.</summary>
        public void CreateForeignKey(string name, string column, string parentTable, VistaDBReferentialIntegrity onUpdate,
            VistaDBReferentialIntegrity onDelete, string description)
        {
            // No SQLite foreign key constraint is made and the description is dropped. A child
            // value with no matching parent row is accepted, which a VistaDB foreign key refuses.
            string key = new TableSchema(db, parentTable).Columns.First(c => c.PrimaryKey).Name;
            CreateIndex(name, column, false, false);
            if (onDelete == VistaDBReferentialIntegrity.Cascade)
                db.Execute($"CREATE TRIGGER [{name}_cascade] AFTER DELETE ON [{parentTable}] BEGIN "
                    + $"DELETE FROM [{Name}] WHERE [{column}] = OLD.[{key}]; END");
            if (onUpdate == VistaDBReferentialIntegrity.Cascade)
                db.Execute($"CREATE TRIGGER [{name}_cascade_update] AFTER UPDATE OF [{key}] ON [{parentTable}] BEGIN "
                    + $"UPDATE [{Name}] SET [{column}] = NEW.[{key}] WHERE [{column}] = OLD.[{key}]; END");
            schema.Reload(db);
        }

        public void Close() => Dispose();

        public void Dispose()
        {
            buffer = null;
            rows = null;
        }
    }

    sealed class Column : IVistaDBColumnAttributes
    {
        public string Name { get; set; }
        public string Type;
        public bool AllowNull = true, PrimaryKey;
        public string Definition => $"[{Name}] {Type}{(AllowNull ? "" : " NOT NULL")}";
    }

    sealed class IndexInfo : IVistaDBIndexInformation
    {
        public IndexInfo(string name, string keyExpression, bool primary, bool unique)
        {
            Name = name;
            Columns = keyExpression.Split(';', ',').Select(c => c.Trim().Trim('[', ']')).Where(c => c != "").ToArray();
            Unique = primary || unique;
        }

        public string Name { get; }
        public string[] Columns;
        public bool Unique;
        public bool FKConstraint { get; set; }

        public void Create(Database db, string table) => db.Execute(
            $"CREATE {(Unique ? "UNIQUE " : "")}INDEX [{Name}] ON [{table}] ({string.Join(", ", Columns.Select(c => "[" + c + "]"))})");
    }

    sealed class IndexCollection : IVistaDBIndexCollection
    {
        readonly List<IndexInfo> list;

        public IndexCollection(IEnumerable<IndexInfo> indexes) { list = indexes.ToList(); }

        public int Count => list.Count;
        public IVistaDBIndexInformation this[string name]
            => list.FirstOrDefault(i => string.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase));
        public IEnumerable<IVistaDBIndexInformation> Values => list.ToList();
        public IEnumerator<IVistaDBIndexInformation> GetEnumerator() => Values.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    sealed class Identities : List<string>, IVistaDBIdentityCollection
    {
        public Identities(IEnumerable<string> columns) : base(columns) { }
    }

    sealed class TableSchema : IVistaDBTableSchema
    {
        public readonly string Name;
        public List<Column> Columns = new List<Column>();
        public List<IndexInfo> IndexList = new List<IndexInfo>();
        List<string> identities = new List<string>();

        public TableSchema(string name) { Name = name; }

        public TableSchema(Database db, string name) : this(name) { Reload(db); }

        /// <summary>Reads the table's columns, its indexes and their columns, its foreign keys and identities.</summary>
        public void Reload(Database db)
        {
            Columns = db.Query($"PRAGMA table_info([{Name}])").Select(r => new Column
            {
                Name = (string)r[1], Type = r[2] as string ?? "", AllowNull = Convert.ToInt64(r[3]) == 0, PrimaryKey = Convert.ToInt64(r[5]) > 0
            }).ToList();
            string sql = db.Query("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @p0", Name)
                .Select(r => r[0] as string).FirstOrDefault() ?? "";
            var triggers = db.Query("SELECT name FROM sqlite_master WHERE type = 'trigger'").Select(r => (string)r[0]).ToList();
            IndexList = db.Query($"PRAGMA index_list([{Name}])").Where(r => !((string)r[1]).StartsWith("sqlite_")).Select(r =>
            {
                string name = (string)r[1];
                var columns = db.Query($"PRAGMA index_info([{name}])").OrderBy(c => Convert.ToInt64(c[0])).Select(c => (string)c[2]);
                return new IndexInfo(name, string.Join(";", columns), false, Convert.ToInt64(r[2]) != 0)
                {
                    FKConstraint = Regex.IsMatch(sql, @"CONSTRAINT\s+\[?" + Regex.Escape(name) + @"\]?\s+FOREIGN\s+KEY", RegexOptions.IgnoreCase)
                        || triggers.Contains(name + "_cascade")
                };
            }).OrderBy(i => i.Name).ToList();
            identities = Columns.Where(c => c.PrimaryKey && c.Type.Equals("INTEGER", StringComparison.OrdinalIgnoreCase)).Select(c => c.Name)
                .Concat(triggers.Where(t => t.StartsWith(Name + "_") && t.EndsWith("_identity"))
                    .Select(t => t.Substring(Name.Length + 1, t.Length - Name.Length - 10))).ToList();
        }

        public IVistaDBColumnAttributes this[string column]
            => Columns.FirstOrDefault(c => string.Equals(c.Name, column, StringComparison.OrdinalIgnoreCase));

        public IVistaDBIndexCollection Indexes => new IndexCollection(IndexList);

        public IVistaDBIdentityCollection Identities => new Identities(identities);

        public void AddColumn(string name, VistaDBType type)
            => Columns.Add(new Column { Name = name, Type = type == VistaDBType.BigInt ? "BIGINT" : "UNIQUEIDENTIFIER" });

        /// <summary>
        /// Only allowNull is kept. The readOnly, encrypted, packed, caption and description
        /// arguments are dropped, whereas VistaDB stores them with the column.
        /// </summary>
        public void DefineColumnAttributes(string name, bool allowNull, bool readOnly, bool encrypted, bool packed,
            string caption, string description) => ((Column)this[name]).AllowNull = allowNull;

        public void DefineIndex(string name, string keyExpression, bool primary, bool unique)
        {
            DropIndex(name);
            IndexList.Add(new IndexInfo(name, keyExpression, primary, unique));
        }

        public void DropIndex(string name) => IndexList.RemoveAll(i => string.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase));

        public void DropConstraint(string name)
            => IndexList.RemoveAll(i => i.FKConstraint && string.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase));

        public void Dispose() { }
    }
}
