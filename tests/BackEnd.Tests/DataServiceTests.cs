/*
 * Tests DataService against the SQL endpoint of SqlServerStandIn, started once for the class
 * through IClassFixture. Every test builds its DataService with Connect. Connect points Config.xml
 * at the fixture's port, loads appsettings.json and lets the test edit the settings first, so
 * table names and ordering come from the settings. The fixture's data lives for the whole class,
 * so each test clears and seeds its tables with Run before reading.
 */
using System;
using System.Linq;
using System.Threading.Tasks;
using BusinessLayer.DataBaseConnection;
using BusinessLayer.Models;
using BusinessLayer.Services;
using Newtonsoft.Json;
using Xunit;

namespace BackEnd.Tests
{
    public class DataServiceTests : IClassFixture<SqlServerStandIn>
    {
        private readonly SqlServerStandIn _server;

        public DataServiceTests(SqlServerStandIn server)
        {
            _server = server;
        }

        private DataService Connect(Action<AppSettings> change = null)
        {
            // Config.xml is rewritten on every call because other tests, including the one below,
            // point it at other servers.
            BusinessLayerTests.WriteConfigXml(AppDomain.CurrentDomain.BaseDirectory, "127.0.0.1", _server.Port.ToString());
            var settings = JsonConvert.DeserializeObject<AppSettings>(System.IO.File.ReadAllText(
                System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "appsettings.json")));
            // The edit runs after deserialising and before DataService is built, so DataService
            // only ever sees the changed settings.
            change?.Invoke(settings);
            return new DataService(new DbConnectionService(), settings);
        }

        [Fact]
        public async Task GetConfigReturnsTheRowInItsOrder()
        {
            // The rows are inserted with 'b' first. With OrderBy "UserName", GetConfig must return
            // 'a', which shows it takes the top row of the ordered result.
            _server.Run("DELETE FROM SmsConfig; INSERT INTO SmsConfig VALUES ('b', 'pw', 'K2', '3002', '1', '2'), ('a', 'pw', 'K1', '3001', '1', '1')");
            var config = await Connect(s => s.Tables.ConfigTableModel.OrderBy = "UserName").GetConfig();
            Assert.True(config.IsSuccess, config.Message);
            Assert.Equal(("a", "pw", "K1", "3001", "1", "1"),
                (config.Data.UserName, config.Data.Password, config.Data.ApiKey, config.Data.Number, config.Data.SendFlag, config.Data.PanelCo));
        }

        [Fact]
        public async Task PendingRowsAreReadAndWrittenBack()
        {
            // Status '0' marks a pending row, so the '1' row must be skipped, leaving "one" and
            // "three" in insertion order.
            _server.Run("DELETE FROM SmsLog; INSERT INTO SmsLog (Mobile, Message, Status) VALUES ('0912', 'one', '0'), ('0913', 'two', '1'), ('0914', 'three', '0')");
            var data = Connect();
            var pending = await data.GetSmsLogs();
            Assert.True(pending.IsSuccess, pending.Message);
            Assert.Equal(new[] { "one", "three" }, pending.Data.Select(r => r.Message));

            var row = pending.Data[0];
            row.Status = "1";
            row.ResultId = "77";
            row.ResultMessage = "sent";
            var update = await data.UpdateSmsLog(row);
            Assert.True(update.IsSuccess, update.Message);
            // The update is keyed by Id and reports the affected row count, here 1.
            Assert.Equal(1, update.Data);

            var after = await data.GetSmsLogs();
            Assert.Equal(new[] { "three" }, after.Data.Select(r => r.Message));
            // This checks through SQL that the update also stamped SendDate with today's
            // yyyy/MM/dd date, and resets Status in the same statement. If any column differed,
            // nothing would change and the count below would stay 1, not 2.
            _server.Run($"UPDATE SmsLog SET Status = '0' WHERE Id = {row.Id} AND ResultId = '77' AND ResultMessage = 'sent' AND SendDate LIKE '{DateTime.Now:yyyy/MM/dd} %'");
            Assert.Equal(2, (await data.GetSmsLogs()).Data.Count);
        }

        [Fact]
        public async Task FailuresComeBackAsResults()
        {
            // Failures come back in the result's Message instead of being thrown. The
            // unknown-table text is the one the server behind the fixture passes through.
            var missingTable = await Connect(s => s.Tables.LogTable.TableName = "NoSuchTable").GetSmsLogs();
            Assert.False(missingTable.IsSuccess);
            Assert.Contains("no such table: NoSuchTable", missingTable.Message);

            // Nothing listens on port 1, so the connection attempt fails.
            BusinessLayerTests.WriteConfigXml(AppDomain.CurrentDomain.BaseDirectory, "127.0.0.1", "1");
            var noServer = await new DataService(new DbConnectionService(), new AppSettings
            {
                Tables = new TableProperties { ConfigTableModel = new ConfigTableModel { TableName = "SmsConfig" } }
            }).GetConfig();
            Assert.False(noServer.IsSuccess);
            Assert.Contains("SqlException", noServer.Message);
        }
    }
}
