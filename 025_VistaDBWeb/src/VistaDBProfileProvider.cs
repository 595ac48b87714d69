/*
 * Stores and reads ASP.NET profile settings in a VistaDB database for a single application name.
 * Initialize must run first, because it sets the application name and the connection builder that
 * every other method opens its database from. The read methods walk the users table, keep rows
 * that pass the authentication filter, look up each user's profile rows, and page the results. The
 * delete methods reduce their input to user names and remove each user's profile rows.
 * SetPropertyValues creates missing application and user rows, then updates, deletes or inserts
 * profile rows inside one database transaction.
 */
using System;
using System.Configuration;
using System.Configuration.Provider;
using System.Web;
using System.Web.Profile;
using System.Collections.Specialized;
using System.Collections.Generic;
using VistaDB.Provider;
using VistaDB.DDA;

namespace VistaDB.Web
{
    using VistaDB.Web.AspNetTables;

    /// <summary>
    /// Callers and derived types must hold at least Minimal ASP.NET hosting permission.
    /// </summary>
    [AspNetHostingPermission(System.Security.Permissions.SecurityAction.LinkDemand, Level=AspNetHostingPermissionLevel.Minimal)]
    [AspNetHostingPermission(System.Security.Permissions.SecurityAction.InheritanceDemand, Level=AspNetHostingPermissionLevel.Minimal)]
    public sealed class VistaDBProfileProvider : ProfileProvider
    {
        #region Const

        /// <summary>
        /// Keys read from the SettingsContext that ASP.NET passes to GetPropertyValues and
        /// SetPropertyValues.
        /// </summary>
        const string CONTEXT_USERNAME = "UserName";
        const string CONTEXT_AUTH = "IsAuthenticated";
        /// <summary>
        /// Attribute key on each SettingsProperty; its value is unboxed straight to bool, so a
        /// property without this attribute throws when saved.
        /// </summary>
        const string ALLOW_ANON = "AllowAnonymous";
        /// <summary>
        /// Used only when Initialize receives a null or empty provider name.
        /// </summary>
        const string DEFAULT_PROVIDER_NAME = "AspNetVistaDBProfileProvider";
        const string DEFAULT_DESCRIPTION = "VistaDB profile provider";

        #endregion

        #region Fields

        /// <summary>
        /// Written only through the ApplicationName setter, which enforces its length rules.
        /// </summary>
        private string appName;
        /// <summary>
        /// Built once in Initialize; each public method opens its own database instance from it and
        /// disposes that instance before returning.
        /// </summary>
        private VistaDBConnectionStringBuilder connection;

        #endregion

        #region Methods

        /// <summary>
        /// Builds one empty value object per requested property, so callers can index by name even
        /// when nothing is stored for that property; an empty input gives an empty collection.
        /// </summary>
        private SettingsPropertyValueCollection InitPropertyValues(SettingsContext context, SettingsPropertyCollection collection)
        {
            var col = new SettingsPropertyValueCollection();

            if (collection.Count > 0)
            {
                // Iterate through the settings to be retrieved

                foreach (SettingsProperty item in collection)
                {
                    if (item.SerializeAs == SettingsSerializeAs.ProviderSpecific)
                    {
                        // For example, an int or string property is stored as String, while a
                        // DateTime or decimal (not primitive) is stored as Xml.
                        if (item.PropertyType.IsPrimitive || item.PropertyType == typeof(string))
                            item.SerializeAs = SettingsSerializeAs.String;
                        else
                            item.SerializeAs = SettingsSerializeAs.Xml;
                    }

                    // The value object is created around the property whose SerializeAs may just
                    // have been changed, so serialization later follows the resolved format.
                    col.Add(new SettingsPropertyValue(item));
                }
            }

            return col;
        }

        #endregion

        #region Parents Implementation

        /// <summary>
        /// Applies defaults for name and description, hands the config to the base class, then
        /// reads applicationName and connectionStringName and rejects any leftover attribute.
        /// </summary>
        public override void Initialize(string name, NameValueCollection config)
        {
            // Validate parameters

            if (config == null)
                throw new ArgumentNullException("config");

            if (string.IsNullOrEmpty(name))
                name = DEFAULT_PROVIDER_NAME;

            // Initialize the abstract base class.

            if (string.IsNullOrEmpty(config["description"]))
            {
                // NameValueCollection.Add appends to an existing key, so the empty entry is
                // removed first to leave exactly one description value.
                config.Remove("description");
                config.Add("description", DEFAULT_DESCRIPTION);
            }

            base.Initialize(name, config);

            // Initialize other config

			string tempApplicationName = config["applicationName"];

			// An absent or empty applicationName falls back to the default from Utils.
			if (string.IsNullOrEmpty(tempApplicationName))
				tempApplicationName = Utils.GetDefaultAppName();

			// Errors from the ApplicationName setter, such as a name longer than 256 characters,
			// are rethrown as ProviderException with the same message.
			try 
            {
				ApplicationName = tempApplicationName;
			} 
            catch (Exception e)
            {
                throw new ProviderException(e.Message);
			}

			// Initialize connection.

			try 
            {
                // If connectionStringName is missing this passes null, and any exception from the
                // lookup surfaces as ProviderException.
                string connectionString = config["connectionStringName"];
                connection = Utils.GetConnectionString(connectionString);
			}
			catch (Exception e) 
            {
                throw new ProviderException(e.Message);
			}

			// Known attributes are removed so that only unknown ones remain for the check below.
			config.Remove("connectionStringName");
			config.Remove("applicationName");
            config.Remove("commandTimeout");
            config.Remove("name");

			// Only the first leftover key is reported, and only when it is not empty.
			if (config.Count > 0) 
            {
                string firstKey = config.GetKey(0);
				if (!string.IsNullOrEmpty(firstKey))
					throw new ProviderException("Provider_unrecognized_attribute: " + firstKey);
			}
        }

        /// <summary>
        /// Gathers every inactive profile in one page and deletes them by user name, returning the
        /// number of user names deleted.
        /// </summary>
        public override int DeleteInactiveProfiles(ProfileAuthenticationOption authenticationOption, DateTime userInactiveSinceDate)
        {
            int records = 0;
            // pageIndex 0 with pageSize int.MaxValue makes the paging test in
            // GetAllInactiveProfiles accept every match, so nothing is left out.
            ProfileInfoCollection pic = GetAllInactiveProfiles(authenticationOption, userInactiveSinceDate, 0, int.MaxValue, out records);

            // The collection overload throws on an empty collection, so an empty result returns 0
            // here instead.
            if (pic.Count > 0) 
                return DeleteProfiles(pic);

            return 0;
		}

        /// <summary>
        /// Looks up each user under the current application and deletes all of that user's profile
        /// rows, with no transaction around the loop.
        /// </summary>
        public override int DeleteProfiles(string[] usernames)
        {
            int numDeleted = 0;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable users = AspNetUsers.GetTable(false, database))
                using (IVistaDBTable profiles = AspNetProfile.GetTable(false, database))
                {
                    long userId;
                    IVistaDBRow prow;

                    foreach (string username in usernames)
                    {
                        // Users are resolved by name within appId, so the same user name under
                        // another application is left alone.
                        userId = AspNetUsers.GetId(username, appId, users, database);

                        if (AspNetProfile.FilterById(userId, profiles))
                        {
                            while ((prow = AspNetProfile.FetchNextEntry(profiles)) != null)
                                AspNetProfile.DeleteEntry(prow, profiles);

                            // Counts once per user name that had profile rows, however many rows
                            // the inner loop removed.
                            numDeleted++;
                        }
                    }
                }
            }

            return numDeleted;
        }

        /// <summary>
        /// Rejects a null or empty collection, copies the user names in enumeration order, and
        /// delegates to the string array overload.
        /// </summary>
        public override int DeleteProfiles(ProfileInfoCollection profiles)
        {
            if (profiles == null)
                throw new ArgumentNullException("profiles");

            if (profiles.Count < 1)
                throw new ArgumentException("Parameter profiles cannot be an empty collection.", "profiles");

            string[] usernames = new string[profiles.Count]; 

            int count = 0; 

            foreach (ProfileInfo p in profiles)
            {
                usernames[count] = p.UserName; 
                count++; 
            }

            return DeleteProfiles(usernames);
        }

        /// <summary>
        /// Pages through inactive users of the application whose names match the pattern and who
        /// have profile rows; totalRecords counts every match, not just the returned page.
        /// </summary>
        public override ProfileInfoCollection FindInactiveProfilesByUserName(ProfileAuthenticationOption authenticationOption, string usernameToMatch, DateTime userInactiveSinceDate, int pageIndex, int pageSize, out int totalRecords)
        {
            // isAuthenticated is true only for All, which keeps every user; otherwise a row is
            // kept when its anonymous flag equals isAnonymous, so Authenticated keeps
            // non-anonymous users and Anonymous keeps anonymous ones.
            bool isAuthenticated = authenticationOption == ProfileAuthenticationOption.All;
            bool isAnonymous = authenticationOption == ProfileAuthenticationOption.Anonymous;
            // The pattern is built from usernameToMatch as given and tested against the stored
            // user name, with no lowering on either side.
            System.Text.RegularExpressions.Regex filterRegex = Utils.BuildRegExFromMatch(usernameToMatch);

            ProfileInfoCollection pic = new ProfileInfoCollection();
            totalRecords = 0;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable users = AspNetUsers.GetTable(true, database))
                {
                    // Restricts users to this application with last activity between
                    // DateTime.MinValue and userInactiveSinceDate.
                    AspNetUsers.FilterByActivity(appId, DateTime.MinValue, userInactiveSinceDate, users);

                    using (IVistaDBTable profiles = AspNetProfile.GetTable(true, database))
                    {
                        IVistaDBRow row;

                        while ((row = AspNetUsers.FetchNextEntry(users)) != null)
                        {
                            if (isAuthenticated || AspNetUsers.GetAnonymous(row) == isAnonymous)
                            {
                                string username = AspNetUsers.GetUserName(row);

                                if (filterRegex.IsMatch(username))
                                {
                                    long userId = AspNetUsers.GetId(row);

                                    // The profiles table is refiltered per user; only users whose
                                    // filter reports rows are counted.
                                    if (AspNetProfile.FilterById(userId, profiles))
                                    {
                                        totalRecords++;

                                        // A match is added once earlier pages are skipped and
                                        // until the page is full; for pageIndex 2 and pageSize 10,
                                        // matches 21 through 30 are returned while counting
                                        // continues.
                                        if (pic.Count < pageSize && totalRecords > pageIndex * pageSize)
                                        {
                                            // Only the first profile row of the user is read to
                                            // build the ProfileInfo.
                                            var entry = AspNetProfile.FetchNextEntry(profiles);

                                            pic.Add(AspNetProfile.GetInfo(row, entry));
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
            }

            return pic;
        }

        /// <summary>
        /// Same paging and filtering as FindInactiveProfilesByUserName, but over all users of the
        /// application regardless of activity.
        /// </summary>
        public override ProfileInfoCollection FindProfilesByUserName(ProfileAuthenticationOption authenticationOption, string usernameToMatch, int pageIndex, int pageSize, out int totalRecords)
        {
            bool isAuthenticated = authenticationOption == ProfileAuthenticationOption.All;
            bool isAnonymous = authenticationOption == ProfileAuthenticationOption.Anonymous;

            ProfileInfoCollection pic = new ProfileInfoCollection();
            totalRecords = 0;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                // The pattern is lowered with the database culture and tested against the lowered
                // stored name, so matching ignores case in that culture.
                string match = usernameToMatch.ToLower(database.Culture);
                System.Text.RegularExpressions.Regex filterRegex = Utils.BuildRegExFromMatch(match);
                
                long appId = AspNetApplications.GetId(ApplicationName, database);
                
                using (IVistaDBTable users = AspNetUsers.GetTable(true, database))
                {
                    // Keeps every user of the application, with no activity filter.
                    AspNetUsers.FilterByAppId(appId, users);

                    using (IVistaDBTable profiles = AspNetProfile.GetTable(true, database))
                    {
                        IVistaDBRow row;

                        while ((row = AspNetUsers.FetchNextEntry(users)) != null)
                        {
                            if (isAuthenticated || AspNetUsers.GetAnonymous(row) == isAnonymous)
                            {
                                string username = AspNetUsers.GetLoweredUserName(row);

                                if (filterRegex.IsMatch(username))
                                {
                                    long userId = AspNetUsers.GetId(row);

                                    if (AspNetProfile.FilterById(userId, profiles))
                                    {
                                        totalRecords++;

                                        if (pic.Count < pageSize && totalRecords > pageIndex * pageSize)
                                        {
                                            var entry = AspNetProfile.FetchNextEntry(profiles);

                                            pic.Add(AspNetProfile.GetInfo(row, entry));
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
            }

            return pic;
        }

        /// <summary>
        /// Pages through users of the application inactive since userInactiveSinceDate who have
        /// profile rows, with no name filter.
        /// </summary>
        public override ProfileInfoCollection GetAllInactiveProfiles(ProfileAuthenticationOption authenticationOption, DateTime userInactiveSinceDate, int pageIndex, int pageSize, out int totalRecords)
        {
            bool isAuthenticated = authenticationOption == ProfileAuthenticationOption.All;
            bool isAnonymous = authenticationOption == ProfileAuthenticationOption.Anonymous;

            ProfileInfoCollection pic = new ProfileInfoCollection();
            totalRecords = 0;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable users = AspNetUsers.GetTable(true, database))
                {
                    // The activity range runs from DateTime.MinValue to userInactiveSinceDate, as
                    // in the other inactive queries.
                    AspNetUsers.FilterByActivity(appId, DateTime.MinValue, userInactiveSinceDate, users);

                    using (IVistaDBTable profiles = AspNetProfile.GetTable(true, database))
                    {
                        IVistaDBRow row;

                        while ((row = AspNetUsers.FetchNextEntry(users)) != null)
                        {
                            if (isAuthenticated || AspNetUsers.GetAnonymous(row) == isAnonymous)
                            {
                                string username = AspNetUsers.GetUserName(row);
                                long userId = AspNetUsers.GetId(row);

                                if (AspNetProfile.FilterById(userId, profiles))
                                {
                                    totalRecords++;

                                    if (pic.Count < pageSize && totalRecords > pageIndex * pageSize)
                                    {
                                        var entry = AspNetProfile.FetchNextEntry(profiles);

                                        pic.Add(AspNetProfile.GetInfo(row, entry));
                                    }
                                }
                            }
                        }
                    }
                }
            }

            return pic;
        }

        /// <summary>
        /// Pages through every user of the application that has profile rows, with the same
        /// authentication filter and paging as the other read methods.
        /// </summary>
        public override ProfileInfoCollection GetAllProfiles(ProfileAuthenticationOption authenticationOption, int pageIndex, int pageSize, out int totalRecords)
        {
            bool isAuthenticated = authenticationOption == ProfileAuthenticationOption.All;
            bool isAnonymous = authenticationOption == ProfileAuthenticationOption.Anonymous;

            ProfileInfoCollection pic = new ProfileInfoCollection();
            totalRecords = 0;

            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable users = AspNetUsers.GetTable(true, database))
                {
                    // Only the application filter applies here; activity is not checked.
                    AspNetUsers.FilterByAppId(appId, users);

                    using (IVistaDBTable profiles = AspNetProfile.GetTable(true, database))
                    {
                        IVistaDBRow row;

                        while ((row = AspNetUsers.FetchNextEntry(users)) != null)
                        {
                            if (isAuthenticated || AspNetUsers.GetAnonymous(row) == isAnonymous)
                            {
                                string username = AspNetUsers.GetUserName(row);
                                long userId = AspNetUsers.GetId(row);

                                if (AspNetProfile.FilterById(userId, profiles))
                                {
                                    totalRecords++;

                                    if (pic.Count < pageSize && totalRecords > pageIndex * pageSize)
                                    {
                                        var entry = AspNetProfile.FetchNextEntry(profiles);

                                        pic.Add(AspNetProfile.GetInfo(row, entry));
                                    }
                                }
                            }
                        }
                    }
                }
            }

            return pic;
        }

        /// <summary>
        /// Counts inactive users with profile rows under the same filters as
        /// GetAllInactiveProfiles, without paging or building ProfileInfo objects.
        /// </summary>
        public override int GetNumberOfInactiveProfiles(ProfileAuthenticationOption authenticationOption, DateTime userInactiveSinceDate)
        {
            bool isAuthenticated = authenticationOption == ProfileAuthenticationOption.All;
            bool isAnonymous = authenticationOption == ProfileAuthenticationOption.Anonymous;

            int count = 0;
            
            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);

                using (IVistaDBTable users = AspNetUsers.GetTable(true, database))
                {
                    AspNetUsers.FilterByActivity(appId, DateTime.MinValue, userInactiveSinceDate, users);

                    using (IVistaDBTable profiles = AspNetProfile.GetTable(true, database))
                    {
                        IVistaDBRow row;

                        while ((row = AspNetUsers.FetchNextEntry(users)) != null)
                        {
                            if (isAuthenticated || AspNetUsers.GetAnonymous(row) == isAnonymous)
                            {
                                long userId = AspNetUsers.GetId(row);

                                if (AspNetProfile.FilterById(userId, profiles))
                                    count++;
                            }
                        }
                    }
                }
            }

            return count;
        }

        /// <summary>
        /// Fills the requested properties from the stored rows of the user named in the context;
        /// properties with no stored row keep their fresh value objects.
        /// </summary>
        public override SettingsPropertyValueCollection GetPropertyValues(SettingsContext context, SettingsPropertyCollection collection)
        {
            // The context must carry the user name under this key as a string.
            string username = (string)context[CONTEXT_USERNAME];

            // Create new collection of values.
            SettingsPropertyValueCollection settings = InitPropertyValues(context, collection);

            // Values are built before the database opens, so every requested property gets an
            // entry even if the user has no rows.
            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, database);
                long userId = AspNetUsers.GetId(username, appId, database);

                using (IVistaDBTable profile = AspNetProfile.GetTable(true, database))
                {
                    // The result of the filter is ignored; the loop below simply finds no rows
                    // when the user has none.
                    AspNetProfile.FilterById(userId, profile);
                    IVistaDBRow row;

                    while ((row = AspNetProfile.FetchNextEntry(profile)) != null)
                    {
                        string name = AspNetProfile.GetName(row);
                        // Stored rows for properties not in the requested collection give null
                        // here and are skipped.
                        SettingsPropertyValue settingValue = settings[name];

                        if (settingValue != null)
                        {
                            // A text value takes precedence over binary; a row with neither leaves
                            // SerializedValue as created.
                            if (AspNetProfile.HasValue(row))
                                settingValue.SerializedValue = AspNetProfile.GetValue(row);
                            else if (AspNetProfile.HasBinary(row))
                                settingValue.SerializedValue = AspNetProfile.GetBinary(row);
                        }
                    }
                }
            }

            return settings;
        }

        /// <summary>
        /// Saves changed properties for the user in the context, creating the application and user
        /// rows if missing, all inside one database transaction.
        /// </summary>
        public override void SetPropertyValues(SettingsContext context, SettingsPropertyValueCollection collection)
        {
            // The serialized values to be stored and the username are passed in.
            string username = (string)context[CONTEXT_USERNAME];

            // When authenticated is false this will save properties that
            // have been set to allow anonymous.
            bool isAnonymous = !((bool)context[CONTEXT_AUTH]);

            // The transaction is committed only when a profile row was deleted, updated or
            // created.
            using (IVistaDBDatabase database = Utils.GetDatabaseInstance(connection))
            {
                database.BeginTransaction();
                bool inTrans = false;

                using (IVistaDBTable applications = AspNetApplications.GetTable(false, database))
                {
                    // The application row is fetched by name or created, so a first save for a new
                    // application still succeeds.
                    var app = AspNetApplications.FetchByName(ApplicationName, applications, database);

                    if (app == null)
                        app = AspNetApplications.CreateEntry(ApplicationName, applications, database);

                    using (IVistaDBTable users = AspNetUsers.GetTable(false, database))
                    {
                        // A new user row takes its anonymous flag from the context's
                        // IsAuthenticated value at first save.
                        var user = AspNetUsers.FetchByUserName(username, app, users, database);

                        if (user == null)
                            user = AspNetUsers.CreateEntry(username, isAnonymous, app, users, database);

                        using (IVistaDBTable profiles = AspNetProfile.GetTable(false, database))
                        {
                            // Existing profile rows are handled first, so the insert loop below
                            // can skip names already dealt with.
                            AspNetProfile.FilterByUser(user, profiles);
                            var savedInNonAnon = new List<string>();
                            IVistaDBRow row;

                            while ((row = AspNetProfile.FetchNextEntry(profiles)) != null)
                            {
                                string name = AspNetProfile.GetName(row);
                                var settingsPropertyValue = collection[name];
                                // allowAnonymous is read only when the property is in the
                                // collection, so the unbox is not attempted for stored names the
                                // collection lacks.
                                bool allowAnonymous = settingsPropertyValue != null && (bool)settingsPropertyValue.Property.Attributes[ALLOW_ANON];

                                // A stored row is removed when its property is not being saved, is
                                // back at its default, or cannot be kept for an anonymous user.
                                if (settingsPropertyValue == null || settingsPropertyValue.UsingDefaultValue || (isAnonymous && !allowAnonymous))
                                {
                                    AspNetProfile.DeleteEntry(row, profiles);
                                    savedInNonAnon.Add(name);
                                    inTrans = true;
                                }
                                else if (settingsPropertyValue.IsDirty)
                                {
                                    // The row is changed in memory by UpdateProfile, then written
                                    // back to the table by UpdateTableRow.
                                    AspNetProfile.UpdateProfile(settingsPropertyValue, row);
                                    AspNetProfile.UpdateTableRow(row, profiles);
                                    savedInNonAnon.Add(name);
                                    inTrans = true;
                                }
                            }

                            // Inserts rows for dirty, non-default properties with no existing row,
                            // skipping properties that do not allow anonymous users when the user
                            // is anonymous.
                            foreach (var item in collection)
                            {
                                bool allowAnonymous = (bool)((SettingsPropertyValue)item).Property.Attributes[ALLOW_ANON];
                                var val = (SettingsPropertyValue)item;

                                // Names handled above are skipped, so a property deleted for going
                                // back to default is not inserted again.
                                if (val.IsDirty && !val.UsingDefaultValue && !savedInNonAnon.Contains(val.Name))
                                {
                                    if (!isAnonymous || allowAnonymous)
                                    {
                                        AspNetProfile.CreateEntry(user, val, profiles);
                                        inTrans = true;
                                    }
                                }
                            }
                        }
                    }
                }

                if (inTrans)
                    database.CommitTransaction();
            }
        }

        /// <summary>
        /// Setting the name validates it, so an invalid name in Initialize fails before any
        /// connection is built.
        /// </summary>
        public override string ApplicationName 
        {
            get { return appName; }
            set 
            {
				if (string.IsNullOrEmpty(value)) 
					throw new ArgumentException("ApplicationName");

				// Names up to 256 characters are accepted; 257 or more throws.
				if (value.Length > 256)
					throw new ArgumentException("Provider application name is too long");

				appName = value;
            }
        }
        #endregion
    }
}
