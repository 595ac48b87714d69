using System;

namespace ManagedFusion.WrappedFusion
{
    [Flags]
    public enum DisplayNameFlags
    {
        // Summary:
        //     {Name, Version, Culture, PublicKeyToken}(i.e. everything except public key).
        All = 0,
        //
        // Summary:
        //     Show Version.
        Version = 0x1,
        //
        // Summary:
        //     Show Culture.
        Culture = 0x2,
        //
        // Summary:
        //     Show Public Key Token.
        PublicKeyToken = 0x4,
        //
        // Summary:
        //     PublicKey, default is PublicKeyToken.
        PublicKey = 0x8,
        //
        // Summary:
        //     Always display custom.
        Custom = 0x10,
        //
        // Summary:
        //     Show Processor Architecture.
        ProcessArchitecture = 0x20,
        //
        // Summary:
        //     Show Language Id.
        LanguageId = 0x40,
    }
}
