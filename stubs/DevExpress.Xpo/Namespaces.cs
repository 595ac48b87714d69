// Stand-in written from the project's callers: the site's files import these namespaces
// (using lines only, nothing from them is called), so each holds just this marker.
namespace DevExpress.Xpo.DB.Exceptions { internal static class NamespaceMarker { } }
namespace DevExpress.Xpo.DB.Helpers { internal static class NamespaceMarker { } }
namespace DevExpress.Xpo.Metadata { internal static class NamespaceMarker { } }
namespace DevExpress.Xpo.Logger.Transport { internal static class NamespaceMarker { } }
namespace DevExpress.Data.Linq.Helpers { internal static class NamespaceMarker { } }
