/*
 * Declares the COM interface for one pending cache item: streams are created on it, then it is
 * committed or aborted.
 */
using System;
using System.Runtime.InteropServices;

namespace ManagedFusion.WrappedFusion
{
    [ComImport]
    [Guid("9E3AAEB4-D1CD-11D2-BAB9-00C04F8ECEAE")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    internal interface IAssemblyCacheItem
    {
        void CreateStream(UInt32 dwFlags, [MarshalAs(UnmanagedType.LPWStr)] string pszStreamName,
            UInt32 dwFormat, UInt32 dwFormatFlags, out System.Runtime.InteropServices.ComTypes.IStream ppIStream,
            ref Int64 puliMaxSize);

        /// <summary>
        /// Not PreserveSig: a failing HRESULT throws, and the disposition comes back as Int64.
        /// </summary>
        void Commit(UInt32 dwFlags, out Int64 pulDisposition);

        void AbortItem();
    }
}
