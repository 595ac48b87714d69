/*
 * Outcomes of an uninstall, numbered explicitly from 0 for Unknown to 6; fixed values keep each
 * number's meaning if members are reordered.
 */
namespace ManagedFusion.WrappedFusion
{
    internal enum UninstallDisposition
    {
        Unknown                 =   0,
        Uninstalled             =   1,
        StillInUse              =   2,
        AlreadyUninstalled      =   3,
        DeletePending           =   4,
        HasInstallReferences    =   5,
        ReferenceNotFound       =   6
    }
}
