/*
 * A message to send: sender, destination mobile and text.
 */
namespace BusinessLayer.Models
{
    public class SmsModel
    {
        public string Sender { get; set; }
        public string Mobile { get; set; }

        public string Message { get; set; }
    }
}
