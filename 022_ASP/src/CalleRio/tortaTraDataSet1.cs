using System;
using System.Configuration;
using System.Data;
using System.Data.Common;
using System.Net.Configuration;
using System.Net.Mail;

namespace CalleRio.tortaTraDataSet1TableAdapters
{
    // The courts table, as the Default page's ObjectDataSourceCourts selects, inserts, updates and deletes it:
    // p1..p6 are CourtID, CourtName, Active, GroupID (the facility), OnlineBooking and DisplayOrder; p7 and Delete's p1 the row's ID.
    public class CourtsTableAdapter
    {

        public DataTable GetData()
        {
            var table = new DataTable("Courts");
            using (var connection = SiteDatabase.Open())
                table.Load(SiteDatabase.Command(connection, "SELECT * FROM [Courts]").ExecuteReader());
            return table;
        }

        public int Insert(int p1, string p2, bool p3, int p4, bool p5, int p6)
        {
            using (var connection = SiteDatabase.Open())
                return SiteDatabase.Command(connection, "INSERT INTO [Courts] ([CourtID], [CourtName], [Active], [GroupID], [OnlineBooking], [DisplayOrder]) " +
                    "VALUES (@p1, @p2, @p3, @p4, @p5, @p6)",
                    "@p1", p1, "@p2", p2, "@p3", p3, "@p4", p4, "@p5", p5, "@p6", p6).ExecuteNonQuery();
        }

        public int Update(int p1, string p2, bool p3, int p4, bool p5, int p6, int p7)
        {
            using (var connection = SiteDatabase.Open())
                return SiteDatabase.Command(connection, "UPDATE [Courts] SET [CourtID] = @p1, [CourtName] = @p2, [Active] = @p3, [GroupID] = @p4, " +
                    "[OnlineBooking] = @p5, [DisplayOrder] = @p6 WHERE [ID] = @p7",
                    "@p1", p1, "@p2", p2, "@p3", p3, "@p4", p4, "@p5", p5, "@p6", p6, "@p7", p7).ExecuteNonQuery();
        }

        public int Delete(int p1)
        {
            using (var connection = SiteDatabase.Open())
                return SiteDatabase.Command(connection, "DELETE FROM [Courts] WHERE [ID] = @p1", "@p1", p1).ExecuteNonQuery();
        }
    }
}

namespace CalleRio
{
    // The site's database (connection VDBConnectionString2), through the provider factory its setting names.
    static class SiteDatabase
    {
        public static DbConnection Open()
        {
            ConnectionStringSettings setting = ConfigurationManager.ConnectionStrings["VDBConnectionString2"];
            DbConnection connection = DbProviderFactories.GetFactory(setting.ProviderName).CreateConnection();
            connection.ConnectionString = setting.ConnectionString;
            connection.Open();
            return connection;
        }

        // A command with its parameters given as name, value, name, value...
        public static DbCommand Command(DbConnection connection, string sql, params object[] parameters)
        {
            DbCommand command = connection.CreateCommand();
            command.CommandText = sql;
            for (int i = 0; i < parameters.Length; i += 2)
            {
                DbParameter parameter = command.CreateParameter();
                parameter.ParameterName = (string)parameters[i];
                parameter.Value = parameters[i + 1] ?? DBNull.Value;
                command.Parameters.Add(parameter);
            }
            return command;
        }
    }

    // The site's mail, delivered as web.config's mailSettings say (Mono's SmtpClient takes the sender from them but
    // not the delivery method).
    static class SiteMail
    {
        public static SmtpClient Client()
        {
            var settings = (SmtpSection)ConfigurationManager.GetSection("system.net/mailSettings/smtp");
            return new SmtpClient { DeliveryMethod = settings.DeliveryMethod, PickupDirectoryLocation = settings.SpecifiedPickupDirectory.PickupDirectoryLocation };
        }
    }
}
