using System;
using System.Linq;
using System.Web;
using VistaDB.DDA;

namespace VistaDB.Web.AspNetTables {
    /// <summary>
    ///  CREATE TABLE [aspnet_Roles] (
    ///  [RoleRowId] INTEGER IDENTITY (1,1) NOT NULL,
    ///  [RoleId] UNIQUEIDENTIFIER NOT NULL,
    ///  [ApplicationRowId] INTEGER NOT NULL,
    ///  [RoleName] NVARCHAR(256) NOT NULL,
    ///  [LoweredRoleName] NVARCHAR(256) NOT NULL,
    ///  [Description] NVARCHAR(256) NULL ) 
    /// 
    /// CREATE INDEX [PK_aspnet_Roles] ON [aspnet_Roles] ( [RoleRowId] , [ApplicationRowId] ) 
    /// 
    /// CREATE UNIQUE INDEX [UK_aspnet_Roles_RoleId] ON [aspnet_Roles] ( [RoleId] , [ApplicationRowId] ) 
    /// 
    /// CREATE UNIQUE INDEX [UK_aspnet_Roles_RoleName] ON [aspnet_Roles] ( [RoleName] , [ApplicationRowId] ) 
    /// 
    /// CREATE INDEX [IX_aspnet_Roles_LoweredRoleName] ON [aspnet_Roles] ( [LoweredRoleName] , [ApplicationRowId] ) 
    /// 
    /// CREATE INDEX [FK_Role_Application] ON [aspnet_Roles] ( [ApplicationRowId] ) 
    /// 
    /// </summary>
    internal static class AspNetRoles {
        public const int NO_ENTRY = 0;

        const string TABLE_NAME = "aspnet_Roles";
        const string KEY = "PK_aspnet_Roles";
        const string UNIQUE_UID = "UK_aspnet_Roles_RoleId";
        const string UNIQUE_NAME = "UK_aspnet_Roles_RoleName";
        const string FIND_BY_LNAME = "IX_aspnet_Roles_LoweredRoleName";
        const string FKEY_APPS = "FK_Role_Application";

        const string ID = "RoleRowId";
        const string UID = "RoleId";
        const string APP_ID = "ApplicationRowId";
        const string APP_UID = "ApplicationId";
        const string NAME = "RoleName";
        const string LNAME = "LoweredRoleName";
        const string DESCRIPTION = "Description";//not used

        public static string TableName { get { return TABLE_NAME; } }

        public static IVistaDBTable GetTable(bool readOnly, IVistaDBDatabase db) {
            return db.OpenTable(TABLE_NAME, false, readOnly);
        }

        /// <summary>
        /// Add the entry, for the specified app.
        /// </summary>
        public static long CreateEntry(string name, long appId, IVistaDBDatabase db) {
            string loweredName = name.ToLower(db.Culture);
            Guid appUid = AspNetApplications.GetUid(appId, db);
            using (IVistaDBTable table = GetTable(false, db)) {
                IVistaDBRow entry = CreateEntry(name, loweredName, appId, appUid, table);
                return GetId(entry);
            }
        }

        public static IVistaDBRow CreateEntry(string name, long appId, Guid appUid, IVistaDBTable table, IVistaDBDatabase db) {
            string loweredName = name.ToLower(db.Culture);
            return CreateEntry(name, loweredName, appId, appUid, table);
        }

        /// <summary>
        /// This is a low level routine that DOES NOT check for duplicates.
        /// Caller should do a FetchByName *before* calling this routine.
        /// </summary>
        public static IVistaDBRow CreateEntry(string name, string loweredName, long appId, Guid appUid, IVistaDBTable table) {
            table.Insert();
            Guid uid = Guid.NewGuid();
            table.PutGuid(UID, uid);
            table.PutInt64(APP_ID, appId);
            table.PutGuid(APP_UID, appUid);
            table.PutString(NAME, name);
            table.PutString(LNAME, loweredName);
            table.Post();
            return table.CurrentRow;
        }

        public static void DeleteEntry(IVistaDBRow role, IVistaDBTable table) {
            table.CurrentRow = role;
            table.Delete();
        }

        public static IVistaDBRow FetchNextEntry(IVistaDBTable table) {
            if (table.EndOfTable)
                return null;
            IVistaDBRow result = table.CurrentRow;
            table.Next();
            return result;
        }

        static public void FilterByAppId(long appId, IVistaDBTable table) {
            table.ActiveIndex = FKEY_APPS;
            table.GetScope(out IVistaDBRow top, out IVistaDBRow bottom);
            top.InitTop();
            bottom.InitBottom();
            top[APP_ID].Value = appId;
            bottom[APP_ID].Value = appId;
            table.SetScope(top, bottom);
            table.First();
        }

        public static IVistaDBRow FetchByName(string name, long appId, IVistaDBTable table, IVistaDBDatabase db) {
            string loweredName = name.ToLower(db.Culture);
            return FetchByName(loweredName, appId, table);
        }

        public static IVistaDBRow FetchByName(string loweredName, long appId, IVistaDBTable table) {
            table.ActiveIndex = FIND_BY_LNAME;
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[LNAME].Value = loweredName;
            key[APP_ID].Value = appId;
            if (table.Find(key, FIND_BY_LNAME, false, false))
                return table.CurrentRow;
            return null;
        }

        public static IVistaDBRow FetchByUid(Guid uid, IVistaDBTable table) {
            table.ActiveIndex = UNIQUE_UID;//note that we defined this as unqie with AppId
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[UID].Value = uid;
            if (table.Find(key, UNIQUE_UID, false, false))
                return table.CurrentRow;
            return null;
        }

        public static IVistaDBRow FetchById(long id, IVistaDBTable table) {
            table.ActiveIndex = KEY;
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[ID].Value = id;
            if (table.Find(key, KEY, false, false))
                return table.CurrentRow;
            return null;
        }

        public static long GetId(Guid uid, IVistaDBDatabase db) {
            using (IVistaDBTable table = GetTable(false, db))
                return GetId(uid, table);
        }

        public static long GetId(Guid uid, IVistaDBTable table) {
            IVistaDBRow entry = FetchByUid(uid, table);
            return GetId(entry);
        }

        public static long GetId(IVistaDBRow entry) {
            if (entry != null)
                return (long)entry[ID].Value;//NOTE: long
            return 0;
        }

        /// <summary>
        /// Return the ID for the name. 
        /// Does not create if missing.
        /// Returns NO_ENTRY if not found.
        /// </summary>
        public static long GetId(string name, long appId, IVistaDBDatabase db) {
            return GetId(name, appId, Guid.Empty, false, db);
        }

        /// <summary>
        /// Return the ID for the name. 
        /// Creates if missing. This requires the AppUid param to create.
        /// Returns NO_ENTRY if not found.
        /// </summary>
        public static long GetId(string name, long appId, Guid appUid, bool createMissing, IVistaDBDatabase db) {
            string loweredName = name.ToLower(db.Culture);
            using (IVistaDBTable table = GetTable(!createMissing, db)) {
                IVistaDBRow entry = FetchByName(loweredName, appId, table);
                if (entry == null) {
                    if (createMissing)
                        entry = CreateEntry(name, loweredName, appId, appUid, table);
                }
                return GetId(entry);
            }
        }

        public static Guid GetUid(IVistaDBRow entry) {
            if (entry != null)
                return (Guid)entry[UID].Value;
            return Guid.Empty;
        }

        public static Guid GetUid(long id, IVistaDBDatabase db) {
            using (IVistaDBTable table = GetTable(true, db)) {
                IVistaDBRow entry = FetchById(id, table);
                return GetUid(entry);
            }
        }

        public static string GetName(IVistaDBRow entry) {
            if (entry != null)
                return (string)entry[NAME].Value;
            return string.Empty;
        }
    }
}
