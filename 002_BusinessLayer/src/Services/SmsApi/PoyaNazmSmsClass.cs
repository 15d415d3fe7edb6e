/*
 * Sends one SMS through the FaraApi client and turns its Result into a ResultCommand. The
 * two-argument constructor binds a config and a log record, and the parameterless SendSms uses
 * them: UserName, Password and Number from the config, Mobile and Message from the record. The
 * five-argument SendSms takes the same values directly. Both overloads share CreateResponse and
 * turn exceptions into a failed result.
 */
using BusinessLayer.Models;
using PayamakPanel;
using PayamakPanel.Models;
using System;
using System.Linq;

namespace BusinessLayer.Services.SmsApi
{
    public class PoyaNazmSmsClass
    {
        private readonly FaraApi service;
        private readonly SmsLogModel _model;
        private readonly ConfigModel _configModel;
        private readonly string _userName;
        private readonly string _password;
        /// <summary>
        /// Binds the values the parameterless SendSms reads.
        /// </summary>
        public PoyaNazmSmsClass(ConfigModel configModel, SmsLogModel model)
        {
            service = new FaraApi();
            _model = model;
            _configModel = configModel;
        }

        /// <summary>
        /// Only the client is created, so this form is suited to the explicit-argument overload.
        /// </summary>
        public PoyaNazmSmsClass()
        {
            service = new FaraApi();
        }

        /// <summary>
        /// The argument order passed to FaraApi is user name, password, sender number, recipient,
        /// text.
        /// </summary>
        public ResultCommand SendSms()
        {
            try
            {
                var result = service.SendSms(_configModel.UserName, _configModel.Password, _configModel.Number, _model.Mobile, _model.Message);
                return CreateResponse(result);

            }
            catch (Exception e)
            {

                return new ResultCommand()
                {
                    IsSuccess = false,
                    Message = "Exception !!!" + e
                };
            }
        }

        /// <summary>
        /// Same flow as the bound overload, with each value supplied by the caller.
        /// </summary>
        public ResultCommand SendSms(string userName, string password, string from, string to, string text)
        {
            try
            {
                var result = service.SendSms(userName, password, from, to, text);
                return CreateResponse(result);

            }
            catch (Exception e)
            {

                return new ResultCommand()
                {
                    IsSuccess = false,
                    Message = "Exception !!!" + e
                };
            }
        }

        private ResultCommand CreateResponse(Result result)
        {
            // A RetStatus of 1 is the only success case, and the gateway's Value is passed through
            // as the message.
            if (result.RetStatus == 1)
            {
                return new ResultCommand
                {
                    IsSuccess = true,
                    Message = result.Value
                };
            }
            var message = string.Empty;
            // In the failure case, Value codes "0" to "7" map to fixed texts. The result is marked
            // unsuccessful whatever the code.
            switch (result.Value)
            {
                case "0":
                    message = "نام کاربری یا رمز عبور اشتباه می باشد.";
                    break;
                case "1":
                    message = "درخواست با موفقیت انجام شد.";
                    break;
                case "2":
                    message = "اعتبار کافی نمی باشد.";
                    break;
                case "3":
                    message = "محدودیت در ارسال روزانه";
                    break;
                case "4":
                    message = "محدودیت در حجم ارسال";
                    break;
                case "5":
                    message = "شماره فرستنده معتبر نمی باشد.";
                    break;
                case "6":
                    message = "سامانه در حال بروزرسانی می باشد.";
                    break;
                case "7":
                    message = "متن حاوی کلمه فیلتر شده می باشد.";
                    break;
                default:
                    // For an unrecognised code, the gateway's own status text is reported.
                    message = result.StrRetStatus;
                    break;

            }

            return new ResultCommand
            {
                IsSuccess = false,
                Message = message
            };

        }
    }
    /// <summary>
    /// Gateway response shape: a numeric status, an id, warning text and an array of long NikIds.
    /// </summary>
    public class PoyaNazmSmsResponseDto
    {
        public int Status { get; set; }
        public string Id { get; set; }
        public string WarningMessage { get; set; }
        public long[] NikIds { get; set; }
    }

}
