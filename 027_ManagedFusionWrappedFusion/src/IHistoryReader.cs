/*
 * Declares a COM interface, internal by default since it has no modifier, for reading history
 * records of an application: its file path, name and executable path, its activation dates, and
 * the assemblies of each activation. The string getters are PreserveSig and fill a StringBuilder
 * whose size goes in and out through pdwSize. The count and lookup methods throw on a failing
 * HRESULT.
 */
using System;
using System.Text;
using System.Runtime.InteropServices;

namespace ManagedFusion.WrappedFusion
{
    [ComImport]
    [Guid("1D23DF4D-A1E2-4B8B-93D6-6EA3DC285A54")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    interface IHistoryReader
    {
        [PreserveSig]
        Int32 GetFilePath([Out] [MarshalAs(UnmanagedType.LPWStr)] StringBuilder wzFilePath, ref UInt32 pdwSize);

        [PreserveSig]
        Int32 GetApplicationName([Out] [MarshalAs(UnmanagedType.LPWStr)] StringBuilder wzAppName, ref UInt32 pdwSize);

        [PreserveSig]
        Int32 GetEXEModulePath([Out] [MarshalAs(UnmanagedType.LPWStr)] StringBuilder wzExePath, ref UInt32 pdwSize);

        /// <summary>
        /// An index below this count is what GetActivationDate takes.
        /// </summary>
        void GetNumActivations(out UInt32 pdwNumActivations);

        void GetActivationDate(UInt32 dwIdx, out System.Runtime.InteropServices.ComTypes.FILETIME pftDate);

        [PreserveSig]
        Int32 GetRunTimeVersion(ref System.Runtime.InteropServices.ComTypes.FILETIME pftActivationDate, [Out] [MarshalAs(UnmanagedType.LPWStr)] StringBuilder wzRunTimeVersion, ref UInt32 pdwSize);

        /// <summary>
        /// Keyed by an activation date, the FILETIME type GetActivationDate yields.
        /// </summary>
        void GetNumAssemblies(ref System.Runtime.InteropServices.ComTypes.FILETIME pftActivationDate, out UInt32 pdwNumAsms);

        /// <summary>
        /// The history assembly comes back as a plain IUnknown object.
        /// </summary>
        void GetHistoryAssembly(ref System.Runtime.InteropServices.ComTypes.FILETIME pftActivationDate, UInt32 dwIdx, [MarshalAs(UnmanagedType.IUnknown)] out object ppHistAsm);
    }
}
