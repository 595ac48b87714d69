/*
 * Three install modes whose values are set explicitly to 0, 1 and 2.
 */
namespace ManagedFusion.WrappedFusion
{
    internal enum InstallBehaviour
    {
        Default         =   0,
        Refresh         =   1,
        ForceRefresh    =   2
    }
}
