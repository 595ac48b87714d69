using System;
using System.Runtime.InteropServices;

namespace ManagedFusion.WrappedFusion
{
    [StructLayout(LayoutKind.Sequential)]
    internal struct AssemblyInfo
    {
        public UInt32 cbAssemblyInfo;
        public AssemblyInfoFlags dwAssemblyFlags;
        public UInt64 uliAssemblySizeInKB;
        [MarshalAs(UnmanagedType.LPWStr)]
        public string pszCurrentAssemblyPathBuf;
        public UInt32 cchBuf;
    }
}
