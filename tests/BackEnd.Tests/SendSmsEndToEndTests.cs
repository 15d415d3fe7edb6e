/*
 * Runs a full SmsService.SendSms pass against both processes from StandIns, once for each panel
 * code. Each case points Config.xml at the SQL endpoint, seeds one config row and two pending
 * rows, then reads SmsLog back. The row with mobile 0912 must be marked sent with an id, and the
 * row with an empty mobile must stay pending and hold the provider's refusal.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using BusinessLayer.Services;
using Xunit;

namespace BackEnd.Tests
{
    public class SendSmsEndToEndTests : IClassFixture<StandIns>
    {
        private readonly StandIns _standIns;

        public SendSmsEndToEndTests(StandIns standIns)
        {
            _standIns = standIns;
        }

        /// <summary>
        /// The parameters are the panel code stored in SmsConfig, the provider name the gateway
        /// prints (null for panel 5, which is checked only by its id), and the refused row's
        /// expected ResultId and message prefix. An empty prefix matches any message.
        /// </summary>
        [Theory]
        [InlineData("1", "KavehNegar", "411", "receptor is missing")]
        [InlineData("2", "FentedorMehr", "1", "mobiles is missing")]
        [InlineData("3", "NikSms", "", "")]
        [InlineData("4", "Esfahan", "", "recipients are missing")]
        [InlineData("5", null, "", "Recipient is empty")]
        [InlineData("6", "ParsGreen", "", "Url->http://login.parsgreen.com/")]
        public async Task EachPanelSendsTheAcceptedRowAndKeepsTheRefusedOne(string panelCo, string provider, string refusedId, string refusedMessage)
        {
            var dir = TestFolder.New();
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "appsettings.json"), Path.Combine(dir, "appsettings.json"));
            foreach (var folder in new[] { dir, AppDomain.CurrentDomain.BaseDirectory })
            {
                // The same Config.xml goes into both the service folder and the base directory, so
                // either location leads to the fixture's port.
                BusinessLayerTests.WriteConfigXml(folder, "127.0.0.1", _standIns.Sql.Port.ToString());
            }
            _standIns.Sql.Run("DELETE FROM SmsConfig; DELETE FROM SmsLog; " +
                              $"INSERT INTO SmsConfig VALUES ('user', 'pass', 'KEY', '3000', '1', '{panelCo}'); " +
                              $"INSERT INTO SmsLog (Mobile, Message, Status) VALUES ('0912', 'salam {panelCo}', '0'), ('', 'none', '0')");

            await new SmsService(dir).SendSms();

            var rows = ReadRows();
            // On failure the assertion message shows the service log, which explains why rows are
            // missing.
            Assert.True(rows.Count == 2, BusinessLayerTests.ReadLog(dir));
            Assert.Equal("1", rows[0][0]);
            if (provider == null)
            {
                Assert.True(int.Parse(rows[0][1]) > 0);
            }
            else
            {
                // Output is filled by a reader thread, so it is locked while being searched.
                lock (_standIns.Gateway.Output)
                {
                    // The gateway's echo line carries the id the service stored, which ties
                    // ResultId to the gateway's reply.
                    Assert.Contains($"{provider}: sent to 0912, id {rows[0][1]}: salam {panelCo}", _standIns.Gateway.Output);
                }
            }
            Assert.Equal(new[] { "0", refusedId }, rows[1].Take(2));
            Assert.StartsWith(refusedMessage, rows[1][2]);
            // The stored refusal text must not contain the API key.
            Assert.DoesNotContain("KEY", rows[1][2]);
        }

        /// <summary>
        /// Reads every row ordered by Id, so index 0 is the 0912 row inserted first. GetString
        /// needs all three columns to be non-null.
        /// </summary>
        private List<string[]> ReadRows()
        {
            var rows = new List<string[]>();
            using (var connection = new System.Data.SqlClient.SqlConnection(_standIns.Sql.ConnectionString))
            using (var command = new System.Data.SqlClient.SqlCommand("SELECT Status, ResultId, ResultMessage FROM SmsLog ORDER BY Id", connection))
            {
                connection.Open();
                using (var reader = command.ExecuteReader())
                {
                    while (reader.Read()) rows.Add(new[] { reader.GetString(0), reader.GetString(1), reader.GetString(2) });
                }
            }
            return rows;
        }
    }
}
