// Stand-in for the licensed zip component. Its runtime licence is checked when a zip job starts, and no key passes
// that check: Compress and Extract are refused with IPWorksZipException. No zip engine stands behind it.
using System;
using System.Collections.Generic;

namespace nsoftware.IPWorksZip
{
    public class IPWorksZipException : Exception
    {
        public IPWorksZipException(int code, string message) : base(message)
        {
            Code = code;
        }

        public int Code { get; }
    }

    public class ZipProgressEventArgs : EventArgs
    {
        public int PercentProcessed { get; set; }
    }

    public class ZipEndFileEventArgs : EventArgs
    {
    }

    public class Zip : IDisposable
    {
        /// <summary>The error code of a zip job refused for want of a valid runtime licence.</summary>
        public const int LicenseRefused = 1;

        public delegate void OnProgressHandler(object sender, ZipProgressEventArgs e);

        public delegate void OnEndFileHandler(object sender, ZipEndFileEventArgs e);

        public event OnProgressHandler OnProgress;

        public event OnEndFileHandler OnEndFile;

        public string RuntimeLicense { get; set; }
        public string ArchiveFile { get; set; }
        public string ExtractToPath { get; set; }
        public bool RecurseSubdirectories { get; set; }

        /// <summary>The files (or patterns) the next Compress takes.</summary>
        public List<string> Files { get; } = new List<string>();

        public void IncludeFiles(string files)
        {
            Files.Add(files);
        }

        public void Compress()
        {
            CheckLicense();
        }

        public void Extract(string filenames)
        {
            CheckLicense();
        }

        public void Dispose() { }

        private void CheckLicense()
        {
            throw new IPWorksZipException(LicenseRefused, String.Format("The runtime license is not valid; the zip job on [{0}] is refused.", ArchiveFile));
        }
    }
}
