/*
 * Builds a database connection string from the application's configuration file. The constructor
 * loads the configuration from the application's base directory and then calls GetConnection,
 * which copies the first configured site into DbConnectionModel and assembles ConnectionString
 * from it. Failures are not thrown: the exception message goes to ResultError, so callers should
 * check it before using ConnectionString.
 */
using BusinessLayer.Models;
using GarroRo;
using System;

namespace BusinessLayer.DataBaseConnection
{
    public class DbConnectionService
    {
        private readonly ConfigurationData _configurationData;
        private DbConnectionModel DbConnectionModel { get; set; }
        public string ResultError { get; set; }
        public string ConnectionString { get; set; }
      
        /// <summary>
        /// The file is read once, here; a later GetConnection call rebuilds from the data already
        /// loaded.
        /// </summary>
        public DbConnectionService()
        {
            var configuration = new ApplicationConfiguration();
            _configurationData = configuration.ReadConfiguration(AppDomain.CurrentDomain.BaseDirectory);
            GetConnection();
        }
        public void GetConnection()
        {
            try
            {
                // Only Sites[0] is read. An empty or missing site list throws into the catch
                // below.
                DbConnectionModel = new DbConnectionModel()
                {
                    DatabaseName = _configurationData.Sites[0].DatabaseName,
                    DataSource = _configurationData.Sites[0].DataSource,
                    PortNumber = _configurationData.Sites[0].PortNumber,
                    DBUserName = _configurationData.Sites[0].DBUserName,
                    DBPassword = _configurationData.Sites[0].DBPassword,
                    AppCode = _configurationData.Sites[0].AppCode,
                    DatabaseType = _configurationData.Sites[0].DatabaseType,
                    EmailAddress = _configurationData.Sites[0].EmailAddress,
                    LockIP = _configurationData.Sites[0].LockIP,
                    Owner = _configurationData.Sites[0].Owner,
                    SiteCode = _configurationData.Sites[0].SiteCode,
                    SiteName = _configurationData.Sites[0].SiteName
                };

                // A null or empty PortNumber leaves the host unchanged; otherwise the port follows
                // a comma. For example, DataSource "db" with PortNumber "5000" gives "Data
                // Source=db,5000;Initial Catalog=...".
                ConnectionString = string.IsNullOrEmpty(DbConnectionModel.PortNumber) ?
                     "Data Source=" + DbConnectionModel.DataSource +
                    ";Initial Catalog=" + DbConnectionModel.DatabaseName + ";Uid=" + DbConnectionModel.DBUserName + ";Password=" + DbConnectionModel.DBPassword
                    : "Data Source=" + DbConnectionModel.DataSource + "," + DbConnectionModel.PortNumber +
                    ";Initial Catalog=" + DbConnectionModel.DatabaseName + ";Uid=" + DbConnectionModel.DBUserName + ";Password=" + DbConnectionModel.DBPassword;

            }
            catch (Exception e)
            {
                // ConnectionString keeps its previous value, which is null if the first build
                // fails.
                ResultError = e.Message;
            }

        }
    }
}
