/*
 * Stores profile properties in the aspnet_Profile table, one row per user and property name,
 * holding either a string value or a binary value along with the time it was last updated. Values
 * come from a SettingsPropertyValue's SerializedValue: a byte array goes to the binary column and
 * a string to the string column. FilterByUser or FilterById limits the table to one user's rows
 * and positions the cursor on the first of them, after which FetchNextEntry walks them. Changed
 * rows are written back with UpdateTableRow, which by default also refreshes LastUpdatedDate.
 */
using System;
using System.Configuration;
using System.Web.Profile;
using VistaDB.DDA;

namespace VistaDB.Web.AspNetTables
{
    static class AspNetProfile
    {
        private const string TABLE_NAME     = "aspnet_Profile";
        private const string KEY            = "PK_aspnet_Profile";
        private const string UNIQUE_UID     = "UK_aspnet_Profile_UserId_PropertyName";
        private const string FIND_BY_USER   = "IX_aspnet_Profile_UserRowId";
        private const string ORDER_BY_UPDATE = "IX_aspnet_Profile_UserRowId_LastUpdatedDate";
        private const string FKEY_USERS     = "FK_Profile_User";

        private const string USER_ID         = "UserRowId";
        private const string USER_UID        = "UserId";
        private const string NAME            = "PropertyName";
        private const string VALUE           = "PropertyValueString";
        private const string BINARY          = "PropertyValueBinary";
        private const string LAST_UPDATE     = "LastUpdatedDate";
        
        private const string SQL_PROPERTIES    = "PropertyNames";
        private const string SQL_VALUES        = "PropertyValuesString";
        private const string SQL_BINARIES      = "PropertyValuesBinary";
        
        public static IVistaDBTable GetTable(bool readOnly, IVistaDBDatabase db)
        {
            // readOnly picks a read-only open; creating, updating or deleting rows needs false.
            // The caller owns the returned table.
            return db.OpenTable(TABLE_NAME, false, readOnly);
        }

        public static IVistaDBRow CreateEntry(long userId,
                                              Guid userUid,
                                              string name,
                                              string value,
                                              byte[] binaryValue,
                                              IVistaDBTable table)
        {
            table.Insert();
            table.PutInt64(USER_ID, userId);
            table.PutGuid(USER_UID, userUid);
            table.PutString(NAME, name);
            table.PutString(VALUE, value);
            table.PutBinary(BINARY, binaryValue);
            // LastUpdatedDate is set in UTC when the row is created; later changes refresh it only
            // through UpdateTableRow.
            table.PutDateTime(LAST_UPDATE, DateTime.UtcNow);
            table.Post();

            return table.CurrentRow;
        }

        public static IVistaDBRow CreateEntry(IVistaDBRow user,
                                              SettingsPropertyValue value,
                                              IVistaDBTable table)
        {
            long userId = AspNetUsers.GetId(user);
            Guid userUid = AspNetUsers.GetUid(user);
            string serializedValue = null;
            byte[] serializedBytes = null;
            object data = value.SerializedValue;
            // A serialized value that is neither a byte array nor a string, including null, leaves
            // both value columns null.
            if (data is byte[])
            {
                serializedBytes = (byte[])data;
            }
            else if (data is string)
            {
                serializedValue = (string)data;
            }

            return CreateEntry(userId,
                               userUid,
                               value.Name,
                               serializedValue,
                               serializedBytes,
                               table);
        }

        public static void UpdateTableRow(IVistaDBRow row, IVistaDBTable table)
        {
            // Default path: the row is posted with LastUpdatedDate refreshed to the current UTC
            // time.
            UpdateTableRow(true, row, table);
        }

        public static void UpdateTableRow(bool updateLastUpdate, 
                                          IVistaDBRow row,
                                          IVistaDBTable table)
        {
            // Pass false to post a row while keeping its stored update time, e.g. when copying a
            // row without changing its value.
            if (updateLastUpdate)
            {
                row[LAST_UPDATE].Value = DateTime.UtcNow;
            }

            table.CurrentRow = row;
            table.Post();
        }

        public static void DeleteEntry(IVistaDBRow property,
                                       IVistaDBTable table)
        {
            // The given row is made current first so that Delete removes that row and not whatever
            // the cursor was on.
            table.CurrentRow = property;
            table.Delete();
        }

        public static IVistaDBRow FetchNextEntry(IVistaDBTable table)
        {
            // Returns the current row, then advances; it returns null once the end of the table or
            // of the active scope is reached.
            if (table.EndOfTable)
            {
                return null;
            }

            IVistaDBRow result = table.CurrentRow;
            table.Next();
            return result;
        }

        public static bool FilterById(long userId, IVistaDBTable table)
        {
            // Both scope bounds carry the same user id on the foreign-key index, so the scope
            // holds only that user's properties. The Find that follows puts the cursor on the
            // first of them, and its result tells whether the user has any property at all.
            table.ActiveIndex = FKEY_USERS;
            table.GetScope(out IVistaDBRow top, out IVistaDBRow bottom);
            top.InitTop();
            bottom.InitBottom();
            top[USER_ID].Value = userId;
            bottom[USER_ID].Value = userId;
            table.SetScope(top, bottom);
            IVistaDBRow entry = table.CurrentKey;
            entry.InitTop();
            entry[USER_ID].Value = userId;

            return table.Find(entry, FKEY_USERS, false, false);
        }

        public static bool FilterByUser(IVistaDBRow user,
                                        IVistaDBTable table)
        {
            long userId = AspNetUsers.GetId(user);

            return FilterById(userId, table);
        }

        public static long GetUserId(IVistaDBRow property)
        {
            // These getters cast directly and expect a non-null row; only GetLastUpdate accepts
            // null.
            return (long)property[USER_ID].Value;
        }

        public static Guid GetUserUid(IVistaDBRow property)
        {
            return (Guid)property[USER_UID].Value;
        }

        public static string GetName(IVistaDBRow property)
        {
            return (string)property[NAME].Value;
        }

        public static bool HasValue(IVistaDBRow property)
        {
            // Values and binaries are stored in separate columns, so a row usually has only one
            // set; check HasValue and HasBinary before reading either.
            return !property[VALUE].IsNull;
        }

        public static string GetValue(IVistaDBRow property)
        {
            return (string)property[VALUE].Value;
        }

        public static bool HasBinary(IVistaDBRow property)
        {
            return !property[BINARY].IsNull;
        }

        public static byte[] GetBinary(IVistaDBRow property)
        {
            return (byte[])property[BINARY].Value;
        }

        public static DateTime GetLastUpdate(IVistaDBRow property)
        {
            // A null property, i.e. a user with no stored properties, reports the current UTC time
            // as its last update.
            return property == null ? DateTime.UtcNow : (DateTime)property[LAST_UPDATE].Value;
        }

        public static ProfileInfo GetInfo(IVistaDBRow user,
                                          IVistaDBRow property)
        {
            // The size argument is passed as -1, so no profile size is reported.
            return new ProfileInfo(AspNetUsers.GetUserName(user),
                                   AspNetUsers.GetAnonymous(user),
                                   AspNetUsers.GetLastActivity(user),
                                   GetLastUpdate(property),
                                   -1);
        }

        public static IVistaDBRow UpdateProfile(string value,
                                                byte[] binaryValue,
                                                IVistaDBRow property)
        {
            // Both columns are overwritten, so switching a property from string to binary clears
            // the old string. LastUpdatedDate is refreshed only when the row is posted through
            // UpdateTableRow.
            property[VALUE].Value = value;
            property[BINARY].Value = binaryValue;

            return property;
        }

        public static IVistaDBRow UpdateProfile(SettingsPropertyValue value,
                                                IVistaDBRow property)
        {
            string serializedValue = null;
            byte[] serializedBytes = null;
            object data = value.SerializedValue;
            // Same split as CreateEntry: a byte array goes to the binary column, a string to the
            // string column, and any other value leaves both null.
            if (data is byte[])
            {
                serializedBytes = (byte[])data;
            }
            else if (data is string)
            {
                serializedValue = (string)data;
            }

            return UpdateProfile(serializedValue, serializedBytes, property);
        }
    }
}
