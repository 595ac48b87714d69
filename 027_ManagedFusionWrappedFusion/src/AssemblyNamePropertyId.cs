/*
 * Property ids numbered implicitly from 0 in declaration order, so PublicKey is 0, Name 3 and Mvid
 * 19; MaxParams is 20, the count of ids before it.
 */
namespace ManagedFusion.WrappedFusion
{
    internal enum AssemblyNamePropertyId
    {
        PublicKey               =   0,
        PublicKeyToken,
        HashValue,
        Name,
        MajorVersion,
        MinorVersion,
        BuildNumber,
        RevisionNumber,
        Culture,
        ProcessorIdArray,
        OSInfoArray,
        HashAlgId,
        Alias,
        CodebaseUrl,
        CodebaseLastModified,
        NullPublicKey,
        NullPublicKeyToken,
        Custom,
        NullCustom,
        Mvid,
        MaxParams
    }
}
