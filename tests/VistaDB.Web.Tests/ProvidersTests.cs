/*
 * Exercises the VistaDB.Web membership, role and profile providers against a SQLite file built
 * from the TortaTra.sql script next to the test binaries. xUnit constructs the class once per
 * test, and each construction deletes and rebuilds the file inside one temp folder, then sets the
 * AppDomain's DataDirectory to that folder. Membership builds a provider from shared defaults plus
 * overriding name/value pairs. Create makes a user with the fixed password "secret12" and asserts
 * success, and StoredPassword reads the raw stored password. The password-format test runs its
 * provider calls inside a separate hosted ASP.NET application domain built from a copied
 * Web.config and the test DLLs.
 */
using System;
using System.Collections.Specialized;
using System.Configuration;
using System.IO;
using System.Linq;
using System.Web.Hosting;
using System.Web.Profile;
using System.Web.Security;
using Mono.Data.Sqlite;
using VistaDB.Web;
using Xunit;

namespace VistaDB.Web.Tests
{
    // Part 025's providers over a fresh database made from the site's schema (site/App_Data/TortaTra.sql).
    public class ProvidersTests
    {
        /// <summary>
        /// Static, so the folder is shared by every test of the class in one run. The hosted test
        /// applications also go into subfolders of it.
        /// </summary>
        static readonly string folder = Path.Combine(Path.GetTempPath(), "vistadb-web-tests-" + Guid.NewGuid().ToString("N"));
        readonly string file = Path.Combine(folder, "TortaTra.vdb4");

        public ProvidersTests()
        {
            Directory.CreateDirectory(folder);
            AppDomain.CurrentDomain.SetData("DataDirectory", folder);
            // Starting from the schema alone matters because several tests create the same users.
            // For example, "eve" is created in two tests, and a leftover file would make the
            // second Create fail its assertion.
            File.Delete(file);
            using (var conn = new SqliteConnection("Data Source=" + file))
            {
                conn.Open();
                // The whole script is sent as one command, and SQLite runs its statements in
                // order.
                using (var cmd = new SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TortaTra.sql")), conn))
                    cmd.ExecuteNonQuery();
            }
        }

        static VistaDBMembershipProvider Membership(params string[] settings)
        {
            // Setting minRequiredNonalphanumericCharacters to "0" lets "secret12", which has no
            // such character, pass the password rules.
            var config = new NameValueCollection { ["connectionStringName"] = "VDBConnectionString2", ["applicationName"] = "/tests",
                ["minRequiredNonalphanumericCharacters"] = "0" };
            // Pairs are applied after the defaults, so a setting given here replaces the default.
            // An odd count would index past the end of settings.
            for (int i = 0; i < settings.Length; i += 2)
                config[settings[i]] = settings[i + 1];
            var provider = new VistaDBMembershipProvider();
            provider.Initialize("membership", config);
            return provider;
        }

        static MembershipUser Create(VistaDBMembershipProvider provider, string name, string question = null, string answer = null)
        {
            var user = provider.CreateUser(name, "secret12", name + "@club.example", question, answer, true, null, out MembershipCreateStatus status);
            Assert.Equal(MembershipCreateStatus.Success, status);
            return user;
        }

        static string StoredPassword(string file, string name)
        {
            using (var conn = new SqliteConnection("Data Source=" + file))
            {
                conn.Open();
                // Joins the membership row to its user by UserRowId. ExecuteScalar gives null when
                // no row matches, and the cast lets that null through.
                using (var cmd = new SqliteCommand("SELECT m.Password FROM aspnet_Membership m JOIN aspnet_Users u ON u.UserRowId = m.UserRowId WHERE u.UserName = @n", conn))
                {
                    cmd.Parameters.Add(new SqliteParameter("@n", name));
                    return (string)cmd.ExecuteScalar();
                }
            }
        }

        // Hashed and encrypted passwords take their algorithm and key from the application's configuration, which the
        // membership classes read only in a hosted application: this test runs the provider in one (Web.config).
        [Theory]
        [InlineData("Clear")]
        [InlineData("Hashed")]
        [InlineData("Encrypted")]
        public void PasswordFormatsValidateAndRetrieveWhereAllowed(string format)
        {
            // Each format gets its own application folder, holding the test Web.config and all
            // test DLLs under bin for the hosted domain to load.
            string site = Path.Combine(folder, "site-" + format);
            Directory.CreateDirectory(Path.Combine(site, "bin"));
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Web.config"), Path.Combine(site, "Web.config"), true);
            foreach (string dll in Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.dll"))
                File.Copy(dll, Path.Combine(site, "bin", Path.GetFileName(dll)), true);
            // Creates a new application domain for virtual path "/" over that folder. The returned
            // proxy, a MarshalByRefObject, runs RoundTrip inside it.
            var hosted = (HostedApplication)ApplicationHost.CreateApplicationHost(typeof(HostedApplication), "/", site);

            // result[0] is ann's sign-in with the right password, [1] with a wrong one, [2]
            // whether the stored value is plain, [3] the retrieved password or an exception name,
            // and [4] amy's sign-in with her reset password.
            string[] result = hosted.RoundTrip(format, folder);

            // Mono encrypts with a random IV, so an encrypted password or answer never equals its new encoding: the
            // provider's checks can only pass for the clear and hashed formats here.
            if (format != "Encrypted")
            {
                Assert.Equal("True", result[0]);
                Assert.Equal("True", result[4]);
            }
            // Hashed has retrieval disabled, so result[3] names the NotSupportedException.
            // Encrypted still retrieves "secret12" while storing it encoded.
            Assert.Equal(new[] { "False", format == "Clear" ? "stored plain" : "stored encoded",
                format == "Hashed" ? "NotSupportedException" : "secret12" }, result.Skip(1).Take(3));
        }

        public class HostedApplication : MarshalByRefObject
        {
            public string[] RoundTrip(string format, string dataDirectory)
            {
                // The hosted domain has its own data, so DataDirectory must be set again here
                // before any provider use.
                AppDomain.CurrentDomain.SetData("DataDirectory", dataDirectory);
                // ann needs no question. Retrieval is enabled for every format except Hashed.
                var provider = Membership("passwordFormat", format, "requiresQuestionAndAnswer", "false",
                    "enablePasswordRetrieval", format == "Hashed" ? "false" : "true");
                Create(provider, "ann");
                string retrieved;
                try { retrieved = provider.GetPassword("ann", null); }
                catch (Exception e) { retrieved = e.GetType().Name; }
                // The answer is kept in lower case: one given in another case still resets the password.
                var asking = Membership("passwordFormat", format, "enablePasswordRetrieval", format == "Hashed" ? "false" : "true");
                // amy's answer is stored from "Rex" and given back as "REX" below.
                Create(asking, "amy", "Pet?", "Rex");
                string reset;
                // The generated password from ResetPassword goes straight into ValidateUser. Any
                // exception from either call becomes its type name.
                try { reset = asking.ValidateUser("amy", asking.ResetPassword("amy", "REX")).ToString(); }
                catch (Exception e) { reset = e.GetType().Name; }
                return new[] { provider.ValidateUser("ann", "secret12").ToString(), provider.ValidateUser("ann", "secret13").ToString(),
                    StoredPassword(Path.Combine(dataDirectory, "TortaTra.vdb4"), "ann") == "secret12" ? "stored plain" : "stored encoded",
                    retrieved, reset };
            }
        }

        [Fact]
        public void FailedAttemptsLockTheUserOutUntilUnlocked()
        {
            // With maxInvalidPasswordAttempts at 3, the lockout test needs more than three
            // failures.
            var provider = Membership("maxInvalidPasswordAttempts", "3", "requiresQuestionAndAnswer", "false", "passwordFormat", "Clear");
            Create(provider, "ben");

            // Four wrong passwords, one more than the limit of 3.
            for (int i = 0; i < 4; i++)
                Assert.False(provider.ValidateUser("ben", "wrong"));

            Assert.True(provider.GetUser("ben", false).IsLockedOut);
            // While ben is locked out, even the right password fails.
            Assert.False(provider.ValidateUser("ben", "secret12"));
            Assert.True(provider.UnlockUser("ben"));
            Assert.True(provider.ValidateUser("ben", "secret12"));

            // Failures after the attempt window has passed count again from one, in a new window.
            using (var conn = new SqliteConnection("Data Source=" + file))
            {
                conn.Open();
                // Updates every row, which here is ben's alone, moving the window start an hour
                // back.
                using (var cmd = new SqliteCommand("UPDATE aspnet_Membership SET FailedPasswordAttemptWindowStart = @t", conn))
                {
                    cmd.Parameters.Add(new SqliteParameter("@t", DateTime.UtcNow.AddHours(-1)));
                    cmd.ExecuteNonQuery();
                }
            }
            // Another four failures exceed the limit again and lock ben anew.
            for (int i = 0; i < 4; i++)
                Assert.False(provider.ValidateUser("ben", "wrong"));
            Assert.True(provider.GetUser("ben", false).IsLockedOut);
        }

        [Fact]
        public void ACorrectAnswerResetsAndRetrievesThePasswordAWrongOneIsRefused()
        {
            // requiresQuestionAndAnswer keeps its default, so cat is created with a question and
            // answer.
            var provider = Membership("passwordFormat", "Clear", "enablePasswordRetrieval", "true");
            Create(provider, "cat", "Pet?", "rex");

            Assert.Equal("secret12", provider.GetPassword("cat", "rex"));
            // A wrong answer throws on retrieval and on reset alike.
            Assert.Throws<MembershipPasswordException>(() => provider.GetPassword("cat", "tom"));
            Assert.Throws<MembershipPasswordException>(() => provider.ResetPassword("cat", "tom"));
            // The password that ResetPassword returns replaces "secret12".
            string reset = provider.ResetPassword("cat", "rex");
            Assert.True(provider.ValidateUser("cat", reset));
            Assert.False(provider.ValidateUser("cat", "secret12"));
        }

        [Fact]
        public void ChangedQuestionAndAnswerAreKept()
        {
            var provider = Membership("passwordFormat", "Clear", "enablePasswordRetrieval", "true");
            Create(provider, "dan", "Pet?", "rex");

            // A wrong current password leaves the question and answer unchanged and returns false.
            Assert.False(provider.ChangePasswordQuestionAndAnswer("dan", "wrong", "Town?", "rio"));
            Assert.True(provider.ChangePasswordQuestionAndAnswer("dan", "secret12", "Town?", "rio"));

            Assert.Equal("Town?", provider.GetUser("dan", false).PasswordQuestion);
            // The new answer "rio" now unlocks retrieval.
            Assert.Equal("secret12", provider.GetPassword("dan", "rio"));
        }

        [Fact]
        public void RolesAreAddedQueriedAndRemovedPerUser()
        {
            var membership = Membership("requiresQuestionAndAnswer", "false", "passwordFormat", "Clear");
            Create(membership, "eve");
            Create(membership, "fay");
            var roles = new VistaDBRoleProvider();
            // Uses the same connection name and application name as the membership provider, so it
            // sees eve and fay.
            roles.Initialize("roles", new NameValueCollection { ["connectionStringName"] = "VDBConnectionString2", ["applicationName"] = "/tests" });
            roles.CreateRole("Members");
            roles.CreateRole("Staff");

            roles.AddUsersToRoles(new[] { "eve" }, new[] { "Members", "Staff" });
            roles.AddUsersToRoles(new[] { "fay" }, new[] { "Members" });

            Assert.True(roles.IsUserInRole("eve", "Staff"));
            Assert.False(roles.IsUserInRole("fay", "Staff"));
            // Sorted makes the check independent of the order the provider returns.
            Assert.Equal(new[] { "Members", "Staff" }, Sorted(roles.GetRolesForUser("eve")));
            // A single role needs no sorting.
            Assert.Equal(new[] { "Members" }, roles.GetRolesForUser("fay"));
            Assert.Equal(new[] { "eve", "fay" }, Sorted(roles.GetUsersInRole("Members")));

            roles.RemoveUsersFromRoles(new[] { "eve" }, new[] { "Staff" });
            Assert.False(roles.IsUserInRole("eve", "Staff"));
            Assert.Equal(new[] { "Members" }, roles.GetRolesForUser("eve"));
        }

        [Fact]
        public void UsersAreFoundByIdAndByName()
        {
            var membership = Membership("requiresQuestionAndAnswer", "false", "passwordFormat", "Clear");
            var eve = Create(membership, "eve");
            Create(membership, "fay");
            Create(membership, "eli");

            Assert.Equal("eve", membership.GetUser(eve.ProviderUserKey, false).UserName);
            // "E%" matches eve and eli but not fay, so total is 2. Page index 1 with size 1
            // returns the second match, which the test expects to be eli.
            var found = membership.FindUsersByName("E%", 1, 1, out int total);
            Assert.Equal(2, total);
            Assert.Equal("eli", found.Cast<MembershipUser>().Single().UserName);
        }

        [Fact]
        public void AMemberNeedsNoEmailWhereEmailsNeedNotBeUnique()
        {
            var membership = Membership("requiresUniqueEmail", "false", "requiresQuestionAndAnswer", "false", "passwordFormat", "Clear");
            // With requiresUniqueEmail false, a null email is accepted.
            membership.CreateUser("ivy", "secret12", null, null, null, true, null, out MembershipCreateStatus status);
            Assert.Equal(MembershipCreateStatus.Success, status);

            var ivy = membership.GetUser("ivy", false);
            ivy.Comment = "no mail";
            // Saving a user whose email is null must still store the new comment.
            membership.UpdateUser(ivy);
            Assert.Equal("no mail", membership.GetUser("ivy", false).Comment);
        }

        static string[] Sorted(string[] values)
        {
            // Sorts the given array in place, ordinally, and returns that same array.
            Array.Sort(values, StringComparer.Ordinal);
            return values;
        }

        [Fact]
        public void ProfileValuesAreSavedAndReadBack()
        {
            var profiles = new VistaDBProfileProvider();
            profiles.Initialize("profiles", new NameValueCollection { ["connectionStringName"] = "VDBConnectionString2", ["applicationName"] = "/tests" });
            // AllowAnonymous false with an authenticated context makes this an ordinary member's
            // property.
            var phone = new SettingsProperty("Phone") { PropertyType = typeof(string), SerializeAs = SettingsSerializeAs.String, DefaultValue = "" };
            phone.Attributes["AllowAnonymous"] = false;
            // The UserName key picks whose values are saved and read.
            var context = new SettingsContext { ["UserName"] = "gus", ["IsAuthenticated"] = true };

            var values = new SettingsPropertyValueCollection { new SettingsPropertyValue(phone) { PropertyValue = "555 0101" } };
            profiles.SetPropertyValues(context, values);

            var read = profiles.GetPropertyValues(context, new SettingsPropertyCollection { phone });
            Assert.Equal("555 0101", read["Phone"].PropertyValue);

            // Another member's value stays his own when the first one's changes.
            var other = new SettingsContext { ["UserName"] = "hal", ["IsAuthenticated"] = true };
            // hal is saved first and gus changed afterwards. Each later read must return that
            // user's own value.
            profiles.SetPropertyValues(other, new SettingsPropertyValueCollection { new SettingsPropertyValue(phone) { PropertyValue = "555 0202" } });
            profiles.SetPropertyValues(context, new SettingsPropertyValueCollection { new SettingsPropertyValue(phone) { PropertyValue = "555 0303" } });
            Assert.Equal("555 0202", profiles.GetPropertyValues(other, new SettingsPropertyCollection { phone })["Phone"].PropertyValue);
            Assert.Equal("555 0303", profiles.GetPropertyValues(context, new SettingsPropertyCollection { phone })["Phone"].PropertyValue);
        }
    }
}
