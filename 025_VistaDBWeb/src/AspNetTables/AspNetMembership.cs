/*
 * Reads and writes rows of the aspnet_Membership table, one row per user and application pair,
 * with the password, its format and salt, the email, the security question and answer, the
 * approval and lockout flags, and failed-attempt counters. Rows are found by Find on a key row
 * built from the table's CurrentKey, or walked with FetchNextEntry after FilterByAppId has limited
 * the table to one application. The Update, Increment and Attempt methods only set columns on a
 * row they are given; UpdateTableRow assigns such a row back as the table's CurrentRow and posts
 * it. Users and applications are resolved through AspNetUsers and AspNetApplications, by row id or
 * by Guid.
 */
using System;
using System.Text.RegularExpressions;
using System.Web.Security;
using VistaDB.DDA;

namespace VistaDB.Web.AspNetTables
{
    static class AspNetMembership
    {
        /// <summary>
        /// Turns a stored password back into its readable form, given the password-format code
        /// stored on the member row.
        /// </summary>
        public delegate string PasswordDecoder(string encodedPassword, int format);
        /// <summary>
        /// Encodes a plain password using the member's stored format code and salt, so the result
        /// can be compared with the stored value.
        /// </summary>
        public delegate string PasswordEncoder(string password, int format, string salt);

        /// <summary>
        /// Returned by GetUserId and GetPasswordFormat when the member row is null.
        /// </summary>
        private const int    NO_ENTRY           = 0;

        private const string TABLE_NAME         = "aspnet_Membership";
        private const string KEY                = "PK_aspnet_Membership";
        private const string UNIQUE_UID         = "UK_aspnet_Membership_UserId_ApplicationId";
        private const string FIND_BY_LEMAIL     = "IX_aspnet_Membership_LoweredEmail";
        private const string FKEY_APPS          = "FK_Membership_Application";
        private const string FKEY_USERS         = "FK_Membership_User";

        private const string USER_ID            = "UserRowId";
        private const string USER_UID           = "UserId";
        private const string APP_ID             = "ApplicationRowId";
        private const string APP_UID            = "ApplicationId";
        private const string PASSWORD           = "Password";
        private const string PWD_FORMAT         = "PasswordFormat";
        private const string PWD_SALT           = "PasswordSalt";
        private const string MOBILE_PIN         = "MobilePIN";
        private const string EMAIL              = "Email";
        private const string LEMAIL             = "LoweredEmail";
        private const string PWD_QUESTION       = "PasswordQuestion";
        private const string PWD_ANSWER         = "PasswordAnswer";
        private const string APPROVED           = "IsApproved";
        private const string LOCKED             = "IsLockedOut";
        private const string CREATED            = "CreateDate";
        private const string LASTLOGIN          = "LastLoginDate";
        private const string PWD_CHANGED        = "LastPasswordChangedDate";
        private const string LAST_LOCKOUT       = "LastLockoutDate";
        private const string FAILED_PWD_COUNT   = "FailedPasswordAttemptCount";
        private const string FAILED_PWD_START   = "FailedPasswordAttemptWindowStart";
        private const string FAILED_ANS_COUNT   = "FailedPasswordAnswerAttemptCount";
        private const string FAILED_ANS_START   = "FailedPasswordAnswerAttemptWindowStart";
        private const string COMMENT            = "Comment";

        public static string TableName
        {
            get { return TABLE_NAME; }
        }

        public static IVistaDBTable GetTable(bool readOnly, IVistaDBDatabase db)
        {
            return db.OpenTable(TABLE_NAME, false, readOnly);
        }

        public static void UpdateTableRow(IVistaDBRow row, IVistaDBTable table)
        {
            // Writes back a row changed by the Update and Attempt methods: the row is made current
            // and Post stores it, so the table must have been opened writable.
            table.CurrentRow = row;
            table.Post();
        }

        public static IVistaDBRow CreateEntry(long userId,
                                              long appId,
                                              string password,
                                              int passwordFormat,
                                              string passwordSalt,
                                              string email,
                                              string passwordQuestion,
                                              string passwordAnswer,
                                              IVistaDBDatabase db)
        {
            // Both Guids are looked up before the membership table opens; each lookup opens and
            // disposes its own table. A missing user or application gives Guid.Empty rather than
            // an error.
            string loweredEmail = email.ToLower(db.Culture);
            Guid userUid = AspNetUsers.GetUid(userId, db);
            Guid appUid = AspNetApplications.GetUid(appId, db);

            using (IVistaDBTable table = GetTable(false, db))
            {
                // New members made through this overload start approved, not locked out, and with
                // no comment.
                return CreateEntry(userId, userUid, 
                                   appId, appUid,
                                   password, passwordFormat, passwordSalt,
                                   email, loweredEmail,
                                   passwordQuestion, passwordAnswer,
                                   true, false, null,
                                   table);
            }
        }

        public static IVistaDBRow CreateEntry(IVistaDBRow user,
                                              IVistaDBRow app,
                                              string password,
                                              int passwordFormat,
                                              string passwordSalt,
                                              string email,
                                              string loweredEmail,
                                              string passwordQuestion,
                                              string passwordAnswer,
                                              bool isApproved,
                                              bool isLocked,
                                              string comment,
                                              IVistaDBTable table)
        {
            // Ids and Guids are read from the passed rows; a null row yields 0 and Guid.Empty
            // through the helpers' null checks.
            long userId = AspNetUsers.GetId(user);
            Guid userUid = AspNetUsers.GetUid(user);
            long appId = AspNetApplications.GetId(app);
            Guid appUid = AspNetApplications.GetUid(app);

            return CreateEntry(userId, userUid, appId, appUid, password, passwordFormat, passwordSalt, email, loweredEmail, passwordQuestion, passwordAnswer, isApproved, isLocked, comment, table);
        }

        public static IVistaDBRow CreateEntry(long userId,
                                              Guid userUid,
                                              long appId,
                                              Guid appUid,
                                              string password,
                                              int passwordFormat,
                                              string passwordSalt,
                                              string email,
                                              string loweredEmail,
                                              string passwordQuestion,
                                              string passwordAnswer,
                                              bool isApproved,
                                              bool isLocked,
                                              string comment,
                                              IVistaDBTable table)
        {
            // CreateDate is stamped in UTC, LastLockoutDate is set only for a member created
            // locked, and both failure counters start at 0. The two attempt-window start columns
            // are left unset, which the Increment methods treat as the start of a new window.
            table.Insert();

            table.PutInt64(USER_ID, userId);
            table.PutGuid(USER_UID, userUid);
            table.PutInt64(APP_ID, appId);
            table.PutGuid(APP_UID, appUid);
            table.PutString(PASSWORD, password);
            table.PutInt32(PWD_FORMAT, passwordFormat);
            table.PutString(PWD_SALT, passwordSalt);
            table.PutString(EMAIL, email);
            table.PutString(LEMAIL, loweredEmail);
            table.PutString(PWD_QUESTION, passwordQuestion);
            table.PutString(PWD_ANSWER, passwordAnswer);
            table.PutBoolean(APPROVED, isApproved);
            table.PutBoolean(LOCKED, isLocked);
            table.PutDateTime(CREATED, DateTime.UtcNow);

            if (isLocked)
            {
                table.PutDateTime(LAST_LOCKOUT, DateTime.UtcNow);
            }

            table.PutInt32(FAILED_PWD_COUNT, 0);
            table.PutInt32(FAILED_ANS_COUNT, 0);

            table.PutString(COMMENT, comment);
            table.Post();

            return table.CurrentRow;
        }

        public static bool DeleteEntry(long userId,
                                       long appId,
                                       IVistaDBDatabase db)
        {
            using (IVistaDBTable table = GetTable(false, db))
            {
                // FetchById leaves the table on the found row, so Delete removes exactly that
                // member; false means no row matched the pair.
                IVistaDBRow entry = FetchById(userId, appId, table);
                if (entry != null)
                {
                    table.Delete();
                    return true;
                }
            }

            return false;
        }

        public static IVistaDBRow FetchNextEntry(IVistaDBTable table)
        {
            // Returns the row under the cursor and then moves on, so calling it repeatedly walks
            // the table (or the scope set by FilterByAppId) until it returns null at the end.
            if (table.EndOfTable)
            {
                return null;
            }

            IVistaDBRow result = table.CurrentRow;
            table.Next();
            return result;
        }

        public static IVistaDBRow FetchNextEntry(IVistaDBTable table,
                                                 Regex emailToMatch)
        {
            IVistaDBRow entry = FetchNextEntry(table);
            // Rows whose lowered email does not match are skipped. The pattern is tested against
            // the lowered email, so it must match lower-case text; a run of misses can consume the
            // rest of the table and end in null.
            while (entry != null && !emailToMatch.IsMatch(GetLoweredEmail(entry)))
            {
                entry = FetchNextEntry(table);
            }

            return entry;
        }

        /// <summary>
        /// On a scoped table this count is what a caller would use for paging together with
        /// SkipRecords.
        /// </summary>
        public static long GetRecordCount(IVistaDBTable table)
        {
            return table.RowCount;
        }

        public static void SkipRecords(IVistaDBTable table,
                                       int rows)
        {
            // Moves the cursor by the given number of rows without returning them, e.g. skipping
            // 20 rows to reach the third page of 10.
            table.MoveBy(rows);
        }

        public static void FilterByAppId(long appId, IVistaDBTable table)
        {
            // Both scope bounds carry the same application id on the foreign-key index; InitTop on
            // the start and InitBottom on the end cover every other key column, so the scope holds
            // exactly the members of that application. First then puts the cursor on the first of
            // them for FetchNextEntry.
            table.ActiveIndex = FKEY_APPS;
            IVistaDBRow scopeStart, scopeEnd;
            table.GetScope(out scopeStart, out scopeEnd);
            scopeStart.InitTop();
            scopeEnd.InitBottom();
            scopeStart[APP_ID].Value = appId;
            scopeEnd[APP_ID].Value = appId;
            table.SetScope(scopeStart, scopeEnd);
            table.First();
        }

        public static IVistaDBRow FetchByEmail(string loweredEmail,
                                               long appId,
                                               IVistaDBTable table)
        {
            // Email lookups are per application: the key holds both the lowered email and the
            // application row id, so the same address in two applications gives two distinct rows.
            // The caller must lower the email first.
            table.ActiveIndex = FIND_BY_LEMAIL;
            IVistaDBRow entry = table.CurrentKey;
            entry.InitTop();
            entry[LEMAIL].Value = loweredEmail;
            entry[APP_ID].Value = appId;

            if (table.Find(entry, FIND_BY_LEMAIL, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        public static IVistaDBRow FetchByUid(Guid userUid, Guid appUid, IVistaDBTable table)
        {
            // Looks up the pair by Guids through the unique index; used when only the Guids of the
            // user and the application are known.
            table.ActiveIndex = UNIQUE_UID;
            IVistaDBRow entry = table.CurrentKey;
            entry.InitTop();
            entry[USER_UID].Value = userUid;
            entry[APP_UID].Value = appUid;

            if (table.Find(entry, UNIQUE_UID, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        public static IVistaDBRow FetchById(long userId, long appId, IVistaDBTable table)
        {
            table.ActiveIndex = KEY;
            IVistaDBRow entry = table.CurrentKey;
            entry.InitTop();
            entry[USER_ID].Value = userId;
            entry[APP_ID].Value = appId;

            if (table.Find(entry, KEY, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        public static IVistaDBRow FetchByUser(IVistaDBRow user, IVistaDBTable table)
        {
            // The user row supplies both parts of the primary key, its own row id and the
            // application row id stored on it, so no separate application lookup is needed.
            table.ActiveIndex = KEY;
            IVistaDBRow entry = table.CurrentKey;
            entry.InitTop();
            entry[USER_ID].Value = AspNetUsers.GetId(user);
            entry[APP_ID].Value = AspNetUsers.GetAppId(user);

            if (table.Find(entry, KEY, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        public static IVistaDBRow GetMember(IVistaDBTable table)
        {
            return table.CurrentRow;
        }

        public static long GetUserId(IVistaDBRow member)
        {
            return member == null ? NO_ENTRY : (long)member[USER_ID].Value;
        }

        public static MembershipUser GetUser(string providerName,
                                             string userName,
                                             DateTime lastActivity,
                                             IVistaDBRow member)
   {
      // UserId is passed as the provider key. A null LastLoginDate or LastPasswordChangedDate is
      // reported as the current UTC time, and a null LastLockoutDate as DateTime.MinValue.
      return new MembershipUser(
         providerName,
         userName,
         member[USER_UID].Value,
         (string)member[EMAIL].Value,
         (string)member[PWD_QUESTION].Value,
         (string)member[COMMENT].Value,
         (bool)member[APPROVED].Value,
         (bool)member[LOCKED].Value,
         (DateTime)member[CREATED].Value,
         (DateTime)(member[LASTLOGIN].Value ?? DateTime.UtcNow),
         lastActivity,
         (DateTime)(member[PWD_CHANGED].Value ?? DateTime.UtcNow),
         (DateTime)(member[LAST_LOCKOUT].Value ?? DateTime.MinValue)
         );
   }

        public static MembershipUser GetUser(string providerName,
                                             IVistaDBRow user,
                                             IVistaDBRow member)
        {
            string userName = AspNetUsers.GetUserName(user);
            DateTime lastActivity = AspNetUsers.GetLastActivity(user);

                // Combines the name and last-activity time from the user row with the membership
                // columns of the member row.
                return GetUser(providerName,
                               userName,
                               lastActivity,
                               member);
        }

        public static MembershipUser GetUser(long userId,
                                             long appId,
                                             string providerName,
                                             IVistaDBDatabase db)
        {
            string userName;
            DateTime lastActivity;
            // The user is read first and its table is disposed before the membership table opens,
            // so at most one table is open at a time here. A missing user ends with null before
            // the membership table is touched.
            using (IVistaDBTable usersTable = AspNetUsers.GetTable(true, db))
            {
                IVistaDBRow user = AspNetUsers.FetchById(userId, usersTable);
                if (user == null)
                {
                    return null;
                }

                userName = AspNetUsers.GetUserName(user);
                lastActivity = AspNetUsers.GetLastActivity(user);
            }

            using (IVistaDBTable membershipTable = GetTable(true, db))
            {
                IVistaDBRow member = FetchById(userId, appId, membershipTable);
                if (member != null)
                {
                    return GetUser(providerName,
                                   userName,
                                   lastActivity,
                                   member);
                }
            }

            // Also reached when the user exists but has no membership row for this application.
            return null;
        }

        public static bool GetLockedOut(IVistaDBRow member)
        {
            // A null member counts as not locked out.
            return member == null ? false : (bool)member[LOCKED].Value;
        }

        public static string GetPassword(IVistaDBRow member)
        {
            return member == null ? string.Empty : (string)member[PASSWORD].Value;
        }

        public static int GetPasswordFormat(IVistaDBRow member)
        {
            // A null member gives format 0 through NO_ENTRY.
            return member == null ? NO_ENTRY : (int)member[PWD_FORMAT].Value;
        }

        public static string GetPasswordSalt(IVistaDBRow member)
        {
            return member == null ? string.Empty : (string)member[PWD_SALT].Value;
        }

        public static string GetPasswordAnswer(IVistaDBRow member)
        {
            return member == null ? string.Empty : (string)member[PWD_ANSWER].Value;
        }

        public static string GetLoweredEmail(IVistaDBRow member)
        {
            return member == null ? string.Empty : (string)member[LEMAIL].Value;
        }

        public static string GetDecodedPassword(IVistaDBRow member,
                                                PasswordDecoder decoder)
        {
            // With no decoder the stored password is returned as it stands; otherwise the decoder
            // receives it with the member's stored format code.
            return decoder == null
                ? GetPassword(member)
                : decoder(GetPassword(member), GetPasswordFormat(member));
        }

        public static IVistaDBRow UpdatePassword(string password,
                                                 IVistaDBRow member)
        {
            member[PASSWORD].Value = password;
            // Updating the password also stamps LastPasswordChangedDate in UTC; the format and
            // salt stay as they are in this overload.
            member[PWD_CHANGED].Value = DateTime.UtcNow;

            return member;
        }

        public static IVistaDBRow UpdatePassword(string password, 
                                                 int passwordFormat,
                                                 string passwordSalt,
                                                 IVistaDBRow member)
        {
            member[PASSWORD].Value = password;
            // Use this overload when the encoding changes, so format, salt and password are stored
            // together and later decodes or comparisons use matching values.
            member[PWD_FORMAT].Value = passwordFormat;
            member[PWD_SALT].Value = passwordSalt;
            member[PWD_CHANGED].Value = DateTime.UtcNow;

            return member;
        }

        public static IVistaDBRow UpdatePasswordQuestion(string question, 
                                                         string answer,
                                                         IVistaDBRow member)
        {
            member[PWD_QUESTION].Value = question;
            member[PWD_ANSWER].Value = answer;

            return member;
        }

        public static IVistaDBRow UpdateLockout(bool isLockedOut,
                                                IVistaDBRow member)
        {
            // LastLockoutDate is stamped only when locking; unlocking clears the flag but keeps
            // the date of the last lockout.
            if (isLockedOut)
            {
                member[LAST_LOCKOUT].Value = DateTime.UtcNow;
            }
            member[LOCKED].Value = isLockedOut;

            return member;
        }

        public static IVistaDBRow UpdateFromUser(MembershipUser user,
                                                 IVistaDBRow member,
                                                 IVistaDBDatabase db)
        {
            member[EMAIL].Value = user.Email;
            // The lowered copy is kept in step with Email so FetchByEmail keeps finding the
            // member; a null email stores null in both columns.
            member[LEMAIL].Value = user.Email?.ToLower(db.Culture);
            member[COMMENT].Value = user.Comment;
            member[APPROVED].Value = user.IsApproved;
            // Only email, comment, approval and last login are copied from the MembershipUser; the
            // lockout state and password columns are left alone.
            member[LASTLOGIN].Value = user.LastLoginDate;

            return member;
        }

        public static string EncodePassword(string password,
                                            PasswordEncoder encoder,
                                            IVistaDBRow member)
        {
            // Encodes with the member's own format and salt, so the result can be compared
            // directly with GetPassword as PasswordAttempt does.
            return encoder(password, GetPasswordFormat(member), GetPasswordSalt(member));
        }
        
        public static string DecodePassword(string encodedPassword,
                                            PasswordDecoder decoder,
                                            IVistaDBRow member)
        {
            return decoder(encodedPassword, GetPasswordFormat(member));
        }

        public static bool PasswordAttempt(string encodedPassword,
                                           int windowMinutes,
                                           int maxAttempts,
                                           IVistaDBRow member)
        {
         // A locked-out member is refused without counting another failure.
         if (GetLockedOut(member))
            {
                return false;
            }

         // The given password must already be encoded the way the stored one is (see
         // EncodePassword), because the comparison is exact and case-sensitive. With maxAttempts
         // 5, the sixth failure inside one window makes the count 6, which is more than 5, so the
         // member is locked.
         if (encodedPassword == null || !encodedPassword.Equals(GetPassword(member)))
         {
            if (IncrementPasswordAttempts(member, windowMinutes) > maxAttempts)
            {
               UpdateLockout(true, member);
            }

            return false;
            
         }
            // A match returns true without resetting the failure counter or window; the row
            // changes made on a failure still have to be posted by the caller.
            return true;
        }

        public static bool PasswordAnswerAttempt(string encodedAnswer,
                                                 int windowMinutes,
                                                 int maxAttempts,
                                                 IVistaDBRow member,
                                                 IVistaDBDatabase db)
        {
            if (GetLockedOut(member))
            {
                return false;
            }

            // A null answer is counted as a failed attempt, in the same way as a wrong one.
            if (encodedAnswer == null)
            {
               if (IncrementPasswordAnswerAttempts(member, windowMinutes) > maxAttempts)
               {
                  UpdateLockout(true, member);
               }
               return false;
            }
             
            string storedAnswer = GetPasswordAnswer(member);
            // Answers are compared without regard to case: both sides are lowered with the
            // database culture, so "Rex" matches a stored "rex".
            bool answerMatch = encodedAnswer.ToLower(db.Culture).Equals(storedAnswer.ToLower(db.Culture));

            if(!answerMatch)
            {    
               if (IncrementPasswordAnswerAttempts(member, windowMinutes) > maxAttempts)
               {
                  UpdateLockout(true, member);
               }
               return false;
            }
           
            return true;
        }

        public static int IncrementPasswordAnswerAttempts(IVistaDBRow member,
                                                          int windowMinutes)
        {
            // A null window start opens a new window at the current UTC time. The window is still
            // open while its start is no earlier than now minus windowMinutes; then the stored
            // count goes up by one. Otherwise the count restarts at 1 with a new start. Example
            // with windowMinutes 10: a start 4 minutes ago and a count of 2 gives 3; a start 15
            // minutes ago gives 1.
            DateTime windowStart = DateTime.UtcNow;
            if (member[FAILED_ANS_START].IsNull)
            {
                member[FAILED_ANS_START].Value = windowStart;
            }
            else
            {
                windowStart = (DateTime)member[FAILED_ANS_START].Value;
            }

            int answerAttempts = 1;
            if (windowStart.CompareTo(DateTime.UtcNow.AddMinutes(-windowMinutes)) >= 0)
            {
                // Relies on the counter column holding a number, which CreateEntry makes sure of
                // by writing 0.
                answerAttempts = (int)member[FAILED_ANS_COUNT].Value + 1;
            }
            else
            {
                windowStart = DateTime.UtcNow;
            }
            member[FAILED_ANS_START].Value = windowStart;
            member[FAILED_ANS_COUNT].Value = answerAttempts;

            return answerAttempts;
        }

        public static int IncrementPasswordAttempts(IVistaDBRow member,
                                                    int windowMinutes)
        {
            // Same window rule as IncrementPasswordAnswerAttempts, applied to the password-failure
            // columns: within windowMinutes of the stored start the count goes up by one,
            // otherwise it restarts at 1 from the current UTC time.
            DateTime windowStart = DateTime.UtcNow;
            if (member[FAILED_PWD_START].IsNull)
            {
                member[FAILED_PWD_START].Value = windowStart;
            }
            else
            {
                windowStart = (DateTime)member[FAILED_PWD_START].Value;
            }

            int passwordAttempts = 1;
            if (windowStart.CompareTo(DateTime.UtcNow.AddMinutes(-windowMinutes)) >= 0)
            {
                passwordAttempts = (int)member[FAILED_PWD_COUNT].Value + 1;
            }
            else
            {
                windowStart = DateTime.UtcNow;
            }
            member[FAILED_PWD_START].Value = windowStart;
            member[FAILED_PWD_COUNT].Value = passwordAttempts;

            return passwordAttempts;
        }

        internal static IVistaDBRow UpdateLogin(IVistaDBRow member)
        {
            // Only LastLoginDate is stamped here; the row still has to be posted, e.g. through
            // UpdateTableRow.
            member[LASTLOGIN].Value = DateTime.UtcNow;
            return member;
        }
    }
}
