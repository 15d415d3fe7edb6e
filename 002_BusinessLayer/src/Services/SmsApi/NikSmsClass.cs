/*
 * Builds a GET URL for one SMS that carries the user name, password, sender number, recipient
 * numbers and text as escaped query values, with sendType fixed at 1. One constructor takes the
 * values from ConfigModel and SmsLogModel, and the other takes them as plain strings. Both produce
 * the same URL format. NikSmsResponseDto is the reply shape: SmsService treats Status 1 as success
 * and stores Id as the result id.
 */
using System;
using BusinessLayer.Models;

namespace BusinessLayer.Services.SmsApi
{
    public class NikSmsClass
    {
        private readonly SmsLogModel _model;
        private readonly ConfigModel _configModel;
        public string Url { get; set; }
        public NikSmsClass(ConfigModel configModel,SmsLogModel model)
        {
            // Every parameter, the password included, is escaped so reserved
            // characters in it cannot change the query.
            Url = "https://niksms.com/fa/publicapi/ptpSms?username=" + Uri.EscapeDataString(configModel.UserName ?? string.Empty) + "&password=" + Uri.EscapeDataString(configModel.Password ?? string.Empty) + "&senderNumber=" + Uri.EscapeDataString(configModel.Number ?? string.Empty) + "&numbers=" + Uri.EscapeDataString(model.Mobile ?? string.Empty) + "&sendType=1&message=" + Uri.EscapeDataString(model.Message ?? string.Empty);
            _model = model;
            _configModel = configModel;
        }
        /// <summary>
        /// Only Url is set here. _model and _configModel stay null.
        /// </summary>
        public NikSmsClass(string userName, string password, string number, string mobile, string message)
        {
            Url = "https://niksms.com/fa/publicapi/ptpSms?username=" + Uri.EscapeDataString(userName ?? string.Empty) + "&password=" + Uri.EscapeDataString(password ?? string.Empty) + "&senderNumber=" + Uri.EscapeDataString(number ?? string.Empty) + "&numbers=" + Uri.EscapeDataString(mobile ?? string.Empty) + "&sendType=1&message=" + Uri.EscapeDataString(message ?? string.Empty);
        }

    }
    public class NikSmsResponseDto
    {
        public int Status { get; set; }
        public string Id { get; set; }
        public string WarningMessage { get; set; }
        public long[] NikIds { get; set; }
    }


}
