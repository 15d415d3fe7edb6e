// Stand-in for the PayamakPanel SMS panel client library, which no package registry serves.
// Only the members that PoyaNazmSmsClass calls; the answer is worked out from the input, and
// nothing is sent anywhere.
using System.Threading;
using PayamakPanel.Models;

namespace PayamakPanel
{
    public class FaraApi
    {
        private static int _lastId;

        public Result SendSms(string userName, string password, string from, string to, string text)
        {
            if (string.IsNullOrEmpty(userName) || string.IsNullOrEmpty(password))
            {
                return new Result { RetStatus = 0, Value = "0", StrRetStatus = "InvalidUserPass" };
            }
            if (string.IsNullOrEmpty(from))
            {
                return new Result { RetStatus = 0, Value = "5", StrRetStatus = "InvalidSenderNumber" };
            }
            if (string.IsNullOrEmpty(to))
            {
                return new Result { RetStatus = 0, Value = "-1", StrRetStatus = "Recipient is empty" };
            }
            return new Result { RetStatus = 1, Value = Interlocked.Increment(ref _lastId).ToString(), StrRetStatus = "Ok" };
        }
    }
}

namespace PayamakPanel.Models
{
    public class Result
    {
        public int RetStatus { get; set; }
        public string Value { get; set; }
        public string StrRetStatus { get; set; }
    }
}
