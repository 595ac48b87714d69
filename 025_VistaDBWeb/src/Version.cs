/*
 * Exposes this library's build number and its parts as compile-time string constants.
 */
namespace VistaDB.Web
{
    public sealed class Version
    {
        public const string BuildString = "3.5.1.84";
        public const string MajorVersion = "3";
        public const string MajorBuildVersion = "5";
        public const string MinorBuildVersion = "84";
        public const string ReleaseMode = "1";
        public const string Edition = "";
    }
}
