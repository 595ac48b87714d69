/*
 * Bit flags choosing which parts of an assembly name a comparison checks; All joins the eight part
 * bits into 0xFF, and Default is a separate bit outside All.
 */
using System;

namespace ManagedFusion.WrappedFusion
{
    [Flags]
    internal enum AssemblyCompareFlags
    {
        Name            =   0x1,
        MajorVersion    =   0x2,
        MinorVersion    =   0x4,
        BuildNumber     =   0x8,
        RevisionNumber  =   0x10,
        PublicKeyToken  =   0x20,
        Culture         =   0x40,
        Custom          =   0x80,
        All             =   Name | MajorVersion | MinorVersion | BuildNumber | RevisionNumber | PublicKeyToken | Culture | Custom,
        Default         =   0x100
    }
}
