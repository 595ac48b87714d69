using System;
using System.Runtime.InteropServices;
using System.Text.RegularExpressions;
using System.Configuration.Provider;
using System.Security.Cryptography;
using VistaDB;
using VistaDB.DDA;

namespace VistaDB.Web.AspNetTables
{
    internal static class AspNetUsers
    {
        public const int NO_ENTRY = 0;

        private const string TABLE_NAME = "aspnet_Users";                           // Table name
        private const string KEY = "PK_aspnet_Users";                               // Primary key
        private const string UNIQUE_UID = "UK_aspnet_Users_UserId";                 // Find by unique member id
        private const string UNIQUE_NAME = "UK_aspnet_Users_UserName";              // Find by name
        private const string FIND_BY_LNAME = "IX_aspnet_Users_LoweredUserName";     // Index by lowered name
        private const string ORDER_BY_ACTIVITY = "IX_aspnet_Users_LastActivityDate";// Order by last activity
        private const string FKEY_APPS = "FK_User_Application";                     // Parent is Apps

        // Columns
        private const string ID = "UserRowId";                  // Unique Identifier
        private const string UID = "UserId";                    // Truely Unique Identifier
        private const string APP_ID = "ApplicationRowId";       // Parent Application Id
        private const string APP_UID = "ApplicationId";         // Parent Application Truely Unique Identifier
        private const string NAME = "UserName";                 // User name
        private const string LNAME = "LoweredUserName";         // User name converted to lower case
        private const string ANONYMOUS = "IsAnonymous";         // Is an anynomous user
        private const string MOBILE_ALIAS = "MobileAlias";      // Mobile alias
        private const string LAST_ACTIVITY = "LastActivityDate";// The last date of user activity

        /// <summary>
        /// The table's name.
        /// </summary>
        public static string TableName
        {
            get { return TABLE_NAME; }
        }

        /// <summary>
        /// Gets a handle to the users table.
        /// </summary>
        /// <param name="readOnly">True if the table is readOnly; otherwise false.</param>
        /// <param name="db">Database handle.</param>
        /// <returns>A handle to the table.</returns>
        public static IVistaDBTable GetTable(bool readOnly, IVistaDBDatabase db)
        {
            return db.OpenTable(TABLE_NAME, false, readOnly);
        }
        
        /// <summary>
        /// Create a new user entry.
        /// </summary>
        /// <param name="userName">The user name</param>
        /// <param name="isAnonymous">True if the user is Anonymous; otherwise false.</param>
        /// <param name="appId">The owning application.</param>
        /// <param name="db">The database to use.</param>
        /// <returns>The new users identifier.</returns>
        public static long CreateEntry(string userName, bool isAnonymous, long appId, IVistaDBDatabase db)
        {
            var appUid = AspNetApplications.GetUid(appId, db);
            return CreateEntry(userName, isAnonymous, appId, appUid, db);
        }

        /// <summary>
        /// Create a new user entry.
        /// </summary>
        /// <param name="userName">The user name</param>
        /// <param name="isAnonymous">True if the user is Anonymous; otherwise false.</param>
        /// <param name="appId">The owning application.</param>
        /// <param name="appUid">The UId of the owning application</param>
        /// <param name="db">The database to use.</param>
        /// <returns>The new users identifier.</returns>
        public static long CreateEntry(string userName, bool isAnonymous, long appId, Guid appUid, IVistaDBDatabase db)
        {
            var loweredUserName = userName.ToLower(db.Culture);

            // Create a new user in the parent application
            using (IVistaDBTable users = GetTable(false, db))
            {
                var user = CreateEntry(userName, loweredUserName, isAnonymous, appId, appUid, users);
                return GetId(user);
            }
        }

        /// <summary>
        /// Create a new user entry.
        /// </summary>
        /// <param name="userName">The user name</param>
        /// <param name="isAnonymous">True if the user is Anonymous; otherwise false.</param>
        /// <param name="appId">The owning application.</param>
        /// <param name="appUid">The UId of the owning application</param>
        /// <param name="table">The user table.</param>
        /// <param name="db">The database to use.</param>
        /// <returns>The new user row.</returns>
        public static IVistaDBRow CreateEntry(string userName, bool isAnonymous, long appId, Guid appUid, IVistaDBTable table, IVistaDBDatabase db)
        {
            var loweredUserName = userName.ToLower(db.Culture);
            return CreateEntry(userName, loweredUserName, isAnonymous, appId, appUid, table);
        }

        /// <summary>
        /// Create a new user entry.
        /// </summary>
        /// <param name="userName">The user name</param>
        /// <param name="isAnonymous">True if the user is Anonymous; otherwise false.</param>
        /// <param name="app">The parent application.</param>
        /// <param name="table">The user table.</param>
        /// <param name="db">The database to use.</param>
        /// <returns>The new user row.</returns>
        public static IVistaDBRow CreateEntry(string userName, bool isAnonymous, IVistaDBRow app, IVistaDBTable table, IVistaDBDatabase db)
        {
            var loweredUserName = userName.ToLower(db.Culture);
            return CreateEntry(userName, loweredUserName, isAnonymous, app, table);
        }
        /// <summary>
        /// Create a new user entry.
        /// </summary>
        /// <param name="userName">The user name</param>
        /// <param name="isAnonymous">True if the user is Anonymous; otherwise false.</param>
        /// <param name="loweredUserName">The user name in lower case.</param>
        /// <param name="app">The parent application.</param>
        /// <param name="table">The user table.</param>
        /// <returns>The new user row.</returns>
        public static IVistaDBRow CreateEntry(string userName, string loweredUserName, bool isAnonymous, IVistaDBRow app, IVistaDBTable table)
        {
            return CreateEntry(userName, loweredUserName, isAnonymous,
                               AspNetApplications.GetId(app), AspNetApplications.GetUid(app), table);
        }

        /// <summary>
        /// Create a new user entry.
        /// </summary>
        /// <param name="userName">The user name</param>
        /// <param name="isAnonymous">True if the user is Anonymous; otherwise false.</param>
        /// <param name="loweredUserName">The user name in lower case.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="table">The user table.</param>
        /// <param name="appUid">The UId of the parrent application.</param>
        /// <returns>The new user row.</returns>
        public static IVistaDBRow CreateEntry(string userName, string loweredUserName, bool isAnonymous, long appId, Guid appUid, IVistaDBTable table)
        {
            table.Insert();

            var memberUid = Guid.NewGuid();
            table.PutGuid(UID, memberUid);
            table.PutGuid(APP_UID, appUid);
            table.PutInt64(APP_ID, appId);
            table.PutString(NAME, userName);
            table.PutString(LNAME, loweredUserName);
            table.PutBoolean(ANONYMOUS, isAnonymous);
            table.PutDateTime(LAST_ACTIVITY, DateTime.UtcNow);     // All dates are in UTC in ASP.NET
            table.Post();

            return table.CurrentRow;
        }

        /// <summary>
        /// Update an existing row.
        /// </summary>
        /// <param name="row">The updated row.</param>
        /// <param name="table">The user table.</param>
        public static void UpdateTableRow(IVistaDBRow row, IVistaDBTable table)
        {
            UpdateTableRow(true, row, table);
        }

        /// <summary>
        /// Update an existing row.
        /// </summary>
        /// <param name="updateLastActivity">If true, update the last activity field.</param>
        /// <param name="row">The updated row.</param>
        /// <param name="table">The user table.</param>
        public static void UpdateTableRow(bool updateLastActivity, IVistaDBRow row, IVistaDBTable table)
        {
            if (updateLastActivity)
            {
                row[LAST_ACTIVITY].Value = DateTime.UtcNow;
            }
            table.CurrentRow = row;
            table.Post();
        }

        /// <summary>
        /// Delete the user from the parent application.
        /// </summary>
        /// <param name="userId">The user to remove.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="db">Database handle.</param>
        /// <returns>True, if the user was found and removed; otherwise false.</returns>
        public static bool DeleteEntry(long userId, long appId, IVistaDBDatabase db)
        {
            using (var users = GetTable(false, db))
            {
                var user = FetchById(userId, users);
                if (user != null)
                {
                    users.Delete();
                    return true;
                }
            }
            return false;
        }

        /// <summary>
        /// Fetch the next entry.
        /// Also moves the cursor to the next record.
        /// </summary>
        /// <param name="table">The users table.</param>
        /// <returns>The next row or null if the end of the table.</returns>
        public static IVistaDBRow FetchNextEntry(IVistaDBTable table)
        {
            if (table.EndOfTable)
            {
                return null;
            }

            var row = table.CurrentRow;
            table.Next();
            return row;
        }

        /// <summary>
        /// Fetch the next matching entry.
        /// Also moves the cursor to the next record.
        /// </summary>
        /// <param name="table">The users table.</param>
        /// <param name="usernameToMatch">The regex string to match</param>
        /// <returns>The next row or null if the no more records found.</returns>
        public static IVistaDBRow FetchNextEntry(IVistaDBTable table, Regex usernameToMatch)
        {
            var row = FetchNextEntry(table);
            while (row != null && !usernameToMatch.IsMatch(GetLoweredUserName(row)))
            {
                row = FetchNextEntry(table);
            }
            return row;
        }

        /// <summary>
        /// Get the number of records in the table.
        /// </summary>
        /// <param name="table">The users table.</param>
        /// <returns>The number of rows.</returns>
        public static long GetRecordCount(IVistaDBTable table)
        {
            return table.RowCount;
        }

        /// <summary>
        /// Filter the table to contain users for the parent application.
        /// </summary>
        /// <param name="appId">The id of the parent application.</param>
        /// <param name="table">The users table.</param>
        public static void FilterByAppId(long appId, IVistaDBTable table)
        {
            table.ActiveIndex = FKEY_APPS;
            IVistaDBRow start, end;
            table.GetScope(out start, out end);

            start.InitTop();
            end.InitBottom();
            start[APP_ID].Value = appId;
            end[APP_ID].Value = appId;
            table.SetScope(start, end);
            table.First();
        }

        /// <summary>
        /// Filter by users that are currently online or have user online recently.
        /// </summary>
        /// <param name="appId">The application to get users from.</param>
        /// <param name="startDate">The starting date.</param>
        /// <param name="endDate">The ending date.</param>
        /// <param name="table">The users table.</param>
        public static void FilterByActivity(long appId, DateTime startDate, DateTime endDate, IVistaDBTable table)
        {
            table.ActiveIndex = ORDER_BY_ACTIVITY;
            IVistaDBRow start, end;
            table.GetScope(out start, out end);

            start.InitTop();
            end.InitBottom();
            start[APP_ID].Value = appId;
            start[LAST_ACTIVITY].Value = startDate;
            end[APP_ID].Value = appId;
            end[LAST_ACTIVITY].Value = endDate;
            table.SetScope(start, end);
            table.First();
        }

        /// <summary>
        /// Locates a Membership User by the Member (key) Id.
        /// </summary>
        /// <param name="id">The id of the user.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The Memberhsip User or null if the user is not found.</returns>
        public static IVistaDBRow FetchById(long id, IVistaDBTable table)
        {
            table.ActiveIndex = KEY;
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[ID].Value = id;
            if (table.Find(key, KEY, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        /// <summary>
        /// Locates a User by a Membership User Id.
        /// </summary>
        /// <param name="member">The membership entry.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The Memberhsip User or null if the user is not found.</returns>
        public static IVistaDBRow FetchByMember(IVistaDBRow member, IVistaDBTable table)
        {
            table.ActiveIndex = KEY;
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[ID].Value = AspNetMembership.GetUserId(member);
            if (table.Find(key, KEY, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }
        
        /// <summary>
        /// Locates a Membership User by a User Unique Id.
        /// </summary>
        /// <param name="uid">The users unique identifier.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The Memberhsip User or null if the user is not found.</returns>
        public static IVistaDBRow FetchByUid(Guid uid, IVistaDBTable table)
        {
            table.ActiveIndex = UNIQUE_UID;
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[UID].Value = uid;
            if (table.Find(key, UNIQUE_UID, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        /// <summary>
        /// Locates a Membership User by a User Name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="app">The parent Application.</param>
        /// <param name="table">The users table.</param>
        /// <param name="db">Database handle.</param>
        /// <returns>The Membership User or null if the user is not found.</returns>
        public static IVistaDBRow FetchByUserName(string userName, IVistaDBRow app, IVistaDBTable table, IVistaDBDatabase db)
        {
            var loweredUserName = userName.ToLower(db.Culture);
            return FetchByUserName(loweredUserName, app, table);
        }

        /// <summary>
        /// Locates a Membership User by a User Name.
        /// </summary>
        /// <param name="loweredUserName">The user name in lower case.</param>
        /// <param name="app">The parent Application.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The Membership User or null if the user is not found.</returns>
        public static IVistaDBRow FetchByUserName(string loweredUserName,  IVistaDBRow app, IVistaDBTable table)
        {
            return FetchByUserName(loweredUserName, AspNetApplications.GetId(app), table);
        }

        /// <summary>
        /// Locates a Membership User by a Membership User Name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="appId">The parent Application.</param>
        /// <param name="table">The users table.</param>
        /// <param name="db">Database handle.</param>
        /// <returns>The Membership User or null if the user is not found.</returns>
        public static IVistaDBRow FetchByUserName(string userName, long appId, IVistaDBTable table, IVistaDBDatabase db)
        {
            var loweredUserName = userName.ToLower(db.Culture);
            return FetchByUserName(loweredUserName, appId, table);
        }

        /// <summary>
        /// Locates a Membership User by a Membership User Name.
        /// </summary>
        /// <param name="loweredUserName">The user name in lower case.</param>
        /// <param name="appId">The parent Application.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The Membership User or null if the user is not found.</returns>
        public static IVistaDBRow FetchByUserName(string loweredUserName, long appId, IVistaDBTable table)
        {
            table.ActiveIndex = FIND_BY_LNAME;
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[LNAME].Value = loweredUserName;
            key[APP_ID].Value = appId;
            if (table.Find(key, FIND_BY_LNAME, false, false))
            {
                return table.CurrentRow;
            }
            return null;
        }

        /// <summary>
        /// Get the member (key) id from the UId.
        /// </summary>
        /// <param name="uid">The unique identifier of the user.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(Guid uid, IVistaDBDatabase db)
        {
            return GetId(uid, false, db);
        }

        /// <summary>
        /// Get the member (key) id from the UId.
        /// </summary>
        /// <param name="uid">The unique identifier of the user.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(Guid uid, IVistaDBTable table)
        {
            return GetId(uid, false, table);
        }

        /// <summary>
        /// Get the member (key) id from the UId.
        /// </summary>
        /// <param name="uid">The unique identifier of the user.</param>
        /// <param name="updateActivity">If true, update the last activity field.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(Guid uid, bool updateActivity, IVistaDBDatabase db)
        {
            using (var table = GetTable(!updateActivity, db))
            {
                return GetId(uid, updateActivity, table);
            }
        }

        /// <summary>
        /// Get the member (key) id from the UId.
        /// </summary>
        /// <param name="uid">The unique identifier of the user.</param>
        /// <param name="updateActivity">If true, update the last activity field.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(Guid uid, bool updateActivity, IVistaDBTable table)
        {
            var row = FetchByUid(uid, table);
            if (row != null)
            {
                if (updateActivity)
                {
                    UpdateActivity(row);
                    UpdateTableRow(row, table);
                }
            }

            return GetId(row);
        }

        /// <summary>
        /// Get the member (key) id from the user name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(string userName, long appId, IVistaDBDatabase db)
        {
            return GetId(userName, false, appId, Guid.Empty, false, db);
        }

        /// <summary>
        /// Get the member (key) id from the user name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="updateActivity">If true, update the last activity field.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(string userName, bool updateActivity, long appId, IVistaDBDatabase db)
        {
            return GetId(userName, false, appId, Guid.Empty, updateActivity, false, db);
        }

        /// <summary>
        /// Get the member (key) id from the user name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="isAnonymous">True if the user is to be anonymous.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="appUid">The UId of the parent application.</param>
        /// <param name="createMissing">If true then create the user if not found.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(string userName, bool isAnonymous, long appId, Guid appUid, bool createMissing, IVistaDBDatabase db)
        {
            return GetId(userName, isAnonymous, appId, appUid, false, createMissing, db);
        }
        /// <summary>
        /// Get the member (key) id from the user name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="isAnonymous">True if the user is to be anonymous.</param>
        /// <param name="updateActivity">If true, update the last activity field.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="appUid">The UId of the parent application.</param>
        /// <param name="createMissing">If true then create the user if not found.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(string userName, bool isAnonymous, long appId, Guid appUid,
            bool updateActivity, bool createMissing, IVistaDBDatabase db)
        {
            var loweredUserName = userName.ToLower(db.Culture);
            using (var table = GetTable(!updateActivity && !createMissing, db))
            {
                return GetId(userName, loweredUserName, isAnonymous, appId, appUid, updateActivity, createMissing, table);
            }
        }

        /// <summary>
        /// Get the member (key) id from the user name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="table">The users table.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(string userName, long appId, IVistaDBTable table, IVistaDBDatabase db)
        {
            var loweredUserName = userName.ToLower(db.Culture);
            return GetId(userName, loweredUserName, false, appId, Guid.Empty, false, false, table);
        }

        /// <summary>
        /// Get the member (key) id from the user name.
        /// </summary>
        /// <param name="userName">The user name.</param>
        /// <param name="loweredUserName">The user name in lower case.</param>
        /// <param name="isAnonymous">True if the user is to be anonymous.</param>
        /// <param name="updateActivity">If true, update the last activity field.</param>
        /// <param name="appId">The parent application.</param>
        /// <param name="appUid">The UId of the parent application.</param>
        /// <param name="createMissing">If true then create the user if not found.</param>
        /// <param name="table">The users table.</param>
        /// <returns>The users id or 'NO_ENTRY' for none.</returns>
        public static long GetId(string userName, string loweredUserName, bool isAnonymous, long appId, Guid appUid,  
            bool updateActivity, bool createMissing, IVistaDBTable table)
        {
            var row = FetchByUserName(loweredUserName, appId, table);
            if (row == null)
            {
                if (createMissing)
                {
                    row = CreateEntry(userName, loweredUserName, isAnonymous, appId, appUid, table);
                }
            }

            if (row != null)
            {
                if (updateActivity && !createMissing)
                {
                    UpdateActivity(row);
                    UpdateTableRow(row, table);
                }
            }

            return GetId(row);
        }
        
        /// <summary>
        /// Get the member (key) id from a user row.
        /// </summary>
        /// <param name="user">The user row.</param>
        /// <returns>The users id or 'NO_ENTRY' if not found.</returns>
        public static long GetId(IVistaDBRow user)
        {
            if (user != null)
            {
                return (long)user[ID].Value;
            }

            return NO_ENTRY;
        }

        /// <summary>
        /// Get the member (key) id from a user row.
        /// </summary>
        /// <param name="table">The users table.</param>
        /// <returns>The users id or 'NO_ENTRY' if not found.</returns>
        public static long GetId(IVistaDBTable table)
        {
            return GetId(table.CurrentRow);
        }

        /// <summary>
        /// Get the unique id of the user.
        /// </summary>
        /// <param name="id">The users id.</param>
        /// <param name="db">Database to use</param>
        /// <returns>The unique identifier or Guid.Empty if the user was not found.</returns>
        public static Guid GetUid(long id, IVistaDBDatabase db)
        {
            using(var users = GetTable(true, db))
            {
                var user = FetchById(id, users);
                return GetUid(user);
            }
        }

        /// <summary>
        /// Get the unique id of the user.
        /// </summary>
        /// <param name="entry">The user entry.</param>
        /// <returns>The unique identifier or Guid.Empty if the user was not found.</returns>
        public static Guid GetUid(IVistaDBRow entry)
        {
            if (entry != null)
            {
                return (Guid)entry[UID].Value;
            }

            return Guid.Empty;
        }

        /// <summary>
        /// Get the user name from the row.
        /// </summary>
        /// <param name="user">The user row.</param>
        /// <returns>The users name.</returns>
        public static string GetUserName(IVistaDBRow user)
        {
            if (user != null)
            {
                return (string)user[NAME].Value;
            }

            return string.Empty;
        }

        /// <summary>
        /// Get the lowered user name from the row.
        /// </summary>
        /// <param name="user">The user row.</param>
        /// <returns>The users name.</returns>
        public static string GetLoweredUserName(IVistaDBRow user)
        {
            if (user != null)
            {
                return (string)user[LNAME].Value;
            }

            return string.Empty;
        }

        /// <summary>
        /// Get the last user activity date.
        /// </summary>
        /// <param name="user">The user row.</param>
        /// <returns>The last activity date or DateTime.MinValue if the user is not found.</returns>
        public static DateTime GetLastActivity(IVistaDBRow user)
        {
            if (user != null)
            {
                return (DateTime)user[LAST_ACTIVITY].Value;
            }

            return DateTime.MinValue;
        }

        /// <summary>
        /// Get whether the user is anonymous.
        /// </summary>
        /// <param name="user">The user row.</param>
        /// <returns>True if the user is Anonymous; otherwise false.</returns>
        public static bool GetAnonymous(IVistaDBRow user)
        {
            return (bool) user[ANONYMOUS].Value;
        }

        /// <summary>
        /// Get the application id from the user row.
        /// </summary>
        /// <param name="user">The user row.</param>
        /// <returns>The application id or 'NO_ENTRY' if the user is not found.</returns>
        public static long GetAppId(IVistaDBRow user)
        {
            if (user != null)
            {
                return (long)user[APP_ID].Value;
            }

            return NO_ENTRY;
        }

        /// <summary>
        /// Update anonymous
        /// </summary>
        /// <param name="isAnonymous">True to make anonymous; otherwise false to make non-anynomous</param>
        /// <param name="user">The user row.</param>
        /// <returns>The updated user row.</returns>
        public static IVistaDBRow UpdateAnonymous(bool isAnonymous, IVistaDBRow user)
        {
            user[ANONYMOUS].Value = isAnonymous;
            return user;
        }
        
        /// <summary>
        /// Update the last user activity to now.
        /// </summary>
        /// <param name="user">The user row.</param>
        /// <returns>The updated user row.</returns>
        public static IVistaDBRow UpdateActivity(IVistaDBRow user)
        {
            return UpdateActivity(DateTime.UtcNow, user);
        }

        /// <summary>
        /// Update the last user activity.
        /// </summary>
        /// <param name="lastActivity">The last date of activity from the user.</param>
        /// <param name="user">The user row.</param>
        /// <returns>The updated user row.</returns>
        public static IVistaDBRow UpdateActivity(DateTime lastActivity, IVistaDBRow user)
        {
            user[LAST_ACTIVITY].Value = lastActivity;
            return user;
        }
        
    }
}
