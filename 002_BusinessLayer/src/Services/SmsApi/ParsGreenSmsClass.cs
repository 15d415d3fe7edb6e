/*
 * Sends one SMS with an HTTP GET to a fixed gateway URL and turns the plain-text reply into
 * per-recipient results. The constructor bakes the config's ApiKey and Number and the record's
 * Mobile and Message into Url, so each instance is bound to one message. SendSms fetches the
 * reply, ConvertResponse parses it into ParsGreenResponseDto entries, and GetMessage labels each
 * status. Exceptions become a failed result instead of propagating.
 */
using BusinessLayer.Models;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net.Http;
using System.Threading.Tasks;

namespace BusinessLayer.Services.SmsApi
{
    public class ParsGreenSmsClass
    {
        public string Url { get; set; }
        public ParsGreenSmsClass(ConfigModel configModel, SmsLogModel model)
        {
            // Every value is escaped before joining, so characters such as "&" or spaces in the
            // message cannot break the query string.
            Url = "http://login.parsgreen.com/UrlService/sendSMS.ashx?signature=" + EncodeQueryValue(configModel.ApiKey) + "&mobiles=" + EncodeQueryValue(model.Mobile) + "&from=" + EncodeQueryValue(configModel.Number) + "&message=" + EncodeQueryValue(model.Message);
        }

        private static string EncodeQueryValue(string value)
        {
            // Null becomes an empty parameter instead of throwing.
            return value == null ? string.Empty : Uri.EscapeDataString(value);
        }

        public async Task<ResultCommand<List<ParsGreenResponseDto>>> SendSms()
        {
            string responseBody = string.Empty;
            try
            {
                var client = new HttpClient();
                var response = client.GetAsync(Url).Result;
                // Any non-success status throws here, so a result built below always has IsSuccess
                // true.
                response.EnsureSuccessStatusCode();
                responseBody = await response.Content.ReadAsStringAsync();
                return new ResultCommand<List<ParsGreenResponseDto>>
                {
                    Message = String.Empty,
                    IsSuccess = response.IsSuccessStatusCode,
                    Data = ConvertResponse(responseBody)
                };

            }
            catch (Exception e)
            {
                // The message carries the URL and any body already read, which helps diagnose
                // parse failures raised by ConvertResponse.
                return new ResultCommand<List<ParsGreenResponseDto>>
                {
                    Message = "Url->" + Url + "Response ->" + responseBody + Environment.NewLine + "Exception ->" + e,
                    IsSuccess = false,
                    Data = null
                };
            }
        }
        public List<ParsGreenResponseDto> ConvertResponse(string response)
        {
            // Entries are separated by "|" and empty entries are dropped, so an empty reply yields
            // an empty list.
            var responseList = response.Split(new string[] { "|" }, StringSplitOptions.RemoveEmptyEntries).ToList();
            var returnList = new List<ParsGreenResponseDto>();
            responseList.ForEach(s =>
            {
                // Each entry is read as mobile;status;code. For example, "m1;0;c1" gives Mobile
                // "m1", Status 0 and Code "c1". Fewer than three fields, or a non-numeric status,
                // throws.
                var splitedResponse = s.Split(new string[] { ";" }, StringSplitOptions.RemoveEmptyEntries);

                returnList.Add(new ParsGreenResponseDto
                {
                    Code = splitedResponse[2],
                    Mobile = splitedResponse[0],
                    Status = int.Parse(splitedResponse[1]),
                    Message = GetMessage(int.Parse(splitedResponse[1]))
                });

            });

            return returnList;
        }

        /// <summary>
        /// Statuses 0 to 3 each map to a fixed text; any other value gets a default text.
        /// </summary>
        public string GetMessage(int status)
        {
            switch (status)
            {
                case 0:
                    return "موفق";
                case 1:
                    return "ناموفق";
                case 2:
                    return "خطا";
                case 3:
                    return "بلک لیست  در نسخه 2013 ورژن 25 به بعد بسته به نوع اپراتور";
                default:
                    return "نا مشخص";

            }
        }
        public class ParsGreenResponseDto
        {
            public string Mobile { get; set; }
            public int Status { get; set; }
            public string Message { get; set; }
            public string Code { get; set; }
        }
    }
}
