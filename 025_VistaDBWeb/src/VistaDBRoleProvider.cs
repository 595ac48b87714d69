/*
 * ASP.NET role provider that keeps roles and user-role links in a VistaDB database through the
 * AspNetApplications, AspNetRoles, AspNetUsers and AspNetUsersInRoles table helpers. Initialize
 * must run first: it fixes the application name and the connection builder that every other member
 * uses. Each role operation opens its own database with Utils.GetDatabaseInstance and disposes it
 * on return. Roles and users are scoped to the id of the application row found by ApplicationName.
 * Methods that write begin a transaction and commit it only after all steps succeed; CreateRole
 * and AddUsersToRoles create the application row if it is missing.
 */
using System;
using System.Configuration.Provider;
using System.Web.Hosting;
using System.Web.Security;
using VistaDB.DDA;
using VistaDB.Provider;
using VistaDB.Web.AspNetTables;

namespace VistaDB.Web
{
    /// <summary>
    /// Callers and subclasses must hold at least Minimal ASP.NET hosting permission under code
    /// access security.
    /// </summary>
    [System.Web.AspNetHostingPermission(System.Security.Permissions.SecurityAction.LinkDemand, Level = System.Web.AspNetHostingPermissionLevel.Minimal)]
    [System.Web.AspNetHostingPermission(System.Security.Permissions.SecurityAction.InheritanceDemand, Level = System.Web.AspNetHostingPermissionLevel.Minimal)]
    public sealed class VistaDBRoleProvider : RoleProvider
    {
        const string DEFAULT_PROVIDER_NAME = "AspNetVistaDBRoleProvider";
        const string DEFAULT_DESCRIPTION = "VistaDB role provider";

        /// <summary>
        /// Both are set by Initialize and read by every role operation.
        /// </summary>
        VistaDBConnectionStringBuilder connection;
        string appName;

        public override string ApplicationName
        {
            get { return appName; }
            // Accepts 1 to 100 characters; null, empty or longer names throw ArgumentException,
            // which Initialize rewraps as ProviderException.
            set
            {
                if (string.IsNullOrEmpty(value))
                    throw new ArgumentException("ApplicationName");

                if (value.Length > 100)
                    throw new ArgumentException("Provider application name is too long");

                appName = value;
            }
        }

        /// <summary>
        /// Reads the configuration attributes, falling back to the default provider name,
        /// description and application name, and turns any setup error into a ProviderException.
        /// Attributes it understands are removed afterwards, so anything left over is rejected.
        /// </summary>
        public override void Initialize(string name, System.Collections.Specialized.NameValueCollection config)
        {
            if (config == null)
                throw new ArgumentNullException("config");

            if (string.IsNullOrEmpty(name))
                name = DEFAULT_PROVIDER_NAME;

            // Remove runs before Add so an existing empty entry is replaced rather than kept next
            // to the default.
            if (string.IsNullOrEmpty(config["description"]))
            {
                config.Remove("description");
                config.Add("description", DEFAULT_DESCRIPTION);
            }

            base.Initialize(name, config);

            // With no applicationName attribute, the hosting virtual path or a name derived from
            // the process is used.
            string app = config["applicationName"];
            if (string.IsNullOrEmpty(app))
                app = Utils.GetDefaultAppName();
            try
            {
                ApplicationName = app;
            }
            catch (Exception e)
            {
                throw new ProviderException(e.Message);
            }

            try
            {
                string connectionStringName = config["connectionStringName"];
                // Resolved through Utils, which caches the first connection name in the process;
                // an empty name succeeds only when a name has already been cached.
                connection = Utils.GetConnectionString(connectionStringName);
            }
            catch (Exception e)
            {
                throw new ProviderException(e.Message);
            }

            // Removes the attributes this provider understands. Only the first leftover key is
            // named in the error, for example a misspelled "conectionStringName".
            config.Remove("connectionStringName");
            config.Remove("applicationName");
            config.Remove("commandTimeout");
            config.Remove("name");

            if (config.Count > 0)
            {
                string attribUnrecognized = config.GetKey(0);
                if (!string.IsNullOrEmpty(attribUnrecognized))
                    throw new ProviderException("Provider_unrecognized_attribute: " + attribUnrecognized);
            }
        }

        /// <summary>
        /// The role name is trimmed and must be non-empty, at most 256 characters and free of
        /// commas.
        /// </summary>
        public override void CreateRole(string roleName)
        {
            Utils.CheckParameter(ref roleName, true, true, true, 256, "roleName");

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                db.BeginTransaction();

                long appId;
                Guid appUid;

                // The application row is created on demand, so a role can be added before any user
                // exists for this application.
                using (IVistaDBTable appTable = AspNetApplications.GetTable(false, db))
                {
                    IVistaDBRow app = AspNetApplications.FetchByName(ApplicationName, appTable, db);
                    if (app == null)
                        app = AspNetApplications.CreateEntry(ApplicationName, appTable, db);

                    appId = AspNetApplications.GetId(app);
                    appUid = AspNetApplications.GetUid(app);
                }

                using (IVistaDBTable roleTable = AspNetRoles.GetTable(false, db))
                {
                    // The lookup is scoped to this application's id, so the same name already
                    // present here throws.
                    IVistaDBRow role = AspNetRoles.FetchByName(roleName, appId, roleTable);
                    if (role != null)
                        throw new ProviderException("Role exists");

                    AspNetRoles.CreateEntry(roleName, appId, appUid, roleTable, db);
                }

                // Reached only after both the application and role rows are written; any exception
                // above leaves before this commit.
                db.CommitTransaction();
            }
        }

        /// <summary>
        /// Returns false when the application or role is not found. Returns true after the role row
        /// is deleted and the transaction committed.
        /// </summary>
        public override bool DeleteRole(string roleName, bool throwOnPopulatedRole)
        {
            Utils.CheckParameter(ref roleName, true, true, true, 256, "roleName");

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                db.BeginTransaction();

                long appId = AspNetApplications.GetId(ApplicationName, db);
                // Both false paths return before anything is written or committed.
                if (appId < 1)
                    return false;

                IVistaDBTable roleTable = AspNetRoles.GetTable(false, db);
                try
                {
                    IVistaDBRow role = AspNetRoles.FetchByName(roleName, appId, roleTable, db);
                    if (role == null)
                        return false;

                    long roleId = AspNetRoles.GetId(role);

                    // With throwOnPopulatedRole set, a role that still has user links throws
                    // instead of being deleted; otherwise it is deleted regardless of links.
                    if (throwOnPopulatedRole && AspNetUsersInRoles.HasUsers(roleId, db))
                        throw new ProviderException("Role has users");

                    AspNetRoles.DeleteEntry(role, roleTable);
                }
                finally
                {
                    // Disposed explicitly because the early return and the throw both leave from
                    // inside the try block.
                    if (roleTable != null)
                        roleTable.Dispose();
                }


                db.CommitTransaction();
            }

            return true;
        }

        /// <summary>
        /// Both names are trimmed; the pattern may contain commas, and its wildcards follow
        /// Utils.BuildRegExFromMatch. A missing application or role gives an empty array rather
        /// than an error.
        /// </summary>
        public override string[] FindUsersInRole(string roleName, string usernameToMatch)
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();

            Utils.CheckParameter(ref roleName, true, true, true, 256, "roleName");
            Utils.CheckParameter(ref usernameToMatch, true, true, false, 256, "usernameToMatch");

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                // The pattern is lower-cased with the database culture before conversion, so "Jo%"
                // becomes the regex "^jo".
                System.Text.RegularExpressions.Regex match = Utils.BuildRegExFromMatch(usernameToMatch.ToLower(db.Culture));

                long appId = AspNetApplications.GetId(ApplicationName, db);

                if (appId > 0)
                {
                    long roleId = AspNetRoles.GetId(roleName, appId, db);

                    if (roleId > 0)
                    {
                        using (IVistaDBTable userTable = AspNetUsers.GetTable(true, db))
                        using (IVistaDBTable usersInRoleTable = AspNetUsersInRoles.GetTable(true, db))
                        {
                            AspNetUsers.FilterByAppId(appId, userTable);

                            IVistaDBRow user;
                            // Walks the users of this application that FetchNextEntry returns for
                            // the regex, keeping those linked to the role.
                            while ((user = AspNetUsers.FetchNextEntry(userTable, match)) != null)
                            {
                                long userId = AspNetUsers.GetId(user);
                                string userName = AspNetUsers.GetUserName(user);
                                string userLoweredName = AspNetUsers.GetLoweredUserName(user);

                                if (AspNetUsersInRoles.HasId(userId, roleId, usersInRoleTable))
                                    l.Add(userName);
                            }
                        }
                    }
                }
            }

            return l.ToArray();
        }

        /// <summary>
        /// Collects the names of all roles filtered to this application's id, read one by one until
        /// FetchNextEntry returns null.
        /// </summary>
        public override string[] GetAllRoles()
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, db);

                using (IVistaDBTable roleTable = AspNetRoles.GetTable(true, db))
                {
                    AspNetRoles.FilterByAppId(appId, roleTable);

                    IVistaDBRow role = null;
                    while ((role = AspNetRoles.FetchNextEntry(roleTable)) != null)
                        l.Add(AspNetRoles.GetName(role));
                }
            }

            return l.ToArray();
        }

        /// <summary>
        /// The username may be empty, but not null or containing commas. Each link row for the user
        /// is resolved to its role row by id to obtain the role name.
        /// </summary>
        public override string[] GetRolesForUser(string username)
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();

            Utils.CheckParameter(ref username, true, false, true, 256, "username");

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, db);
                long userId = AspNetUsers.GetId(username, appId, db);

                using (IVistaDBTable userInRoleTable = AspNetUsersInRoles.GetTable(true, db))
                {
                    AspNetUsersInRoles.FilterByUserId(userId, userInRoleTable);

                    using (IVistaDBTable roleTable = AspNetRoles.GetTable(true, db))
                    {
                        IVistaDBRow usrInRole;
                        while ((usrInRole = AspNetUsersInRoles.FetchNextEntry(userInRoleTable)) != null)
                        {
                            long roleId = AspNetUsersInRoles.GetRoleId(usrInRole);
                            IVistaDBRow role = AspNetRoles.FetchById(roleId, roleTable);
                            l.Add(AspNetRoles.GetName(role));
                        }
                    }
                }
            }

            return l.ToArray();
        }

        /// <summary>
        /// Unlike FindUsersInRole, an unknown role throws here instead of yielding an empty array.
        /// </summary>
        public override string[] GetUsersInRole(string roleName)
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();

            Utils.CheckParameter(ref roleName, true, true, true, 256, "roleName");

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, db);

                long roleId = AspNetRoles.GetId(roleName, appId, db);
                if (roleId <= 0)
                    throw new ProviderException(string.Format("Role {0} does not exist.", roleName));

                using (IVistaDBTable userInRoleTable = AspNetUsersInRoles.GetTable(true, db))
                {
                    AspNetUsersInRoles.FilterByRoleId(roleId, userInRoleTable);

                    using (IVistaDBTable userTable = AspNetUsers.GetTable(true, db))
                    {
                        IVistaDBRow usrInRole;
                        while ((usrInRole = AspNetUsersInRoles.FetchNextEntry(userInRoleTable)) != null)
                        {
                            // Each link row is resolved to its user row by id to obtain the stored
                            // user name.
                            long userId = AspNetUsersInRoles.GetUserId(usrInRole);
                            IVistaDBRow user = AspNetUsers.FetchById(userId, userTable);
                            l.Add(AspNetUsers.GetUserName(user));
                        }
                    }
                }
            }

            return l.ToArray();
        }

        /// <summary>
        /// Both names are trimmed and checked as in the other members, then the link is tested by
        /// user and role id.
        /// </summary>
        public override bool IsUserInRole(string username, string roleName)
        {
            Utils.CheckParameter(ref roleName, true, true, true, 256, "roleName");
            Utils.CheckParameter(ref username, true, false, true, 256, "username");

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, db);

                long userId = AspNetUsers.GetId(username, appId, db);
                long roleId = AspNetRoles.GetId(roleName, appId, db);

                return AspNetUsersInRoles.HasId(userId, roleId, db);
            }
        }

        /// <summary>
        /// Every role must exist, every user must exist, and every user must already be in every
        /// role; the first failure throws. Roles are the outer loop, so pairs are checked in the
        /// order roleNames × usernames.
        /// </summary>
        public override void RemoveUsersFromRoles(string[] usernames, string[] roleNames)
        {
            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                db.BeginTransaction();

                long appId = AspNetApplications.GetId(ApplicationName, db);

                // Tables this method writes are requested with false and those it only reads with
                // true, following the same pattern as the other writing members.
                using (IVistaDBTable roleTable = AspNetRoles.GetTable(true, db))
                using (IVistaDBTable userTable = AspNetUsers.GetTable(true, db))
                using (IVistaDBTable usersInRoleTable = AspNetUsersInRoles.GetTable(false, db))
                {
                    IVistaDBRow role;
                    IVistaDBRow user;

                    foreach (string roleName in roleNames)
                    {
                        role = AspNetRoles.FetchByName(roleName, appId, roleTable, db);
                        if (role == null)
                            throw new ProviderException(string.Format("Role {0} does not exist.", roleName));

                        foreach (string username in usernames)
                        {
                            user = AspNetUsers.FetchByUserName(username, appId, userTable, db);
                            if (user == null)
                                throw new ProviderException(string.Format("User {0} does not exist.", username));

                            // A pair that is not linked throws, and earlier deletions in this call
                            // stay uncommitted because CommitTransaction is never reached.
                            if (AspNetUsersInRoles.HasId(user, role, usersInRoleTable))
                                AspNetUsersInRoles.DeleteEntry(user, role, usersInRoleTable);
                            else
                                throw new ProviderException(string.Format("User {0} is not in role {1}.", username, roleName));
                        }
                    }
                }

                // Commits only after every requested pair has been removed.
                db.CommitTransaction();
            }
        }

        public override bool RoleExists(string roleName)
        {
            Utils.CheckParameter(ref roleName, true, true, true, 256, "roleName");

            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                long appId = AspNetApplications.GetId(ApplicationName, db);
                return (AspNetRoles.GetId(roleName, appId, db) > 0);
            }
        }

        /// <summary>
        /// Each role must already exist. Users missing from this application are created, and a
        /// user already in a role throws. As in CreateRole, the application row is created if
        /// absent.
        /// </summary>
        public override void AddUsersToRoles(string[] usernames, string[] roleNames)
        {
            using (IVistaDBDatabase db = Utils.GetDatabaseInstance(connection))
            {
                db.BeginTransaction();

                long appId;
                Guid appUid;

                using (IVistaDBTable appTable = AspNetApplications.GetTable(false, db))
                {
                    IVistaDBRow app = AspNetApplications.FetchByName(ApplicationName, appTable, db);
                    if (app == null)
                        app = AspNetApplications.CreateEntry(ApplicationName, appTable, db);

                    appId = AspNetApplications.GetId(app);
                    appUid = AspNetApplications.GetUid(app);
                }

                using (IVistaDBTable roleTable = AspNetRoles.GetTable(true, db))
                using (IVistaDBTable userTable = AspNetUsers.GetTable(false, db))
                using (IVistaDBTable usersInRoleTable = AspNetUsersInRoles.GetTable(false, db))
                {
                    IVistaDBRow role;
                    IVistaDBRow user;

                    foreach (string roleName in roleNames)
                    {
                        role = AspNetRoles.FetchByName(roleName, appId, roleTable, db);
                        if (role == null)
                            throw new ProviderException(string.Format("Role {0} does not exist!", roleName));

                        foreach (string userName in usernames)
                        {
                            user = AspNetUsers.FetchByUserName(userName, appId, userTable, db);
                            if (user == null)
                            {
                                // Creates the user row under this application's id and uid, so a
                                // role can be granted to a name not yet registered.
                                user = AspNetUsers.CreateEntry(userName, false, appId, appUid, userTable, db);
                            }

                            // Adding a pair that already exists is an error rather than being
                            // skipped, so duplicates in the input also throw.
                            if (!AspNetUsersInRoles.HasId(user, role, usersInRoleTable))
                                AspNetUsersInRoles.CreateEntry(user, role, usersInRoleTable);
                            else
                                throw new ProviderException(string.Format("User {0} is already in role {1}", userName, roleName));
                        }
                    }
                }

                // Reached only when every role and user pair was added without error.
                db.CommitTransaction();
            }
        }
    }
}
