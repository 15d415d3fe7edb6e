// Stand-in for SQL Server, which can't be had on these machines: a small TDS server ([MS-TDS])
// on 127.0.0.1 that hands each statement on to SQLite (Microsoft.Data.Sqlite) and sends back the
// real rows and counts. It answers only what the project's SqlClient callers send: PRELOGIN
// without encryption, LOGIN7, SQL batches and sp_executesql calls.
// Usage: dotnet SqlServer.dll [--port 1433] [--db file.sqlite] [script.sql ...]
using System.Globalization;
using System.Net;
using System.Net.Sockets;
using System.Numerics;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

// Serves the TDS protocol on the loopback address and hands each statement to SQLite, so it
// behaves like SQL Server only as far as SQLite and a few text rewrites allow. Any scripts named
// on the command line run first, on one shared connection. After that, each client connection gets
// its own session and its own SQLite connection to the same file.
var port = 1433;
var database = "SqlServer.sqlite";
var scripts = new List<string>();
for (var i = 0; i < args.Length; i++)
{
    if (args[i] == "--port") port = int.Parse(args[++i]);
    else if (args[i] == "--db") database = args[++i];
    else scripts.Add(args[i]);
}
var connectionString = new SqliteConnectionStringBuilder { DataSource = database, DefaultTimeout = 30 }.ToString();
using (var connection = new SqliteConnection(connectionString))
{
    connection.Open();
    foreach (var script in scripts)
    {
        var session = new TdsSession(connection);
        session.Execute(File.ReadAllText(script), new Dictionary<string, object>(), false);
        foreach (var error in session.Errors) Console.WriteLine($"{script}: {error}");
    }
}
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}, SQLite file {database}");
while (true)
{
    var client = listener.AcceptTcpClient();
    new Thread(() => TdsSession.Serve(client, connectionString)) { IsBackground = true }.Start();
}

class TdsSession
{
    const int PacketSize = 4096;
    static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
    static readonly Encoding Latin1 = Encoding.Latin1;

    readonly SqliteConnection _connection;
    readonly MemoryStream _out = new MemoryStream();
    public readonly List<string> Errors = new List<string>();

    public TdsSession(SqliteConnection connection)
    {
        _connection = connection;
    }

    public static void Serve(TcpClient client, string connectionString)
    {
        using (client)
        using (var connection = new SqliteConnection(connectionString))
        {
            connection.Open();
            var stream = client.GetStream();
            var session = new TdsSession(connection);
            try
            {
                while (ReadMessage(stream, out var type, out var message))
                {
                    session._out.SetLength(0);
                    session.Errors.Clear();
                    session.Handle(type, message);
                    SendMessage(stream, session._out.ToArray());
                }
            }
            catch (IOException)
            {
            }
        }
    }

    static bool ReadMessage(Stream stream, out byte type, out byte[] message)
    {
        var body = new MemoryStream();
        type = 0;
        while (true)
        {
            var header = new byte[8];
            if (!ReadExactly(stream, header))
            {
                message = null;
                return false;
            }
            type = header[0];
            var data = new byte[((header[2] << 8) | header[3]) - 8];
            if (!ReadExactly(stream, data))
            {
                message = null;
                return false;
            }
            body.Write(data);
            if ((header[1] & 0x01) != 0) break;
        }
        message = body.ToArray();
        return true;
    }

    static bool ReadExactly(Stream stream, byte[] buffer)
    {
        var read = 0;
        while (read < buffer.Length)
        {
            var n = stream.Read(buffer, read, buffer.Length - read);
            if (n == 0) return false;
            read += n;
        }
        return true;
    }

    static void SendMessage(Stream stream, byte[] message)
    {
        byte packetId = 1;
        var offset = 0;
        do
        {
            var length = Math.Min(PacketSize - 8, message.Length - offset);
            var last = offset + length == message.Length;
            var packet = new byte[length + 8];
            packet[0] = 0x04;
            packet[1] = (byte)(last ? 0x01 : 0x00);
            packet[2] = (byte)(packet.Length >> 8);
            packet[3] = (byte)packet.Length;
            packet[5] = 51;
            packet[6] = packetId++;
            Array.Copy(message, offset, packet, 8, length);
            stream.Write(packet);
            offset += length;
        } while (offset < message.Length);
    }

    void Handle(byte type, byte[] message)
    {
        switch (type)
        {
            case 0x12:
                PreLogin();
                break;
            case 0x10:
                Login(message);
                break;
            case 0x01:
            {
                var start = BitConverter.ToInt32(message, 0);
                Execute(Encoding.Unicode.GetString(message, start, message.Length - start), new Dictionary<string, object>(), false);
                break;
            }
            case 0x03:
                Rpc(message);
                break;
            case 0x06:
                Done(0x0020, 0, 0);
                break;
            default:
                // Message types other than prelogin, login, batch, RPC and attention, such as
                // transaction manager requests, get an error here where SQL Server would serve
                // them.
                Error($"TDS message type 0x{type:X2} is not supported by this stand-in");
                Done(0x0002, 0, 0);
                break;
        }
    }

    void PreLogin()
    {
        // VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS; then the terminator.
        var options = new (byte Token, byte[] Data)[]
        {
            (0, new byte[] { 16, 0, 0x03, 0xE8, 0, 0 }), (1, new byte[] { 2 }), (2, new byte[] { 0 }),
            (3, new byte[4]), (4, new byte[] { 0 })
        };
        // Encryption is always reported as not supported, so no TLS is ever negotiated, unlike SQL
        // Server, which can encrypt the connection.
        var offset = options.Length * 5 + 1;
        foreach (var option in options)
        {
            _out.WriteByte(option.Token);
            WriteUInt16BigEndian(offset);
            WriteUInt16BigEndian(option.Data.Length);
            offset += option.Data.Length;
        }
        _out.WriteByte(0xFF);
        foreach (var option in options) _out.Write(option.Data);
    }

    void Login(byte[] message)
    {
        // The user name and password in LOGIN7 are never read, so any login succeeds, whereas SQL
        // Server checks them. The database named here is only echoed back in the ENVCHANGE, and
        // every name maps to the one SQLite file.
        int databaseOffset = BitConverter.ToUInt16(message, 68), databaseLength = BitConverter.ToUInt16(message, 70);
        var database = databaseLength == 0 ? "master" : Encoding.Unicode.GetString(message, databaseOffset, databaseLength * 2);
        EnvChange(1, database, "master");
        var collation = new MemoryStream();
        collation.WriteByte(7);
        collation.WriteByte((byte)Collation.Length);
        collation.Write(Collation);
        collation.WriteByte(0);
        Token(0xE3, collation.ToArray());
        EnvChange(4, PacketSize.ToString(), PacketSize.ToString());
        var ack = new MemoryStream();
        ack.WriteByte(1);
        ack.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 });
        WriteBVarChar(ack, "Microsoft SQL Server");
        ack.Write(new byte[] { 16, 0, 0x03, 0xE8 });
        Token(0xAD, ack.ToArray());
        Done(0, 0, 0);
    }

    void EnvChange(byte type, string newValue, string oldValue)
    {
        var body = new MemoryStream();
        body.WriteByte(type);
        WriteBVarChar(body, newValue);
        WriteBVarChar(body, oldValue);
        Token(0xE3, body.ToArray());
    }

    void Token(byte token, byte[] body)
    {
        _out.WriteByte(token);
        WriteUInt16(_out, body.Length);
        _out.Write(body);
    }

    void Rpc(byte[] message)
    {
        var reader = new BinaryReader(new MemoryStream(message), Encoding.Unicode);
        reader.BaseStream.Position = reader.ReadInt32();
        var nameLength = reader.ReadUInt16();
        var procedure = nameLength == 0xFFFF ? (reader.ReadUInt16() == 10 ? "sp_executesql" : "?")
            : Encoding.Unicode.GetString(reader.ReadBytes(nameLength * 2));
        reader.ReadUInt16();
        var values = new List<(string Name, object Value)>();
        while (reader.BaseStream.Position < reader.BaseStream.Length)
        {
            var name = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2));
            reader.ReadByte();
            values.Add((name, ReadParameterValue(reader)));
        }
        // Only sp_executesql is run; SQL Server would run any existing stored procedure, while
        // here every other name gets an error.
        if (!procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) || values.Count == 0)
        {
            Error($"Procedure {procedure} is not supported by this stand-in");
            Done(0x0002, 0, 0, 0xFE);
            return;
        }
        var parameters = values.Skip(2).ToDictionary(v => v.Name, v => v.Value);
        Execute((string)values[0].Value, parameters, true);
        _out.WriteByte(0x79);
        _out.Write(BitConverter.GetBytes(Errors.Count == 0 ? 0 : 1));
        Done((ushort)(Errors.Count == 0 ? 0 : 0x0002), 0, 0, 0xFE);
    }

    static object ReadParameterValue(BinaryReader reader)
    {
        var type = reader.ReadByte();
        switch (type)
        {
            case 0x26: // INTN
            {
                reader.ReadByte();
                var length = reader.ReadByte();
                return length switch
                {
                    0 => DBNull.Value,
                    1 => (long)reader.ReadByte(),
                    2 => (long)reader.ReadInt16(),
                    4 => (long)reader.ReadInt32(),
                    _ => reader.ReadInt64()
                };
            }
            case 0x68: // BITN
                reader.ReadByte();
                return reader.ReadByte() == 0 ? DBNull.Value : reader.ReadByte() != 0;
            case 0x6D: // FLTN
            {
                reader.ReadByte();
                var length = reader.ReadByte();
                return length == 0 ? DBNull.Value : length == 4 ? reader.ReadSingle() : reader.ReadDouble();
            }
            case 0x6A: // DECIMALN
            case 0x6C: // NUMERICN
            {
                reader.ReadByte();
                reader.ReadByte();
                var scale = reader.ReadByte();
                var length = reader.ReadByte();
                if (length == 0) return DBNull.Value;
                var positive = reader.ReadByte() == 1;
                var magnitude = new BigInteger(reader.ReadBytes(length - 1), isUnsigned: true);
                var value = (decimal)magnitude / (decimal)BigInteger.Pow(10, scale);
                return positive ? value : -value;
            }
            case 0x6F: // DATETIMN
            {
                reader.ReadByte();
                var length = reader.ReadByte();
                if (length == 0) return DBNull.Value;
                if (length == 4) return new DateTime(1900, 1, 1).AddDays(reader.ReadUInt16()).AddMinutes(reader.ReadUInt16());
                var days = reader.ReadInt32();
                return new DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(reader.ReadUInt32() * 10 / 3.0));
            }
            case 0xE7: // NVARCHAR
            case 0xEF: // NCHAR
            case 0xA7: // VARCHAR
            case 0xAF: // CHAR
            case 0xA5: // VARBINARY
            case 0xAD: // BINARY
            {
                var maxLength = reader.ReadUInt16();
                var text = type != 0xA5 && type != 0xAD;
                if (text) reader.ReadBytes(5);
                byte[] data;
                if (maxLength == 0xFFFF)
                {
                    data = ReadPlp(reader);
                }
                else
                {
                    var length = reader.ReadUInt16();
                    data = length == 0xFFFF ? null : reader.ReadBytes(length);
                }
                if (data == null) return DBNull.Value;
                if (!text) return data;
                return type == 0xE7 || type == 0xEF ? Encoding.Unicode.GetString(data) : Latin1.GetString(data);
            }
            case 0x22: // IMAGE
            case 0x23: // TEXT
            case 0x63: // NTEXT
            {
                reader.ReadInt32();
                if (type != 0x22) reader.ReadBytes(5);
                var length = reader.ReadInt32();
                if (length == -1) return DBNull.Value;
                var data = reader.ReadBytes(length);
                return type == 0x22 ? data : type == 0x63 ? Encoding.Unicode.GetString(data) : Latin1.GetString(data);
            }
            default:
                throw new NotSupportedException($"Parameter type 0x{type:X2} is not supported by this stand-in");
        }
    }

    static byte[] ReadPlp(BinaryReader reader)
    {
        if (reader.ReadUInt64() == ulong.MaxValue) return null;
        var data = new MemoryStream();
        for (var chunk = reader.ReadInt32(); chunk != 0; chunk = reader.ReadInt32()) data.Write(reader.ReadBytes(chunk));
        return data.ToArray();
    }

    /// <summary>Runs each statement of a batch in turn, writing its result, until one fails.</summary>
    public void Execute(string batch, Dictionary<string, object> parameters, bool inProcedure)
    {
        var statements = Split(batch);
        for (var i = 0; i < statements.Count; i++)
        {
            var more = i < statements.Count - 1 || inProcedure ? 0x0001 : 0;
            var doneToken = (byte)(inProcedure ? 0xFF : 0xFD);
            var sql = Rewrite(statements[i]);
            try
            {
                using var command = new SqliteCommand(sql, _connection);
                foreach (var parameter in parameters)
                {
                    if (Regex.IsMatch(sql, Regex.Escape(parameter.Key) + @"\b", RegexOptions.IgnoreCase)) command.Parameters.AddWithValue(parameter.Key, parameter.Value);
                }
                using var reader = command.ExecuteReader();
                if (reader.FieldCount > 0)
                {
                    var rows = new List<object[]>();
                    while (reader.Read())
                    {
                        var row = new object[reader.FieldCount];
                        reader.GetValues(row);
                        rows.Add(row);
                    }
                    WriteResult(reader, rows);
                    Done((ushort)(0x0010 | more), 0xC1, rows.Count, doneToken);
                }
                else
                {
                    var verb = Regex.Match(sql, @"^\s*(\w+)").Groups[1].Value.ToUpperInvariant();
                    var current = verb switch { "INSERT" => 0xC3, "UPDATE" => 0xC5, "DELETE" => 0xC4, _ => 0 };
                    Done((ushort)((current == 0 ? 0 : 0x0010) | more), (ushort)current, Math.Max(reader.RecordsAffected, 0), doneToken);
                }
            }
            catch (Exception e) when (e is SqliteException || e is FormatException || e is InvalidCastException)
            {
                Error(e is SqliteException sqlite ? sqlite.Message : e.Message);
                Done((ushort)(0x0002 | (inProcedure ? 0x0001 : 0)), 0, 0, doneToken);
                return;
            }
        }
        if (statements.Count == 0 && !inProcedure) Done(0, 0, 0);
    }

    /// <summary>Splits a batch at each semicolon outside quotes, brackets and comments.</summary>
    static List<string> Split(string batch)
    {
        var statements = new List<string>();
        var current = new StringBuilder();
        for (var i = 0; i < batch.Length; i++)
        {
            var c = batch[i];
            if (c == '\'' || c == '"' || c == '[')
            {
                var close = c == '[' ? ']' : c;
                var end = batch.IndexOf(close, i + 1);
                end = end < 0 ? batch.Length - 1 : end;
                current.Append(batch, i, end - i + 1);
                i = end;
            }
            else if (c == '-' && i + 1 < batch.Length && batch[i + 1] == '-')
            {
                var end = batch.IndexOf('\n', i);
                i = end < 0 ? batch.Length : end;
            }
            else if (c == '/' && i + 1 < batch.Length && batch[i + 1] == '*')
            {
                var end = batch.IndexOf("*/", i + 2, StringComparison.Ordinal);
                i = end < 0 ? batch.Length : end + 1;
            }
            else if (c == ';')
            {
                statements.Add(current.ToString());
                current.Clear();
            }
            else
            {
                current.Append(c);
            }
        }
        statements.Add(current.ToString());
        return statements.Where(s => s.Trim().Length > 0).ToList();
    }

    /// <summary>Rewrites the T-SQL that SQLite doesn't take, and nothing more.</summary>
    static string Rewrite(string sql)
    {
        // Only dbo prefixes, SCOPE_IDENTITY, IDENTITY primary keys and the first TOP clause are
        // translated, with TOP moved to a trailing LIMIT. Any other T-SQL reaches SQLite unchanged
        // and runs, or fails, as SQLite decides.
        sql = Regex.Replace(sql, @"\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase);
        sql = Regex.Replace(sql, @"\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase);
        sql = Regex.Replace(sql, @"(\[?\w+\]?)\s+\w+\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY", "$1 INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase);
        var top = Regex.Match(sql, @"\bTOP\s*(?:\(\s*(\d+)\s*\)|(\d+))", RegexOptions.IgnoreCase);
        if (top.Success)
        {
            sql = sql.Remove(top.Index, top.Length).TrimEnd() + " LIMIT " + top.Groups[1].Value + top.Groups[2].Value;
        }
        return sql;
    }

    enum Kind { Int, Bit, Float, Decimal, DateTime, Text, Binary }

    static (Kind Kind, int Size, byte Scale) ColumnKind(string declared, object sample)
    {
        var name = declared.ToLowerInvariant();
        var scale = Regex.Match(name, @"\(\s*\d+\s*,\s*(\d+)\s*\)");
        if (name == "integer" || name.Contains("bigint")) return (Kind.Int, 8, 0);
        if (name.Contains("tinyint")) return (Kind.Int, 1, 0);
        if (name.Contains("smallint")) return (Kind.Int, 2, 0);
        if (name.Contains("int")) return (Kind.Int, 4, 0);
        if (name.StartsWith("bit")) return (Kind.Bit, 1, 0);
        if (name.Contains("float") || name.Contains("real") || name.Contains("double")) return (Kind.Float, 8, 0);
        if (name.Contains("decimal") || name.Contains("numeric") || name.Contains("money"))
            return (Kind.Decimal, 17, (byte)(scale.Success ? int.Parse(scale.Groups[1].Value) : 4));
        if (name.Contains("date") || name.Contains("time")) return (Kind.DateTime, 8, 0);
        if (name.Contains("char") || name.Contains("text") || name.Contains("clob")) return (Kind.Text, 0, 0);
        if (name.Contains("image") || name.Contains("binary") || name.Contains("blob") && sample is byte[]) return (Kind.Binary, 0, 0);
        return sample switch
        {
            long => (Kind.Int, 8, 0),
            double => (Kind.Float, 8, 0),
            byte[] => (Kind.Binary, 0, 0),
            _ => (Kind.Text, 0, 0)
        };
    }

    void WriteResult(SqliteDataReader reader, List<object[]> rows)
    {
        var kinds = new (Kind Kind, int Size, byte Scale)[reader.FieldCount];
        _out.WriteByte(0x81);
        WriteUInt16(_out, reader.FieldCount);
        for (var i = 0; i < reader.FieldCount; i++)
        {
            var sample = rows.Select(r => r[i]).FirstOrDefault(v => v != DBNull.Value);
            string declared;
            try
            {
                declared = reader.GetDataTypeName(i);
            }
            catch (InvalidOperationException)
            {
                declared = "";
            }
            // Column types are guessed from SQLite's declared type or, when it has none, from the
            // first non-null value, so they can differ from what SQL Server would report. Decimals
            // always claim precision 38, and text always goes out as nvarchar(max).
            kinds[i] = ColumnKind(declared, sample);
            _out.Write(new byte[4]);
            WriteUInt16(_out, 0x0001);
            switch (kinds[i].Kind)
            {
                case Kind.Int: _out.Write(new byte[] { 0x26, (byte)kinds[i].Size }); break;
                case Kind.Bit: _out.Write(new byte[] { 0x68, 1 }); break;
                case Kind.Float: _out.Write(new byte[] { 0x6D, 8 }); break;
                case Kind.Decimal: _out.Write(new byte[] { 0x6A, 17, 38, kinds[i].Scale }); break;
                case Kind.DateTime: _out.Write(new byte[] { 0x6F, 8 }); break;
                case Kind.Text:
                    _out.Write(new byte[] { 0xE7, 0xFF, 0xFF });
                    _out.Write(Collation);
                    break;
                case Kind.Binary: _out.Write(new byte[] { 0xA5, 0xFF, 0xFF }); break;
            }
            WriteBVarChar(_out, reader.GetName(i));
        }
        foreach (var row in rows)
        {
            _out.WriteByte(0xD1);
            for (var i = 0; i < row.Length; i++) WriteValue(kinds[i], row[i]);
        }
    }

    void WriteValue((Kind Kind, int Size, byte Scale) kind, object value)
    {
        var isNull = value == null || value == DBNull.Value;
        switch (kind.Kind)
        {
            case Kind.Int:
                if (isNull)
                {
                    _out.WriteByte(0);
                    break;
                }
                _out.WriteByte((byte)kind.Size);
                _out.Write(BitConverter.GetBytes(Convert.ToInt64(value, CultureInfo.InvariantCulture)), 0, kind.Size);
                break;
            case Kind.Bit:
                _out.WriteByte((byte)(isNull ? 0 : 1));
                if (!isNull) _out.WriteByte((byte)(Convert.ToBoolean(value is string s && s.Length == 1 ? long.Parse(s) : value, CultureInfo.InvariantCulture) ? 1 : 0));
                break;
            case Kind.Float:
                _out.WriteByte((byte)(isNull ? 0 : 8));
                if (!isNull) _out.Write(BitConverter.GetBytes(Convert.ToDouble(value, CultureInfo.InvariantCulture)));
                break;
            case Kind.Decimal:
            {
                if (isNull)
                {
                    _out.WriteByte(0);
                    break;
                }
                var number = Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture), kind.Scale);
                var bits = decimal.GetBits(decimal.Truncate(Math.Abs(number) * (decimal)Math.Pow(10, kind.Scale)));
                _out.WriteByte(17);
                _out.WriteByte((byte)(number < 0 ? 0 : 1));
                foreach (var part in new[] { bits[0], bits[1], bits[2], 0 }) _out.Write(BitConverter.GetBytes(part));
                break;
            }
            case Kind.DateTime:
            {
                if (isNull)
                {
                    _out.WriteByte(0);
                    break;
                }
                var date = value is string text ? DateTime.Parse(text, CultureInfo.InvariantCulture) : Convert.ToDateTime(value, CultureInfo.InvariantCulture);
                _out.WriteByte(8);
                _out.Write(BitConverter.GetBytes((date.Date - new DateTime(1900, 1, 1)).Days));
                _out.Write(BitConverter.GetBytes((uint)Math.Round(date.TimeOfDay.TotalMilliseconds * 0.3)));
                break;
            }
            case Kind.Text:
            case Kind.Binary:
            {
                if (isNull)
                {
                    _out.Write(BitConverter.GetBytes(ulong.MaxValue));
                    break;
                }
                var data = kind.Kind == Kind.Binary && value is byte[] bytes ? bytes
                    : Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture));
                _out.Write(BitConverter.GetBytes((ulong)data.Length));
                if (data.Length > 0)
                {
                    _out.Write(BitConverter.GetBytes(data.Length));
                    _out.Write(data);
                }
                _out.Write(BitConverter.GetBytes(0));
                break;
            }
        }
    }

    void Error(string message)
    {
        Errors.Add(message);
        var body = new MemoryStream();
        // Every error carries number 50000, state 1 and class 16 whatever went wrong, unlike SQL
        // Server, which gives each error its own number and severity.
        body.Write(BitConverter.GetBytes(50000));
        body.WriteByte(1);
        body.WriteByte(16);
        WriteUInt16(body, message.Length);
        body.Write(Encoding.Unicode.GetBytes(message));
        WriteBVarChar(body, "SqlServer stand-in");
        WriteBVarChar(body, "");
        body.Write(BitConverter.GetBytes(1));
        Token(0xAA, body.ToArray());
    }

    void Done(ushort status, ushort command, long count, byte token = 0xFD)
    {
        _out.WriteByte(token);
        WriteUInt16(_out, status);
        WriteUInt16(_out, command);
        _out.Write(BitConverter.GetBytes(count));
    }

    static void WriteBVarChar(Stream stream, string value)
    {
        stream.WriteByte((byte)value.Length);
        stream.Write(Encoding.Unicode.GetBytes(value));
    }

    static void WriteUInt16(Stream stream, int value)
    {
        stream.WriteByte((byte)value);
        stream.WriteByte((byte)(value >> 8));
    }

    void WriteUInt16BigEndian(int value)
    {
        _out.WriteByte((byte)(value >> 8));
        _out.WriteByte((byte)value);
    }
}
