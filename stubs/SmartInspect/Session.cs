// Stand-in for the logging library's Session: each call appends one line (time, level, text) to a log file.
using System;
using System.IO;

namespace Gurock.SmartInspect
{
    public class Session
    {
        private readonly object writing = new object();
        /// <summary>
        /// Lines go straight to this file, unlike SmartInspect, whose Session belongs to a
        /// SmartInspect object and logs through that object's configured connections.
        /// </summary>
        private readonly string fileName;

        /// <param name="fileName">The log file the lines are appended to.</param>
        public Session(string fileName)
        {
            this.fileName = fileName;
        }

        public void LogMessage(string title, params object[] args)
        {
            Write("Message", Format(title, args));
        }

        public void LogWarning(string title)
        {
            Write("Warning", title);
        }

        public void LogError(string title, params object[] args)
        {
            Write("Error", Format(title, args));
        }

        public void LogException(string title, Exception ex)
        {
            Write("Error", String.Format("{0} {1}: {2}", title, ex.GetType().FullName, ex.Message));
        }

        private static string Format(string title, object[] args)
        {
            return args == null || args.Length == 0 ? title : String.Format(title, args);
        }

        private void Write(string level, string text)
        {
            lock (writing)
            {
                File.AppendAllText(fileName, String.Format("{0:yyyy-MM-dd HH:mm:ss.fff} [{1}] {2}{3}", DateTime.Now, level, text, Environment.NewLine));
            }
        }
    }
}
