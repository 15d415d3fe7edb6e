/*
 * Runs the built DorleNix.exe under mono-service in an empty temp folder and checks the log. The
 * log must show start, the first timer tick, and stop after SIGTERM. The file also holds the
 * TestFolder helpers and the assembly attribute that makes all test classes run one at a time.
 * Serial runs are needed because tests share Config.xml in the base directory and set environment
 * variables for the whole process.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace BackEnd.Tests
{
    public class ServiceHostTests
    {
        [Fact]
        public void ServiceUnderMonoServiceLogsStartTickAndStop()
        {
            var dir = TestFolder.New();
            // Only the .dll files and the exe are copied, so there is no appsettings.json. The log
            // line about the missing settings then signals that the timer has run.
            foreach (var file in Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
                         .Where(f => f.EndsWith(".dll") || f.EndsWith("DorleNix.exe")))
            {
                File.Copy(file, Path.Combine(dir, Path.GetFileName(file)));
            }
            var start = new ProcessStartInfo("mono-service", $"--no-daemon -l:{dir}/service.lock -d:{dir} DorleNix.exe")
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
                RedirectStandardError = true
            };
            // MONO_IOMAP=all makes Mono tolerate Windows-style path casing and separators.
            start.EnvironmentVariables["MONO_IOMAP"] = "all";
            var service = Process.Start(start);
            Func<string> log = () => BusinessLayerTests.ReadLog(dir);
            try
            {
                Assert.True(TestFolder.WaitFor(() => log().Contains("AppSettings.json File Not Exist"), 25000), log());
            }
            finally
            {
                // SIGTERM lets mono-service run the stop handler that logs the stop line. It sits
                // in finally so the process is ended even when the wait fails.
                Process.Start("kill", "-TERM " + service.Id).WaitForExit();
                service.WaitForExit(10000);
            }
            var lines = log().Split('\n');
            Assert.StartsWith("Service is started at ", lines[0]);
            Assert.StartsWith("TimerStart : ", lines[1]);
            // The last non-empty line is used because splitting on '\n' can leave trailing empty
            // entries.
            Assert.StartsWith("Service is stopped at ", lines.Last(l => l.Length > 0));
        }
    }

    internal static class TestFolder
    {
        public static string New()
        {
            // A GUID name gives each call a new, empty folder under the temp path.
            var dir = Path.Combine(Path.GetTempPath(), "backend-tests-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            return dir;
        }

        /// <summary>
        /// Checks the condition at least once, then every 200 ms. Returns false once the elapsed
        /// time passes the limit with the condition still false.
        /// </summary>
        public static bool WaitFor(Func<bool> condition, int milliseconds)
        {
            var watch = Stopwatch.StartNew();
            while (!condition())
            {
                if (watch.ElapsedMilliseconds > milliseconds) return false;
                Thread.Sleep(200);
            }
            return true;
        }
    }
}
