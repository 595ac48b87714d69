// Stand-in written from the project's callers (022 Events.aspx.cs, the MCData classes, the
// XpoDataSource controls of 022/023): sessions, persistent objects and collections of them.
// A persistent class maps to the table of its name (or the one its Persistent attribute names), each public
// read-write property (not marked NonPersistent) to the column of its name, and its ID property to the key the
// database assigns.
// The SQL goes through the ADO.NET provider that XpoDefault.ConnectionString names, every value a parameter.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data.Common;
using System.Linq;
using System.Reflection;
using System.Web.Compilation;
using System.Web.UI;
using System.Web.UI.WebControls;
using DevExpress.Data.Filtering;

namespace DevExpress.Xpo
{
    // The database every session works on: the provider's connection string with an XpoProvider entry
    // that names the provider (its invariant name, as in DbProviderFactories).
    public static class XpoDefault
    {
        public static string ConnectionString { get; set; }

        internal static DbConnection Connect()
        {
            if (ConnectionString == null) throw new InvalidOperationException("XpoDefault.ConnectionString is not set.");
            var settings = new DbConnectionStringBuilder { ConnectionString = ConnectionString };
            // XpoProvider is read here as an ADO.NET invariant name for DbProviderFactories,
            // whereas the library reads it as its own provider key, such as MSSqlServer.
            string provider = (string)settings["XpoProvider"];
            settings.Remove("XpoProvider");
            DbConnection connection = DbProviderFactories.GetFactory(provider).CreateConnection();
            connection.ConnectionString = settings.ConnectionString;
            connection.Open();
            return connection;
        }
    }

    [AttributeUsage(AttributeTargets.Property)]
    public sealed class NonPersistentAttribute : Attribute { }

    [AttributeUsage(AttributeTargets.Class)]
    public sealed class PersistentAttribute : Attribute
    {
        public PersistentAttribute(string mapTo) { MapTo = mapTo; }
        public string MapTo { get; }
    }

    public class Session : IDisposable
    {
        readonly List<XPBaseObject> toSave = new List<XPBaseObject>();
        readonly List<XPBaseObject> toDelete = new List<XPBaseObject>();

        /// <summary>
        /// Save only queues the object until CommitTransaction runs, unlike the library's plain
        /// Session, which writes it at once outside a transaction; there only UnitOfWork holds
        /// changes until a commit.
        /// </summary>
        public void Save(object theObject)
        {
            var persistent = (XPBaseObject)theObject;
            if (!toSave.Contains(persistent)) toSave.Add(persistent);
        }

        public void Delete(object theObject)
        {
            var persistent = (XPBaseObject)theObject;
            toSave.Remove(persistent);
            if (!toDelete.Contains(persistent)) toDelete.Add(persistent);
        }

        // Writes the saved and deleted objects in one database transaction.
        public virtual void CommitTransaction()
        {
            if (toSave.Count + toDelete.Count == 0) return;
            using (DbConnection connection = XpoDefault.Connect())
            using (DbTransaction transaction = connection.BeginTransaction())
            {
                // Deleted objects have their rows removed with DELETE, and deleted objects that
                // were never loaded are skipped, whereas the library's XPObject by default only
                // marks a deleted row instead of removing it.
                foreach (XPBaseObject o in toDelete.Where(o => o.IsLoaded))
                    Execute(connection, transaction, "DELETE FROM [" + Table(o.GetType()) + "] WHERE [" + Key(o).Name + "] = @p0", new List<object> { Key(o).GetValue(o) });
                foreach (XPBaseObject o in toSave)
                {
                    var values = new List<object>();
                    var columns = Columns(o.GetType()).Where(p => p != Key(o)).ToList();
                    foreach (PropertyInfo column in columns) values.Add(column.GetValue(o));
                    string table = "[" + Table(o.GetType()) + "]";
                    if (o.IsLoaded)
                    {
                        values.Add(Key(o).GetValue(o));
                        Execute(connection, transaction, "UPDATE " + table + " SET " +
                            string.Join(", ", columns.Select((c, i) => "[" + c.Name + "] = @p" + i)) + " WHERE [" + Key(o).Name + "] = @p" + columns.Count, values);
                    }
                    else
                    {
                        Execute(connection, transaction, "INSERT INTO " + table + " (" + string.Join(", ", columns.Select(c => "[" + c.Name + "]")) +
                            ") VALUES (" + string.Join(", ", columns.Select((c, i) => "@p" + i)) + ")", values);
                        o.IsLoaded = true;
                    }
                }
                transaction.Commit();
            }
            toSave.Clear();
            toDelete.Clear();
        }

        static string Table(Type type) => type.GetCustomAttribute<PersistentAttribute>()?.MapTo ?? type.Name;

        /// <summary>
        /// The key here is the property named ID, whereas the library takes the property marked
        /// with its Key attribute, or Oid on XPObject.
        /// </summary>
        static PropertyInfo Key(XPBaseObject o) =>
            o.GetType().GetProperty("ID") ?? throw new InvalidOperationException(o.GetType().Name + " has no ID key.");

        static void Execute(DbConnection connection, DbTransaction transaction, string sql, List<object> values)
        {
            using (DbCommand command = Command(connection, sql, values))
            {
                command.Transaction = transaction;
                command.ExecuteNonQuery();
            }
        }

        static DbCommand Command(DbConnection connection, string sql, List<object> values)
        {
            DbCommand command = connection.CreateCommand();
            command.CommandText = sql;
            for (int i = 0; i < values.Count; i++)
            {
                DbParameter parameter = command.CreateParameter();
                parameter.ParameterName = "@p" + i;
                parameter.Value = values[i] ?? DBNull.Value;
                command.Parameters.Add(parameter);
            }
            return command;
        }

        // The persistent properties: public, readable and writable, declared below XPBaseObject.
        internal static IEnumerable<PropertyInfo> Columns(Type type) =>
            type.GetProperties(BindingFlags.Public | BindingFlags.Instance)
                .Where(p => p.CanRead && p.CanWrite && p.DeclaringType != typeof(XPBaseObject)
                            && !p.IsDefined(typeof(NonPersistentAttribute), true));

        // The objects of the type that meet the criteria, in the order the sorting names ("Title", "TranDate DESC").
        internal IList<object> GetObjects(Type type, CriteriaOperator criteria, string sorting = null)
        {
            var columns = Columns(type).ToList();
            var values = new List<object>();
            string sql = "SELECT " + string.Join(", ", columns.Select(c => "[" + c.Name + "]")) + " FROM [" + Table(type) + "]";
            if (!ReferenceEquals(criteria, null)) sql += " WHERE " + criteria.ToSql(values);
            if (!string.IsNullOrWhiteSpace(sorting))
                sql += " ORDER BY " + string.Join(", ", sorting.Split(',').Select(s => s.Trim().Split(' ')).Select(w =>
                    "[" + w[0] + "]" + (w.Length > 1 && w[1].Equals("DESC", StringComparison.OrdinalIgnoreCase) ? " DESC" : "")));
            var result = new List<object>();
            using (DbConnection connection = XpoDefault.Connect())
            using (DbCommand command = Command(connection, sql, values))
            using (DbDataReader reader = command.ExecuteReader())
                while (reader.Read())
                {
                    var o = (XPBaseObject)Activator.CreateInstance(type, this);
                    for (int i = 0; i < columns.Count; i++)
                        if (!reader.IsDBNull(i)) columns[i].SetValue(o, Read(reader.GetValue(i), columns[i].PropertyType));
                    o.IsLoaded = true;
                    result.Add(o);
                }
            return result;
        }

        static object Read(object value, Type type)
        {
            type = Nullable.GetUnderlyingType(type) ?? type;
            if (type.IsInstanceOfType(value)) return value;
            if (type == typeof(bool) && value is string) return value.Equals("1") || bool.Parse((string)value);
            return Convert.ChangeType(value, type, System.Globalization.CultureInfo.InvariantCulture);
        }

        public void Dispose() { }
    }

    public class UnitOfWork : Session
    {
    }

    public abstract class XPBaseObject
    {
        protected XPBaseObject(Session session)
        {
            Session = session;
        }

        public Session Session { get; }

        // Whether the object stands in the database (loaded from it or written to it).
        internal bool IsLoaded { get; set; }

        public void Save() => Session.Save(this);

        public void Delete() => Session.Delete(this);
    }

    public abstract class XPObject : XPBaseObject
    {
        protected XPObject(Session session) : base(session) { }
    }

    public class XPCollection<T> : IEnumerable<T>
    {
        List<T> loaded;
        CriteriaOperator criteria;

        public XPCollection(Session session) : this(session, null) { }

        public XPCollection(Session session, CriteriaOperator criteria)
        {
            Session = session;
            this.criteria = criteria;
        }

        public Session Session { get; }

        public CriteriaOperator Criteria
        {
            get { return criteria; }
            set { criteria = value; loaded = null; }
        }

        // Narrows the loaded objects without loading them again.
        public CriteriaOperator Filter { get; set; }

        List<T> Items
        {
            get
            {
                if (loaded == null) loaded = Session.GetObjects(typeof(T), criteria).Cast<T>().ToList();
                return ReferenceEquals(Filter, null) ? loaded : loaded.Where(o => Filter.Fit(o)).ToList();
            }
        }

        public int Count => Items.Count;

        public T this[int index] => Items[index];

        public IEnumerator<T> GetEnumerator() => Items.GetEnumerator();

        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    // Lists the objects of TypeName that meet Criteria, whose ? take the CriteriaParameters' values in turn.
    [ParseChildren(true), PersistChildren(false)]
    public class XpoDataSource : DataSourceControl
    {
        readonly ParameterCollection criteriaParameters = new ParameterCollection();
        XpoDataSourceView view;

        public string TypeName { get; set; }
        public string Criteria { get; set; }
        public string DefaultSorting { get; set; }
        /// <summary>
        /// ServerMode is held but never read: each select loads every matching object, unlike the
        /// library, whose server mode leaves paging and sorting to the database.
        /// </summary>
        public bool ServerMode { get; set; }
        public Session Session { get; set; }

        [PersistenceMode(PersistenceMode.InnerProperty)]
        public ParameterCollection CriteriaParameters => criteriaParameters;

        protected override DataSourceView GetView(string viewName) =>
            view ?? (view = new XpoDataSourceView(this, viewName));

        protected override ICollection GetViewNames() => new[] { "DefaultView" };

        class XpoDataSourceView : DataSourceView
        {
            readonly XpoDataSource owner;

            public XpoDataSourceView(XpoDataSource owner, string viewName) : base(owner, viewName)
            {
                this.owner = owner;
            }

            protected override IEnumerable ExecuteSelect(DataSourceSelectArguments arguments)
            {
                // The select arguments, such as paging and the sort expression, are not read here,
                // so only DefaultSorting orders the rows, unlike the library's data source, which
                // applies them.
                Type type = BuildManager.GetType(owner.TypeName, true);
                object[] values = owner.CriteriaParameters.GetValues(owner.Context, owner).Values.Cast<object>().ToArray();
                return (owner.Session ?? new Session()).GetObjects(type, CriteriaOperator.Parse(owner.Criteria, values), owner.DefaultSorting);
            }
        }
    }
}
