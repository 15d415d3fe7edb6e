/*
 * Sends an HTTP GET to a fully built URL and turns the JSON reply into a ResultCommand of the
 * requested type. Any failure, including a non-success status raised by EnsureSuccessStatusCode,
 * becomes an unsuccessful result that carries the exception message and a newly constructed T.
 */
using Newtonsoft.Json;
using System;
using System.Net.Http;
using System.Threading.Tasks;
using BusinessLayer.Models;

namespace BusinessLayer
{
   public class SendSmsClass
    {
        /// <summary>
        /// Set only in the catch block and never cleared, so after a successful call it still holds
        /// the message of the most recent failure, if there was one.
        /// </summary>
        public string ResultError { get; set; }

        public async Task<ResultCommand<T>> SendSms<T>(string url) where T : new()
        {
            try
            {
                var httpClient = new HttpClient();

                var response = httpClient.GetAsync(url).Result;

                response.EnsureSuccessStatusCode();

                var content = await response.Content.ReadAsStringAsync();

                // This point is reached only after EnsureSuccessStatusCode has passed, so
                // IsSuccess is true here.
                return new ResultCommand<T>
                {
                    Message = String.Empty,
                    IsSuccess = response.IsSuccessStatusCode,
                    Data = JsonConvert.DeserializeObject<T>(content)
                };

            }
            catch (Exception e)
            {
                ResultError = e.Message;
                return new ResultCommand<T>
                {
                    Message = e.Message,
                    IsSuccess = false,
                    Data = new T()
                };
            }
        }
    }
}
