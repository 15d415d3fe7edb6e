/*
 * Builds the GET URL for one SMS from the config's API key and sender number and the row's mobile
 * and text, and declares the JSON reply shape that SmsService reads. The mobile, sender and text
 * are escaped with Uri.EscapeDataString, with null treated as empty. The API key is appended as
 * given.
 */
using BusinessLayer.Models;
using System;
using System.Collections.Generic;
using System.Net.Http;

namespace BusinessLayer.Services.SmsApi
{
    public class FentedorMehrClass
    {
        public string Url { get; set; }
        public FentedorMehrClass(ConfigModel configModel,SmsLogModel model)
        {
            Url = "http://sms.fentedor-mehr.com/api/sms/SendJson?signature=" + configModel.ApiKey + "&mobiles=" + Uri.EscapeDataString(model.Mobile ?? string.Empty) + "&from=" + Uri.EscapeDataString(configModel.Number ?? string.Empty) + "&message=" + Uri.EscapeDataString(model.Message ?? string.Empty);
        }
    }

    public class FentedorMehrResponse
    {
        public string Mobile { get; set; }
        public int Status { get; set; }
        public string Message { get; set; }
        public string Code { get; set; }
       
    }

    public class FentedorMehrResponseModel
    {
        public List<FentedorMehrResponse> Responses { get; set; }
    }

}
