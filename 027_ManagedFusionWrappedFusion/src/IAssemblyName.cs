/*
 * Declares the COM interface for an assembly name object, read and set through properties,
 * rendered as a display name, compared, cloned and bound. All members are PreserveSig and return
 * their HRESULT as an Int32.
 */
using System;
using System.Text;
using System.Runtime.InteropServices;

namespace ManagedFusion.WrappedFusion
{
    [ComImport]
    [Guid("CD193BC0-B4BC-11d2-9833-00C04FC31D2E")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    internal interface IAssemblyName
    {
        /// <summary>
        /// Property values travel as a raw IntPtr buffer plus a byte count, so the caller owns and
        /// sizes that memory.
        /// </summary>
        [PreserveSig]
        Int32 SetProperty(AssemblyNamePropertyId PropertyId, IntPtr pvProperty, UInt32 cbProperty);

        /// <summary>
        /// pcbProperty is ref so the callee can read the buffer size and write back a length.
        /// </summary>
        [PreserveSig]
        Int32 GetProperty(AssemblyNamePropertyId PropertyId, IntPtr pvProperty, ref UInt32 pcbProperty);

        [PreserveSig]
        Int32 Finalize();

        /// <summary>
        /// The StringBuilder receives the text; pccDisplayName carries the buffer length in and a
        /// length back out.
        /// </summary>
        [PreserveSig]
        Int32 GetDisplayName([Out] [MarshalAs(UnmanagedType.LPWStr)] StringBuilder szDisplayName, ref UInt32 pccDisplayName, DisplayNameFlags dwDisplayFlags);

        [PreserveSig]
        Int32 BindToObject(ref Guid refIID, [MarshalAs(UnmanagedType.IUnknown)] object pUnkSink, [MarshalAs(UnmanagedType.IUnknown)] object pUnkContext, [MarshalAs(UnmanagedType.LPWStr)] string szCodeBase, Int64 llFlags, IntPtr pvReserved, UInt32 cbReserved, out IntPtr ppv);

        [PreserveSig]
        Int32 GetName(ref UInt32 lpcwBuffer, [Out] [MarshalAs(UnmanagedType.LPWStr)] StringBuilder pwzName);

        [PreserveSig]
        Int32 GetVersion(out UInt32 pdwVersionHi, out UInt32 pdwVersionLow);

        /// <summary>
        /// The result is an HRESULT, so equality must be read from the returned code.
        /// </summary>
        [PreserveSig]
        Int32 IsEqual(IAssemblyName pName, AssemblyCompareFlags dwCmpFlags);

        [PreserveSig]
        Int32 Clone(out IAssemblyName pName);
    }
}
