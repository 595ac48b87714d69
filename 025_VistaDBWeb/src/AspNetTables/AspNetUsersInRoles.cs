/*
 * Maintains the link table that records which user belongs to which role, storing each link twice:
 * once by the integer row ids of the user and role rows and once by their GUIDs. CreateTable
 * builds the table with cascading foreign keys to the roles and users tables. AlterSqlTable
 * upgrades a table that lacks the row-id columns by dropping its constraints and indexes, filling
 * in the ids from the GUIDs and then rebuilding both. The remaining methods insert or delete one
 * link, find a link by id pair or GUID pair, or scope the table to one role or one user so callers
 * can walk the matches with FetchNextEntry. Each lookup sets ActiveIndex and moves the current
 * row, so a table handle passed in stays on whatever index and row the last call chose.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using VistaDB.DDA;

namespace VistaDB.Web.AspNetTables {
    /// <summary>
    /// CREATE TABLE [aspnet_UsersInRoles] (
    /// [RoleRowId] INTEGER NOT NULL,
    /// [RoleId] UNIQUEIDENTIFIER NOT NULL,
    /// [UserRowId] INTEGER NOT NULL,
    /// [UserId] UNIQUEIDENTIFIER NOT NULL ) 
    /// CREATE INDEX [PK_aspnet_UsersInRoles] ON [aspnet_UsersInRoles] ( [RoleRowId] , [UserRowId] ) 
    /// CREATE UNIQUE INDEX [UK_aspnet_UsersInRoles_RoleId_UserId] ON [aspnet_UsersInRoles] ( [RoleId] , [UserId] ) 
    /// CREATE INDEX [FK_UsersRole_Role] ON [aspnet_UsersInRoles] ( [RoleRowId] , [UserId] ) 
    /// CREATE INDEX [FK_UsersRole_User] ON [aspnet_UsersInRoles] ( [UserRowId] , [RoleId] ) 
    /// 
    /// </summary>
    static class AspNetUsersInRoles {
        public const string TABLE_NAME = "aspnet_UsersInRoles";
        public const string KEY = "PK_aspnet_UsersInRoles";
        public const string UNIQUE_UID = "UK_aspnet_UsersInRoles_RoleId_UserId";
        public const string FKEY_ROLES = "FK_UsersRole_Role";
        public const string FKEY_USERS = "FK_UsersRole_User";

        /// <summary>
        /// Column names: the two row-id columns hold the integer keys of the role and user rows,
        /// and the two GUID columns hold their unique identifiers.
        /// </summary>
        public const string ROLE_ID = "RoleRowId";
        public const string ROLE_UID = "RoleId";
        public const string USER_ID = "UserRowId";
        public const string USER_UID = "UserId";

        public static string TableName { get { return TABLE_NAME; } }

        #region schema
        /// <summary>
        /// NOTE: Creates the table if it does not exist, else opens the table.
        /// 
        /// The Referential Integrity is defined in here.  Caller must therefore NOT
        /// use transactions.
        /// </summary>
        public static IVistaDBTable CreateTable(
            IVistaDBDatabase db
        ) {
            // The table is created only when its name is missing from the database; otherwise the
            // existing table is opened for writing.
            if (!db.EnumTablesTyped().Contains(TABLE_NAME)) {
                //Create the ASPNETUSERSINROLES table:
                using (IVistaDBTableSchema schema = db.NewTable(TABLE_NAME)) {
                    schema.AddColumn(ROLE_ID, VistaDBType.BigInt);
                    schema.DefineColumnAttributes(ROLE_ID, false, false, false, false, null, "Role ID (row binding)");
                    schema.AddColumn(USER_ID, VistaDBType.BigInt);
                    schema.DefineColumnAttributes(USER_ID, false, false, false, false, null, "User ID (row binding)");
                    // KEY is defined with both flags set, while UNIQUE_UID below sets only the
                    // second. The key expression lists RoleRowId before UserRowId, and FetchById
                    // fills the key in that order.
                    schema.DefineIndex(KEY, ROLE_ID + ";" + USER_ID, true, true);
                    schema.AddColumn(ROLE_UID, VistaDBType.UniqueIdentifier);
                    schema.DefineColumnAttributes(ROLE_UID, false, false, false, false, null, "Role ID");
                    schema.AddColumn(USER_UID, VistaDBType.UniqueIdentifier);
                    schema.DefineColumnAttributes(USER_UID, false, false, false, false, null, "User ID");
                    schema.DefineIndex(UNIQUE_UID, ROLE_UID + ";" + USER_UID, false, true);
                    var result = db.CreateTable(schema, false, false);
                    // Foreign keys are added only after CreateTable, because they need the created
                    // table object. Both use Cascade for update and delete, so removing a role or
                    // user row also removes its links here.
                    result.CreateForeignKey(FKEY_ROLES, ROLE_ID, AspNetRoles.TableName, VistaDBReferentialIntegrity.Cascade, VistaDBReferentialIntegrity.Cascade, null);
                    result.CreateForeignKey(FKEY_USERS, USER_ID, AspNetUsers.TableName, VistaDBReferentialIntegrity.Cascade, VistaDBReferentialIntegrity.Cascade, null);
                    return result;
                }
            } else {
                return GetTable(false, db);
            }
        }

        /// <summary>
        /// Upgrades an existing table to the row-id layout, or creates the table when it does not
        /// exist. In both cases it returns the table opened for writing.
        /// </summary>
        public static IVistaDBTable AlterSqlTable(IVistaDBDatabase db) {
            if (db.EnumTablesTyped().Contains(TABLE_NAME)) {
                using (IVistaDBTableSchema schema = db.TableSchema(TABLE_NAME)) {
                    // A table that already has both row-id columns is treated as current and
                    // returned without any schema change.
                    if (schema[USER_ID] != null && schema[ROLE_ID] != null)
                        return GetTable(false, db);

                    // The names are collected into a list before anything is dropped, so the
                    // Indexes collection is not changed while it is being enumerated. Foreign-key
                    // constraints are dropped before plain indexes.
                    List<string> names = new List<string>();
                    foreach (IVistaDBIndexInformation info in schema.Indexes.Values)
                        if (info.FKConstraint)
                            names.Add(info.Name);
                    foreach (string name in names)
                        schema.DropConstraint(name);
                    names.Clear();
                    // After the constraints are gone, every remaining index is dropped. This lets
                    // the KEY and UNIQUE_UID indexes be redefined from scratch further down.
                    foreach (IVistaDBIndexInformation info in schema.Indexes.Values)
                        names.Add(info.Name);
                    foreach (string name in names)
                        schema.DropIndex(name);

                    if (schema[ROLE_ID] == null || schema[USER_ID] == null) {
                        if (schema[ROLE_ID] == null)
                            schema.AddColumn(ROLE_ID, VistaDBType.BigInt);
                        if (schema[USER_ID] == null)
                            schema.AddColumn(USER_ID, VistaDBType.BigInt);
                        // The new columns have to exist in the stored table before the rows can be
                        // opened and filled, so the schema is applied here and then applied again
                        // once the indexes are redefined.
                        db.AlterTable(TABLE_NAME, schema);
                        using (var table = GetTable(false, db)) {
                            // These caches map a GUID to its row id, so each distinct role or user
                            // is looked up only once. For example, 50 links to the same role cost
                            // one AspNetRoles.GetId call, not 50.
                            Dictionary<Guid, long> roles = new Dictionary<Guid, long>();
                            Dictionary<Guid, long> users = new Dictionary<Guid, long>();
                            // Clearing the active index makes First and Next walk every row
                            // without following any index order.
                            table.ActiveIndex = null;
                            using (IVistaDBTable roleTable = AspNetRoles.GetTable(true, db)) {
                                using (IVistaDBTable userTable = AspNetUsers.GetTable(true, db)) {
                                    table.First();
                                    while (!table.EndOfTable) {
                                        Guid roleUid = (Guid)table.CurrentRow[ROLE_UID].Value;
                                        long id;
                                        if (!roles.TryGetValue(roleUid, out id)) {
                                            // AspNetRoles.GetId returns 0 when no role has this
                                            // GUID, and that 0 is cached and written like any
                                            // other id.
                                            id = AspNetRoles.GetId(roleUid, roleTable);
                                            roles.Add(roleUid, id);
                                        }
                                        table.CurrentRow[ROLE_ID].Value = id;
                                        Guid userUid = (Guid)table.CurrentRow[USER_UID].Value;
                                        if (!users.TryGetValue(userUid, out id)) {
                                            id = AspNetUsers.GetId(userUid, userTable);
                                            users.Add(userUid, id);
                                        }
                                        table.CurrentRow[USER_ID].Value = id;
                                        // Post saves the two filled ids on the current row before
                                        // Next moves on to the next row.
                                        table.Post();
                                        table.Next();
                                    }
                                }
                            }
                        }
                        // The column descriptions are set only on this path, after the data has
                        // been filled in.
                        schema.DefineColumnAttributes(ROLE_ID, false, false, false, false, null, "Role ID (row binding)");
                        schema.DefineColumnAttributes(USER_ID, false, false, false, false, null, "User ID (row binding)");
                    }
                    schema.DefineIndex(KEY, ROLE_ID + ";" + USER_ID, true, true);
                    schema.DefineIndex(UNIQUE_UID, ROLE_UID + ";" + USER_UID, false, true);
                    db.AlterTable(TABLE_NAME, schema);
                }
                // The foreign keys are recreated on the reopened table after the final AlterTable,
                // matching what CreateTable does for a new table.
                var result = GetTable(false, db);
                result.CreateForeignKey(FKEY_ROLES, ROLE_ID, AspNetRoles.TableName, VistaDBReferentialIntegrity.Cascade, VistaDBReferentialIntegrity.Cascade, null);
                result.CreateForeignKey(FKEY_USERS, USER_ID, AspNetUsers.TableName, VistaDBReferentialIntegrity.Cascade, VistaDBReferentialIntegrity.Cascade, null);
                return result;
            } else {
                return CreateTable(db);
            }
        }
        #endregion

        public static IVistaDBTable GetTable(bool readOnly, IVistaDBDatabase db) {
            return db.OpenTable(TABLE_NAME, false, readOnly);
        }

        /// <summary>
        /// Looks up the GUIDs for the given row ids in the users and roles tables, each call
        /// opening its own table, and then inserts the link.
        /// </summary>
        public static IVistaDBRow CreateEntry(long userId, long roleId, IVistaDBDatabase db) {
            Guid userUid = AspNetUsers.GetUid(userId, db);
            Guid roleUid = AspNetRoles.GetUid(roleId, db);
            return CreateEntry(userId, userUid, roleId, roleUid, db);
        }

        public static IVistaDBRow CreateEntry(long userId, Guid userUid, long roleId, Guid roleUid, IVistaDBDatabase db) {
            using (IVistaDBTable table = GetTable(false, db))
                return CreateEntry(userId, userUid, roleId, roleUid, table);
        }

        public static IVistaDBRow CreateEntry(IVistaDBRow user, IVistaDBRow role, IVistaDBTable table) {
            long userId = AspNetUsers.GetId(user);
            Guid userUid = AspNetUsers.GetUid(user);
            long roleId = AspNetRoles.GetId(role);
            Guid roleUid = AspNetRoles.GetUid(role);
            return CreateEntry(userId, userUid, roleId, roleUid, table);
        }

        /// <summary>
        /// Low-level insert that does not check whether this pair is already linked. A caller
        /// wanting to avoid duplicates should first test with HasId or HasUid.
        /// </summary>
        public static IVistaDBRow CreateEntry(long userId, Guid userUid, long roleId, Guid roleUid, IVistaDBTable table) {
            table.Insert();
            table.PutInt64(ROLE_ID, roleId);
            table.PutGuid(ROLE_UID, roleUid);
            table.PutInt64(USER_ID, userId);
            table.PutGuid(USER_UID, userUid);
            table.Post();
            return table.CurrentRow;
        }

        /// <summary>
        /// Turns the user and role rows into row ids before deleting. A null role row gives id 0
        /// through AspNetRoles.GetId.
        /// </summary>
        public static bool DeleteEntry(IVistaDBRow user, IVistaDBRow role, IVistaDBTable table) {
            long userId = AspNetUsers.GetId(user);
            long roleId = AspNetRoles.GetId(role);
            return DeleteEntry(userId, roleId, table);
        }

        /// <summary>
        /// A successful Find leaves the matching row as the current row, so Delete removes that
        /// row. The method returns false and deletes nothing when no link matches.
        /// </summary>
        public static bool DeleteEntry(long userId, long roleId, IVistaDBTable table) {
            IVistaDBRow entry = FetchById(userId, roleId, table);
            if (entry != null) {
                table.Delete();
                return true;
            }
            return false;
        }

        public static bool DeleteEntry(Guid userUid, Guid roleUid, IVistaDBTable table) {
            IVistaDBRow entry = FetchByUid(userUid, roleUid, table);
            if (entry != null) {
                table.Delete();
                return true;
            }
            return false;
        }

        /// <summary>
        /// Returns the current row and advances the cursor, or null once the scope or table is
        /// exhausted. Call it repeatedly after FilterByRoleId or FilterByUserId to read every
        /// match.
        /// </summary>
        public static IVistaDBRow FetchNextEntry(IVistaDBTable table) {
            if (table.EndOfTable)
                return null;
            IVistaDBRow result = table.CurrentRow;
            table.Next();
            return result;
        }

        public static IVistaDBRow FetchById(long userId, long roleId, IVistaDBTable table) {
            table.ActiveIndex = KEY; //we defined this key with RoleId;UserId - so remember to state it in that order
            IVistaDBRow key = table.CurrentKey;
            // InitTop resets the reused CurrentKey before the two id columns are filled, so values
            // left from an earlier search do not take part in this one.
            key.InitTop();
            key[ROLE_ID].Value = roleId;
            key[USER_ID].Value = userId;
            if (table.Find(key, KEY, false, false))
                return table.CurrentRow;
            return null;
        }

        public static IVistaDBRow FetchByUid(Guid userUid, Guid roleUid, IVistaDBTable table) {
            table.ActiveIndex = UNIQUE_UID; //we defined this key with RoleId;UserId - so remember to state it in that order
            IVistaDBRow key = table.CurrentKey;
            key.InitTop();
            key[ROLE_UID].Value = roleUid;
            key[USER_UID].Value = userUid;
            if (table.Find(key, UNIQUE_UID, false, false))
                return table.CurrentRow;
            return null;
        }

        /// <summary>
        /// Filter based on the roleId.
        /// </summary>
        public static void FilterByRoleId(long roleId, IVistaDBTable table) {
            // Top and bottom scope rows share the same RoleRowId, while InitTop and InitBottom
            // leave the other key columns at their lowest and highest values. For role 5, the
            // scope therefore covers every link (5, any user), and First moves to the first of
            // them.
            table.ActiveIndex = FKEY_ROLES;
            table.GetScope(out IVistaDBRow top, out IVistaDBRow bottom);
            top.InitTop();
            bottom.InitBottom();
            top[ROLE_ID].Value = roleId;
            bottom[ROLE_ID].Value = roleId;
            table.SetScope(top, bottom);
            table.First();
        }

        /// <summary>
        /// Filter based on the userId.
        /// </summary>
        public static void FilterByUserId(long userId, IVistaDBTable table) {
            // Same scoping as FilterByRoleId, but on the user index, so the scope covers every
            // role linked to this user.
            table.ActiveIndex = FKEY_USERS;
            table.GetScope(out IVistaDBRow top, out IVistaDBRow bottom);
            top.InitTop();
            bottom.InitBottom();
            top[USER_ID].Value = userId;
            bottom[USER_ID].Value = userId;
            IVistaDBRow key = table.CurrentKey;
            table.SetScope(top, bottom);
            table.First();
        }

        /// <summary>
        /// Opens a read-only handle, scopes it to the role and reports whether the scope holds at
        /// least one row. The handle is disposed before the method returns.
        /// </summary>
        public static bool HasUsers(long roleId, IVistaDBDatabase db) {
            using (IVistaDBTable table = GetTable(true, db)) {
                FilterByRoleId(roleId, table);
                return !table.EndOfTable;
            }
        }

        public static bool HasRoles(long userId, IVistaDBDatabase db) {
            using (IVistaDBTable table = GetTable(true, db)) {
                FilterByUserId(userId, table);
                return !table.EndOfTable;
            }
        }

        /// <summary>
        /// The id overloads locate the link through KEY, and the Uid overloads through UNIQUE_UID.
        /// Both return only whether a row was found.
        /// </summary>
        public static bool HasId(long userId, long roleId, IVistaDBDatabase db) {
            using (IVistaDBTable table = GetTable(true, db))
                return HasId(userId, roleId, table);
        }

        public static bool HasId(IVistaDBRow user, IVistaDBRow role, IVistaDBTable table) {
            long userId = AspNetUsers.GetId(user);
            long roleId = AspNetRoles.GetId(role);
            return HasId(userId, roleId, table);
        }

        public static bool HasId(long userId, long roleId, IVistaDBTable table) {
            IVistaDBRow row = FetchById(userId, roleId, table);
            return row != null;
        }

        public static bool HasUid(Guid userUid, Guid roleUid, IVistaDBDatabase db) {
            using (IVistaDBTable table = GetTable(true, db))
                return HasUid(userUid, roleUid, table);
        }

        public static bool HasUid(Guid userUid, Guid roleUid, IVistaDBTable table) {
            IVistaDBRow row = FetchByUid(userUid, roleUid, table);
            return row != null;
        }

        /// <summary>
        /// The row-id columns are created as BigInt, so the value is read back as long. A null
        /// entry yields 0.
        /// </summary>
        public static long GetUserId(IVistaDBRow entry) {
            if (entry != null)
                return (long)entry[USER_ID].Value;//NOTE: long
            return 0;
        }

        public static long GetRoleId(IVistaDBRow entry) {
            if (entry != null)
                return (long)entry[ROLE_ID].Value;//NOTE: long
            return 0;
        }
    }
}
