// The ground the Core tests stand on: a fresh data folder, the store set paid by the test, and small
// servers on 127.0.0.1 standing in for the outside ones (TLS host, RDAP, WHOIS, SMTP, webhook, DNS).
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Runtime.CompilerServices;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using Microsoft.Data.Sqlite;
using Xunit;

// The tests share the store, environment variables and fixed ports (43, 53).
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Almanac.Core.Tests;

public abstract class Behind : IDisposable
{
    protected readonly string Dir;
    protected readonly Db Db;
    protected static readonly CancellationToken None = CancellationToken.None;

    // The user store (test root certificate, DPAPI stand-in key) lives under a HOME of the tests' own.
    [ModuleInitializer]
    internal static void OwnHome()
    {
        // The module initializer runs before any test code in the assembly, so the whole process
        // uses this new HOME; the folder is created once and removed recursively when the process
        // exits.
        var home = Directory.CreateTempSubdirectory("almanac-home-").FullName;
        Environment.SetEnvironmentVariable("HOME", home);
        // XDG_CONFIG_HOME is cleared so that no value inherited from the outer environment
        // survives the change of HOME.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", null);
        AppDomain.CurrentDomain.ProcessExit += (_, _) => Directory.Delete(home, true);
    }

    /// <summary>
    /// xUnit builds a new test class instance for each test, so every test gets its own data
    /// folder, its own Db, the paid flag set and no ALMANAC_DEV_EXPIRED.
    /// </summary>
    protected Behind()
    {
        Dir = Directory.CreateTempSubdirectory("almanac-data-").FullName;
        // The data folder variable is set before the Db is constructed below.
        Environment.SetEnvironmentVariable("ALMANAC_DATA_DIR", Dir);
        Environment.SetEnvironmentVariable("ALMANAC_DEV_EXPIRED", null);
        Mintmark.Store.SetPaidForTest(true);
        // Both spacing values are static on Engine, so zeroing them here holds for the whole
        // process until something sets them again.
        Engine.RegSpacingMs = Engine.SameRegistrySpacingMs = 0;
        Db = new Db();
    }

    /// <summary>
    /// The steps run in this order: the Db is disposed, then SQLite's pooled connections are
    /// closed, so no open connection is left on the folder when it is deleted last; the paid flag
    /// is reset between those steps.
    /// </summary>
    public void Dispose()
    {
        Db.Dispose();
        SqliteConnection.ClearAllPools();
        Mintmark.Store.SetPaidForTest(false);
        Directory.Delete(Dir, true);
    }

    /// <summary>
    /// Noon of the day `days` from Clock.Today, as Unix time; for example InDays(3) gives 12:00
    /// three days after today, and InDays(-1) gives noon yesterday.
    /// </summary>
    protected static long InDays(double days) => Fmt.Unix(Clock.Today.AddDays(days).AddHours(12));

    /// <summary>
    /// Returns the same item, so a test can store it and keep it in one expression.
    /// </summary>
    protected Item Add(Item i) { Db.AddItem(i); return i; }

    // The saved bootstrap sends each TLD's RDAP lookups to a local server (and WHOIS ones to 127.0.0.1).
    protected void Bootstrap(int rdapPort, string rdapTld, string? whoisTld = null) =>
        Db.SetState("bootstrap", new Bootstrap
        {
            Ts = Fmt.Now,
            Rdap = { [rdapTld] = $"http://127.0.0.1:{rdapPort}/" },
            Whois = whoisTld == null ? new() : new() { [whoisTld] = "127.0.0.1" },
        });

    // An RDAP domain answer as registries send it.
    protected static string RdapJson(string registrar, long expiry, string status = "client transfer prohibited", params string[] ns) =>
        $$"""
        {"objectClassName":"domain","ldhName":"X",
         "events":[{"eventAction":"registration","eventDate":"2015-04-01T10:00:00Z"},{"eventAction":"expiration","eventDate":"{{Fmt.Iso(expiry)}}"}],
         "status":["active","{{status}}"],
         "nameservers":[{{string.Join(",", ns.Select(n => $$"""{"ldhName":"{{n}}"}"""))}}],
         "entities":[{"roles":["registrar"],"handle":"99","vcardArray":["vcard",[["version",{},"text","4.0"],["fn",{},"text","{{registrar}}"]]]}]}
        """;
}

// A listener on 127.0.0.1 handing each connection to `serve`.
public sealed class Tcp : IDisposable
{
    readonly TcpListener listener;
    readonly CancellationTokenSource stop = new();
    /// <summary>
    /// Read from the bound endpoint, so a listener created with port 0 reports the port the system
    /// picked once Start has run.
    /// </summary>
    public int Port => ((IPEndPoint)listener.LocalEndpoint).Port;

    public Tcp(int port, Func<NetworkStream, Task> serve)
    {
        listener = new TcpListener(IPAddress.Loopback, port);
        // Address reuse lets a fixed port such as 43 be bound again soon after the previous test's
        // listener has stopped.
        listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, true);
        listener.Start();
        _ = Task.Run(async () =>
        {
            while (!stop.IsCancellationRequested)
            {
                TcpClient c;
                // Accept throws once Dispose cancels the token or stops the listener, and that
                // ends the loop.
                try { c = await listener.AcceptTcpClientAsync(stop.Token); } catch { return; }
                // Each connection runs on its own task; any exception from `serve` is swallowed,
                // and disposing the client afterwards closes the connection.
                _ = Task.Run(async () => { using (c) try { await serve(c.GetStream()); } catch { } });
            }
        });
    }

    /// <summary>
    /// Only the accept loop stops; connections already handed to `serve` run on until they finish.
    /// </summary>
    public void Dispose() { stop.Cancel(); listener.Stop(); }

    /// <summary>
    /// Reads one byte at a time, so nothing past the newline is consumed and the caller can go on
    /// reading the same stream (a TLS handshake or an HTTP body). "EHLO x\r\n" gives "EHLO x"; at
    /// end of stream it returns the partial text, or null if no byte came.
    /// </summary>
    public static async Task<string?> Line(Stream s)
    {
        var b = new List<byte>();
        var one = new byte[1];
        while (await s.ReadAsync(one) == 1) { if (one[0] == '\n') return Encoding.UTF8.GetString(b.ToArray()).TrimEnd('\r'); b.Add(one[0]); }
        return b.Count > 0 ? Encoding.UTF8.GetString(b.ToArray()) : null;
    }
    /// <summary>
    /// Writes the text as UTF-8 exactly as given, with no line ending added.
    /// </summary>
    public static Task Send(Stream s, string text) => s.WriteAsync(Encoding.UTF8.GetBytes(text)).AsTask();
}

// A TLS host serving whichever certificate it was last given; a mail or FTP host first sends `greeting`
// and then one reply to each line it reads.
public sealed class TlsHost : IDisposable
{
    readonly Tcp tcp;
    /// <summary>
    /// Read at each handshake, so assigning a new certificate changes what the next connection is
    /// served.
    /// </summary>
    public X509Certificate2 Cert;
    public int Port => tcp.Port;
    public TlsHost(X509Certificate2 cert, string greeting = "", params string[] replies)
    {
        Cert = cert;
        tcp = new Tcp(0, async s =>
        {
            await Tcp.Send(s, greeting);
            // For each reply it first waits for one line from the client, whatever the line holds,
            // then sends the reply; the TLS handshake starts only after the last reply.
            foreach (var r in replies) { await Tcp.Line(s); await Tcp.Send(s, r); }
            await using var ssl = new SslStream(s);
            await ssl.AuthenticateAsServerAsync(Cert);
            // Waits for one byte so the connection stays open until the client sends something or
            // closes.
            _ = await ssl.ReadAsync(new byte[1]);
        });
    }
    public void Dispose() => tcp.Dispose();

    // A root made by the test and trusted in the test HOME's CurrentUser\Root store.
    public static readonly Lazy<X509Certificate2> Root = new(() =>
    {
        // Lazy, so the root is made and added to the store once per process, the first time Root
        // or Issue is used.
        var req = new CertificateRequest("CN=Almanac Test Root, O=Almanac Tests", ECDsa.Create(ECCurve.NamedCurves.nistP256), HashAlgorithmName.SHA256);
        req.CertificateExtensions.Add(new X509BasicConstraintsExtension(true, false, 0, true));
        req.CertificateExtensions.Add(new X509KeyUsageExtension(X509KeyUsageFlags.KeyCertSign | X509KeyUsageFlags.CrlSign, true));
        req.CertificateExtensions.Add(new X509SubjectKeyIdentifierExtension(req.PublicKey, false));
        // Valid from 400 days back, so leaves dated up to 400 days in the past still start inside
        // the root's own validity.
        var ca = req.CreateSelfSigned(DateTimeOffset.UtcNow.AddDays(-400), DateTimeOffset.UtcNow.AddYears(5));
        using var store = new X509Store(StoreName.Root, StoreLocation.CurrentUser);
        store.Open(OpenFlags.ReadWrite);
        // Only a copy of the raw certificate, without its private key, goes into the store; the
        // returned object keeps the key for signing.
        store.Add(X509CertificateLoader.LoadCertificate(ca.RawData));
        return ca;
    });

    // A certificate for 127.0.0.1 (or `name`) from that root, or signed by itself, valid for `days` days
    // from `from` days ago.
    public static X509Certificate2 Issue(int days, string name = "127.0.0.1", bool self = false, int from = 1)
    {
        var key = ECDsa.Create(ECCurve.NamedCurves.nistP256);
        var req = new CertificateRequest("CN=" + name, key, HashAlgorithmName.SHA256);
        var san = new SubjectAlternativeNameBuilder();
        if (IPAddress.TryParse(name, out var ip)) san.AddIpAddress(ip); else san.AddDnsName(name);
        req.CertificateExtensions.Add(san.Build());
        req.CertificateExtensions.Add(new X509BasicConstraintsExtension(false, false, 0, false));
        // The extended key usage is the standard TLS server-authentication purpose.
        req.CertificateExtensions.Add(new X509EnhancedKeyUsageExtension([new Oid("1.3.6.1.5.5.7.3.1")], false));
        req.CertificateExtensions.Add(X509AuthorityKeyIdentifierExtension.CreateFromCertificate(Root.Value, true, false));
        // The window is [now - from, now - from + days]; Issue(90, from: 100) ran from 100 days
        // ago and ended 10 days ago, so it is already expired, while the defaults leave 89 days.
        var start = DateTimeOffset.UtcNow.AddDays(-from);
        if (self) return req.CreateSelfSigned(start, start.AddDays(days));
        // Create returns a certificate without a private key, so the key is attached to a copy for
        // serving TLS and the first object is disposed.
        using var cert = req.Create(Root.Value, start, start.AddDays(days), RandomNumberGenerator.GetBytes(8));
        return cert.CopyWithPrivateKey(key);
    }
}

// A plain HTTP/1.1 server: `answer` gets the method, path and body and gives status, body and extra headers.
public sealed class Http : IDisposable
{
    readonly Tcp tcp;
    /// <summary>
    /// Every request is recorded; the lock is needed because each connection is served on its own
    /// task.
    /// </summary>
    public readonly List<(string Method, string Path, string Body)> Asked = new();
    public int Port => tcp.Port;
    public Http(Func<string, string, string, (int Status, string Body, string Headers)> answer) => tcp = new Tcp(0, async s =>
    {
        var first = (await Tcp.Line(s) ?? "").Split(' ');
        int length = 0;
        // Headers are read up to the first empty line; only Content-Length is used, and h[15..] is
        // the text after its 15-character name.
        for (string? h; (h = await Tcp.Line(s)) is { Length: > 0 };)
            if (h.StartsWith("Content-Length:", StringComparison.OrdinalIgnoreCase)) length = int.Parse(h[15..].Trim());
        var bytes = new byte[length];
        await s.ReadExactlyAsync(bytes);
        var body = Encoding.UTF8.GetString(bytes);
        lock (Asked) Asked.Add((first[0], first[1], body));
        var (status, text, headers) = answer(first[0], first[1], body);
        var reply = Encoding.UTF8.GetBytes(text);
        // `headers` goes in just before the blank line, so each extra header must end in \r\n; for
        // example (404, "", "") sends "HTTP/1.1 404 X" with Content-Length: 0.
        await Tcp.Send(s, $"HTTP/1.1 {status} X\r\nContent-Type: application/json\r\nContent-Length: {reply.Length}\r\nConnection: close\r\n{headers}\r\n");
        await s.WriteAsync(reply);
    });
    public void Dispose() => tcp.Dispose();
}

// A WHOIS server on 127.0.0.1:43 (the tests run as root): one query line in, the answer out, closed.
public sealed class Whois : IDisposable
{
    readonly Tcp tcp;
    public readonly List<string> Asked = new();
    /// <summary>
    /// Port 43 is fixed: a single query line is recorded (an empty string if none came), one answer
    /// is written, and the connection is then closed.
    /// </summary>
    public Whois(Func<string, string> answer) => tcp = new Tcp(43, async s =>
    {
        var q = await Tcp.Line(s) ?? "";
        lock (Asked) Asked.Add(q);
        await Tcp.Send(s, answer(q));
    });
    public void Dispose() => tcp.Dispose();
}

// An SMTP server that keeps each message it is given, as its decoded subject and body.
public sealed class SmtpSink : IDisposable
{
    readonly Tcp tcp;
    public readonly List<(string Subject, string Body)> Mail = new();
    public int Port => tcp.Port;
    public SmtpSink() => tcp = new Tcp(0, async s =>
    {
        await Tcp.Send(s, "220 sink\r\n");
        // Every command other than QUIT and DATA gets "250 ok", so EHLO, MAIL and RCPT always
        // succeed.
        for (string? l; (l = await Tcp.Line(s)) != null;)
        {
            var verb = l.Split(' ')[0].ToUpperInvariant();
            if (verb == "QUIT") { await Tcp.Send(s, "221 bye\r\n"); return; }
            if (verb != "DATA") { await Tcp.Send(s, "250 ok\r\n"); continue; }
            await Tcp.Send(s, "354 go on\r\n");
            var raw = new List<string>();
            // Data lines are read up to a lone "."; a leading doubled dot loses one dot, which
            // undoes SMTP dot-stuffing.
            for (string? d; (d = await Tcp.Line(s)) != null && d != ".";) raw.Add(d.StartsWith("..") ? d[1..] : d);
            lock (Mail) Mail.Add(Decode(raw));
            await Tcp.Send(s, "250 kept\r\n");
        }
    });
    public void Dispose() => tcp.Dispose();

    /// <summary>
    /// Points the settings at this sink on plain SMTP with fixed sender and recipient addresses,
    /// and returns the same object.
    /// </summary>
    public Settings Use(Settings s)
    {
        s.SmtpHost = "127.0.0.1"; s.SmtpPort = Port; s.SmtpTls = false;
        s.MailFrom = "almanac@example.test"; s.MailTo = "me@example.test";
        return s;
    }

    static (string, string) Decode(List<string> raw)
    {
        // Headers end at the first empty line; with none, IndexOf gives -1, so Take yields no
        // headers and Skip(0) makes every line body.
        int blank = raw.IndexOf("");
        // Folded continuation lines (starting with a space or tab) are joined onto the header
        // before them.
        var heads = string.Join("\n", raw.Take(blank)).Replace("\n ", " ").Replace("\n\t", " ").Split('\n');
        string Head(string name) => heads.FirstOrDefault(h => h.StartsWith(name + ":", StringComparison.OrdinalIgnoreCase))?[(name.Length + 1)..].Trim() ?? "";
        // Each UTF-8 B encoded word is replaced by its decoded text, and trailing whitespace is
        // eaten so adjacent words join; "=?utf-8?B?SGk=?=" becomes "Hi".
        var subject = System.Text.RegularExpressions.Regex.Replace(Head("Subject"), @"=\?utf-8\?B\?([^?]*)\?=\s*",
            m => Encoding.UTF8.GetString(Convert.FromBase64String(m.Groups[1].Value)), System.Text.RegularExpressions.RegexOptions.IgnoreCase);
        var body = raw.Skip(blank + 1).ToList();
        var coding = Head("Content-Transfer-Encoding").ToLowerInvariant();
        string text = coding == "base64" ? Encoding.UTF8.GetString(Convert.FromBase64String(string.Concat(body)))
            : coding == "quoted-printable" ? Qp(string.Join("\n", body)) : string.Join("\n", body);
        return (subject, text.Replace("\r\n", "\n"));
    }

    /// <summary>
    /// Soft breaks ("=" at a line end) are removed first; each "=XX" becomes one byte and the whole
    /// byte list is decoded as UTF-8 at the end, so "caf=C3=A9" gives "café". An "=" in the last
    /// two characters stays literal.
    /// </summary>
    static string Qp(string s)
    {
        var bytes = new List<byte>();
        s = s.Replace("=\n", "");
        for (int i = 0; i < s.Length; i++)
            if (s[i] == '=' && i + 2 < s.Length) { bytes.Add(Convert.ToByte(s.Substring(i + 1, 2), 16)); i += 2; }
            else bytes.AddRange(Encoding.UTF8.GetBytes(s[i].ToString()));
        return Encoding.UTF8.GetString(bytes.ToArray());
    }
}

// A DNS server on 127.0.0.1:53 answering from the records a test sets. The tests resolve through it only:
// run.sh gives the test process a private /etc/resolv.conf naming 127.0.0.1.
public sealed class LocalDns
{
    /// <summary>
    /// One instance per process, because port 53 can be bound only once; Start clears its records
    /// so nothing carries over between tests.
    /// </summary>
    static readonly Lazy<LocalDns> One = new(() => new LocalDns());
    readonly Dictionary<string, List<(ushort Type, byte[] Data)>> zone = new(StringComparer.OrdinalIgnoreCase);
    static readonly Dictionary<string, ushort> Types = new() { ["A"] = 1, ["NS"] = 2, ["MX"] = 15, ["TXT"] = 16, ["AAAA"] = 28 };

    // Refuses unless this process resolves through 127.0.0.1 alone, so no test asks the machine's resolver.
    public static LocalDns Start()
    {
        // The system's configured name servers are checked; Start throws if there are none or if
        // any of them is not 127.0.0.1.
        var servers = new DnsClient.LookupClient().NameServers;
        if (servers.Count == 0 || servers.Any(n => n.Address != "127.0.0.1"))
            throw new InvalidOperationException("DNS tests need /etc/resolv.conf to name 127.0.0.1 only: run tests/Core.Tests/run.sh.");
        lock (One.Value.zone) One.Value.zone.Clear();
        return One.Value;
    }

    LocalDns()
    {
        // The receive loop never ends; a query that Answer cannot parse, or a failed send, gets no
        // reply.
        var udp = new UdpClient(new IPEndPoint(IPAddress.Loopback, 53));
        _ = Task.Run(async () =>
        {
            while (true)
            {
                var q = await udp.ReceiveAsync();
                try { await udp.SendAsync(Answer(q.Buffer), q.RemoteEndPoint); } catch { }
            }
        });
    }

    // Sets every record of `name`: ("MX", "10 mx.example.test"), ("TXT", "v=spf1 -all"), ("A", "127.0.0.1") ...
    public void Set(string name, params (string Type, string Value)[] records)
    {
        // Replaces every record the name had; a type missing from Types throws, and names match
        // regardless of case.
        lock (zone) zone[name] = records.Select(r => (Types[r.Type], Data(r.Type, r.Value))).ToList();
    }

    /// <summary>
    /// Builds record data in DNS wire form: raw address bytes for A and AAAA, a wire name for NS, a
    /// big-endian preference followed by a name for MX, and a single length-prefixed string
    /// otherwise, so "v=spf1 -all" becomes 11 followed by its bytes.
    /// </summary>
    static byte[] Data(string type, string value) => type switch
    {
        "A" or "AAAA" => IPAddress.Parse(value).GetAddressBytes(),
        "NS" => Name(value),
        "MX" => [.. BitConverter.GetBytes(IPAddress.HostToNetworkOrder(short.Parse(value.Split(' ')[0]))), .. Name(value.Split(' ')[1])],
        _ => [(byte)value.Length, .. Encoding.ASCII.GetBytes(value)],
    };

    /// <summary>
    /// "mx.example.test." gives 2 "mx" 7 "example" 4 "test" 0: each label is prefixed by its
    /// length, and a zero byte ends the name.
    /// </summary>
    static byte[] Name(string name) =>
        [.. name.TrimEnd('.').Split('.', StringSplitOptions.RemoveEmptyEntries).SelectMany(l => new[] { (byte)l.Length }.Concat(Encoding.ASCII.GetBytes(l))), 0];

    byte[] Answer(byte[] q)
    {
        int p = 12;
        var labels = new List<string>();
        // The question name starts after the 12-byte header and is read label by label up to its
        // zero byte.
        while (q[p] != 0) { labels.Add(Encoding.ASCII.GetString(q, p + 1, q[p])); p += q[p] + 1; }
        p++;
        ushort type = (ushort)(q[p] << 8 | q[p + 1]);
        // The question is copied with its name, type and class for the echo in the reply.
        var question = q[12..(p + 4)];
        List<(ushort Type, byte[] Data)>? all;
        lock (zone) zone.TryGetValue(string.Join('.', labels), out all);
        var found = all?.Where(r => r.Type == type).ToList() ?? [];
        // The reply copies the query id and sets the response and recursion flags; an unknown name
        // gets rcode 3 (name error), while a known name with no records of the asked type gets an
        // empty success. One question is declared, and the answer count is carried in its low
        // byte.
        var r = new List<byte> { q[0], q[1], 0x81, (byte)(all == null ? 0x83 : 0x80), 0, 1, 0, (byte)found.Count, 0, 0, 0, 0 };
        r.AddRange(question);
        foreach (var (t, data) in found)
            r.AddRange([0xC0, 12, (byte)(t >> 8), (byte)t, 0, 1, 0, 0, 0, 60, (byte)(data.Length >> 8), (byte)data.Length, .. data]);
        return r.ToArray();
    }
}
