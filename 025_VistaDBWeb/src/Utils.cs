/*
 * Shared helpers for the VistaDB ASP.NET providers. One DDA engine connection is opened once in
 * the static constructor, and a process-wide cache holds the first connection string resolved by
 * name. The parameter checks trim their input in place, and a converter turns SQL LIKE-style
 * patterns (%, _, single-character brackets) into anchored regular expressions. Providers such as
 * the role provider resolve their connection builder through GetConnectionString during
 * initialization, then pass it to GetDatabaseInstance, which opens databases through the shared
 * DDA connection. Event-log writing, default application naming, salt generation and rounding to
 * seconds are independent helpers.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Diagnostics;
using System.Security.Cryptography;
using System.Configuration.Provider;
using System.Data;
using System.Web.Configuration;
using System.Web.Hosting;
using VistaDB.DDA;
using VistaDB.Provider;
using System.Web;

namespace VistaDB.Web
{
    internal static class Utils
    {
        public const int PASSWORD_SIZE = 14;

        /// <summary>
        /// WriteToEventLog reads the source and log name at each call; these fields are public and
        /// writable, so a change affects every later entry.
        /// </summary>
        public static string eventSource = "VistaDB.Web";
        public static string eventLog = "Application";
        public static string exceptionMessage = "An exception occurred. Please check the Event Log.";

        /// <summary>
        /// Opened once by the static constructor and shared by every GetDatabaseInstance call for
        /// the life of the process.
        /// </summary>
        public static readonly IVistaDBDDA ddaConnection;

        #region constructor

        static Utils()
        {
            ddaConnection = VistaDB.DDA.VistaDBEngine.Connections.OpenDDA();
        }

        #endregion

        #region connection assignment

        /// <summary>
        /// Name and builder of the cached connection string, set by SetConnectionString; both are
        /// static, so every provider in the process shares them.
        /// </summary>
        static string _lastConnName = null;
        static VistaDBConnectionStringBuilder _lastConn = null;

        public static bool HasConnection
        {
            get { return _lastConn != null; }
        }

        public static void SetConnectionString(string connectionStringName, VistaDBConnectionStringBuilder builder)
        {
            _lastConnName = connectionStringName;
            // Rebuilt from the connection string so that later changes to the caller's builder do
            // not reach the cache; an empty password is then stored as null.
            _lastConn = new VistaDBConnectionStringBuilder(builder.ConnectionString);

            if (string.IsNullOrEmpty(_lastConn.Password))
                _lastConn.Password = null;
        }

        /// <summary>
        /// Returns a new copy of the cached builder when the name matches the cached one or is
        /// empty; otherwise reads the named entry from web configuration. The first name resolved
        /// here is cached, so a provider configured with "A", followed by a call with no name, also
        /// gets "A". That first caller receives the builder parsed below, while later callers get
        /// copies of the cached one.
        /// </summary>
        public static VistaDBConnectionStringBuilder GetConnectionString(string connectionStringName)
        {
            if (!string.IsNullOrEmpty(_lastConnName))
            {
                if (_lastConnName.Equals(connectionStringName) || string.IsNullOrEmpty(connectionStringName))
                    return new VistaDBConnectionStringBuilder(_lastConn.ConnectionString);
            }

            if (string.IsNullOrEmpty(connectionStringName))
                throw new ProviderException("Connection name not specified");

            string cs = WebConfigurationManager.ConnectionStrings[connectionStringName].ConnectionString;
            if (string.IsNullOrEmpty(cs))
                throw new ProviderException("Connection string not found");

            VistaDBConnectionStringBuilder builder = new VistaDBConnectionStringBuilder(cs);

            // Only the first name is cached; later names are parsed again on every call and never
            // replace it.
            if (string.IsNullOrEmpty(_lastConnName))
                SetConnectionString(connectionStringName, builder);

            return builder;
        }

        #endregion

        #region log

        /// <summary>
        /// Writes one entry made of the fixed message, the action text and the full exception text
        /// (including its stack trace), separated by blank lines.
        /// </summary>
        public static void WriteToEventLog(Exception e, string action)
        {
            EventLog log = new EventLog();

            log.Source = eventSource;
            log.Log = eventLog;

            string message = exceptionMessage + "\n\n";
            message += "Action: " + action + "\n\n";
            message += "Exception: " + e.ToString();

            log.WriteEntry(message);
        }

        #endregion

        #region app name

        /// <summary>
        /// Uses the hosted application's virtual path. Outside hosting it falls back to the process
        /// main module name cut at its first dot, so "Tool.Host.exe" becomes "Tool". An empty
        /// result or any exception gives "/".
        /// </summary>
        public static string GetDefaultAppName()
        {
            try
            {
                string appName = HostingEnvironment.ApplicationVirtualPath;
                if (string.IsNullOrEmpty(appName))
                {
                    appName = Process.GetCurrentProcess().MainModule.ModuleName;

                    int dotIndex = appName.IndexOf('.');
                    if (dotIndex != -1)
                        appName = appName.Remove(dotIndex);
                }

                if (string.IsNullOrEmpty(appName))
                    return "/";

                return appName;
            }
            catch
            {
                return "/";
            }
        }

        #endregion

        public static DateTime RoundToSeconds(DateTime dt)
        {
            // Drops milliseconds and smaller ticks, so 10:15:30.999 becomes 10:15:30; the result's
            // Kind is Unspecified because this constructor takes no kind.
            return new DateTime(dt.Year, dt.Month, dt.Day, dt.Hour, dt.Minute, dt.Second);
        }

        public static string GenerateSalt()
        {
            // 16 random bytes encode to a 24-character Base64 string ending in "==" padding.
            byte[] numArray1 = new byte[16];

            new RNGCryptoServiceProvider().GetBytes(numArray1);

            return Convert.ToBase64String(numArray1);
        }

        /// <summary>
        /// Trims the caller's string in place before checking, so emptiness and length exclude
        /// surrounding spaces: "  admin  " with maxSize 5 becomes "admin" and passes. Null passes
        /// unless checkForNull is set, and a maxSize of zero or less disables the length check.
        /// Each failed rule throws.
        /// </summary>
        public static void CheckParameter(ref string param, bool checkForNull, bool checkIfEmpty, bool checkForCommas, int maxSize, string paramName)
        {
            if (param == null)
            {
                if (checkForNull)
                    throw new ArgumentNullException(paramName);
            }
            else
            {
                param = param.Trim();
                if (checkIfEmpty && param.Length < 1)
                    throw new ArgumentException("Parameter can not be empty");

                if (maxSize > 0 && param.Length > maxSize)
                    throw new ArgumentException("Parameter too long");

                if (checkForCommas && param.Contains(","))
                    throw new ArgumentException("Parameter can not contain comma");
            }
        }

        /// <summary>
        /// Same rules and in-place trimming as CheckParameter, but failure is reported as false
        /// instead of thrown; null returns true only when checkForNull is false.
        /// </summary>
        public static bool ValidateParameter(ref string param, bool checkForNull, bool checkIfEmpty, bool checkForCommas, int maxSize)
        {
            if (param == null)
                return !checkForNull;

            param = param.Trim();

            if (checkIfEmpty && param.Length < 1)
                return false;

            if (maxSize > 0 && param.Length > maxSize)
                return false;

            if (checkForCommas && param.Contains(","))
                return false;

            return true;
        }

        /// <summary>
        /// An empty password is passed as null, and IsolatedStorage selects the isolated-storage
        /// open call; callers in the role provider dispose the returned database with using.
        /// </summary>
        public static IVistaDBDatabase GetDatabaseInstance(VistaDBConnectionStringBuilder connection)
        {
            string pwd = null;

            if (!string.IsNullOrEmpty(connection.Password))
                pwd = connection.Password;

            if (!connection.IsolatedStorage)
                return ddaConnection.OpenDatabase(connection.DataSource, connection.OpenMode, pwd);

            return ddaConnection.OpenIsolatedDatabase(connection.DataSource, connection.OpenMode, pwd);
        }

        public static System.Text.RegularExpressions.Regex BuildRegExFromMatch(string textToMatch)
        {
            return BuildRegExFromMatch(textToMatch, false);
        }

        /// <summary>
        /// Converts a LIKE-style pattern: % becomes a lazy .*?, _ becomes ., a bracket holding one
        /// character such as [a] is copied through as a regex class, and other text is escaped. The
        /// result is anchored with ^ unless the pattern starts with %, and with $ unless it ends
        /// with %. For example, "ab%c_" gives "^ab.*?c.$" and "%abc%" gives "abc".
        /// </summary>
        public static System.Text.RegularExpressions.Regex BuildRegExFromMatch(string textToMatch, bool ignoreCase)
        {
            string strRegex = "^";
            bool addAtEnd = true;
            // Group 1 captures a % or _ wildcard; group 2 captures a bracket expression with
            // exactly one character inside.
            System.Text.RegularExpressions.Regex regexSpecialKeys = new System.Text.RegularExpressions.Regex("([%_])|(\\[[^\\]]\\])");

            if (textToMatch.StartsWith("%"))
            {
                strRegex = string.Empty;
                // Wildcards at the edges are trimmed after the anchors are decided, so "%x" yields
                // "x$".
                textToMatch = textToMatch.TrimStart(new char[] { '%', '_' });
            }
            if (textToMatch.EndsWith("%"))
            {
                addAtEnd = false;
                textToMatch = textToMatch.TrimEnd(new char[] { '%', '_' });
            }
            if (regexSpecialKeys.IsMatch(textToMatch))
            {
                int startIndex = 0;
                foreach (System.Text.RegularExpressions.Match match in regexSpecialKeys.Matches(textToMatch))
                {
                    if (match.Index > startIndex)
                    {
                        // Escapes the literal run between the previous match and this one.
                        strRegex = strRegex + System.Text.RegularExpressions.Regex.Escape(textToMatch.Substring(startIndex, match.Index - startIndex));
                    }
                    if (match.Groups[2].Length > 0)
                    {
                        strRegex = strRegex + match.Groups[2].Value;
                    }
                    else
                    {
                        switch (match.Groups[1].Value)
                        {
                            case "_":
                                strRegex = strRegex + ".";
                                break;

                            case "%":
                                strRegex = strRegex + ".*?";
                                break;
                        }
                    }
                    startIndex = match.Index + match.Length;
                }
                // Escapes any literal text after the last wildcard.
                if (startIndex < textToMatch.Length)
                {
                    strRegex = strRegex + System.Text.RegularExpressions.Regex.Escape(textToMatch.Substring(startIndex));
                }
            }
            else
            {
                strRegex = strRegex + System.Text.RegularExpressions.Regex.Escape(textToMatch);
            }

            System.Text.RegularExpressions.RegexOptions options = System.Text.RegularExpressions.RegexOptions.None;

            if (ignoreCase)
                options |= System.Text.RegularExpressions.RegexOptions.IgnoreCase;

            if (addAtEnd)
                strRegex = strRegex + "$";

            return new System.Text.RegularExpressions.Regex(strRegex, options);
        }
    }
}
