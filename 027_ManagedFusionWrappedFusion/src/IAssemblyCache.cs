/*
 * Declares the COM interface for a cache that installs, uninstalls and queries assemblies by name
 * and creates cache items. Every method is PreserveSig, so each returns its HRESULT as an Int32
 * that callers must check, since no exception is raised. The IAssemblyCacheItem that
 * CreateAssemblyCacheItem returns is declared separately.
 */
using System;
using System.Runtime.InteropServices;

namespace ManagedFusion.WrappedFusion
{
    /// <summary>
    /// Methods must stay in vtable order; reordering or inserting one makes calls land on the wrong
    /// slot.
    /// </summary>
    [ComImport]
    [Guid("e707dcde-d1cd-11d2-bab9-00c04f8eceae")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    internal interface IAssemblyCache
    {
        /// <summary>
        /// The disposition comes back marshalled as a 4-byte unsigned value.
        /// </summary>
        [PreserveSig]
        Int32 UninstallAssembly(UInt32 dwFlags, [MarshalAs(UnmanagedType.LPWStr)] string pszAssemblyName, IntPtr pRefData, [MarshalAs(UnmanagedType.U4)] out UninstallDisposition pulDisposition);

        [PreserveSig]
        Int32 QueryAssemblyInfo(QueryTypeId queryResultType, [MarshalAs(UnmanagedType.LPWStr)]string pszAssemblyName, ref AssemblyInfo pAsmInfo);

        [PreserveSig]
        Int32 CreateAssemblyCacheItem(UInt32 dwFlags, IntPtr pvReserved, out IAssemblyCacheItem ppAsmItem, [MarshalAs(UnmanagedType.LPWStr)] string pszAssemblyName);

        /// <summary>
        /// The scavenger is returned as a plain IUnknown object, as no interface is declared for it
        /// here.
        /// </summary>
        [PreserveSig]
        Int32 CreateAssemblyScavenger([MarshalAs(UnmanagedType.IUnknown)] out object ppAsmScavenger);

        [PreserveSig]
        Int32 InstallAssembly(InstallBehaviour dwFlags, [MarshalAs(UnmanagedType.LPWStr)] string pszManifestFilePath, IntPtr pRefData);

    }
}
