/*
 * Two numbered creation options: parse a display name, or set default values.
 */
namespace ManagedFusion.WrappedFusion
{
    internal enum CreateDisposition
    {
        ParseDisplayName    =   1,
        SetDefaultValues    =   2
    }
}
