// Stand-in for SQL Server (instance SQLEXPRESS on this machine). It answers the SQL Server Browser on
// UDP 127.0.0.1:1434, serves TDS on TCP 127.0.0.1:1433 and runs each statement on PostgreSQL after a
// few rewrites: [name] -> name, + -> ||, "insert t(" -> "insert into t(", SQL Server types, @p -> $n.
using System.Diagnostics;
using System.Globalization;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using Npgsql;
using NpgsqlTypes;

/// <summary>
/// Main prepares the PostgreSQL database, starts the browser thread and gives each TCP client its
/// own thread running Serve. Serve reads one TDS message at a time with Read, answers prelogin and
/// login itself, decodes RPC parameters through ReadValue and hands SQL text to Run. All tokens of
/// one reply collect in a W, and Send splits them into packets. Run rewrites the statement with
/// Rewrite, passes parameters as text through Text and Blanks, and writes result sets back through
/// Results.
/// </summary>
static class SqlServer
{
    static readonly string PgHost = Environment.GetEnvironmentVariable("PGHOST") ?? "127.0.0.1";
    static readonly string PgPort = Environment.GetEnvironmentVariable("PGPORT") ?? "15432";
    static readonly string PgBin = Environment.GetEnvironmentVariable("PGBIN") ?? "/usr/lib/postgresql/15/bin";
    // Chinese_PRC_CI_AS: LCID 0x0804, ignore case; code page 936 for char/varchar.
    static readonly byte[] Collation = { 0x04, 0x08, 0x10, 0x00, 0x00 };
    static Encoding Ansi;

    static string Pg(string db) => $"Host={PgHost};Port={PgPort};Username=postgres;Database={db}";

    static void Main(string[] args)
    {
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
        Ansi = Encoding.GetEncoding(936);
        CreateDatabase("house", args.Length > 0 ? args[0] : FindSchema());
        new Thread(Browser) { IsBackground = true }.Start();
        var listener = new TcpListener(IPAddress.Loopback, 1433);
        listener.Start();
        Console.WriteLine("SQL Server stand-in: TDS on 127.0.0.1:1433, browser on UDP 127.0.0.1:1434");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() => Serve(client)) { IsBackground = true }.Start();
        }
    }

    static string FindSchema()
    {
        for (var d = new DirectoryInfo(AppContext.BaseDirectory); d != null; d = d.Parent)
            if (File.Exists(Path.Combine(d.FullName, "001_part/src/house.sql"))) return Path.Combine(d.FullName, "001_part/src/house.sql");
        throw new FileNotFoundException("001_part/src/house.sql not found; pass its path as the argument");
    }

    // Creates the database, and its tables from the schema script when it has none.
    static void CreateDatabase(string db, string schema)
    {
        using (var c = new NpgsqlConnection(Pg("postgres")))
        {
            c.Open();
            if (new NpgsqlCommand($"select 1 from pg_database where datname = '{db}'", c).ExecuteScalar() == null)
                new NpgsqlCommand($"create database {db}", c).ExecuteNonQuery();
        }
        using var h = new NpgsqlConnection(Pg(db));
        h.Open();
        if ((long)new NpgsqlCommand("select count(*) from pg_tables where schemaname = 'public'", h).ExecuteScalar() == 0)
            new NpgsqlCommand(Rewrite(File.ReadAllText(schema), new List<string>()), h).ExecuteNonQuery();
    }

    // SQL Server Browser: a request for the instance (0x04 + name) or for all instances gets its TCP port.
    static void Browser()
    {
        var udp = new UdpClient(new IPEndPoint(IPAddress.Loopback, 1434));
        var from = new IPEndPoint(IPAddress.Any, 0);
        while (true)
        {
            var req = udp.Receive(ref from);
            if (req.Length == 0 || !(req[0] is 2 or 3 || req[0] == 4 &&
                Encoding.ASCII.GetString(req, 1, req.Length - 1).TrimEnd('\0').Equals("SQLEXPRESS", StringComparison.OrdinalIgnoreCase))) continue;
            var s = Encoding.ASCII.GetBytes($"ServerName;{Environment.MachineName};InstanceName;SQLEXPRESS;IsClustered;No;Version;15.0.2000.5;tcp;1433;;");
            udp.Send([5, (byte)s.Length, (byte)(s.Length >> 8), .. s], from);
        }
    }

    static void Serve(TcpClient client)
    {
        using var _ = client;
        var s = client.GetStream();
        string db = "house";
        try
        {
            while (true)
            {
                var (type, msg) = Read(s);
                var w = new W();
                if (type == 0x12) // PRELOGIN: version 15.0.2000, ENCRYPT_NOT_SUP, no instance check, no MARS
                    w.Write(new byte[] { 0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, 0xFF, 15, 0, 0x07, 0xD0, 0, 0, 2, 0, 0 });
                else if (type == 0x10) // LOGIN7: the database is used, the credentials are not checked
                {
                    uint version = BitConverter.ToUInt32(msg, 4);
                    int off = BitConverter.ToUInt16(msg, 68), len = BitConverter.ToUInt16(msg, 70);
                    if (len > 0) db = Encoding.Unicode.GetString(msg, off, len * 2);
                    w.Token(0xE3, t => { t.Write((byte)1); t.BVarChar(db); t.BVarChar(""); });
                    w.Token(0xE3, t => { t.Write((byte)7); t.Write((byte)5); t.Write(Collation); t.Write((byte)0); });
                    w.Token(0xAD, t => { t.Write((byte)1); t.Write(BitConverter.GetBytes(version).Reverse().ToArray()); t.BVarChar("Microsoft SQL Server"); t.Write(new byte[] { 15, 0, 0x07, 0xD0 }); });
                    w.Done(0xFD, 0, 0);
                }
                else if (type == 0x01) // SQL batch
                {
                    int headers = BitConverter.ToInt32(msg, 0);
                    Run(w, db, Encoding.Unicode.GetString(msg, headers, msg.Length - headers), new(), false);
                }
                else if (type == 0x03) // RPC: sp_executesql @stmt, @params, values...
                {
                    var r = new BinaryReader(new MemoryStream(msg));
                    r.ReadBytes(BitConverter.ToInt32(msg, 0));
                    int n = r.ReadUInt16();
                    string proc = n == 0xFFFF ? (r.ReadUInt16() == 10 ? "sp_executesql" : "?") : Encoding.Unicode.GetString(r.ReadBytes(n * 2));
                    r.ReadUInt16();
                    var ps = new List<(string name, object value)>();
                    while (r.BaseStream.Position < r.BaseStream.Length && r.ReadByte() is byte b && b < 0x80)
                    {
                        string name = Encoding.Unicode.GetString(r.ReadBytes(b * 2)).TrimStart('@');
                        r.ReadByte();
                        ps.Add((name, ReadValue(r)));
                    }
                    // Only sp_executesql runs. Any other procedure, including those SQL Server has
                    // built in, gets this error, and a procedure given by an ID other than 10 is
                    // named "?".
                    if (!proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)) { w.Error($"Could not find stored procedure '{proc}'."); w.Done(0xFE, 2, 0); }
                    else Run(w, db, (string)ps[0].value, ps.Skip(2).ToList(), true);
                }
                else w.Done(0xFD, (ushort)(type == 0x06 ? 0x20 : 0), 0); // attention gets DONE_ATTN
                Send(s, w.ToArray(), 0x04);
            }
        }
        catch (IOException) { }
        catch (Exception e) { Console.WriteLine(e); }
    }

    // One message, from its packets; ends the connection (EndOfStreamException) when the client goes.
    static (int, byte[]) Read(Stream s)
    {
        var msg = new MemoryStream();
        var h = new byte[8];
        while (true)
        {
            s.ReadExactly(h);
            var body = new byte[(h[2] << 8 | h[3]) - 8];
            s.ReadExactly(body);
            msg.Write(body);
            if ((h[1] & 1) != 0) return (h[0], msg.ToArray());
        }
    }

    static void Send(Stream s, byte[] data, byte type)
    {
        for (int off = 0, id = 1; ; id++)
        {
            int n = Math.Min(4088, data.Length - off);
            bool last = off + n == data.Length;
            var p = new byte[n + 8];
            // Every packet carries session ID 51, where SQL Server puts the session's own ID.
            p[0] = type; p[1] = (byte)(last ? 1 : 0); p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8); p[5] = 51; p[6] = (byte)id;
            Array.Copy(data, off, p, 8, n);
            s.Write(p);
            if (last) return;
            off += n;
        }
    }

    // A parameter value of the types that SqlClient sends.
    static object ReadValue(BinaryReader r)
    {
        byte t = r.ReadByte();
        switch (t)
        {
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: // INTN BITN FLTN MONEYN DATETIMN
                {
                    r.ReadByte();
                    int n = r.ReadByte();
                    if (n == 0) return null;
                    var b = r.ReadBytes(n);
                    var day0 = new DateTime(1900, 1, 1);
                    return t switch
                    {
                        0x26 => n switch { 1 => b[0], 2 => BitConverter.ToInt16(b), 4 => BitConverter.ToInt32(b), _ => BitConverter.ToInt64(b) },
                        0x68 => b[0] != 0,
                        0x6D => n == 4 ? BitConverter.ToSingle(b) : BitConverter.ToDouble(b),
                        0x6E => (n == 4 ? BitConverter.ToInt32(b) : (long)BitConverter.ToInt32(b) << 32 | BitConverter.ToUInt32(b, 4)) / 10000m,
                        _ => n == 4 ? day0.AddDays(BitConverter.ToUInt16(b)).AddMinutes(BitConverter.ToUInt16(b, 2))
                                    : day0.AddDays(BitConverter.ToInt32(b)).AddTicks(BitConverter.ToUInt32(b, 4) * 100000L / 3),
                    };
                }
            case 0x6A: case 0x6C: // DECIMALN NUMERICN
                {
                    r.ReadBytes(2);
                    byte scale = r.ReadByte();
                    int n = r.ReadByte();
                    if (n == 0) return null;
                    bool negative = r.ReadByte() == 0;
                    var m = new byte[16];
                    r.Read(m, 0, n - 1);
                    return new decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), negative, scale);
                }
            case 0xE7: case 0xEF: case 0xA7: case 0xAF: // NVARCHAR NCHAR VARCHAR CHAR
                {
                    int max = r.ReadUInt16();
                    r.ReadBytes(5);
                    var text = t >= 0xE7 ? Encoding.Unicode : Ansi;
                    if (max != 0xFFFF) { int n = r.ReadUInt16(); return n == 0xFFFF ? null : text.GetString(r.ReadBytes(n)); }
                    if (r.ReadUInt64() == ulong.MaxValue) return null;
                    var all = new MemoryStream();
                    for (uint n; (n = r.ReadUInt32()) != 0;) all.Write(r.ReadBytes((int)n));
                    return text.GetString(all.ToArray());
                }
            // Other types that SQL Server accepts, such as uniqueidentifier, date or varbinary,
            // throw here, and Serve then ends the connection.
            default: throw new NotSupportedException($"parameter type 0x{t:X2}");
        }
    }

    static readonly Regex Backup = new(@"\b(backup|restore)\s+database\s+@(\w+)\s+(?:to|from)\s+disk\s*=\s*@(\w+)", RegexOptions.IgnoreCase);

    // Runs a batch or an sp_executesql call and writes its results, then the closing DONE or DONEPROC.
    static void Run(W w, string db, string sql, List<(string name, object value)> ps, bool rpc)
    {
        byte done = rpc ? (byte)0xFF : (byte)0xFD;
        object Value(string name) => ps.Find(p => p.name.Equals(name, StringComparison.OrdinalIgnoreCase)) is var p && p.name != null
            ? p.value : throw new Exception($"Must declare the scalar variable \"@{name}\".");
        try
        {
            if (Backup.Match(sql) is { Success: true } m)
            {
                string target = ((string)Value(m.Groups[2].Value)).Trim(), file = ((string)Value(m.Groups[3].Value)).Trim();
                // The file is a pg_dump archive in custom format, not a SQL Server backup. Only
                // the form with both the database and the disk given as @ parameters is
                // recognised; any other BACKUP or RESTORE text goes to PostgreSQL as it is.
                if (m.Groups[1].Value.Equals("backup", StringComparison.OrdinalIgnoreCase)) Tool("pg_dump", "-Fc", "-f", file, target);
                else Tool("pg_restore", "--clean", "--if-exists", "--single-transaction", "-d", target, file);
            }
            else
            {
                var names = new List<string>();
                // Each call opens its own PostgreSQL connection. Unlike SQL Server, no session
                // state lasts from one batch to the next on the same TDS connection, such as an
                // open transaction, a temporary table or a SET option.
                using var c = new NpgsqlConnection(Pg(db));
                c.Open();
                using var cmd = new NpgsqlCommand(Rewrite(sql, names), c);
                var values = names.Select(n => Text(Value(n))).ToArray();
                if (values.Any(v => v is string s && s.Trim() == "")) Blanks(c, cmd.CommandText, values);
                foreach (var v in values) cmd.Parameters.Add(new NpgsqlParameter { NpgsqlDbType = NpgsqlDbType.Unknown, Value = v });
                using var rd = cmd.ExecuteReader();
                do
                    if (rd.FieldCount > 0) w.Done(done, 0x11, rd.Results(w), 0xC1);
                while (rd.NextResult());
                if (rd.RecordsAffected >= 0) w.Done(done, 0x11, rd.RecordsAffected, 0xC3);
            }
        }
        catch (Exception e)
        {
            w.Error(e is PostgresException pe ? pe.MessageText : e.Message);
            if (!rpc) { w.Done(0xFD, 2, 0); return; }
            w.Done(0xFF, 0x03, 0);
        }
        if (!rpc) { w.Done(0xFD, 0, 0); return; }
        // The RETURNSTATUS token always carries 0, whatever the statement did.
        w.Write((byte)0x79); w.Write(0);
        w.Done(0xFE, 0, 0);
    }

    // Parameters go to PostgreSQL as untyped text, so that it converts them to the column's type.
    static object Text(object v) => v switch
    {
        null => DBNull.Value,
        DateTime d => d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture),
        bool b => b ? "1" : "0",
        IFormattable f => f.ToString(null, CultureInfo.InvariantCulture),
        _ => v.ToString(),
    };

    // SQL Server reads an empty string as 0 for a number and as 1900-01-01 for a date; PostgreSQL
    // refuses it. Asks PostgreSQL which types it gives the parameters, and sends those instead.
    static void Blanks(NpgsqlConnection c, string sql, object[] values)
    {
        new NpgsqlCommand($"prepare blanks as {sql}", c).ExecuteNonQuery();
        var types = (string[])new NpgsqlCommand("select parameter_types::text[] from pg_prepared_statements where name = 'blanks'", c).ExecuteScalar();
        new NpgsqlCommand("deallocate blanks", c).ExecuteNonQuery();
        for (int i = 0; i < values.Length; i++)
            if (values[i] is string s && s.Trim() == "")
                values[i] = types[i] is "integer" or "bigint" or "smallint" or "numeric" or "real" or "double precision" ? "0"
                    : types[i].StartsWith("timestamp") || types[i] == "date" ? "1900-01-01" : s;
    }

    static void Tool(string name, params string[] args)
    {
        var psi = new ProcessStartInfo(Path.Combine(PgBin, name), args) { RedirectStandardError = true };
        psi.Environment["PGHOST"] = PgHost; psi.Environment["PGPORT"] = PgPort; psi.Environment["PGUSER"] = "postgres";
        using var p = Process.Start(psi);
        string err = p.StandardError.ReadToEnd();
        p.WaitForExit();
        if (p.ExitCode != 0) throw new Exception(err.Trim());
    }

    static readonly Regex Tokens = new(@"(?<s>'(?:[^']|'')*')|\bN(?=')|\[(?<q>[^\]]*)\]|@(?<p>[\p{L}\p{N}_]+)|(?<plus>\+)|(?<ins>\binsert\s+)(?!\s|into\b)|" +
        @"(?<t>\bnvarchar\s*\(\s*max\s*\)|\bntext\b|\bnvarchar\b|\bnchar\b|\bdatetime\b|\bbit\b|\bmoney\b|\bidentity\s*\(\s*\d+\s*,\s*\d+\s*\))", RegexOptions.IgnoreCase);

    // SQL Server's dialect to PostgreSQL's, outside string literals. Parameters become $1, $2... in
    // the order of names. Unquoted names fold to lower case, as the schema's do.
    static string Rewrite(string sql, List<string> names)
    {
        bool ddl = Regex.IsMatch(sql, @"\bcreate\s+table\b", RegexOptions.IgnoreCase);
        return Tokens.Replace(sql, m =>
        {
            if (m.Groups["s"].Success) return m.Value;
            if (m.Groups["q"].Success) return Regex.IsMatch(m.Groups["q"].Value, @"^[\p{L}_][\p{L}\p{N}_]*$") ? m.Groups["q"].Value : $"\"{m.Groups["q"].Value.ToLowerInvariant()}\"";
            if (m.Groups["p"].Success)
            {
                int i = names.FindIndex(n => n.Equals(m.Groups["p"].Value, StringComparison.OrdinalIgnoreCase));
                if (i < 0) { names.Add(m.Groups["p"].Value); i = names.Count - 1; }
                return "$" + (i + 1);
            }
            if (m.Groups["plus"].Success) return "||";
            if (m.Groups["ins"].Success) return "insert into ";
            if (!m.Groups["t"].Success) return ""; // the N of N'...'
            if (!ddl) return m.Value;
            string t = Regex.Replace(m.Value.ToLowerInvariant(), @"\s", "");
            return t.StartsWith("identity") ? "generated by default as identity" : t switch
            {
                "nvarchar(max)" or "ntext" => "text", "nvarchar" => "varchar", "nchar" => "char",
                "datetime" => "timestamp(3)", "bit" => "boolean", _ => "numeric(19,4)",
            };
        });
    }

    // One result set as COLMETADATA and ROW tokens; returns the row count.
    static long Results(this NpgsqlDataReader rd, W w)
    {
        var kinds = new int[rd.FieldCount];
        var scales = new int[rd.FieldCount];
        var schema = rd.GetColumnSchema();
        w.Write((byte)0x81); w.Write((ushort)rd.FieldCount);
        for (int i = 0; i < rd.FieldCount; i++)
        {
            var ty = rd.GetFieldType(i);
            kinds[i] = ty == typeof(int) || ty == typeof(short) ? 1 : ty == typeof(long) ? 2 : ty == typeof(bool) ? 3 : ty == typeof(double) || ty == typeof(float) ? 4
                : ty == typeof(decimal) ? 5 : ty == typeof(DateTime) ? 6 : 0;
            scales[i] = Math.Clamp(schema[i].NumericScale ?? 4, 0, 38);
            w.Write(0); w.Write((ushort)1);
            // Columns of any type outside these six go out as nvarchar(max) text, and decimals
            // always go out with precision 38. SQL Server reports each column's declared type
            // instead.
            w.Write(kinds[i] switch
            {
                1 => new byte[] { 0x26, 4 }, 2 => [0x26, 8], 3 => [0x68, 1], 4 => [0x6D, 8], 5 => [0x6A, 17, 38, (byte)scales[i]], 6 => [0x6F, 8],
                _ => [0xE7, 0xFF, 0xFF, .. Collation],
            });
            w.BVarChar(rd.GetName(i));
        }
        long rows = 0;
        for (; rd.Read(); rows++)
        {
            w.Write((byte)0xD1);
            for (int i = 0; i < rd.FieldCount; i++)
            {
                object v = rd.IsDBNull(i) ? null : rd.GetValue(i);
                if (kinds[i] == 0)
                {
                    if (v == null) { w.Write(ulong.MaxValue); continue; }
                    var b = Encoding.Unicode.GetBytes(v is DateTime d ? d.ToString("yyyy-MM-dd HH:mm:ss") : Convert.ToString(v, CultureInfo.InvariantCulture));
                    w.Write((ulong)b.Length);
                    if (b.Length > 0) { w.Write(b.Length); w.Write(b); }
                    w.Write(0);
                    continue;
                }
                if (v == null) { w.Write((byte)0); continue; }
                switch (kinds[i])
                {
                    case 1: w.Write((byte)4); w.Write(Convert.ToInt32(v)); break;
                    case 2: w.Write((byte)8); w.Write((long)v); break;
                    case 3: w.Write((byte)1); w.Write((bool)v); break;
                    case 4: w.Write((byte)8); w.Write(Convert.ToDouble(v)); break;
                    case 5:
                        var dec = (decimal)v;
                        var u = (UInt128)(Math.Abs(Math.Round(dec, scales[i])) * (decimal)Math.Pow(10, scales[i]));
                        w.Write((byte)17); w.Write((byte)(dec < 0 ? 0 : 1)); w.Write((ulong)u); w.Write((ulong)(u >> 64));
                        break;
                    default:
                        var dt = (DateTime)v;
                        w.Write((byte)8); w.Write((dt.Date - new DateTime(1900, 1, 1)).Days); w.Write((uint)Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3));
                        break;
                }
            }
        }
        return rows;
    }
}

// Writes TDS tokens.
class W : BinaryWriter
{
    public W() : base(new MemoryStream()) { }
    public byte[] ToArray() => ((MemoryStream)BaseStream).ToArray();
    public void BVarChar(string s) { Write((byte)s.Length); Write(Encoding.Unicode.GetBytes(s)); }
    public void Token(byte type, Action<W> body)
    {
        var t = new W();
        body(t);
        Write(type); Write((ushort)t.BaseStream.Length); Write(t.ToArray());
    }
    public void Done(byte token, ushort status, long rows, ushort cmd = 0) { Write(token); Write(status); Write(cmd); Write(rows); }
    public void Error(string message) => Token(0xAA, t =>
    {
        t.Write(50000); t.Write((byte)1); t.Write((byte)16);
        t.Write((ushort)message.Length); t.Write(Encoding.Unicode.GetBytes(message));
        t.BVarChar("SQLEXPRESS"); t.BVarChar(""); t.Write(1);
    });
}
