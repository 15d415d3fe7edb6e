/*
 * Gateway settings as strings; the SMS senders read the credentials, ApiKey and Number from it.
 */
namespace BusinessLayer.Models
{
    public class ConfigModel
    {
        public string UserName { get; set; }

        public string Password { get; set; }

        public string ApiKey { get; set; }

        public string Number { get; set; }

        public string SendFlag { get; set; }

        public string PanelCo { get; set; }

        public string OrderBy { get; set; }
    }
}
