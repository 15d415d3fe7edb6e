/*
 * Runs one pass of the SMS job. It reads appsettings.json and checks that Config.xml exists under
 * the base path, loads the panel settings and the queued rows through DataService, sends each row
 * through the provider selected by the config's PanelCo, and writes each outcome back. Each step
 * is logged through LogService. A failure before the loop is logged and ends the pass without
 * throwing. Inside the loop, a row's fields are set from the provider's reply, and then
 * UpdateSmsLog stores the status, result message and result id for that row.
 */
using Newtonsoft.Json;
using System;
using System.IO;
using System.Timers;
using BusinessLayer.DataBaseConnection;
using BusinessLayer.Models;
using BusinessLayer.Services.SmsApi;

namespace BusinessLayer.Services
{

    public class SmsService : ISmsService
    {
        private readonly ILogService _logService;
        private readonly string _basePath;
        public SmsService(string basePath)
        {
            // The log service uses the same base path, so log files go to a Logs folder beside
            // appsettings.json.
            _logService = new LogService(basePath);
            _basePath = basePath;
        }

        /// <summary>
        /// Masks the API key and password, as given and as escaped in a query, wherever they appear
        /// in a URL or message before it is logged or saved; empty values are skipped because
        /// replacing "" would throw.
        /// </summary>
        private static string HideSecrets(string url, ConfigModel config)
        {
            if (url == null)
            {
                return null;
            }

            // Example: with an ApiKey of 'a b', both 'a b' and its escaped form 'a%20b' become
            // ***. This covers URLs that add the key raw and URLs that escape it.
            foreach (var secret in new[] { config.ApiKey, config.Password, Uri.EscapeDataString(config.ApiKey ?? string.Empty), Uri.EscapeDataString(config.Password ?? string.Empty) })
            {
                if (!string.IsNullOrEmpty(secret))
                {
                    url = url.Replace(secret, "***");
                }
            }

            return url;
        }

        /// <summary>
        /// The settings are read again on every call, so edits to appsettings.json take effect on
        /// the next pass.
        /// </summary>
        public async System.Threading.Tasks.Task SendSms()
        {

            //Start
            try
            {
                _logService.Log("TimerStart : " + DateTime.Now.ToString());
                //1- Read appsettings.json
                var appSettingsPath = _basePath + "\\appsettings.json";
                if (!File.Exists(appSettingsPath))
                {
                    _logService.Log($"AppSettings.json File Not Exist  ----  " + DateTime.Now.ToString());
                    return;
                }

                // A malformed settings file throws here, and the outer catch logs it.
                var appSetting = JsonConvert.DeserializeObject<AppSettings>(File.ReadAllText(appSettingsPath));

                // 2- Read Connection Config
                if (!File.Exists(_basePath + "\\Config.xml"))
                {
                    _logService.Log($"Connection Config File Not Exist  ----  " + DateTime.Now.ToString());
                    return;
                }

                // Only the existence of Config.xml is checked here.
                _logService.Log("Connection Config File Read :  ----" + DateTime.Now.ToString());
                //3- Read Data From Db

                var dbConnection = new DbConnectionService();
                IDataService dataService = new DataService(dbConnection, appSetting);
                // GetConfig has to succeed before the rows are read, because PanelCo and the
                // credentials in config decide how each row is sent.
                var getConfig = await dataService.GetConfig();
                if (!getConfig.IsSuccess)
                {
                    _logService.Log("Config Is Null :  " + getConfig.Message + "----" +
                                    DateTime.Now.ToString());
                    return;
                }

                var config = getConfig.Data;
                var getSmsLog = await dataService.GetSmsLogs();
                if (!getSmsLog.IsSuccess)
                {
                    _logService.Log("SmsLogs Create List Error :  " + getSmsLog.Message + "----" + DateTime.Now.ToString());
                    return;
                }

                var dbValueList = getSmsLog.Data;
                // The loop shares a single SendSmsClass, so its ResultError carries over between
                // rows until another failure replaces it. The log lines in cases '1', '2' and '6'
                // print that value.
                var sendSmsClass = new SendSmsClass();
                _logService.Log("GetSmsLog :  " + dbValueList.Count + "----" + DateTime.Now.ToString());
                // Rows are sent one at a time, in the order GetSmsLogs returned them. A provider
                // failure is recorded on its row and the loop continues. An exception that escapes
                // a case ends the rest of the pass through the outer catch.
                foreach (var model in dbValueList)
                {
                    _logService.Log("List Item :  " + JsonConvert.SerializeObject(model) + "----" + DateTime.Now.ToString());
                    // PanelCo selects the provider by its text value. A value outside '1' to '6',
                    // or a null value from an empty settings row, matches no case, so the row is
                    // written back with Status still '0'.
                    switch (config.PanelCo)
                    {
                        case "1":
                            var knService = new KavehNegarClass(config, model);
                            var kNSmsResult = await sendSmsClass.SendSms<KavehNegarResponse.KavehNegarResponseModel>(knService.Url);
                            _logService.Log($"Url :{HideSecrets(knService.Url, config)}{"----"}Send Result :  {sendSmsClass.ResultError}{"----"}{DateTime.Now}");
                            if (kNSmsResult.IsSuccess)
                            {
                                var kNResult = kNSmsResult.Data;
                                // && binds tighter than ||, so the entries test applies only when
                                // result is null. Example: a null result with entries[0].status 5
                                // falls through to the fixed error text.
                                if (kNResult.result != null || kNResult.entries.Count > 0 && kNResult.entries[0].status == 1)
                                {
                                    // The message comes from result when it is present, and
                                    // otherwise from the first entry's status text.
                                    model.ResultMessage = kNResult.result != null ? kNResult.result.message : kNResult.entries[0].statustext;
                                    // When result is present with a status other than 200,
                                    // entries[0] is read only if the entries list has items.
                                    if (kNResult.result?.status == 200 || kNResult.entries?.Count > 0 && kNResult.entries[0].status == 1)
                                    {
                                        // Status '1' marks the row as sent, so GetSmsLogs skips it
                                        // from then on. Any other outcome leaves Status at '0',
                                        // and the row is read again on the next pass.
                                        model.Status = "1";
                                        model.ResultId = kNResult.entries[0].messageid.ToString();
                                    }
                                    else
                                    {
                                        // A rejected send stores the error status, or the entry's
                                        // status text, instead of a message id. Example:
                                        // result.status 401 gives a ResultId of '401'.
                                        model.ResultId = kNResult.result != null ? kNResult.result.status.ToString() : kNResult.entries[0].statustext;
                                    }
                                }
                                else
                                {
                                    // A fixed error text is stored when the reply had neither a
                                    // result nor a first entry with status 1.
                                    model.ResultMessage = "بروز خطا در اتصال به سرویس پیامک";
                                }
                            }
                            else
                            {
                                // A failed HTTP call stores the exception message that
                                // SendSmsClass put in Message.
                                model.ResultMessage = kNSmsResult.Message;
                            }

                            break;
                        case "2":
                            var fmService = new FentedorMehrClass(config, model);
                            var fmSmsResult = await sendSmsClass.SendSms<System.Collections.Generic.List<FentedorMehrResponse>>(fmService.Url);
                            _logService.Log($"Url :{HideSecrets(fmService.Url, config)}{"----"}Send Result :  {sendSmsClass.ResultError}{"----"}{DateTime.Now}");
                            if (fmSmsResult.IsSuccess)
                            {
                                var fmResults = fmSmsResult.Data;
                                // The first reply item counts only when it carries a Code. A
                                // Status of 0 means sent, and the Code becomes the ResultId. Any
                                // other Status is stored as the ResultId instead. A failed call is
                                // handled in the else branch below.
                                if (fmResults.Count > 0 && !string.IsNullOrEmpty(fmResults[0].Code))
                                {
                                    var fmResult = fmResults[0];
                                    model.ResultMessage = fmResult.Message;
                                    if (fmResult.Status == 0)
                                    {
                                        model.Status = "1";
                                        model.ResultId = fmResult.Code;
                                    }
                                    else
                                    {
                                        model.ResultId = fmResult.Status.ToString();
                                    }
                                }
                                else
                                {
                                    model.ResultMessage = "بروز خطا در اتصال به سرویس پیامک";
                                }
                            }
                            else
                            {
                                model.ResultMessage = fmSmsResult.Message;
                            }

                            break;
                        case "3":
                            // Commas in the text are replaced with the Arabic comma before the URL
                            // is built, and the change stays on model.Message for this row.
                            model.Message= model.Message.Replace(",", "،");
                            var nsService = new NikSmsClass(config, model);
                            var nsSmsResult = await sendSmsClass.SendSms<NikSmsResponseDto>(nsService.Url);
                            // One test, a successful call with Data.Status 1, decides Message,
                            // Status and ResultId. Otherwise Message keeps SendSmsClass's text,
                            // which is empty when the HTTP call succeeded but Status was not 1.
                            nsSmsResult.Message = nsSmsResult.IsSuccess && nsSmsResult.Data.Status == 1
                                ? "Success"
                                : nsSmsResult.Message;
                            _logService.Log($"Url :{HideSecrets(nsService.Url, config)}{"----"}Send Result :  {nsSmsResult.Message}{"----"}{DateTime.Now}");
                            model.ResultMessage = nsSmsResult.Message;
                            model.Status = nsSmsResult.IsSuccess && nsSmsResult.Data.Status == 1 ? "1" : "0";
                            model.ResultId = nsSmsResult.IsSuccess && nsSmsResult.Data.Status == 1
                                ? nsSmsResult.Data.Id
                                : null;
                            break;
                        case "4":
                            // EsfahanSmsClass posts the message itself and does not use
                            // SendSmsClass. On success, the reply's bulk id becomes the ResultId.
                            var esService = new EsfahanSmsClass(config, model);
                            var esSmsResult = await esService.SendSms();
                            model.ResultMessage = esSmsResult.Message;
                            model.Status = esSmsResult.IsSuccess ? "1" : "0";
                            model.ResultId =
                                esSmsResult.IsSuccess ? esSmsResult.Data.Data.bulk_id.ToString() : null;
                            break;
                        case "5":
                            var poyaNazmService = new PoyaNazmSmsClass(config, model);
                            // SendSms is called without await. On success, its Message is stored
                            // as the ResultId, and the result message is set to 'Success'.
                            var poyaNazmSmsResult = poyaNazmService.SendSms();
                            model.ResultMessage = poyaNazmSmsResult.IsSuccess ? "Success" : poyaNazmSmsResult.Message;
                            model.Status = poyaNazmSmsResult.IsSuccess ? "1" : "0";
                            model.ResultId =
                                poyaNazmSmsResult.IsSuccess ? poyaNazmSmsResult.Message : null;
                            break;
                        case "6":
                            var psService = new ParsGreenSmsClass(config, model);
                            var psSmsResult = await psService.SendSms();
                            _logService.Log($"Send Result :  {sendSmsClass.ResultError}{"----"}{DateTime.Now}");
                            // The reply is read the same way as in case '2': the first item must
                            // carry a Code, and Status 0 means sent.
                            if (psSmsResult.IsSuccess)
                            {
                                var psResults = psSmsResult.Data;
                                if (psResults.Count > 0 && !string.IsNullOrEmpty(psResults[0].Code))
                                {
                                    var psResult = psResults[0];
                                    model.ResultMessage = psResult.Message;
                                    if (psResult.Status == 0)
                                    {
                                        model.Status = "1";
                                        model.ResultId = psResult.Code;
                                    }
                                    else
                                    {
                                        model.ResultId = psResult.Status.ToString();
                                    }
                                }
                                else
                                {
                                    model.ResultMessage = "بروز خطا در اتصال به سرویس پیامک";
                                }
                            }
                            else
                            {
                                // The failure text goes through HideSecrets before it is stored,
                                // because it is written to the database.
                                model.ResultMessage = HideSecrets(psSmsResult.Message, config);
                            }

                            break;
                    }

                    model.SendDate = DateTime.Now.ToString();
                    _logService.Log($"Send Sms : {model.ResultMessage}  ---- {DateTime.Now}");
                    // Each row is written back right after its send, so rows finished before a
                    // later exception keep their outcome. A failed update is logged with its
                    // query, and the loop continues.
                    var resultUpdate = await dataService.UpdateSmsLog(model);
                    var result = resultUpdate.IsSuccess ? model.Id + "-Ok" : resultUpdate.Message;
                    _logService.Log($"Row is Updated : {result}  ---- {DateTime.Now}");
                }

                _logService.Log("Service Job is Finished at " + DateTime.Now.ToString());

            }
            catch (Exception e)
            {
                // An exception escaping the steps above is logged with its stack trace and not
                // rethrown.
                _logService.Log("Service Exception Error at " + DateTime.Now + Environment.NewLine +
                                e);
                return;
            }
        }
    }

}
