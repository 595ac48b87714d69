// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Data {
    public enum ColumnSortOrder { Ascending, Descending }
}
