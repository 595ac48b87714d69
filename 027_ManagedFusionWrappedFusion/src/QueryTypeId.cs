/*
 * Query type values taken by IAssemblyCache.QueryAssemblyInfo: none, validate, size.
 */
namespace ManagedFusion.WrappedFusion
{
    internal enum QueryTypeId
    {
        None        =   0,
        Validate    =   1,
        Size        =   2,
    }
}
