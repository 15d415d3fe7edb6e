/*
 * One site's configuration, filled by DbConnectionService from the first configured site.
 * DataSource, PortNumber, DatabaseName, DBUserName and DBPassword feed the connection string; an
 * empty PortNumber means no port.
 */
namespace BusinessLayer.Models
{
    public class DbConnectionModel
    {
        public string SiteCode { get; set; }
        public string SiteName { get; set; }
        public string EmailAddress { get; set; }
        public string DatabaseType { get; set; }
        public string DatabaseName { get; set; }
        public string AppCode { get; set; }
        public string DataSource { get; set; }
        public string PortNumber { get; set; }
        public string Owner { get; set; }
        public string LockIP { get; set; }
        public string DBUserName { get; set; }
        public string DBPassword { get; set; }
    }
}
