/*
 * One SMS record with its send status and gateway result; the senders read Mobile and Message.
 */
namespace BusinessLayer.Models
{
    public class SmsLogModel
    {
        public string Id { get; set; }
        public string Mobile { get; set; }
        public string Message { get; set; }
        public string SendDate { get; set; }
        public string Status { get; set; }
        public string ResultId { get; set; }
        public string ResultMessage { get; set; }
    }
}
