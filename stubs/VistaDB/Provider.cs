// Stand-in for the embedded database's ADO.NET provider (VistaDB.Provider), written from its callers (028, the site's
// SqlDataSource through web.config's DbProviderFactories, 025's connection string builder), over SQLite
// (Mono.Data.Sqlite). Commands run as SQLite SQL; the callers' one T-SQL form, DELETE without FROM, is translated.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Linq;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;
using VistaDB.DDA;

namespace VistaDB.Provider
{
    public sealed class VistaDBConnectionStringBuilder : DbConnectionStringBuilder
    {
        public VistaDBConnectionStringBuilder() { }

        public VistaDBConnectionStringBuilder(string connectionString) { ConnectionString = connectionString; }

        string Get(string key) => TryGetValue(key, out object v) ? Convert.ToString(v) : null;

        public string DataSource
        {
            get => Get("Data Source");
            set => this["Data Source"] = value;
        }

        public string Password
        {
            get => Get("Password");
            set { if (value == null) Remove("Password"); else this["Password"] = value; }
        }

        public VistaDBDatabaseOpenMode OpenMode
        {
            get => Get("Open Mode") is string mode ? (VistaDBDatabaseOpenMode)Enum.Parse(typeof(VistaDBDatabaseOpenMode), mode, true)
                : VistaDBDatabaseOpenMode.NonexclusiveReadWrite;
            set => this["Open Mode"] = value.ToString();
        }

        public bool IsolatedStorage
        {
            get => Get("Isolated Storage") is string s && bool.Parse(s);
            set => this["Isolated Storage"] = value;
        }
    }

    public sealed class VistaDBConnection : DbConnection
    {
        internal SqliteConnection Inner;
        string path;

        public VistaDBConnection() { }

        public VistaDBConnection(string connectionString) { ConnectionString = connectionString; }

        public override string ConnectionString { get; set; }
        public override string Database => "";
        public override string DataSource => new VistaDBConnectionStringBuilder(ConnectionString).DataSource;
        public override string ServerVersion => SqliteConnection.SQLiteVersion;
        public override ConnectionState State => Inner?.State ?? ConnectionState.Closed;

        public static void ClearAllPools() => SqliteConnection.ClearAllPools();

        public override void Open()
        {
            if (Inner != null)
                return;
            path = SqliteFile.Resolve(DataSource);
            Inner = SqliteFile.Open(path);
            SqliteFile.Hold(path, 1);
        }

        public override void Close()
        {
            if (Inner == null)
                return;
            Inner.Dispose();
            Inner = null;
            SqliteFile.Hold(path, -1);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) Close();
            base.Dispose(disposing);
        }

        public override void ChangeDatabase(string databaseName) => throw new NotSupportedException();

        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel) => Inner.BeginTransaction(isolationLevel);

        public new VistaDBCommand CreateCommand() => new VistaDBCommand { Connection = this };

        protected override DbCommand CreateDbCommand() => CreateCommand();

        protected override DbProviderFactory DbProviderFactory => VistaDBProviderFactory.Instance;
    }

    public sealed class VistaDBCommand : DbCommand
    {
        public VistaDBCommand() { }

        public VistaDBCommand(string commandText, VistaDBConnection connection = null)
        {
            CommandText = commandText;
            Connection = connection;
        }

        public override string CommandText { get; set; }
        public override int CommandTimeout { get; set; } = 30;
        public override CommandType CommandType { get; set; } = CommandType.Text;
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; }
        public new VistaDBConnection Connection { get; set; }
        public new VistaDBParameterCollection Parameters { get; } = new VistaDBParameterCollection();

        protected override DbConnection DbConnection
        {
            get => Connection;
            set => Connection = (VistaDBConnection)value;
        }

        protected override DbParameterCollection DbParameterCollection => Parameters;
        protected override DbTransaction DbTransaction { get; set; }

        /// <summary>The command as SQLite runs it: T-SQL's DELETE without FROM gets its FROM.</summary>
        SqliteCommand Build()
        {
            string sql = Regex.Replace(CommandText, @"(^|;)(\s*)DELETE\s+(?!FROM\s)", "$1$2DELETE FROM ", RegexOptions.IgnoreCase);
            var cmd = new SqliteCommand(sql, Connection.Inner, DbTransaction as SqliteTransaction) { CommandTimeout = CommandTimeout };
            foreach (VistaDBParameter p in Parameters)
                cmd.Parameters.Add(new SqliteParameter(p.ParameterName, p.DbType) { Value = p.Value ?? DBNull.Value, Direction = p.Direction });
            return cmd;
        }

        public override int ExecuteNonQuery()
        {
            using (var cmd = Build())
                return cmd.ExecuteNonQuery();
        }

        public override object ExecuteScalar()
        {
            using (var cmd = Build())
                return cmd.ExecuteScalar();
        }

        public new VistaDBDataReader ExecuteReader() => ExecuteReader(CommandBehavior.Default);

        public new VistaDBDataReader ExecuteReader(CommandBehavior behavior)
        {
            return new VistaDBDataReader(Build().ExecuteReader(behavior));
        }

        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior) => ExecuteReader(behavior);

        protected override DbParameter CreateDbParameter() => new VistaDBParameter();

        public override void Cancel() { }

        public override void Prepare() { }
    }

    public sealed class VistaDBParameter : DbParameter
    {
        public VistaDBParameter() { }

        public VistaDBParameter(string name, VistaDBType type)
        {
            ParameterName = name;
            // In this stub, BigInt becomes DbType.Int64 and every other VistaDBType becomes
            // DbType.Guid. The real provider keeps the VistaDBType it is given, so its DbType
            // follows that type.
            DbType = type == VistaDBType.BigInt ? DbType.Int64 : DbType.Guid;
        }

        public override DbType DbType { get; set; } = DbType.String;
        public override ParameterDirection Direction { get; set; } = ParameterDirection.Input;
        public override bool IsNullable { get; set; }
        public override string ParameterName { get; set; }
        public override int Size { get; set; }
        public override string SourceColumn { get; set; }
        public override bool SourceColumnNullMapping { get; set; }
        public override DataRowVersion SourceVersion { get; set; } = DataRowVersion.Current;

        object value;

        public override object Value
        {
            get => value;
            set
            {
                this.value = value;
                if (value != null && value != DBNull.Value && DbType == DbType.String && !(value is string))
                    DbType = new SqliteParameter("x", value).DbType;
            }
        }

        public override void ResetDbType() => DbType = DbType.String;
    }

    public sealed class VistaDBParameterCollection : DbParameterCollection
    {
        readonly List<VistaDBParameter> list = new List<VistaDBParameter>();

        public VistaDBParameter Add(string name, VistaDBType type)
        {
            var p = new VistaDBParameter(name, type);
            list.Add(p);
            return p;
        }

        public VistaDBParameter AddWithValue(string name, object value)
        {
            var p = new VistaDBParameter { ParameterName = name, Value = value };
            list.Add(p);
            return p;
        }

        public new VistaDBParameter this[string name]
        {
            get => list[IndexOf(name)];
            set => list[IndexOf(name)] = value;
        }

        public override int Count => list.Count;
        public override object SyncRoot => list;
        public override int Add(object value)
        {
            list.Add((VistaDBParameter)value);
            return list.Count - 1;
        }
        public override void AddRange(Array values)
        {
            foreach (object v in values) Add(v);
        }
        public override void Clear() => list.Clear();
        public override bool Contains(object value) => list.Contains(value);
        public override bool Contains(string value) => IndexOf(value) >= 0;
        public override void CopyTo(Array array, int index) => ((ICollection)list).CopyTo(array, index);
        public override IEnumerator GetEnumerator() => list.GetEnumerator();
        public override int IndexOf(object value) => list.IndexOf((VistaDBParameter)value);
        public override int IndexOf(string parameterName) => list.FindIndex(p => string.Equals(
            p.ParameterName?.TrimStart('@'), parameterName?.TrimStart('@'), StringComparison.OrdinalIgnoreCase));
        public override void Insert(int index, object value) => list.Insert(index, (VistaDBParameter)value);
        public override void Remove(object value) => list.Remove((VistaDBParameter)value);
        public override void RemoveAt(int index) => list.RemoveAt(index);
        public override void RemoveAt(string parameterName) => list.RemoveAt(IndexOf(parameterName));
        protected override DbParameter GetParameter(int index) => list[index];
        protected override DbParameter GetParameter(string parameterName) => this[parameterName];
        protected override void SetParameter(int index, DbParameter value) => list[index] = (VistaDBParameter)value;
        protected override void SetParameter(string parameterName, DbParameter value) => this[parameterName] = (VistaDBParameter)value;
    }

    public sealed class VistaDBDataReader : DbDataReader
    {
        readonly SqliteDataReader inner;

        internal VistaDBDataReader(SqliteDataReader inner) { this.inner = inner; }

        public override object this[int ordinal] => inner[ordinal];
        public override object this[string name] => inner[name];
        public override int Depth => inner.Depth;
        public override int FieldCount => inner.FieldCount;
        public override bool HasRows => inner.HasRows;
        public override bool IsClosed => inner.IsClosed;
        public override int RecordsAffected => inner.RecordsAffected;
        public override bool GetBoolean(int ordinal) => inner.GetBoolean(ordinal);
        public override byte GetByte(int ordinal) => inner.GetByte(ordinal);
        public override long GetBytes(int ordinal, long dataOffset, byte[] buffer, int bufferOffset, int length)
            => inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length);
        public override char GetChar(int ordinal) => inner.GetChar(ordinal);
        public override long GetChars(int ordinal, long dataOffset, char[] buffer, int bufferOffset, int length)
            => inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length);
        public override string GetDataTypeName(int ordinal) => inner.GetDataTypeName(ordinal);
        public override DateTime GetDateTime(int ordinal) => inner.GetDateTime(ordinal);
        public override decimal GetDecimal(int ordinal) => inner.GetDecimal(ordinal);
        public override double GetDouble(int ordinal) => inner.GetDouble(ordinal);
        public override IEnumerator GetEnumerator() => new DbEnumerator(this);
        public override Type GetFieldType(int ordinal) => inner.GetFieldType(ordinal);
        public override float GetFloat(int ordinal) => inner.GetFloat(ordinal);
        public override Guid GetGuid(int ordinal) => inner.GetGuid(ordinal);
        public override short GetInt16(int ordinal) => inner.GetInt16(ordinal);
        public override int GetInt32(int ordinal) => inner.GetInt32(ordinal);
        public override long GetInt64(int ordinal) => inner.GetInt64(ordinal);
        public override string GetName(int ordinal) => inner.GetName(ordinal);
        public override int GetOrdinal(string name) => inner.GetOrdinal(name);
        public override DataTable GetSchemaTable() => inner.GetSchemaTable();
        public override string GetString(int ordinal) => inner.GetString(ordinal);
        public override object GetValue(int ordinal) => inner.GetValue(ordinal);
        public override int GetValues(object[] values) => inner.GetValues(values);
        public override bool IsDBNull(int ordinal) => inner.IsDBNull(ordinal);
        public override bool NextResult() => inner.NextResult();
        public override bool Read() => inner.Read();
        public override void Close() => inner.Close();
    }

    /// <summary>Filled by SqlDataSource's select: the base class reads the select command's rows.</summary>
    public sealed class VistaDBDataAdapter : DbDataAdapter { }

    /// <summary>The provider that web.config registers under the invariant name System.Data.VistaDB.</summary>
    public sealed class VistaDBProviderFactory : DbProviderFactory
    {
        public static readonly VistaDBProviderFactory Instance = new VistaDBProviderFactory();

        public override DbConnection CreateConnection() => new VistaDBConnection();
        public override DbCommand CreateCommand() => new VistaDBCommand();
        public override DbParameter CreateParameter() => new VistaDBParameter();
        public override DbConnectionStringBuilder CreateConnectionStringBuilder() => new VistaDBConnectionStringBuilder();
        public override DbDataAdapter CreateDataAdapter() => new VistaDBDataAdapter();
    }
}
