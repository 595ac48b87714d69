/*
 * Maps application names to rows of the aspnet_Applications table, where each application has a
 * row id, a random Guid and a name lowered with the database culture. Callers either pass an open
 * table to the create and fetch methods or let the GetId and GetUid helpers open the table and
 * dispose it before they return. Name lookups lower the name first, so "MyApp" and "MYAPP" resolve
 * to the same row. A missing row is reported as NO_ENTRY (0) or Guid.Empty rather than as an
 * exception.
 */
using System;
using VistaDB.DDA;

namespace VistaDB.Web.AspNetTables
{
    static class AspNetApplications
    {
        /// <summary>
        /// Id that the GetId overloads return when no row was found, so callers compare against 0
        /// instead of checking for null.
        /// </summary>
        public const int NO_ENTRY = 0;

        private const string TABLE_NAME     = "aspnet_Applications";
        private const string KEY            = "PK_aspnet_Applications";
        private const string UNIQUE_UID     = "UK_aspnet_Applications_ApplicationId";
        private const string UNIQUE_NAME    = "UK_aspnet_Applications_ApplicationName";
        private const string FIND_BY_LNAME  = "IX_aspnet_Applications_LoweredApplicationName";

        private const string ID          = "ApplicationRowId";
        private const string UID         = "ApplicationId";
        private const string NAME        = "ApplicationName";
        private const string LNAME       = "LoweredApplicationName";
        private const string DESCRIPTION = "Description";

        public static string TableName
        {
            get { return TABLE_NAME; }
        }

        public static IVistaDBTable GetTable(bool readOnly, IVistaDBDatabase db)
        {
            // readOnly picks a read-only open; creating rows needs false. The caller owns the
            // returned table and must dispose it.
            return db.OpenTable(TABLE_NAME, false, readOnly);
        }

        public static long CreateEntry(string name, IVistaDBDatabase db)
        {
            // The name is lowered here with db.Culture so the stored lowered name matches what
            // FetchByName searches for later.
            string loweredName = name.ToLower(db.Culture);

            using (IVistaDBTable table = GetTable(false, db))
            {
                IVistaDBRow entry = CreateEntry(name, loweredName, table);
                return GetId(entry);
            }
        }

        public static IVistaDBRow CreateEntry(string name, IVistaDBTable table, IVistaDBDatabase db)
        {
            string loweredName = name.ToLower(db.Culture);
            return CreateEntry(name, loweredName, table);
        }

        public static IVistaDBRow CreateEntry(string name, string loweredName, IVistaDBTable table)
        {
            // Insert starts a new row and Post stores it. ApplicationRowId is not written here;
            // GetId reads it back from the CurrentRow returned after Post.
            table.Insert();

            Guid uid = Guid.NewGuid();
            table.PutGuid(UID, uid);
            table.PutString(NAME, name);
            table.PutString(LNAME, loweredName);
            table.Post();

            return table.CurrentRow;
        }

        public static IVistaDBRow FetchByName(string name, IVistaDBTable table, IVistaDBDatabase db)
        {
            string loweredName = name.ToLower(db.Culture);
            return FetchByName(loweredName, table);
        }

        /// <summary>
        /// Expects a name already lowered with db.Culture. A key row is reset with InitTop, only
        /// the lowered name is filled in, and Find runs on that index; on a hit the table's
        /// CurrentRow is returned, otherwise null.
        /// </summary>
        public static IVistaDBRow FetchByName(string loweredName, IVistaDBTable table)
        {
            table.ActiveIndex = FIND_BY_LNAME;
            IVistaDBRow find = table.CurrentKey;

            find.InitTop();
            find[LNAME].Value = loweredName;

            if (table.Find(find, FIND_BY_LNAME, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        /// <summary>
        /// Same Find pattern as FetchByName, keyed on the application Guid through the unique
        /// index.
        /// </summary>
        public static IVistaDBRow FetchByUid(Guid uid, IVistaDBTable table)
        {
            table.ActiveIndex = UNIQUE_UID;
            IVistaDBRow find = table.CurrentKey;

            find.InitTop();
            find[UID].Value = uid;

            if (table.Find(find, UNIQUE_UID, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        /// <summary>
        /// Same Find pattern, keyed on the row id through the primary key index.
        /// </summary>
        public static IVistaDBRow FetchById(long id, IVistaDBTable table)
        {
            table.ActiveIndex = KEY;
            IVistaDBRow find = table.CurrentKey;

            find.InitTop();
            find[ID].Value = id;

            if (table.Find(find, KEY, false, false))
            {
                return table.CurrentRow;
            }

            return null;
        }

        public static long GetId(Guid uid, IVistaDBDatabase db)
        {
            using (IVistaDBTable table = GetTable(true, db))
            {
                IVistaDBRow entry = FetchByUid(uid, table);
                return GetId(entry);
            }
        }

        public static long GetId(IVistaDBRow entry)
        {
            // A null entry gives NO_ENTRY; otherwise the stored id is unboxed as a long.
            return entry == null ? NO_ENTRY : (long)entry[ID].Value;
        }

        public static long GetId(string name, IVistaDBDatabase db)
        {
            return GetId(name, false, db);
        }

        public static long GetId(string name, bool createMissing, IVistaDBDatabase db)
        {
            string loweredName = name.ToLower(db.Culture);

            // The table opens writable only when a missing application may be created, so a plain
            // lookup stays read-only.
            using (IVistaDBTable table = GetTable(!createMissing, db))
            {
                IVistaDBRow entry = FetchByName(loweredName, table);
                // An existing row wins even when createMissing is true, so repeated calls with
                // "MyApp" return the same id and add no second row.
                if (entry == null && createMissing)
                {
                    entry = CreateEntry(name, loweredName, table);
                }

                return GetId(entry);
            }
        }

        public static Guid GetUid(IVistaDBRow entry)
   {
      // Guid.Empty stands for "no row", matching the NO_ENTRY convention of GetId.
      return entry == null ? Guid.Empty : (Guid)entry[UID].Value;
   }

        public static Guid GetUid(long id, IVistaDBDatabase db)
        {
            using (IVistaDBTable table = GetTable(true, db))
            {
                IVistaDBRow entry = FetchById(id, table);
                return GetUid(entry);
            }
        }
    }
}
