/*
 * Settings shapes: an application name plus TableProperties, which groups a config-table model and
 * a log-table model. The string properties of these models mirror the fields of ConfigModel and
 * SmsLogModel, and each model also has a TableName.
 */
namespace BusinessLayer.Models
{
    public class AppSettings
    {
        public string ApplicationName { get; set; }
        public TableProperties Tables { get; set; }
    }
    public class TableProperties
    {
        public string Name { get; set; }
        public ConfigTableModel ConfigTableModel { get; set; }
        public LogTableModel LogTable { get; set; }
    }

    public class ConfigTableModel
    {
        public string TableName { get; set; }

        public string UserName { get; set; }

        public string Password { get; set; }

        public string ApiKey { get; set; }

        public string Number { get; set; }

        public string SendFlag { get; set; }

        public string PanelCo { get; set; }
        public string OrderBy { get; set; }
        /// <summary>
        /// Joins the values with commas in a fixed order, leaving out TableName and OrderBy; for
        /// example, UserName "u" and Password "p" with the rest empty give "u,p,,,,".
        /// </summary>
        public override string ToString()
        {
            return $"{UserName},{Password},{ApiKey},{Number},{SendFlag},{PanelCo}";
        }
    }

    public class LogTableModel
    {
        public string TableName { get; set; }
        public string Id { get; set; }
        public string Mobile { get; set; }
        public string Message { get; set; }
        public string SendDate { get; set; }
        public string Status { get; set; }
        public string ResultId { get; set; }
        public string ResultMessage { get; set; }
        /// <summary>
        /// Joins every value except TableName with commas, in the order Id, Mobile, Message,
        /// SendDate, Status, ResultId, ResultMessage.
        /// </summary>
        public override string ToString()
        {
            return $"{Id},{Mobile},{Message},{SendDate},{Status},{ResultId},{ResultMessage}";
        }
    }
}
