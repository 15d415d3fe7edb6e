// Stand-in for the six SMS providers' web services, which can't be reached from here. It listens
// on 127.0.0.1 as an HTTP proxy (callers reach it through http_proxy and https_proxy): a plain
// request comes with its absolute URL; for https it answers CONNECT, then speaks TLS with a
// certificate that it makes for the host, signed by a CA that it writes to the file named by
// --ca. Each reply is worked out from the request, in the shape in which the calling class reads
// it; each accepted message is written to the output.
// Usage: dotnet SmsGateway.dll [--port 8888] [--ca SmsGatewayCA.crt]
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Text.Json;
using System.Text.Json.Nodes;
using System.Web;

// Acts as an HTTP proxy on the loopback address and answers for the six SMS services itself. For
// https it issues each host a certificate from its own CA. It reads one request per connection and
// builds the reply from that request. Each accepted message is printed rather than delivered.
var port = 8888;
var caFile = "SmsGatewayCA.crt";
for (var i = 0; i < args.Length; i++)
{
    if (args[i] == "--port") port = int.Parse(args[++i]);
    else if (args[i] == "--ca") caFile = args[++i];
}
var caKey = RSA.Create(2048);
var caRequest = new CertificateRequest("CN=SmsGateway stand-in CA", caKey, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
caRequest.CertificateExtensions.Add(new X509BasicConstraintsExtension(true, false, 0, true));
caRequest.CertificateExtensions.Add(new X509KeyUsageExtension(X509KeyUsageFlags.KeyCertSign | X509KeyUsageFlags.CrlSign, true));
var ca = caRequest.CreateSelfSigned(DateTimeOffset.UtcNow.AddDays(-1), DateTimeOffset.UtcNow.AddYears(1));
File.WriteAllText(caFile, ca.ExportCertificatePem() + "\n");
var hostCertificates = new Dictionary<string, X509Certificate2>();
var nextId = 1000;

var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"SMS gateway stand-in listening on 127.0.0.1:{port}, CA written to {caFile}");
while (true)
{
    var client = listener.AcceptTcpClient();
    new Thread(() => Serve(client)) { IsBackground = true }.Start();
}

void Serve(TcpClient client)
{
    using (client)
    {
        try
        {
            Stream stream = client.GetStream();
            var (requestLine, headers, body) = ReadRequest(stream);
            var parts = requestLine.Split(' ');
            if (parts[0] == "CONNECT")
            {
                var host = parts[1].Split(':')[0];
                Write(stream, "HTTP/1.1 200 Connection established\r\n\r\n");
                var tls = new SslStream(stream);
                tls.AuthenticateAsServer(CertificateFor(host), false, false);
                stream = tls;
                (requestLine, headers, body) = ReadRequest(stream);
                parts = requestLine.Split(' ');
                parts[1] = "https://" + host + parts[1];
            }
            var (status, contentType, reply) = Answer(parts[0], new Uri(parts[1]), headers, body);
            var bytes = Encoding.UTF8.GetBytes(reply);
            Write(stream, $"HTTP/1.1 {status} {(status == 200 ? "OK" : "Error")}\r\nContent-Type: {contentType}; charset=utf-8\r\nContent-Length: {bytes.Length}\r\nConnection: close\r\n\r\n");
            stream.Write(bytes);
            stream.Flush();
        }
        catch (Exception e) when (e is IOException || e is System.Security.Authentication.AuthenticationException)
        {
            Console.Error.WriteLine("Connection ended: " + e.Message);
        }
    }
}

(string, Dictionary<string, string>, string) ReadRequest(Stream stream)
{
    var head = new StringBuilder();
    while (!head.ToString().EndsWith("\r\n\r\n"))
    {
        var b = stream.ReadByte();
        if (b < 0) throw new IOException("connection closed");
        head.Append((char)b);
    }
    var lines = head.ToString().Split("\r\n", StringSplitOptions.RemoveEmptyEntries);
    var headers = lines.Skip(1).Select(l => l.Split(':', 2))
        .ToDictionary(h => h[0].Trim().ToLowerInvariant(), h => h[1].Trim());
    var body = new byte[headers.TryGetValue("content-length", out var length) ? int.Parse(length) : 0];
    for (var read = 0; read < body.Length;)
    {
        var n = stream.Read(body, read, body.Length - read);
        if (n == 0) throw new IOException("connection closed");
        read += n;
    }
    return (lines[0], headers, Encoding.UTF8.GetString(body));
}

void Write(Stream stream, string text)
{
    stream.Write(Encoding.ASCII.GetBytes(text));
}

X509Certificate2 CertificateFor(string host)
{
    lock (hostCertificates)
    {
        if (!hostCertificates.TryGetValue(host, out var certificate))
        {
            var key = RSA.Create(2048);
            var request = new CertificateRequest("CN=" + host, key, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
            var names = new SubjectAlternativeNameBuilder();
            names.AddDnsName(host);
            request.CertificateExtensions.Add(names.Build());
            request.CertificateExtensions.Add(new X509BasicConstraintsExtension(false, false, 0, false));
            request.CertificateExtensions.Add(new X509EnhancedKeyUsageExtension(new OidCollection { new Oid("1.3.6.1.5.5.7.3.1") }, false));
            var serial = BitConverter.GetBytes(DateTime.UtcNow.Ticks);
            using var signed = request.Create(ca, DateTimeOffset.UtcNow.AddDays(-1), DateTimeOffset.UtcNow.AddMonths(6), serial);
            certificate = X509CertificateLoader.LoadPkcs12(signed.CopyWithPrivateKey(key).Export(X509ContentType.Pkcs12), null);
            hostCertificates[host] = certificate;
        }
        return certificate;
    }
}

string Accept(string provider, string recipient, string text)
{
    // Ids come from one counter shared by every provider, starting at 1001 on each run, and no
    // message leaves this process; the real services deliver the text and keep their own ids.
    var id = Interlocked.Increment(ref nextId).ToString();
    Console.WriteLine($"{provider}: sent to {recipient}, id {id}: {text}");
    return id;
}

(int, string, string) Answer(string method, Uri url, Dictionary<string, string> headers, string body)
{
    var query = HttpUtility.ParseQueryString(url.Query);
    var given = (string name) => !string.IsNullOrEmpty(query[name]);
    var json = "application/json";
    switch (url.Host)
    {
        case "api.kavenegar.com" when url.AbsolutePath.EndsWith("/sms/send.json"):
        {
            var key = url.AbsolutePath.Split('/')[2];
            // Any non-empty API key is accepted here, while the real service checks the key
            // against an account and refuses unknown ones.
            var ok = key.Length > 0 && given("receptor") && given("message");
            var reason = key.Length == 0 ? "API key is missing" : !given("receptor") ? "receptor is missing" : "message is missing";
            var entry = new JsonObject
            {
                ["messageid"] = ok ? int.Parse(Accept("KavehNegar", query["receptor"], query["message"])) : 0,
                ["status"] = ok ? 1 : 6, ["statustext"] = ok ? "در صف ارسال" : reason,
                ["receptor"] = query["receptor"], ["sender"] = query["sender"], ["message"] = query["message"],
                ["date"] = DateTimeOffset.UtcNow.ToUnixTimeSeconds(), ["cost"] = ok ? 120 : 0
            };
            var result = new JsonObject { ["status"] = ok ? 200 : 411, ["message"] = ok ? "تایید شد" : reason };
            return (200, json, new JsonObject { ["result"] = result, ["entries"] = ok ? new JsonArray(entry) : null }.ToJsonString());
        }
        case "sms.fentedor-mehr.com" when url.AbsolutePath == "/api/sms/SendJson":
        {
            var ok = given("signature") && given("mobiles") && given("from");
            var item = new JsonObject
            {
                ["Mobile"] = query["mobiles"], ["Status"] = ok ? 0 : 1,
                ["Message"] = ok ? "ارسال شد" : !given("signature") ? "signature is missing" : !given("mobiles") ? "mobiles is missing" : "from is missing",
                ["Code"] = ok ? Accept("FentedorMehr", query["mobiles"], query["message"]) : "-1"
            };
            return (200, json, new JsonArray(item).ToJsonString());
        }
        case "niksms.com" when url.AbsolutePath == "/fa/publicapi/ptpSms":
        {
            // Only the presence of the credentials and numbers is checked, not whether they are
            // valid, as the real service would.
            var ok = given("username") && given("password") && given("senderNumber") && given("numbers");
            var reply = ok
                ? new JsonObject { ["Status"] = 1, ["Id"] = Accept("NikSms", query["numbers"], query["message"]) }
                : new JsonObject { ["Status"] = 2, ["WarningMessage"] = !given("username") || !given("password") ? "username or password is missing" : !given("senderNumber") ? "senderNumber is missing" : "numbers is missing" };
            return (200, json, reply.ToJsonString());
        }
        case "rest.ippanel.com" when method == "POST" && url.AbsolutePath == "/v1/messages":
        {
            var request = JsonNode.Parse(body);
            var key = headers.TryGetValue("authorization", out var authorization) && authorization.StartsWith("AccessKey ") ? authorization.Substring(10).Trim() : "";
            var recipient = request?["Recipients"]?.AsArray().Select(r => r?.GetValue<string>()).FirstOrDefault(r => !string.IsNullOrEmpty(r));
            var originator = request?["Originator"]?.GetValue<string>();
            // Only the presence of an AccessKey header is checked; the real service also rejects
            // keys that belong to no account.
            if (key.Length == 0) return (401, json, new JsonObject { ["Status"] = "error", ["Code"] = 401, ["Message"] = "AccessKey is missing" }.ToJsonString());
            if (string.IsNullOrEmpty(originator) || recipient == null)
            {
                return (422, json, new JsonObject { ["Status"] = "error", ["Code"] = 422, ["Message"] = recipient == null ? "recipients are missing" : "originator is missing" }.ToJsonString());
            }
            var id = int.Parse(Accept("Esfahan", recipient, request["Message"]?.GetValue<string>()));
            return (200, json, new JsonObject { ["Status"] = "OK", ["Code"] = 200, ["Message"] = "Ok", ["Data"] = new JsonObject { ["bulk_id"] = id } }.ToJsonString());
        }
        case "login.parsgreen.com" when url.AbsolutePath == "/UrlService/sendSMS.ashx":
        {
            var ok = given("signature") && given("from") && given("mobiles");
            var mobiles = (query["mobiles"] ?? "").Split(',');
            return (200, "text/plain", string.Join("|", mobiles.Select(m =>
                ok && m.Length > 0 ? $"{m};0;{Accept("ParsGreen", m, query["message"])}" : $"{m};1;{(given("signature") ? 2 : 1)}")));
        }
        default:
            return (404, "text/plain", "No such service at " + url);
    }
}
