/*
 * Assembly info flag values; Installed and PayloadResident occupy separate bits.
 */
namespace ManagedFusion.WrappedFusion
{
    internal enum AssemblyInfoFlags
    {
        None                =   0,
        Installed           =   1,
        PayloadResident     =   2
    }
}
