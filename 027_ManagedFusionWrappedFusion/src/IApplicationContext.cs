/*
 * Declares a COM interface, found by its GUID and based on IUnknown, for attaching a name object
 * to a context and reading or writing named values on it.
 */
using System;
using System.Runtime.InteropServices;

namespace ManagedFusion.WrappedFusion
{
    /// <summary>
    /// Methods lack PreserveSig, so a failing HRESULT surfaces as an exception, not a return code.
    /// </summary>
    [ComImport]
    [Guid("7C23FF90-33AF-11D3-95DA-00A024A85B51")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    internal interface IApplicationContext
    {
        void SetContextNameObject(IAssemblyName pName);

        void GetContextNameObject(out IAssemblyName ppName);

        void Set([MarshalAs(UnmanagedType.LPWStr)] string szName, Int32 pvValue, UInt32 cbValue, UInt32 dwFlags);

        /// <summary>
        /// pcbValue is passed by ref so the callee can both read and update the size.
        /// </summary>
        void Get([MarshalAs(UnmanagedType.LPWStr)] string szName, out Int32 pvValue, ref UInt32 pcbValue, UInt32 dwFlags);

        void GetDynamicDirectory(out Int32 wzDynamicDir, ref UInt32 pdwSize);
    }
}
