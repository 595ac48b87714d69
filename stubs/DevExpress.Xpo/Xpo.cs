// Stand-in written from the project's callers (022 Events.aspx.cs, the MCData classes, the
// XpoDataSource controls of 022/023): sessions, persistent objects and collections of them.
// Saving and loading need the mapping onto the site's database, which this stand-in does not
// have yet: until then a load or a commit with pending work throws NotSupportedException.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Web.Compilation;
using System.Web.UI;
using System.Web.UI.WebControls;
using DevExpress.Data.Filtering;

namespace DevExpress.Xpo
{
    public class Session : IDisposable
    {
        readonly List<object> toSave = new List<object>();
        readonly List<object> toDelete = new List<object>();

        public void Save(object theObject)
        {
            if (!toSave.Contains(theObject)) toSave.Add(theObject);
        }

        public void Delete(object theObject)
        {
            toSave.Remove(theObject);
            if (!toDelete.Contains(theObject)) toDelete.Add(theObject);
        }

        public virtual void CommitTransaction()
        {
            if (toSave.Count + toDelete.Count > 0) throw NoDataLayer();
        }

        internal IList<object> GetObjects(Type type, CriteriaOperator criteria)
        {
            throw NoDataLayer();
        }

        static NotSupportedException NoDataLayer() =>
            new NotSupportedException("No data layer is mapped onto the site's database yet.");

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

    [ParseChildren(true), PersistChildren(false)]
    public class XpoDataSource : DataSourceControl
    {
        readonly ParameterCollection criteriaParameters = new ParameterCollection();
        XpoDataSourceView view;

        public string TypeName { get; set; }
        public string Criteria { get; set; }
        public string DefaultSorting { get; set; }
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
                Type type = BuildManager.GetType(owner.TypeName, true);
                return (owner.Session ?? new Session()).GetObjects(type, null);
            }
        }
    }
}
