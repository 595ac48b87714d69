/*
 * Reads the program's three folder settings, turning each into an absolute path, chooses a log
 * file and creates the logging Session, then runs MainForm on the STA thread. The static fields
 * are set before the form starts.
 */
using System;
using System.Configuration;
using System.IO;
using System.Windows.Forms;
using Gurock.SmartInspect;

namespace NorvaVo
{
    /// <summary>
    /// Starts the maintenance window; the program's folders come from the appSettings of App.config.
    /// </summary>
    public static class Program
    {
        public static Session siLogger;
        public static string RegAppDirectory;
        public static string RegDataDirectory;
        public static string RegLocalDataDirectory;

        [STAThread]
        static void Main()
        {
            // Path.GetFullPath resolves a relative setting against the current working directory
            // and throws if the key is missing.
            RegAppDirectory = Path.GetFullPath(ConfigurationManager.AppSettings["RegAppDirectory"]);
            RegDataDirectory = Path.GetFullPath(ConfigurationManager.AppSettings["RegDataDirectory"]);
            RegLocalDataDirectory = Path.GetFullPath(ConfigurationManager.AppSettings["RegLocalDataDirectory"]);
            string logFile = ConfigurationManager.AppSettings["LogFile"];
            // An empty or missing LogFile setting falls back to NorvaVo.log in the data folder.
            siLogger = new Session(String.IsNullOrEmpty(logFile) ? Path.Combine(RegDataDirectory, "NorvaVo.log") : logFile);

            Application.Run(new MainForm());
        }
    }
}
