/*
 * Fixtures that start helper programs from the stubs folder with dotnet, each on a free loopback
 * port and in its own temp working folder, with their stdout captured. A constructor blocks until
 * its program prints a "listening" line. SqlServerStandIn serves the schema behind a SQL Server
 * connection string and runs SQL through Run. StandIns starts both programs, makes Mono trust the
 * gateway's CA and routes this process's HTTP traffic through the gateway.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;

namespace BackEnd.Tests
{
    /// <summary>Starts a stand-in program of stubs/ (built with the solution) and stops it.</summary>
    public abstract class StandIn : IDisposable
    {
        private readonly Process _process;
        /// <summary>
        /// The port is picked before the process starts and passed to it as --port.
        /// </summary>
        public readonly int Port = FreePort();
        public readonly string Folder = TestFolder.New();
        /// <summary>
        /// A background thread appends to this list, so every reader must lock it.
        /// </summary>
        public readonly System.Collections.Generic.List<string> Output = new System.Collections.Generic.List<string>();

        protected StandIn(string name, string arguments)
        {
            // The expected build output is the Debug build for net10.0 under stubs/<name>.
            var dll = Path.Combine(RepositoryRoot(), "stubs", name, "bin", "Debug", "net10.0", name + ".dll");
            _process = Process.Start(new ProcessStartInfo("dotnet", $"\"{dll}\" --port {Port} {arguments}")
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
                WorkingDirectory = Folder
            });
            new System.Threading.Thread(() =>
            {
                // Reads until ReadLine returns null, which happens when the process closes its
                // output.
                for (var line = _process.StandardOutput.ReadLine(); line != null; line = _process.StandardOutput.ReadLine())
                {
                    lock (Output) Output.Add(line);
                }
            }) { IsBackground = true }.Start();
            // Waits up to 30 s for a line containing "listening", otherwise throws with everything
            // captured so far.
            if (!TestFolder.WaitFor(() => { lock (Output) return Output.Exists(l => l.Contains("listening")); }, 30000))
            {
                throw new InvalidOperationException(name + " did not start: " + string.Join("\n", Output));
            }
        }

        public static string RepositoryRoot()
        {
            var dir = AppDomain.CurrentDomain.BaseDirectory;
            while (!File.Exists(Path.Combine(dir, "BackEnd.slnx"))) dir = Path.GetDirectoryName(dir.TrimEnd('/'));
            return dir;
        }

        private static int FreePort()
        {
            // Port 0 lets the OS pick a free port. The listener is then stopped so the child
            // process can bind to that port.
            var listener = new TcpListener(IPAddress.Loopback, 0);
            listener.Start();
            var port = ((IPEndPoint)listener.LocalEndpoint).Port;
            listener.Stop();
            return port;
        }

        public void Dispose()
        {
            // Kills the process only if it is still running.
            if (!_process.HasExited) _process.Kill();
        }
    }

    public class SqlServerStandIn : StandIn
    {
        /// <summary>
        /// Passes a SQLite file name, relative to the working folder, and the path of the schema
        /// script.
        /// </summary>
        public SqlServerStandIn() : base("SqlServer", "--db test.sqlite \"" +
            Path.Combine(RepositoryRoot(), "001_DorleNix", "src", "SmsSchema.sql") + "\"")
        {
        }

        /// <summary>
        /// Has the same shape DbConnectionService builds from a Config.xml with a port, so the
        /// tests and the service reach the same endpoint.
        /// </summary>
        public string ConnectionString => $"Data Source=127.0.0.1,{Port};Initial Catalog=Sms;Uid=sa;Password=pw";

        public void Run(string sql)
        {
            using (var connection = new System.Data.SqlClient.SqlConnection(ConnectionString))
            using (var command = new System.Data.SqlClient.SqlCommand(sql, connection))
            {
                connection.Open();
                command.ExecuteNonQuery();
            }
        }
    }
}

namespace BackEnd.Tests
{
    /// <summary>
    /// Both stand-ins, with this process's HttpClient sent through the gateway and Mono trusting
    /// its CA in a scratch store (XDG_CONFIG_HOME), as start.sh sets them up for the service.
    /// </summary>
    public class StandIns : IDisposable
    {
        public readonly SqlServerStandIn Sql = new SqlServerStandIn();
        public readonly GatewayStandIn Gateway = new GatewayStandIn();

        public StandIns()
        {
            // cert-sync --user adds the gateway's ca.crt to a user store under XDG_CONFIG_HOME.
            // The variable is set first so cert-sync and this process use that folder.
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Gateway.Folder, "config"));
            var sync = Process.Start(new ProcessStartInfo("cert-sync", "--quiet --user \"" + Path.Combine(Gateway.Folder, "ca.crt") + "\"") { UseShellExecute = false });
            sync.WaitForExit();
            // Set after both processes have started, so only later HTTP clients are routed through
            // the gateway's port.
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" + Gateway.Port);
            Environment.SetEnvironmentVariable("https_proxy", "http://127.0.0.1:" + Gateway.Port);
        }

        public void Dispose()
        {
            Sql.Dispose();
            Gateway.Dispose();
        }
    }

    public class GatewayStandIn : StandIn
    {
        /// <summary>
        /// The relative "--ca ca.crt" resolves inside Gateway.Folder, the working folder, which is
        /// where StandIns reads ca.crt from.
        /// </summary>
        public GatewayStandIn() : base("SmsGateway", "--ca ca.crt")
        {
        }
    }
}
