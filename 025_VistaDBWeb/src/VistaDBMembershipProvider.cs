/*
 * Stores ASP.NET membership data in a VistaDB database: it creates, validates, locks, unlocks,
 * pages through and deletes users, and changes, retrieves and resets their passwords and security
 * answers. Initialize must run first, because it fills the private settings fields from
 * configuration and resolves the connection settings that the data methods hand to
 * Utils.GetDatabaseInstance. Most public operations open their own database and look up the
 * application id from ApplicationName. They then read and write rows through the
 * AspNetApplications, AspNetUsers and AspNetMembership helpers and persist each changed row with
 * UpdateTableRow. Passwords and answers go through EncodePassword on the way in and
 * UnEncodePassword on the way out, and AspNetMembership receives both as delegates.
 */
using System;
using System.Web;
using System.Web.Security;
using System.Security.Cryptography;
using System.Collections.Specialized;
using System.Configuration.Provider;
using System.Security.Permissions;
using System.Diagnostics.CodeAnalysis;
using System.Text;

using VistaDB.DDA;
using VistaDB.Provider;
using VistaDB.Web.AspNetTables;

namespace VistaDB.Web
{
	/// <summary>
	/// VistaDBMembershipProvider
	/// </summary>
	[AspNetHostingPermission(SecurityAction.LinkDemand, Level = AspNetHostingPermissionLevel.Minimal), 
	    AspNetHostingPermission(SecurityAction.InheritanceDemand, Level = AspNetHostingPermissionLevel.Minimal)]

    public sealed class VistaDBMembershipProvider : MembershipProvider
    {
        #region Constants
        /// <summary>
        /// Name used by Initialize when the host passes a null or empty provider name.
        /// </summary>
        private const string DEFAULT_PROVIDER_NAME = "AspNetVistaDBMembershipProvider";
        /// <summary>
        /// Description written into the config collection before base.Initialize when none is
        /// configured.
        /// </summary>
        private const string DEFAULT_DESCRIPTION = "VistaDB membership provider";
        #endregion

        #region Private Members
        /// <summary>
        /// Set by Initialize from the named connection string and null until then; every
        /// database-touching method passes it to Utils.GetDatabaseInstance.
        /// </summary>
        private VistaDBConnectionStringBuilder connection = null;

        /// <summary>
        /// Defaults to Utils.GetDefaultAppName when not configured; Initialize and the
        /// ApplicationName setter both keep it at 256 characters or fewer.
        /// </summary>
        private string appName;
        private bool enablePasswordReset;
        private bool enablePasswordRetrieval;
        /// <summary>
        /// Compared with the attempt count in ValidateUser using "greater than", so with the
        /// default 5 the account locks only when the count exceeds 5.
        /// </summary>
        private int maxInvalidPasswordAttempts;
        private int minRequiredNonalphanumericCharacters;
        private int minRequiredPasswordLength;
        private int passwordAttemptWindow;
        private MembershipPasswordFormat passwordFormat;
        /// <summary>
        /// Never null after Initialize: an absent setting becomes the empty string, which
        /// ChangePassword and CreateUser treat as "no regex check".
        /// </summary>
        private string passwordStrengthRegularExpression;
        private bool requiresQuestionAndAnswer;
        private bool requiresUniqueEmail;
        #endregion

        #region Support methods

        /// <summary>
        /// Encoding password function
        /// </summary>
        /// <param name="password">Password</param>
        /// <param name="passwordFormat">Password format</param>
        /// <param name="salt">Salt</param>
        /// <returns>Encoded password</returns>
        private string EncodePassword(string password, int passwordFormat, string salt)
        {
            // Format codes follow MembershipPasswordFormat: 0 is Clear, 1 is Hashed and anything
            // else is treated as Encrypted. Clear passwords are returned unchanged and the salt is
            // not used.
            if (passwordFormat == 0)
                return password;

            // Encoding.Unicode is UTF-16, so each character becomes two bytes; a 7-character
            // password gives 14 bytes.
            byte[] passBytes = Encoding.Unicode.GetBytes(password);
            // The salt is stored as Base64 text and must decode cleanly, or
            // Convert.FromBase64String throws a FormatException.
            byte[] saltBytes = Convert.FromBase64String(salt);
            byte[] inBytes = new byte[passBytes.Length + saltBytes.Length];
            byte[] toEncrypt = null;

            //create the unhashed password sample
            Buffer.BlockCopy(saltBytes, 0, inBytes, 0, saltBytes.Length);
            // The buffer is laid out as salt followed by password. UnEncodePassword depends on
            // this layout when it strips the leading bytes after decryption.
            Buffer.BlockCopy(passBytes, 0, inBytes, saltBytes.Length, passBytes.Length);

            if (passwordFormat == 1) //hashed
            {
                // The algorithm name comes from the site's membership configuration through
                // Membership.HashAlgorithmType. If the name is unknown, Create returns null and
                // the check below turns that into a ProviderException.
                HashAlgorithm hash = HashAlgorithm.Create(Membership.HashAlgorithmType);
                if (hash == null)
                    throw new ProviderException("Hash algorithm type for password failed to allocate.");

                // A hash cannot be reversed, which is why UnEncodePassword refuses format 1 and
                // Initialize forbids retrieval with hashed storage.
                toEncrypt = hash.ComputeHash(inBytes);
            }
            else
                toEncrypt = EncryptPassword(inBytes);

            // Both the hashed and encrypted results are stored as Base64 text. ChangePassword and
            // CreateUser check this encoded length against 128 characters.
            return Convert.ToBase64String(toEncrypt);
        }

        /// <summary>
        /// Decoding password function
        /// </summary>
        /// <param name="pass">Password</param>
        /// <param name="passwordFormat">Password format</param>
        /// <returns>Decoded password</returns>
        private string UnEncodePassword(string pass, int passwordFormat)
        {
            // Inverts EncodePassword for the same format codes: clear text passes through, hashes
            // throw, and everything else is Base64-decoded and then decrypted.
            switch (passwordFormat)
            {
                case (0):
                    return pass;
                case (1):
                    throw new ProviderException("Provider can not decode hashed password");
                default:
                    {
                        // The decrypted bytes still carry the salt in front of the password, in
                        // the order EncodePassword wrote them.
                        byte[] bIn = Convert.FromBase64String(pass);
                        byte[] decryptedPassword = DecryptPassword(bIn);
                        // Skips the first 16 bytes and decodes the rest as UTF-16, which yields
                        // the bare password when the stored salt is 16 bytes long. A null
                        // decryption result is passed straight through as null.
                        return decryptedPassword == null
                            ? null
                            : Encoding.Unicode.GetString(decryptedPassword, 16,
                                                         decryptedPassword.Length - 16);
                    }
            }
        }

        /// <summary>
        /// Converts a configuration string to a bool without regard to case, so "True", "TRUE" and
        /// "true" all count. Null or any other text, such as "yes", falls back to defaultValue.
        /// </summary>
        private bool GetBooleanValue(string configValue, bool defaultValue)
        {
            if (configValue != null)
            {
                if (configValue.ToUpper() == "TRUE")
                    return true;
                else if (configValue.ToUpper() == "FALSE")
                    return false;
            }
            return defaultValue;
        }

        /// <summary>
        /// Converts a configuration string to an int. Null returns defaultValue at once, and text
        /// that int.Parse rejects, such as "ten" or "99999999999", also yields defaultValue through
        /// the catch.
        /// </summary>
        private int GetIntValue(string configValue, int defaultValue)
        {
            int convertedValue;
            if (configValue != null)
            {
                try
                {
                    convertedValue = int.Parse(configValue);
                }
                catch
                {
                    convertedValue = defaultValue;
                }
            }
            else
                return defaultValue;

            return convertedValue;
        }

        /// <summary>
        /// Maps a numeric membership status to message text. Status 0 gives an empty string, 1
        /// through 7 give the named messages, and any other value, such as 99, gives "Provider
        /// Error".
        /// </summary>
        [SuppressMessage("Microsoft.Globalization",
            "CA1303:DoNotPassLiteralsAsLocalizedParameters",
            MessageId = "System.Configuration.Provider.ProviderException..ctor(System.String)")]
        private string GetExceptionText(int status)
        {
            switch (status)
            {
                case 0:
                    return string.Empty;
                case 1:
                    return "Membership UserNotFound";
                case 2:
                    return "Membership WrongPassword";
                case 3:
                    return "Membership WrongAnswer";
                case 4:
                    return "Membership InvalidPassword";
                case 5:
                    return "Membership InvalidQuestion";
                case 6:
                    return "Membership InvalidAnswer";
                case 7:
                    return "Membership InvalidEmail";
                default:
                    return "Provider Error";
            }
        }

        #endregion

        #region Public Methods

        #region Membership Provider

        /// <summary>
        /// Provider initialization
        /// </summary>
        /// <param name="name">Name</param>
        /// <param name="config">Config</param>
        public override void Initialize(string name, NameValueCollection config)
        {
            // Init parameters
            if (config == null)
                throw new ArgumentNullException("config");

            // The provider name and description are settled before base.Initialize, because the
            // base class records both from these arguments.
            if (string.IsNullOrEmpty(name))
                name = DEFAULT_PROVIDER_NAME;

            // Remove runs before Add so that a present but empty "description" key is replaced
            // rather than given a second value.
            if (string.IsNullOrEmpty(config["description"]))
            {
				config.Remove("description");
                config.Add("description", DEFAULT_DESCRIPTION);
            }
            
            base.Initialize(name, config);

            // Defaults when a key is absent or unparseable: retrieval off; reset,
            // question-and-answer and unique email on; 5 attempts within a window of 10; a minimum
            // length of 7 with 1 non-alphanumeric character.
            enablePasswordRetrieval = GetBooleanValue(config["enablePasswordRetrieval"], false);
            enablePasswordReset = GetBooleanValue(config["enablePasswordReset"], true);
            requiresQuestionAndAnswer = GetBooleanValue(config["requiresQuestionAndAnswer"], true);
            requiresUniqueEmail = GetBooleanValue(config["requiresUniqueEmail"], true);
            maxInvalidPasswordAttempts = GetIntValue(config["maxInvalidPasswordAttempts"], 5);
            passwordAttemptWindow = GetIntValue(config["passwordAttemptWindow"], 10);
            minRequiredPasswordLength = GetIntValue(config["minRequiredPasswordLength"], 7);
            minRequiredNonalphanumericCharacters = GetIntValue(
                config["minRequiredNonalphanumericCharacters"], 1);
            
            // The regex setting is trimmed here, so one made only of spaces becomes empty and
            // turns regex validation off.
            passwordStrengthRegularExpression = config["passwordStrengthRegularExpression"];
            if (passwordStrengthRegularExpression == null)
                passwordStrengthRegularExpression = string.Empty;
            else
                passwordStrengthRegularExpression = passwordStrengthRegularExpression.Trim();
                        
            // Keeps the two rules consistent. For example, a minimum length of 6 with 8 required
            // non-alphanumeric characters is rejected here.
            if (minRequiredNonalphanumericCharacters > minRequiredPasswordLength)
                throw new HttpException(
                    "MinRequiredNonalphanumericCharacters can not be more than MinRequiredPasswordLength");

            appName = config["applicationName"];
            if (string.IsNullOrEmpty(appName))
                appName = Utils.GetDefaultAppName();

            // Applies the same 256-character limit that the ApplicationName setter enforces.
            if (appName.Length > 256)
                throw new ProviderException("Provider application name too long");

            string pf = config["passwordFormat"];
            if (pf == null)
                pf = "Hashed";

            // The match is case-sensitive: only "Hashed", "Encrypted" and "Clear" are accepted, so
            // "hashed" throws. A missing setting means Hashed.
            switch (pf)
            {
                case "Hashed":
                    passwordFormat = MembershipPasswordFormat.Hashed;
                    break;
                case "Encrypted":
                    passwordFormat = MembershipPasswordFormat.Encrypted;
                    break;
                case "Clear":
                    passwordFormat = MembershipPasswordFormat.Clear;
                    break;
                default:
                    throw new ProviderException("Password format not supported.");
            }

            // Retrieval needs a reversible password, and UnEncodePassword cannot reverse a hash,
            // so this combination is refused at startup.
            if ((passwordFormat == MembershipPasswordFormat.Hashed)
                && (enablePasswordRetrieval))
                throw new ProviderException("Provider can not retrieve hashed password");

            // Any failure while resolving the connection string is rethrown as a ProviderException
            // carrying only the original message.
            try
            {
                string connectionName = config["connectionStringName"];
                connection = Utils.GetConnectionString(connectionName);
            }
            catch (Exception e)
            {
                throw new ProviderException(e.Message);
            }

            // Every recognised key is removed so that whatever is left can be reported as
            // unrecognised. "commandTimeout" and "name" are removed without being read, so they
            // are accepted and have no effect.
            config.Remove("connectionStringName");
            config.Remove("enablePasswordRetrieval");
            config.Remove("enablePasswordReset");
            config.Remove("requiresQuestionAndAnswer");
            config.Remove("applicationName");
            config.Remove("requiresUniqueEmail");
            config.Remove("maxInvalidPasswordAttempts");
            config.Remove("passwordAttemptWindow");
            config.Remove("commandTimeout");
            config.Remove("passwordFormat");
            config.Remove("name");
            config.Remove("minRequiredPasswordLength");
            config.Remove("minRequiredNonalphanumericCharacters");
            config.Remove("passwordStrengthRegularExpression");

            // Unrecognized attribute checking
            if (config.Count > 0)
            {
                // Only the first leftover key is named in the exception, even when several are
                // unknown.
                string attr = config.GetKey(0);
                if (!string.IsNullOrEmpty(attr))
                    throw new ProviderException(
                    "Provider_unrecognized_attribute: " + attr);
            }
        }

        #region Password methods

        /// <summary>
        /// Change password
        /// </summary>
        /// <param name="username">Username</param>
        /// <param name="oldPassword">Old password</param>
        /// <param name="newPassword">New password</param>
        [SuppressMessage("Microsoft.Globalization", "CA1303:DoNotPassLiteralsAsLocalizedParameters")]
        public override bool ChangePassword(
            string username, string oldPassword, string newPassword)
        {
            // Usernames are limited to 100 characters here and passwords to 80, before any rule
            // checks.
            Utils.CheckParameter(ref username, true, true, 
                true, 100, "username");
            Utils.CheckParameter(ref oldPassword, true, true, 
                false, 80, "oldPassword");
            Utils.CheckParameter(ref newPassword, true, true, 
                false, 80, "newPassword");

            if (newPassword.Length < MinRequiredPasswordLength)
                throw new ArgumentException("Password too short");

            // Counts characters that are neither letters nor digits. For "pass!w0rd" the count is
            // 1, which meets the default minimum of 1.
            int count = 0;
            for (int i = 0; i < newPassword.Length; i++)
                if (!char.IsLetterOrDigit(newPassword, i))
                    count++;

            if (count < MinRequiredNonAlphanumericCharacters)
                throw new ArgumentException("Password need more non alpha numeric chars");

            // The regex runs only when one is configured; an empty expression means no pattern
            // check.
            if (PasswordStrengthRegularExpression.Length != 0)
                if (!System.Text.RegularExpressions.Regex.IsMatch(
                    newPassword, PasswordStrengthRegularExpression))
                    throw new ArgumentException(
                        "Password does not match regular expression");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                // The user is looked up by name within the current application only, so the same
                // name under another application is not matched.
                long appId = AspNetApplications.GetId(ApplicationName, database);
                using (IVistaDBTable users = AspNetUsers.GetTable(false, database))
                {
                    IVistaDBRow user = AspNetUsers.FetchByUserName(username, appId, users, database);
                    if (user != null)
                    {
                        using (IVistaDBTable membership = 
                            AspNetMembership.GetTable(false, database))
                        {
                            IVistaDBRow member = 
                                AspNetMembership.FetchByUser(user, membership);

                            // The old password is encoded through this class's EncodePassword,
                            // with the member row also passed to the helper. That lets it be
                            // compared with the stored value rather than decrypted.
                            oldPassword = AspNetMembership.EncodePassword(oldPassword, 
                                new AspNetMembership.PasswordEncoder(EncodePassword), member);

                            // A failed check saves the member row before returning false, so any
                            // attempt-tracking change made by PasswordAttempt persists.
                            if (!AspNetMembership.PasswordAttempt(oldPassword, 
                                PasswordAttemptWindow, MaxInvalidPasswordAttempts, member))
                            {
                                AspNetMembership.UpdateTableRow(member, membership);
                                return false;
                            }

                            // The validation event is raised only after the old password has been
                            // verified. Handlers can cancel it, and a handler-supplied exception
                            // takes precedence over the generic one.
                            ValidatePasswordEventArgs e = 
                                new ValidatePasswordEventArgs(username, newPassword, false);

                            OnValidatingPassword(e);
                            if (e.Cancel)
                            {
                                if (e.FailureInformation != null)
                                    throw e.FailureInformation;
                                else
                                    throw new ArgumentException(
                                    "Membership Custom Password Validation Failure");
                            }

                            // The new password is encoded through the same delegate, and the
                            // result must fit the 128-character limit checked below.
                            string pwd = AspNetMembership.EncodePassword(newPassword, 
                                   new AspNetMembership.PasswordEncoder(EncodePassword), member);

                            if (pwd.Length > 128)
                                throw new ArgumentException("Membership password too long");

                            // The membership row is saved before the user row's activity is
                            // updated. The two saves are separate, with no transaction around
                            // them.
                            AspNetMembership.UpdatePassword(pwd, member);
                            AspNetMembership.UpdateTableRow(member, membership);
                        }

                        // Activity is recorded on the user row only when that user exists. A name
                        // that matches no user falls through to the final return without writing
                        // anything.
                        AspNetUsers.UpdateActivity(user);
                        AspNetUsers.UpdateTableRow(user, users);
                    }
                }
            }

            return true;
        }

        [SuppressMessage("Microsoft.Globalization", "CA1303:DoNotPassLiteralsAsLocalizedParameters")]
        public override bool ChangePasswordQuestionAndAnswer(
            string username, string password, string newPasswordQuestion, string newPasswordAnswer)
        {
            // Follows the same lookup and old-password check as ChangePassword. The question and
            // answer are required and non-empty only when requiresQuestionAndAnswer is set.
            Utils.CheckParameter(ref username, true, true, true, 100, "username");
            Utils.CheckParameter(ref password, true, true, false, 80, "password");
            Utils.CheckParameter(ref newPasswordQuestion, requiresQuestionAndAnswer, 
                requiresQuestionAndAnswer, false, 100, "newPasswordQuestion");

            // The answer is trimmed before validation, so surrounding spaces do not count toward
            // its 80-character limit.
            if (newPasswordAnswer != null)
                newPasswordAnswer = newPasswordAnswer.Trim();

            Utils.CheckParameter(ref newPasswordAnswer, requiresQuestionAndAnswer, 
                            requiresQuestionAndAnswer, false, 80, "newPasswordAnswer");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                using (IVistaDBTable users = AspNetUsers.GetTable(false, database))
                {
                    IVistaDBRow user = AspNetUsers.FetchByUserName(
                        username, appId, users, database);
                    if (user != null)
                    {
                        using (IVistaDBTable membership = AspNetMembership.GetTable(false, database))
                        {
                            IVistaDBRow member = AspNetMembership.FetchByUser(
                                user, membership);

                            password = AspNetMembership.EncodePassword(password, 
                                new AspNetMembership.PasswordEncoder(EncodePassword), 
                                member);

                            if (!AspNetMembership.PasswordAttempt(password, 
                                PasswordAttemptWindow, MaxInvalidPasswordAttempts, member))
                            {
                                AspNetMembership.UpdateTableRow(member, membership);
                                return false;
                            }

                            string answer;

                            // Non-empty answers are lowercased with the database culture before
                            // encoding. GetPassword and ResetPassword lowercase the supplied
                            // answer the same way, which makes answer matching case-insensitive.
                            if (!string.IsNullOrEmpty(newPasswordAnswer))
                            {
                                answer = AspNetMembership.EncodePassword(newPasswordAnswer.ToLower(
                                    database.Culture), 
                                    new AspNetMembership.PasswordEncoder(EncodePassword), 
                                    member);
                            }
                            else
                            {
                                // A null or empty answer is stored as given and not encoded. The
                                // CheckParameter call below still applies the
                                // requiresQuestionAndAnswer rules to it.
                                answer = newPasswordAnswer;
                            }
                            // The encoded answer is held to 128 characters, a separate limit from
                            // the 80 applied to the raw answer.
                            Utils.CheckParameter(ref answer, requiresQuestionAndAnswer, 
                                requiresQuestionAndAnswer, false, 128, "newPasswordAnswer");

                            AspNetMembership.UpdatePasswordQuestion(newPasswordQuestion, 
                                answer, member);
                            AspNetMembership.UpdateTableRow(member, membership);
                        }

                        AspNetUsers.UpdateActivity(user);
                        AspNetUsers.UpdateTableRow(user, users);
                    }         
                }
            }

            return true;
        }

        public override string GetPassword(string username, string answer)
        {
            // Retrieval must be enabled in configuration, and Initialize already refuses to enable
            // it with hashed storage.
            if (!EnablePasswordRetrieval)
                throw new NotSupportedException("Membership password retrieval not supported");

            Utils.CheckParameter(ref username, true, true, true, 256, 
                "username");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                // The user id is resolved first and then used with the application id to find the
                // membership row.
                long userId = AspNetUsers.GetId(username, appId, database);

                using (IVistaDBTable membership = AspNetMembership.GetTable(false, database))
                {
                    IVistaDBRow member = AspNetMembership.FetchById(userId, appId, membership);
                    if (member != null)
                    {
                        // A locked-out member cannot retrieve a password at all; that case throws
                        // "Membership Locked".
                        if (!AspNetMembership.GetLockedOut(member))
                        {
                            if (RequiresQuestionAndAnswer)
                            {
                                // The answer is lowercased with the database culture to match how
                                // ChangePasswordQuestionAndAnswer and CreateUser store it. The
                                // null-conditional operator passes a null answer through
                                // unchanged.
                                string encodedAnswer = AspNetMembership.EncodePassword(answer?.ToLower(database.Culture), 
                                    new AspNetMembership.PasswordEncoder(EncodePassword), member);
                                
                                Utils.CheckParameter(ref encodedAnswer, 
                                    requiresQuestionAndAnswer, 
                                    requiresQuestionAndAnswer, false, 128, 
                                    "passwordAnswer");

                                // A wrong answer saves the member row, keeping any
                                // attempt-tracking change, and then throws
                                // MembershipPasswordException.
                                if (!AspNetMembership.PasswordAnswerAttempt(
                                    encodedAnswer, PasswordAttemptWindow, MaxInvalidPasswordAttempts, 
                                    member, database))
                                {
                                    AspNetMembership.UpdateTableRow(member, membership);
                                    throw new MembershipPasswordException(
                                        "Membership WrongAnswer");
                                }
                            }

                            // Decoding goes through UnEncodePassword, so clear and encrypted
                            // passwords come back as text.
                            return AspNetMembership.GetDecodedPassword(member, 
                                new AspNetMembership.PasswordDecoder(UnEncodePassword));
                        }
                        else
                        {
                            throw new ProviderException("Membership Locked");
                        }
                    }
                }
            }

            // Reached only when no membership row exists for the user in this application.
            throw new ProviderException("Membership Error");
        }

        public override string ResetPassword(string username, string passwordAnswer)
        {
            // Resets must be enabled in configuration. The default from Initialize is enabled.
            if (!EnablePasswordReset)
                throw new NotSupportedException(
                    "Not configured to support password resets");

            Utils.CheckParameter(ref username, true, true, true, 
                100, "username");

            // The answer is trimmed here and lowercased below, matching how answers are stored.
            if (passwordAnswer != null)
                passwordAnswer = passwordAnswer.Trim();

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                long userId = AspNetUsers.GetId(username, appId, database);

                using (IVistaDBTable membership = AspNetMembership.GetTable(false, database))
                {
                    IVistaDBRow member = AspNetMembership.FetchById(userId, appId, membership);
                    // Missing and locked-out members both skip the reset and end at the "Failed to
                    // change password." exception.
                    if ((member != null) && (!AspNetMembership.GetLockedOut(member)))
                    {
                        if (RequiresQuestionAndAnswer)
                        {
                            string encodedAnswer = AspNetMembership.EncodePassword(passwordAnswer?.ToLower(database.Culture), 
                                new AspNetMembership.PasswordEncoder(EncodePassword), member);

                            Utils.CheckParameter(ref encodedAnswer, 
                                RequiresQuestionAndAnswer, RequiresQuestionAndAnswer, 
                                false, 128, "passwordAnswer");
                            if (!AspNetMembership.PasswordAnswerAttempt(encodedAnswer, 
                                PasswordAttemptWindow, MaxInvalidPasswordAttempts, 
                                member, database))
                            {
                                AspNetMembership.UpdateTableRow(member, membership);
                                throw new MembershipPasswordException(
                                    "Membership WrongAnswer");
                            }
                        }

                        // The generated password goes through the same validation event as a
                        // user-chosen one, with isNewUser false, so handlers can veto it.
                        string newPassword = GeneratePassword();
                        ValidatePasswordEventArgs e = new ValidatePasswordEventArgs(
                            username, newPassword, false);
                        OnValidatingPassword(e);

                        if (e.Cancel)
                        {
                            if (e.FailureInformation != null)
                                throw e.FailureInformation;
                            else
                                throw new ProviderException(
                                    "Membership Custom Password Validation Failure");
                        }

                        // The new password is stored encoded, and only the returned string carries
                        // it in clear text to the caller.
                        string password = AspNetMembership.EncodePassword(newPassword, 
                            new AspNetMembership.PasswordEncoder(EncodePassword), member);
                        AspNetMembership.UpdatePassword(password, member);
                        AspNetMembership.UpdateTableRow(member, membership);

                        return newPassword;
                    }
                }
            }

            throw new ProviderException("Failed to change password.");
        }

        /// <summary>
        /// Generates a random password using the Membership helper. The length is at least 14: a
        /// minimum of 7 gives 14, and a minimum of 20 gives 20. The configured number of
        /// non-alphanumeric characters is also requested.
        /// </summary>
        public string GeneratePassword()
        {
            return Membership.GeneratePassword(
                MinRequiredPasswordLength < 14 ? 14 : MinRequiredPasswordLength,
                MinRequiredNonAlphanumericCharacters);
        }

        #endregion

        [SuppressMessage("Microsoft.Usage", "CA2200:RethrowToPreserveStackDetails")]
        public override MembershipUser CreateUser(
            string username, string password, string email,
            string passwordQuestion, string passwordAnswer, bool isApproved, 
            object providerUserKey, out MembershipCreateStatus status)
        {
            // The password is checked for presence and an 80-character limit first, before any
            // salt or encoding work.
            if (!Utils.ValidateParameter(ref password, true, true, false, 80))
            {
                status = MembershipCreateStatus.InvalidPassword;
                return null;
            }

            // One salt is generated per user. The encoded password and the encoded security answer
            // both use it, and it is stored with the membership row.
            string salt = Utils.GenerateSalt();
            // The cast passes the enum's numeric value, so Clear, Hashed and Encrypted map to 0, 1
            // and 2 in EncodePassword.
            string pass = EncodePassword(password, (int) passwordFormat, salt);
            if (pass.Length > 128)
            {
                status = MembershipCreateStatus.InvalidPassword;
                return null;
            }

            if (passwordAnswer != null)
                passwordAnswer = passwordAnswer.Trim();

            MembershipUser resultUser = null;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                string answer = null;
                if (!string.IsNullOrEmpty(passwordAnswer))
                {
                    // The raw answer is limited to 128 characters here and the encoded answer to
                    // 128 again below.
                    if (passwordAnswer.Length > 128)
                    {
                        status = MembershipCreateStatus.InvalidAnswer;
                        return null;
                    }

                    // The answer is lowercased with the database culture before encoding, so later
                    // answer checks are case-insensitive.
                    answer = EncodePassword(passwordAnswer.ToLower(database.Culture),
                        (int) passwordFormat, salt);
                }
                else
                    answer = passwordAnswer;

                if (!Utils.ValidateParameter(ref answer, requiresQuestionAndAnswer,
                    true, false, 128))
                {
                    status = MembershipCreateStatus.InvalidAnswer;
                    return null;
                }

                if (!Utils.ValidateParameter(ref username, true, true, 
                    true, 256))
                {
                    status = MembershipCreateStatus.InvalidUserName;
                    return null;
                }

                if (!Utils.ValidateParameter(ref email, 
                    requiresUniqueEmail, requiresUniqueEmail, false, 256))
                {
                    status = MembershipCreateStatus.InvalidEmail;
                    return null;
                }

                if (!Utils.ValidateParameter(ref passwordQuestion,
                    requiresQuestionAndAnswer, true, false, 256))
                {
                    status = MembershipCreateStatus.InvalidQuestion;
                    return null;
                }

                // Length, non-alphanumeric and regex rules are applied after the encoding above
                // but before anything is written.
                if (password.Length < minRequiredPasswordLength)
                {
                    status = MembershipCreateStatus.InvalidPassword;
                    return null;
                }

                int count = 0;
                foreach (char c in password)
                    if (!Char.IsLetterOrDigit(c))
                        count++;

                if (count < minRequiredNonalphanumericCharacters)
                {
                    status = MembershipCreateStatus.InvalidPassword;
                    return null;
                }

                if (PasswordStrengthRegularExpression.Length > 0)
                {
                    if (!System.Text.RegularExpressions.Regex.IsMatch(
                        password, PasswordStrengthRegularExpression))
                    {
                        status = MembershipCreateStatus.InvalidPassword;
                        return null;
                    }
                }

                // isNewUser is true here, unlike in ChangePassword and ResetPassword. A cancelled
                // event always reports InvalidPassword and ignores any FailureInformation.
                ValidatePasswordEventArgs e = new ValidatePasswordEventArgs(username, password, true);

                OnValidatingPassword(e);

                if (e.Cancel)
                {
                    status = MembershipCreateStatus.InvalidPassword;
                    return null;
                }

                // All writes below happen inside this transaction, which is committed only at the
                // end of the success path.
                database.BeginTransaction();

                using (IVistaDBTable applications = AspNetApplications.GetTable(false, database))
                {
                    IVistaDBRow application = 
                        AspNetApplications.FetchByName(ApplicationName, applications, database);

                    // The application row is created on first use, so a new ApplicationName needs
                    // no setup before its first user is created.
                    if (application == null)
                        application = AspNetApplications.CreateEntry(ApplicationName, 
                            applications, database);

                    long appId = AspNetApplications.GetId(application);

                    using (IVistaDBTable users = AspNetUsers.GetTable(false, database))
                    {
                        IVistaDBRow user = AspNetUsers.FetchByUserName(username, 
                            application, users, database);

                        // An existing user row is reused, for example one created earlier for an
                        // anonymous visitor. Only the membership row decides whether the name is a
                        // duplicate.
                        if (user == null)
                            user = AspNetUsers.CreateEntry(username, false, application, users, 
                                database);

                        using (IVistaDBTable membership = AspNetMembership.GetTable(false, database))
                        {
                            IVistaDBRow member = 
                                AspNetMembership.FetchByUser(user, membership);

                            if (member != null)
                            {
                                status = MembershipCreateStatus.DuplicateUserName;
                                return null;
                            }

                            // Email uniqueness is checked on the culture-lowercased address within
                            // this application. Both the original and the lowercased address are
                            // stored.
                            string lowerEmail = email?.ToLower(database.Culture);
                            if (RequiresUniqueEmail)
                            {
                                member = AspNetMembership.FetchByEmail(lowerEmail, 
                                    appId, membership);

                                if (member != null)
                                {
                                    status = MembershipCreateStatus.DuplicateEmail;
                                    return null;
                                }
                            }

                            // The membership row is written with the encoded password, the numeric
                            // format code and the salt, so ValidateUser can re-encode later
                            // attempts the same way.
                            member = AspNetMembership.CreateEntry(user, application, pass, 
                                (int) passwordFormat, salt, email, lowerEmail, 
                                passwordQuestion, answer, isApproved, false, 
                                null, membership);

                            resultUser = AspNetMembership.GetUser(Name, user, member);
                        }

                        // A user row that was anonymous becomes a registered user once it has a
                        // membership entry.
                        if (AspNetUsers.GetAnonymous(user))
                        {
                            AspNetUsers.UpdateAnonymous(false, user);
                            AspNetUsers.UpdateTableRow(user, users);
                        }

                        status = MembershipCreateStatus.Success;
                    }

                    database.CommitTransaction();
                }
            }

            return resultUser;
        }

        public override bool DeleteUser(string username, bool deleteAllRelatedData)
        {
            // The user is resolved within the current application, and the work runs in a single
            // transaction.
            Utils.CheckParameter(ref username, true, true, true, 256, "username");

            bool res = false;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                database.BeginTransaction();

                long appId = AspNetApplications.GetId(ApplicationName, database);
                long userId = AspNetUsers.GetId(username, appId, database);
                // Only a positive user id is treated as an existing user; otherwise nothing is
                // deleted and false is returned.
                if (userId > 0)
                {
                    // The membership row is deleted first. The user row is removed only when that
                    // succeeded and deleteAllRelatedData is true, and its result then becomes the
                    // return value.
                    res = AspNetMembership.DeleteEntry(userId, appId, database);

                    if (res)
                        if (deleteAllRelatedData)
                            res = AspNetUsers.DeleteEntry(userId, appId, database);
                }
                database.CommitTransaction();
            }

            return res;
        }

        [SuppressMessage("Microsoft.Usage", "CA2202:DoNotDisposeObjectsMultipleTimes")]
        public override MembershipUserCollection FindUsersByEmail(string emailToMatch,
            int pageIndex, int pageSize, out int totalRecords)
        {
            Utils.CheckParameter(ref emailToMatch, false, false, false, 256, 
                "emailToMatch");

            if (pageIndex < 0)
                throw new ArgumentException("PageIndex bad", 
                    "pageIndex");
            if (pageSize < 1)
                throw new ArgumentException("PageSize bad", 
                    "pageSize");

            // uBound is the zero-based index of the last record on the requested page. For
            // example, pageIndex 2 with pageSize 10 gives 29.
            long uBound = (pageIndex * pageSize) + pageSize - 1;
            totalRecords = 0;

            if (uBound > Int32.MaxValue)
                throw new ArgumentException("PageIndex_PageSize_bad", 
                    "pageIndex and pageSize");

            MembershipUserCollection users = new MembershipUserCollection();
            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                // The match pattern is lowercased with the database culture before being turned
                // into a regex by Utils.BuildRegExFromMatch.
                System.Text.RegularExpressions.Regex regEx =
                    Utils.BuildRegExFromMatch(emailToMatch.ToLower(database.Culture));

                using (IVistaDBTable membership = 
                    AspNetMembership.GetTable(true, database))
                {
                    // The membership table is filtered to this application, so FetchNextEntry
                    // returns only this application's rows that match the regex.
                    AspNetMembership.FilterByAppId(appId, membership);

                    IVistaDBRow member = AspNetMembership.FetchNextEntry(membership, regEx);
                    if (member != null)
                    {
                        using (IVistaDBTable usersTable = AspNetUsers.GetTable(true, 
                            database))
                        {
                            // The scan has three phases: skip pageIndex*pageSize matches, collect
                            // up to pageSize users, then count the rest. With 25 matches,
                            // pageIndex 1 and pageSize 10, this skips 10, returns matches 11 to 20
                            // and counts 5 more, so totalRecords is 25.
                            for (int i = 0;
                                ((i < pageIndex * pageSize) && (member != null));
                                i++)
                            {
                                totalRecords++;
                                member = AspNetMembership.FetchNextEntry(membership, regEx);
                            }

                            while ((users.Count < pageSize) && (member != null))
                            {
                                // Each matched membership row is paired with its user row to build
                                // the MembershipUser.
                                IVistaDBRow user = AspNetUsers.FetchByMember(member, usersTable);
                                users.Add(AspNetMembership.GetUser(Name, user, member));
                                totalRecords++;
                                member = AspNetMembership.FetchNextEntry(membership, regEx);
                            }

                            while (member != null)
                            {
                                totalRecords++;
                                member = AspNetMembership.FetchNextEntry(membership, regEx);
                            }

                            // When nothing matches, the method skips this block and returns an
                            // empty collection with totalRecords 0.
                            return users;
                        }
                    }
                }
            }

            return users;
        }

        [SuppressMessage("Microsoft.Usage", "CA2202:DoNotDisposeObjectsMultipleTimes")]
        public override MembershipUserCollection FindUsersByName(
            string usernameToMatch, int pageIndex, int pageSize, out int totalRecords)
        {
            MembershipUserCollection users = new MembershipUserCollection();

            Utils.CheckParameter(ref usernameToMatch, true, true, false, 256, 
                "usernameToMatch");

            if (pageIndex < 0)
                throw new ArgumentException("PageIndex_bad", "pageIndex");

            // uBound is computed as in FindUsersByEmail; pageIndex 3 with pageSize 5 gives 19.
            long uBound = (pageIndex * pageSize) + pageSize - 1;
            totalRecords = 0;

            if (uBound > Int32.MaxValue)
                throw new ArgumentException("PageIndex_PageSize_bad", "pageIndex and pageSize");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                System.Text.RegularExpressions.Regex regEx =
                    Utils.BuildRegExFromMatch(usernameToMatch.ToLower(database.Culture));
                using (IVistaDBTable usersTable = AspNetUsers.GetTable(true, database))
                {
                    // Here the regex is matched against user rows of this application, and each
                    // user must also have a membership row to be counted or returned.
                    AspNetUsers.FilterByAppId(appId, usersTable);

                    IVistaDBRow user = AspNetUsers.FetchNextEntry(usersTable, regEx);
                    if (user != null)
                    {
                        using (IVistaDBTable membership = 
                            AspNetMembership.GetTable(true, database))
                        {
                            // The skip phase advances over pageIndex*pageSize matching user rows,
                            // counting only those with a membership row. Page boundaries are
                            // therefore measured in user rows, not in members.
                            for (int i = 0;
                                ((i < pageIndex * pageSize) && (user != null));
                                i++)
                            {
                                IVistaDBRow member = AspNetMembership.FetchByUser(user, membership);
                                if (member != null)
                                    totalRecords++;

                                user = AspNetUsers.FetchNextEntry(usersTable, regEx);
                            }

                            // Users with no membership row are passed over without filling a slot,
                            // so a page can contain fewer than pageSize entries while more matches
                            // remain.
                            while ((users.Count < pageSize) && (user != null))
                            {
                                IVistaDBRow member = AspNetMembership.FetchByUser(user, membership);
                                if (member != null)
                                {
                                    totalRecords++;
                                    users.Add(AspNetMembership.GetUser(Name, user, member));
                                }
                                user = AspNetUsers.FetchNextEntry(usersTable, regEx);
                            }

                            // The remaining matches are counted so that totalRecords covers all
                            // matching members.
                            while (user != null)
                            {
                                IVistaDBRow member = AspNetMembership.FetchByUser(user, membership);
                                if (member != null)
                                    totalRecords++;

                                user = AspNetUsers.FetchNextEntry(usersTable, regEx);
                            }
                        }
                    }
                }
            }

            return users;
        }

        [SuppressMessage("Microsoft.Usage", "CA2202:DoNotDisposeObjectsMultipleTimes")]
        public override MembershipUserCollection GetAllUsers(
            int pageIndex, int pageSize, out int totalRecords)
        {
            if (pageIndex < 0)
                throw new ArgumentException("PageIndex_bad");
            if (pageSize < 1)
                throw new ArgumentException("PageSize_bad");

            // uBound is the zero-based index of the last record on the page; pageIndex 4 with
            // pageSize 25 gives 124.
            long uBound = (pageIndex * pageSize) + pageSize - 1;
            if (uBound > Int32.MaxValue)
                throw new ArgumentException("PageIndex_PageSize_bad");

            MembershipUserCollection users = new MembershipUserCollection();
            totalRecords = 0;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable membership = 
                    AspNetMembership.GetTable(true, database))
                {
                    AspNetMembership.FilterByAppId(appId, membership);

                    // The total comes from the filtered table's record count, so unlike the Find
                    // methods it needs no full scan.
                    totalRecords = (int) AspNetMembership.GetRecordCount(membership);
                    // Skips to the first record of the page. For example, pageIndex 2 with
                    // pageSize 10 skips 20 records.
                    AspNetMembership.SkipRecords(membership, pageIndex * pageSize);

                    IVistaDBRow member = AspNetMembership.FetchNextEntry(membership);
                    if (member != null)
                    {
                        using (IVistaDBTable usersTable = AspNetUsers.GetTable(true, 
                            database))
                        {
                            while ((users.Count < pageSize) && (member != null))
                            {
                                IVistaDBRow user = AspNetUsers.FetchByMember(member, usersTable);
                                users.Add(AspNetMembership.GetUser(Name, user, member));
                                member = AspNetMembership.FetchNextEntry(membership);
                            }
                        }
                    }
                }
            }

            return users;
        }

        public override int GetNumberOfUsersOnline()
        {
            // The cutoff is now minus the online window, in UTC. A 15-minute window at 12:00 UTC
            // counts users active between 11:45 and 12:00.
            DateTime compareTime = DateTime.UtcNow.AddMinutes(
                (Membership.UserIsOnlineTimeWindow * -1));

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable users = AspNetUsers.GetTable(true, database))
                {
                    // The filter keeps users of this application whose activity falls between the
                    // cutoff and the current time; the filtered record count is the result.
                    AspNetUsers.FilterByActivity(appId, compareTime, DateTime.UtcNow, users);

                    return (int) AspNetUsers.GetRecordCount(users);
                }
            }
        }

        public override MembershipUser GetUser(string username, bool userIsOnline)
        {
            // The userIsOnline flag is passed through to the id lookup, and the member is then
            // fetched by user and application id.
            Utils.CheckParameter(ref username, true, false, true, 256, "username");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                long userId = AspNetUsers.GetId(username, userIsOnline, appId, database);

                return AspNetMembership.GetUser(userId, appId, Name, database);
            }
        }

        public override MembershipUser GetUser(object providerUserKey, bool userIsOnline)
        {
            if (providerUserKey == null)
                throw new ArgumentNullException("providerUserKey");

            // Only Guid keys are accepted; any other key type is rejected before the database is
            // opened.
            if (!(providerUserKey is Guid))
                throw new ArgumentException("Membership InvalidProviderUserKey");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                long userId = AspNetUsers.GetId((Guid) providerUserKey, userIsOnline, database);
                
                return AspNetMembership.GetUser(userId, appId, Name, database);
            }
        }

        public override string GetUserNameByEmail(string email)
        {
            Utils.CheckParameter(ref email, false, false, false, 256, "email");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable membership = 
                    AspNetMembership.GetTable(true, database))
                {
                    // The address is lowercased with the database culture, matching the lowered
                    // email that CreateUser stores and checks for uniqueness.
                    string lowerEmail = email.ToLower(database.Culture);
                    IVistaDBRow member = AspNetMembership.FetchByEmail(lowerEmail, 
                        appId, membership);
                    if (member != null)
                    {
                        using (IVistaDBTable users = 
                            AspNetUsers.GetTable(true, database))
                        {
                            IVistaDBRow user = 
                                AspNetUsers.FetchById(AspNetMembership.GetUserId(member), users);

                            return AspNetUsers.GetUserName(user);
                        }
                    }
                }
            }

            // Returned when no membership row in this application has the given email.
            return null;
        }

        public override bool UnlockUser(string userName)
        {
            Utils.CheckParameter(ref userName, true, true, true, 256, "username");

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                long userId = AspNetUsers.GetId(userName, appId, database);

                using (IVistaDBTable membership = 
                    AspNetMembership.GetTable(false, database))
                {
                    IVistaDBRow member = AspNetMembership.FetchById(userId, appId, membership);
                    // Clears the lockout flag and saves the row. The method returns true whenever
                    // it reaches this point.
                    AspNetMembership.UpdateLockout(false, member);
                    AspNetMembership.UpdateTableRow(member, membership);

                    return true;
                }
            }
        }

        [SuppressMessage("Microsoft.Usage", "CA2202:DoNotDisposeObjectsMultipleTimes")]
        public override void UpdateUser(MembershipUser user)
        {
            if (user == null)
                throw new ArgumentNullException("user");

            // A local copy is needed because CheckParameter takes its value by ref and properties
            // cannot be passed that way. The same variable is then reused for the email.
            string userName = user.UserName;
            Utils.CheckParameter(ref userName, true, true, true, 256, "UserName");
            userName = user.Email;
            Utils.CheckParameter(ref userName, requiresUniqueEmail, 
                requiresUniqueEmail, false, 256, "Email");
            // Any change CheckParameter made to the email is written back to the caller's object
            // before it is stored.
            user.Email = userName;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                // The user-row and membership-row updates share this transaction and are committed
                // together at the end.
                database.BeginTransaction();

                long appId = AspNetApplications.GetId(ApplicationName, database);
                long userId;

                using (IVistaDBTable users = AspNetUsers.GetTable(false, database))
                {
                    IVistaDBRow usr = AspNetUsers.FetchByUserName(user.UserName, appId, users);
                    if (usr == null)
                        throw new ProviderException("User does not exist");

                    userId = AspNetUsers.GetId(usr);

                    // The last-activity date is taken from the supplied MembershipUser, not from
                    // the current time.
                    AspNetUsers.UpdateActivity(user.LastActivityDate, usr);
                    AspNetUsers.UpdateTableRow(usr, users);
                }

                using (IVistaDBTable membership = AspNetMembership.GetTable(false, database))
                {
                    IVistaDBRow member = AspNetMembership.FetchById(userId, appId, membership);
                    if (member == null)
                        throw new ProviderException("USer does not exist");
                    
                    // The remaining fields are copied from the MembershipUser into the membership
                    // row before it is saved.
                    AspNetMembership.UpdateFromUser(user, member, database);
                    AspNetMembership.UpdateTableRow(member, membership);
                }

                database.CommitTransaction();
            }
        }

        public override bool ValidateUser(string username, string password)
        {
            // Invalid input returns false without an exception. The password limit here is 128
            // characters, while creation allows at most 80.
            if (!Utils.ValidateParameter(ref username, true, true, true, 256) || 
                !Utils.ValidateParameter(ref password, true, true, false, 128))
                return false;

            bool res = false;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                using (IVistaDBTable users = AspNetUsers.GetTable(false, database))
                {
                    IVistaDBRow user = AspNetUsers.FetchByUserName(username, appId, 
                        users, database);
                    using (IVistaDBTable membership = 
                        AspNetMembership.GetTable(false, database))
                    {
                        IVistaDBRow member = AspNetMembership.FetchByUser(
                            user, membership);
                        if (member == null)
                            return false;

                        // A locked-out member fails without the password being compared and
                        // without any counter change.
                        if (AspNetMembership.GetLockedOut(member))
                            return false;

                        // The stored format and salt of this member are used, so users created
                        // under an earlier passwordFormat setting still validate.
                        int passwFormat = AspNetMembership.GetPasswordFormat(member);
                        string salt = AspNetMembership.GetPasswordSalt(member);
                        string toCheck = EncodePassword(password, passwFormat, salt);
                        password = AspNetMembership.GetPassword(member);

                        // Encoded values are compared as strings. A hashed password is re-hashed
                        // with the same salt and algorithm, and a clear password is compared as
                        // typed.
                        if (!toCheck.Equals(password))
                        {
                            // Each failure increments the attempt count within the configured
                            // window. When the returned count exceeds MaxInvalidPasswordAttempts,
                            // the member is locked; with the default 5, that happens at a count of
                            // 6.
                            if (AspNetMembership.IncrementPasswordAttempts(member, 
                                PasswordAttemptWindow) > MaxInvalidPasswordAttempts)
                                AspNetMembership.UpdateLockout(true, member);
                        }
                        else
                        {
                            AspNetMembership.UpdateLogin(member);
                            res = true;
                        }

                        // The member row is saved on both success and failure, so login data and
                        // attempt counts persist.
                        AspNetMembership.UpdateTableRow(member, membership);
                    }

                    // User activity is updated whether or not the password matched, but not when
                    // the member is missing or locked, because those cases return earlier.
                    AspNetUsers.UpdateActivity(user);
                    AspNetUsers.UpdateTableRow(user, users);
                }
            }

            return res;
        }
        #endregion

        #endregion

        #region Properties

        public override string ApplicationName
        {
            get
            {
                return appName;
            }
            // Applies the same rules as Initialize but throws ArgumentException: the name must be
            // non-empty and at most 256 characters.
            set
            {
                if (string.IsNullOrEmpty(value))
                    throw new ArgumentException("ApplicationName");

                if (value.Length > 256)
                    throw new ArgumentException(
                        "Provider application name is too long");

                appName = value;
            }
        }

        public override bool EnablePasswordReset
        {
            get
            {
                return enablePasswordReset;
            }
        }

        public override bool EnablePasswordRetrieval
        {
            get
            {
                return enablePasswordRetrieval;
            }
        }

        public override int MaxInvalidPasswordAttempts
        {
            get
            {
                return maxInvalidPasswordAttempts;
            }
        }

        public override int MinRequiredNonAlphanumericCharacters
        {
            get
            {
                return minRequiredNonalphanumericCharacters;
            }
        }

        public override int MinRequiredPasswordLength
        {
            get
            {
                return minRequiredPasswordLength;
            }
        }

        public override int PasswordAttemptWindow
        {
            get
            {
                return passwordAttemptWindow;
            }
        }

        /// <summary>
        /// Sets how new passwords are stored. ValidateUser re-encodes each check with the format
        /// saved on that member's row, not with this setting.
        /// </summary>
        public override MembershipPasswordFormat PasswordFormat
        {
            get
            {
                return passwordFormat;
            }
        }

        public override string PasswordStrengthRegularExpression
        {
            get
            {
                return passwordStrengthRegularExpression;
            }
        }

        public override bool RequiresQuestionAndAnswer
        {
            get
            {
                return requiresQuestionAndAnswer;
            }
        }

        public override bool RequiresUniqueEmail
        {
            get
            {
                return requiresUniqueEmail;
            }
        }

        #endregion
    }
}
