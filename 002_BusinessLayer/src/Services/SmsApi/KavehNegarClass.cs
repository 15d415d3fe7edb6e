/*
 * Builds a send URL in which the API key is a path segment used as given. The mobile, the sender
 * number and the text are escaped query values, with null treated as empty.
 */
using System;
using BusinessLayer.Models;

namespace BusinessLayer.Services.SmsApi
{
    public class KavehNegarClass
    {
        public string Url { get; set; }
        public KavehNegarClass(ConfigModel configModel, SmsLogModel model)
        {
            Url = "https://api.kavenegar.com/v1/" + configModel.ApiKey + "/sms/send.json?receptor=" + Uri.EscapeDataString(model.Mobile ?? string.Empty) + "&sender=" + Uri.EscapeDataString(configModel.Number ?? string.Empty) + "&message=" + Uri.EscapeDataString(model.Message ?? string.Empty);
        }
    }
}
