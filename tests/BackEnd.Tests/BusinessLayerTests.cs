/*
 * Tests of the business layer that need no database. They cover building the connection string
 * from a Config.xml written into the base directory, and the early exits of SmsService.SendSms
 * when a settings file is missing. They also check the URLs and reply parsing of the provider
 * classes, and one PoyaNazm send. WriteConfigXml and ReadLog are shared helpers that the other
 * test classes also call. Because several tests overwrite the same Config.xml in the base
 * directory, the assembly attribute in ServiceHostTests turns off parallel test runs.
 */
using System;
using System.IO;
using System.Linq;
using BusinessLayer.DataBaseConnection;
using BusinessLayer.Models;
using BusinessLayer.Services;
using BusinessLayer.Services.SmsApi;
using Xunit;

namespace BackEnd.Tests
{
    public class BusinessLayerTests
    {
        /// <summary>
        /// Password holds an '&amp;', and Row's mobile holds a space and its message an '&amp;'.
        /// The URL assertions can therefore show escaping: a space becomes %20 and '&amp;' becomes
        /// %26.
        /// </summary>
        private static readonly ConfigModel Config = new ConfigModel
        {
            UserName = "user", Password = "pa&ss", ApiKey = "KEY1", Number = "3000", PanelCo = "1"
        };

        private static readonly SmsLogModel Row = new SmsLogModel { Id = "7", Mobile = "0912 345", Message = "salam & bye" };

        /// <summary>
        /// Overwrites Config.xml in the folder with a single site. The catalog is always Sms and
        /// the credentials are always sa/pw, so only the server and port vary. An empty port
        /// exercises the branch with no port.
        /// </summary>
        internal static void WriteConfigXml(string folder, string dataSource, string port)
        {
            File.WriteAllText(Path.Combine(folder, "Config.xml"),
                "<ConfigurationData><Sites><Site><DatabaseName>Sms</DatabaseName><DataSource>" + dataSource +
                "</DataSource><PortNumber>" + port + "</PortNumber><DBUserName>sa</DBUserName><DBPassword>pw</DBPassword></Site></Sites></ConfigurationData>");
        }

        [Fact]
        public void DbConnectionServiceBuildsConnectionStringWithAndWithoutPort()
        {
            WriteConfigXml(AppDomain.CurrentDomain.BaseDirectory, "db.local", "1500");
            // Worked case: DataSource "db.local" and port "1500" give "db.local,1500". With an
            // empty port, both the comma and the port are dropped.
            Assert.Equal("Data Source=db.local,1500;Initial Catalog=Sms;Uid=sa;Password=pw", new DbConnectionService().ConnectionString);

            WriteConfigXml(AppDomain.CurrentDomain.BaseDirectory, "db.local", "");
            Assert.Equal("Data Source=db.local;Initial Catalog=Sms;Uid=sa;Password=pw", new DbConnectionService().ConnectionString);
        }

        [Fact]
        public async System.Threading.Tasks.Task SendSmsStopsWhereASettingsFileIsMissing()
        {
            // A new folder holds neither appsettings.json nor Config.xml, so the first run must
            // stop at the settings check and log under dir/Logs.
            var dir = TestFolder.New();
            await new SmsService(dir).SendSms();
            Assert.Contains("AppSettings.json File Not Exist", ReadLog(dir));

            // Once appsettings.json is copied in, the second run gets past the first check and
            // stops at the missing Config.xml. This pins the order of the two checks.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "appsettings.json"), Path.Combine(dir, "appsettings.json"));
            await new SmsService(dir).SendSms();
            Assert.Contains("Connection Config File Not Exist", ReadLog(dir));
        }

        internal static string ReadLog(string dir)
        {
            var logs = Path.Combine(dir, "Logs");
            // Joins every log file under dir/Logs with newlines. When there is no Logs folder it
            // returns "", so a Contains assertion fails instead of throwing.
            return Directory.Exists(logs) ? string.Join("\n", Directory.GetFiles(logs).Select(File.ReadAllText)) : "";
        }

        [Fact]
        public void ProviderClassesBuildTheirUrls()
        {
            Assert.Equal("https://api.kavenegar.com/v1/KEY1/sms/send.json?receptor=0912%20345&sender=3000&message=salam%20%26%20bye",
                new KavehNegarClass(Config, Row).Url);
            Assert.Equal("http://sms.fentedor-mehr.com/api/sms/SendJson?signature=KEY1&mobiles=0912%20345&from=3000&message=salam%20%26%20bye",
                new FentedorMehrClass(Config, Row).Url);
            Assert.Equal("https://niksms.com/fa/publicapi/ptpSms?username=user&password=pa%26ss&senderNumber=3000&numbers=0912%20345&sendType=1&message=salam%20%26%20bye",
                new NikSmsClass(Config, Row).Url);
            // The five-string NikSmsClass constructor must yield exactly the same URL as the
            // constructor that takes the models.
            Assert.Equal(new NikSmsClass(Config, Row).Url, new NikSmsClass("user", "pa&ss", "3000", "0912 345", "salam & bye").Url);
            Assert.Equal("http://login.parsgreen.com/UrlService/sendSMS.ashx?signature=KEY1&mobiles=0912%20345&from=3000&message=salam%20%26%20bye",
                new ParsGreenSmsClass(Config, Row).Url);
            // With default models, every query value renders empty rather than throwing.
            Assert.Equal("http://login.parsgreen.com/UrlService/sendSMS.ashx?signature=&mobiles=&from=&message=",
                new ParsGreenSmsClass(new ConfigModel(), new SmsLogModel()).Url);
        }

        [Fact]
        public void ParsGreenReadsItsReply()
        {
            var parsGreen = new ParsGreenSmsClass(Config, Row);
            // Records are split on '|' and their fields on ';' as mobile;status;code. The trailing
            // '|' yields no third item. Status 0 and 1 get their own texts, 2 another, and any
            // other code (here 9) a fallback.
            var items = parsGreen.ConvertResponse("0912;0;501|0913;1;502|");
            Assert.Equal(2, items.Count);
            Assert.Equal(("0912", 0, "501", "موفق"), (items[0].Mobile, items[0].Status, items[0].Code, items[0].Message));
            Assert.Equal(("0913", 1, "502", "ناموفق"), (items[1].Mobile, items[1].Status, items[1].Code, items[1].Message));
            Assert.Equal("خطا", parsGreen.GetMessage(2));
            Assert.Equal("نا مشخص", parsGreen.GetMessage(9));
        }

        [Fact]
        public void PoyaNazmSendsThroughThePanel()
        {
            var accepted = new PoyaNazmSmsClass(Config, Row).SendSms();
            Assert.True(accepted.IsSuccess);
            // An accepted send puts a positive integer id in Message.
            Assert.True(int.Parse(accepted.Message) > 0);

            // The parameterless constructor takes the values per call. An empty sender and an
            // empty user name are each refused with their own message and IsSuccess false.
            var noSender = new PoyaNazmSmsClass().SendSms("user", "pw", "", "0912", "text");
            Assert.False(noSender.IsSuccess);
            Assert.Equal("شماره فرستنده معتبر نمی باشد.", noSender.Message);
            Assert.Equal("نام کاربری یا رمز عبور اشتباه می باشد.", new PoyaNazmSmsClass().SendSms("", "pw", "1", "2", "t").Message);
        }
    }
}
