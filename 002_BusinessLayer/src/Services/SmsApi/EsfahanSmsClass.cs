/*
 * Sends one SMS by POSTing a JSON body with the sender number, the recipients and the text to a
 * fixed REST endpoint, authorised by an AccessKey header. The first SendSms takes the key and
 * number from the ConfigModel and the mobile and text from the SmsLogModel given to the
 * constructor. It succeeds only when the HTTP status is a success and the reply's Status is 'ok'
 * in any letter case. The second SendSms takes these values as arguments and checks only the HTTP
 * status. The DTO classes define the request and reply shapes that Json.NET maps.
 */
using System.Collections.Generic;
using System.Net.Http;
using System.Net.Security;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Threading.Tasks;
using BusinessLayer.Models;
using Newtonsoft.Json;

namespace BusinessLayer.Services.SmsApi
{
    public class EsfahanSmsClass
    {
        public string Url { get; set; }
        private readonly ConfigModel _configModel;
        private readonly SmsLogModel _model;
        public EsfahanSmsClass(ConfigModel configModel, SmsLogModel model)
        {
            _configModel = configModel;
            _model = model;
            Url = "https://rest.ippanel.com/v1/messages";

        }

        /// <summary>
        /// This constructor leaves _configModel and _model null. The first SendSms then throws
        /// NullReferenceException, which is caught and returned as a failure, so only the
        /// four-argument overload works after it.
        /// </summary>
        public EsfahanSmsClass()
        {
            Url = "https://rest.ippanel.com/v1/messages";
        }

        public async Task<ResultCommand<EsfahanSmsResponseDto>> SendSms()
        {
            try
            {
                HttpClient httpClient = new HttpClient();
                // These ServicePointManager settings apply to the whole process. They enable TLS
                // 1.0 and 1.2 and Expect: 100-continue for later connections as well as this one.
                System.Net.ServicePointManager.Expect100Continue = true;
                System.Net.ServicePointManager.SecurityProtocol =  System.Net.SecurityProtocolType.Tls | System.Net.SecurityProtocolType.Tls12;
        
                HttpRequestMessage request = new HttpRequestMessage(HttpMethod.Post, Url);
                request.Headers.Add("Authorization", "AccessKey " + _configModel.ApiKey);
                var bodyModel = new EsfahanSmsRequestDto
                {
                    Message = _model.Message,
                    Originator = _configModel.Number,
                    Recipients = new List<string> { _model.Mobile },
                };
                // Default Json.NET settings are used, so the body keys are the C# property names
                // Originator, Recipients and Message.
                request.Content = new StringContent(JsonConvert.SerializeObject(bodyModel), Encoding.UTF8, "application/json");
                var response = await httpClient.SendAsync(request);
        
                var content = await response.Content.ReadAsStringAsync();
                // The body is parsed whatever the status code, so an error reply's Message is
                // still available. A non-JSON body throws into the catch block.
                var result = JsonConvert.DeserializeObject<EsfahanSmsResponseDto>(content);
                // When the HTTP status fails, && skips the Status test, so result may be null
                // below and ?. keeps that from throwing. A null Status on a success response
                // throws into the catch block.
                if (response.IsSuccessStatusCode && result.Status.ToLower() == "ok")
                {
                    return new ResultCommand<EsfahanSmsResponseDto>
                    {
                        Message = string.Empty,
                        IsSuccess = true,
                        Data = result
                    };
                }

                return new ResultCommand<EsfahanSmsResponseDto>
                {
                    Message = result?.Message,
                    IsSuccess = false,
                    Data = result
                };
            }
            catch (System.Exception e)
            {
                return new ResultCommand<EsfahanSmsResponseDto>
                {
                    Message = e.ToString(),
                    IsSuccess = false,
                    Data = null
                };
            }
        }

        /// <summary>
        /// This overload does not set ServicePointManager, and its IsSuccess reflects only the HTTP
        /// status, not the reply's Status field.
        /// </summary>
        public async Task<ResultCommand<EsfahanSmsResponseDto>> SendSms(string apiKey, string number, string mobile, string message)
        {
            try
            {
                HttpClient httpClient = new HttpClient();
                HttpRequestMessage request = new HttpRequestMessage(HttpMethod.Post, Url);
                request.Headers.Add("Authorization", "AccessKey " + apiKey);
                var bodyModel = new EsfahanSmsRequestDto
                {
                    Message = message,
                    Originator = number,
                    Recipients = new List<string> { mobile },
                };
                request.Content = new StringContent(JsonConvert.SerializeObject(bodyModel), Encoding.UTF8, "application/json");
                var response = await httpClient.SendAsync(request);
                var content = await response.Content.ReadAsStringAsync();
            
                return new ResultCommand<EsfahanSmsResponseDto>
                {
                    Message = string.Empty,
                    IsSuccess = response.IsSuccessStatusCode,
                    Data = JsonConvert.DeserializeObject<EsfahanSmsResponseDto>(content)
                };
            }
            catch (System.Exception e)
            {
                return new ResultCommand<EsfahanSmsResponseDto>
                {
                    Message = e.ToString(),
                    IsSuccess = false,
                    Data = null
                };
            }
        }
    }

    public class EsfahanSmsRequestDto
    {
        public string Originator { get; set; }
        public List<string> Recipients { get; set; }
        public string Message { get; set; }
    }

    /// <summary>
    /// Json.NET matches reply keys to these properties regardless of case. After a success,
    /// SmsService stores Data.bulk_id as the row's ResultId.
    /// </summary>
    public class EsfahanSmsResponseDto
    {

        public string Status { get; set; }
        public string Code { get; set; }
        public string Message { get; set; }
        public BulkIds Data { get; set; }
    }

    public class BulkIds
    {
        public int bulk_id { get; set; }
    }
}
