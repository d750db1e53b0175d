/*
 * Looks up a domain's registration details, using RDAP when IANA's bootstrap list names an RDAP
 * service for its TLD and WHOIS otherwise. Lookup takes the TLD and gets the bootstrap map through
 * GetBootstrap, which is kept in the Db under the "bootstrap" key for seven days. It then either
 * fetches JSON with Rdap and ParseRdap, or sends a port-43 query with Whois and ParseWhois. Both
 * paths fill a RegInfo with Unix-second dates from ParseDate, set Found to false for unregistered
 * domains, put other failures in Error, and throw RateLimitedException when the registry asks to
 * slow down. The WHOIS host for each TLD is found once through whois.iana.org and saved in the
 * same Bootstrap state.
 */
using System.Globalization;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.Json;

namespace Almanac.Core;

/// <summary>Umožní se ověřit doménu u jejího registrátora — RDAP ve standardizovaném JSONu, nebo WHOIS tam, kde RDAP není.</summary>
public static class RegLookup
{
    public const string BootstrapUrl = "https://data.iana.org/rdap/dns.json";

    /// <summary>
    /// Matched as substrings of the lowercased WHOIS reply, so any wording that contains one of
    /// these phrases counts.
    /// </summary>
    static readonly string[] RateWords =
        ["limit exceeded", "rate limit", "quota exceeded", "too many requests", "queries exceeded", "try again later", "access denied", "excessive querying"];

    /// <summary>
    /// Also substrings of the lowercased reply. They are only consulted when ParseWhois found no
    /// registration fields at all.
    /// </summary>
    static readonly string[] MissingWords =
        ["no match", "not found", "no entries found", "no data found", "status: free", "status: available", "is available for", "no object found",
         "domain not found", "nothing found"];

    /// <summary>
    /// WHOIS keys are compared for exact equality after ParseWhois normalizes them, so a key must
    /// be listed in its trimmed, lowercased form. Expiry keys are tested before the other groups.
    /// </summary>
    static readonly string[] ExpiryKeys =
        ["registry expiry date", "registrar registration expiration date", "expiry date", "expiration date", "expires", "expires on", "expire", "expire date", "paid-till", "renewal date", "expiration time", "expiry", "validity", "domain expiration date", "expired"];

    static readonly string[] CreatedKeys =
        ["creation date", "created", "created on", "registered", "registered on", "registration time", "domain registered", "registration date", "domain registration date", "created date"];

    static readonly string[] UpdatedKeys =
        ["updated date", "last updated", "last updated on", "changed", "modified", "last modified", "last-update", "last update"];

    static readonly string[] RegistrarKeys =
        ["registrar", "sponsoring registrar", "registrar name", "registrar organization"];

    static readonly string[] NsKeys =
        ["name server", "nserver", "nameserver", "name servers", "nameservers", "ns"];

    static readonly string[] StatusKeys =
        ["domain status", "status", "state"];

    /// <summary>
    /// Parsed with the invariant culture, so the MMM and ddd patterns expect English month and day
    /// names.
    /// </summary>
    static readonly string[] DateFormats =
    [
        "yyyy-MM-dd", "yyyy.MM.dd", "yyyy/MM/dd", "yyyyMMdd", "dd-MMM-yyyy", "dd.MM.yyyy", "dd/MM/yyyy", "d MMM yyyy",
        "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:sszzz", "yyyy.MM.dd HH:mm:ss", "dd-MMM-yyyy HH:mm:ss", "dd.MM.yyyy HH:mm:ss",
        "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-dd HH:mm:ss 'UTC'", "ddd MMM dd HH:mm:ss 'GMT' yyyy", "ddd MMM d HH:mm:ss 'GMT' yyyy",
        "MMMM d yyyy", "MMM d yyyy",
    ];

    /// <summary>
    /// AssumeUniversal treats a date with no offset as UTC, and AdjustToUniversal converts any
    /// stated offset to UTC before the Unix seconds are taken.
    /// </summary>
    const DateTimeStyles Tz = DateTimeStyles.AllowLeadingWhite | DateTimeStyles.AllowTrailingWhite | DateTimeStyles.AllowInnerWhite | DateTimeStyles.AdjustToUniversal | DateTimeStyles.AssumeUniversal;

    static HttpClient Make()
    {
        // Only one client is built and shared for all requests. Redirects are followed up to four
        // times.
        var c = new HttpClient(new SocketsHttpHandler { AllowAutoRedirect = true, MaxAutomaticRedirections = 4, AutomaticDecompression = DecompressionMethods.All });
        // When this timeout fires, the caller's token is not cancelled, so Rdap reports it as "did
        // not answer in time".
        c.Timeout = TimeSpan.FromSeconds(25);
        c.DefaultRequestHeaders.TryAddWithoutValidation("User-Agent", UserAgent);
        c.DefaultRequestHeaders.TryAddWithoutValidation("Accept", "application/rdap+json, application/json");
        return c;
    }

    /// <summary>
    /// Static initializers run in text order, so this must stay above Http; otherwise Make would
    /// read UserAgent before it is assigned.
    /// </summary>
    public static readonly string UserAgent = "Almanac/" + Licensing.Version + " (domain expiry watcher; one lookup per domain per day)";

    static readonly HttpClient Http = Make();

    /// <summary>V testu — místo seznamu od IANA ukáže doména na tento RDAP server.
    /// Jinak je to null a čte se list od IANA.</summary>
    static string? DevRdap => null;

    public static string Tld(string domain)
    {
        // If there is no dot, LastIndexOf gives -1, so the whole string is returned. For
        // "shop.example.cz" the result is "cz".
        int dot = domain.LastIndexOf('.') + 1;
        return domain[dot..];
    }

    public static async Task<Bootstrap> GetBootstrap (Db db, CancellationToken ct)
    {
        // A missing state row starts as an empty Bootstrap, which forces a download.
        var bs = db.GetState<Bootstrap> ("bootstrap") ?? new ();
        // The cache is reused only if it holds at least one RDAP entry and is less than seven days
        // old.
        if (bs.Rdap.Count > 0 && Fmt.Now - bs.Ts < 7 * Fmt.Day)
        {
            return bs;
        }
        try
        {
            using var doc = JsonDocument.Parse (await Http.GetStringAsync (BootstrapUrl, ct));
            var map = new Dictionary<string, string> ();
            foreach (var entry in doc.RootElement.GetProperty ("services").EnumerateArray ())
            {
                // Each service entry is a pair: [list of TLDs, list of base URLs]. An https URL is
                // preferred, otherwise the first URL is used.
                var baseUrl = entry[1].EnumerateArray ().Select (u => u.GetString ())
                    .FirstOrDefault (u => u != null && u.StartsWith ("https://", StringComparison.OrdinalIgnoreCase))
                    ?? entry[1].EnumerateArray ().Select (u => u.GetString ()).FirstOrDefault ();
                if (baseUrl == null)
                {
                    continue;
                }
                foreach (var t in entry[0].EnumerateArray ())
                {
                    // TLD keys are lowercased and every base URL ends in "/", so Rdap can append
                    // "domain/<name>" directly.
                    map[t.GetString ()!.ToLowerInvariant ()] = baseUrl.EndsWith ('/') ? baseUrl : baseUrl + "/";
                }
            }
            // An empty or failed download never replaces the stored map, so a stale map stays
            // usable.
            if (map.Count > 0)
            {
                bs.Rdap = map;
                bs.Ts = Fmt.Now;
                db.SetState ("bootstrap", bs);
            }
        }
        catch (Exception ex) when (ex is not OperationCanceledException)
        {
            // Any failure other than cancellation is logged and the old or empty bootstrap is
            // returned, so the lookup falls back to WHOIS instead of failing.
            Log.Write ("IANA bootstrap list: " + ex.Message);
        }
        return bs;
    }

    /// <summary>Kterým serverem se jde hledat tato doména.</summary>
    public static async Task<string> ServerFor (Db db, string domain, CancellationToken ct)
    {
        var dev = DevRdap;
        if (dev != null)
        {
            // The dev server returns Authority, which includes any port. The normal path returns
            // Host only.
            return new Uri (dev).Authority;
        }
        var bs = await GetBootstrap (db, ct);
        // A TLD with no RDAP service yields "whois:" plus the TLD, for example "whois:cz".
        return bs.Rdap.TryGetValue (Tld (domain), out var b) ? new Uri (b).Host : "whois:" + Tld (domain);
    }

    public static async Task<RegInfo> Lookup (Db db, string domain, CancellationToken ct)
    {
        var tld = Tld (domain);
        var dev = DevRdap;
        if (dev == null)
        {
            var bs = await GetBootstrap (db, ct);
            // If the TLD is absent, dev stays null and the lookup goes to WHOIS.
            bs.Rdap.TryGetValue (tld, out dev);
        }
        return dev != null ? await Rdap (dev.EndsWith ('/') ? dev : dev + "/", domain, ct) : await Whois (db, domain, ct);
    }

    /// <summary>
    /// In seconds. It bounds the entire WHOIS connect, send and read together, not each step.
    /// </summary>
    const int SlowTimeout = 20;

    static async Task<RegInfo> Rdap (string baseUrl, string domain, CancellationToken ct)
    {
        // Ts and Server are set before the request, so every returned result, including errors,
        // carries them.
        var info = new RegInfo { Ts = Fmt.Now, Source = "RDAP", Server = new Uri (baseUrl).Host };
        try
        {
            using var resp = await Http.GetAsync (baseUrl + "domain/" + domain, ct);
            if (resp.StatusCode == HttpStatusCode.TooManyRequests)
            {
                // The wait comes from Retry-After, either as a delay in seconds or as a date
                // converted to seconds from now and floored at zero. It is 0 when the header is
                // absent.
                throw new RateLimitedException (info.Server,
                    resp.Headers.RetryAfter?.Delta?.TotalSeconds is { } s ? (long) s
                    : resp.Headers.RetryAfter?.Date is { } d ? Math.Max (0, (long) (d - DateTimeOffset.UtcNow).TotalSeconds) : 0);
            }
            if (resp.StatusCode == HttpStatusCode.NotFound)
            {
                // A 404 means the registry has no such domain, not a lookup failure, so Error
                // stays empty.
                info.Found = false;
                return info;
            }
            if (!resp.IsSuccessStatusCode)
            {
                info.Error = $"The registry's RDAP service answered with status {(int) resp.StatusCode}.";
                return info;
            }
            using var doc = JsonDocument.Parse (await resp.Content.ReadAsStringAsync (ct));
            ParseRdap (doc.RootElement, info);
        }
        catch (RateLimitedException)
        {
            // Rate limiting is passed to the caller unchanged instead of becoming an Error
            // message.
            throw;
        }
        catch (OperationCanceledException) when (!ct.IsCancellationRequested)
        {
            // The filter separates the client timeout from a real cancellation by the caller. A
            // real cancellation still propagates.
            info.Error = "The registry's RDAP service did not answer in time.";
        }
        catch (HttpRequestException)
        {
            info.Error = "The registry's RDAP service could not be reached.";
        }
        catch (JsonException)
        {
            info.Error = "The registry's RDAP service sent an answer that could not be read.";
        }
        return info;
    }

    public static void ParseRdap (JsonElement root, RegInfo info)
    {
        if (root.TryGetProperty ("events", out var events) && events.ValueKind == JsonValueKind.Array)
        {
            foreach (var e in events.EnumerateArray ())
            {
                // Events with no usable date are skipped. If an action repeats, the later event
                // overwrites the earlier one.
                var act = e.TryGetProperty ("eventAction", out var a) ? a.GetString () ?? "" : "";
                long t = e.TryGetProperty ("eventDate", out var d) && ParseDate (d.GetString (), out var u) ? u : 0;
                if (t == 0)
                {
                    continue;
                }
                switch (act.ToLowerInvariant ())
                {
                    case "registration":
                        info.Created = t;
                        break;
                    case "expiration":
                        info.Expiry = t;
                        break;
                    case "last changed":
                        info.Updated = t;
                        break;
                }
            }
        }
        if (root.TryGetProperty ("status", out var st) && st.ValueKind == JsonValueKind.Array)
        {
            // Empty and duplicate status strings are dropped, and the registry's order is kept.
            info.Statuses = st.EnumerateArray ().Select (s => s.GetString () ?? "").Where (s => s != "").Distinct ().ToList ();
        }
        if (root.TryGetProperty ("nameservers", out var ns) && ns.ValueKind == JsonValueKind.Array)
        {
            // Names are normalized so the RDAP and WHOIS paths produce comparable lists. For
            // example, "NS1.Example.NET." becomes "ns1.example.net", and the list is then
            // de-duplicated and sorted.
            info.Nameservers = ns.EnumerateArray ()
                .Select (n => (n.TryGetProperty ("ldhName", out var v) ? v.GetString () ?? "" : "").TrimEnd ('.').ToLowerInvariant ())
                .Where (n => n != "").Distinct ().Order ().ToList ();
        }
        if (root.TryGetProperty ("entities", out var ents) && ents.ValueKind == JsonValueKind.Array)
        {
            foreach (var e in ents.EnumerateArray ())
            {
                // Only entities whose roles include "registrar" are considered. The first one that
                // yields a name wins.
                if (!e.TryGetProperty ("roles", out var roles) || !roles.EnumerateArray ().Any (r => r.GetString () == "registrar"))
                {
                    continue;
                }
                var name = "";
                if (e.TryGetProperty ("vcardArray", out var vcard) && vcard.ValueKind == JsonValueKind.Array && vcard.GetArrayLength () > 1)
                {
                    // vcardArray[1] holds the properties as [name, params, type, value]. An "org"
                    // value is kept but can still be replaced, while an "fn" value ends the
                    // search.
                    foreach (var field in vcard[1].EnumerateArray ())
                    {
                        if (field.GetArrayLength () > 3 && field[0].GetString () is "fn" or "org" && field[3].ValueKind == JsonValueKind.String
                            && field[3].GetString () is { Length: > 0 } v)
                        {
                            name = v;
                            if (field[0].GetString () == "fn")
                            {
                                break;
                            }
                        }
                    }
                }
                // The handle is the fallback when no fn or org text is present.
                if (name == "" && e.TryGetProperty ("handle", out var h))
                {
                    name = h.GetString () ?? "";
                }
                if (name != "")
                {
                    info.Registrar = name;
                    break;
                }
            }
        }
    }

    static async Task<string> WhoisQuery (string server, string query, CancellationToken ct)
    {
        using var limit = CancellationTokenSource.CreateLinkedTokenSource (ct);
        // The linked source cancels on either the caller's token or the SlowTimeout deadline.
        limit.CancelAfter (TimeSpan.FromSeconds (SlowTimeout));
        using var tcp = new TcpClient ();
        await tcp.ConnectAsync (server, 43, limit.Token);
        await using var s = tcp.GetStream ();
        await s.WriteAsync (Encoding.ASCII.GetBytes (query + "\r\n"), limit.Token);
        using var ms = new MemoryStream ();
        var buf = new byte[8192];
        int n;
        // The size check runs before each read, so the reply can exceed 200,000 bytes by less than
        // one buffer.
        while (ms.Length < 200_000 && (n = await s.ReadAsync (buf, limit.Token)) > 0)
        {
            ms.Write (buf, 0, n);
        }
        return Encoding.UTF8.GetString (ms.ToArray ());
    }

    static async Task<RegInfo> Whois (Db db, string domain, CancellationToken ct)
    {
        var tld = Tld (domain);
        var info = new RegInfo { Ts = Fmt.Now, Source = "WHOIS" };
        // The state is read directly instead of through GetBootstrap, so WHOIS host entries are
        // added to whatever bootstrap is stored.
        var bs = db.GetState<Bootstrap> ("bootstrap") ?? new ();
        try
        {
            if (!bs.Whois.TryGetValue (tld, out var host))
            {
                // IANA's answer for a TLD has a "whois:" line naming the registry's server. The
                // text after that prefix is the host.
                var about = (await WhoisQuery ("whois.iana.org", tld, ct)).Split ('\n').Select (l => l.Trim ())
                    .FirstOrDefault (l => l.StartsWith ("whois:", StringComparison.OrdinalIgnoreCase));
                host = about?[6..].Trim () ?? "";
                // An empty host is cached too, so a TLD with no WHOIS server is not asked about
                // again.
                bs.Whois[tld] = host;
                db.SetState ("bootstrap", bs);
            }
            if (host == "")
            {
                info.Error = "The ." + tld + " registry offers neither RDAP nor WHOIS, so its domains cannot be looked up.";
                return info;
            }
            info.Server = host;
            // Some registries need their own query form instead of the bare domain name.
            var query = tld switch
            {
                "de" => "-T dn,ace " + domain,
                "jp" => domain + "/e",
                _ => domain,
            };
            var text = await WhoisQuery (host, query, ct);
            var lower = text.ToLowerInvariant ();
            // Rate-limit phrases count only in short replies, so a full record whose terms mention
            // them is still parsed.
            if (RateWords.Any (lower.Contains) && text.Length < 1_200)
            {
                throw new RateLimitedException (host, 0);
            }
            if (text.Trim () == "")
            {
                info.Error = "The registry's WHOIS service sent an empty answer.";
                return info;
            }
            ParseWhois (text, info);
            // A reply counts as "not found" only when no field other than a free or available
            // status was read. Updated is not checked here.
            if (info.Created == 0 && info.Expiry == 0 && info.Registrar == "" && info.Nameservers.Count == 0
                && info.Statuses.All (s => s.Equals ("free", StringComparison.OrdinalIgnoreCase) || s.Equals ("available", StringComparison.OrdinalIgnoreCase)))
            {
                // For example, a reply saying "No match for example.com" has no fields but matches
                // MissingWords, so Found is false. A free or available status gives the same
                // result even without those words.
                if (info.Statuses.Count > 0 || MissingWords.Any (lower.Contains))
                {
                    info.Statuses.Clear ();
                    info.Found = false;
                    return info;
                }
                // Found is left unchanged here; the reply was neither readable nor clearly empty.
                info.Error = "The registry's WHOIS answer had no registration details Almanac could read.";
            }
        }
        catch (RateLimitedException)
        {
            throw;
        }
        catch (OperationCanceledException) when (!ct.IsCancellationRequested)
        {
            info.Error = "The registry's WHOIS service did not answer in time.";
        }
        catch (SocketException)
        {
            // Raised when the TCP connect fails.
            info.Error = "The registry's WHOIS service could not be reached.";
        }
        catch (IOException)
        {
            // Raised when the stream breaks during writing or reading.
            info.Error = "The registry's WHOIS service closed the connection.";
        }
        return info;
    }

    public static void ParseWhois (string text, RegInfo info)
    {
        foreach (var raw in text.Split ('\n'))
        {
            var line = raw.Trim ();
            // Comment and footer lines are skipped before the key is split off.
            if (line.StartsWith ('%') || line.StartsWith ('#') || line.StartsWith (">>>"))
            {
                continue;
            }
            // The key ends at the first colon, so values that contain colons, such as times, stay
            // whole.
            var i = line.IndexOf (':');
            if (i <= 0)
            {
                continue;
            }
            var key = line[..i].Trim ().TrimEnd ('.').ToLowerInvariant ().Trim ('[', ']'); // DENIC píše klíče „[Status]“ oddělenými závorkami
            var val = line[(i + 1)..].Trim ();
            if (val == "")
            {
                continue;
            }
            // Dates and the registrar keep their first parsed value, so repeated keys later in the
            // reply do not overwrite them.
            if (ExpiryKeys.Contains (key))
            {
                if (info.Expiry == 0 && ParseDate (val, out var u))
                {
                    info.Expiry = u;
                }
            }
            else if (CreatedKeys.Contains (key))
            {
                if (info.Created == 0 && ParseDate (val, out var u))
                {
                    info.Created = u;
                }
            }
            else if (UpdatedKeys.Contains (key))
            {
                if (info.Updated == 0 && ParseDate (val, out var u))
                {
                    info.Updated = u;
                }
            }
            else if (RegistrarKeys.Contains (key))
            {
                if (info.Registrar == "")
                {
                    info.Registrar = val;
                }
            }
            else if (NsKeys.Contains (key))
            {
                var ns = val.Split (' ', '\t')[0].TrimEnd ('.').ToLowerInvariant ();
                if (ns.Contains ('.') && !info.Nameservers.Contains (ns))
                {
                    info.Nameservers.Add (ns);
                }
            }
            else if (StatusKeys.Contains (key))
            {
                // One line may list several statuses separated by commas. Each is shortened by
                // StatusCodes.Short and added once.
                foreach (var s in val.Split (',', StringSplitOptions.RemoveEmptyEntries | StringSplitOptions.TrimEntries))
                {
                    if (!info.Statuses.Contains (StatusCodes.Short (s)))
                    {
                        info.Statuses.Add (StatusCodes.Short (s));
                    }
                }
            }
        }
        // Sorted ordinally so the result matches the ordered list that ParseRdap produces.
        info.Nameservers.Sort (StringComparer.Ordinal);
    }

    public static bool ParseDate (string? text, out long unix)
    {
        unix = 0;
        if (string.IsNullOrWhiteSpace (text))
        {
            return false;
        }
        var t = text.Trim ();
        // Three candidates are tried in turn: the whole text, its first word, and its first two
        // words. This way, trailing notes after a date or time can still be parsed.
        foreach (var piece in new[] { t, t.Split (' ')[0], string.Join (' ', t.Split (' ').Take (2)) })
        {
            if (DateTimeOffset.TryParseExact (piece, DateFormats, CultureInfo.InvariantCulture, Tz, out var d)
                || (piece.Contains ('T') && DateTimeOffset.TryParse (piece, CultureInfo.InvariantCulture, Tz, out d)))
            {
                // A parsed year outside 1985 to 2200 rejects the whole value at once, and the
                // remaining candidates are not tried.
                if (d.Year < 1985 || d.Year > 2200)
                {
                    return false;
                }
                unix = d.ToUnixTimeSeconds ();
                return true;
            }
        }
        return false;
    }
}

// A registry asked us to slow down; RetryAfter is its wait in seconds, 0 when it named none.
public sealed class RateLimitedException (string server, long retryAfterSeconds)
    : Exception ($"{server} is limiting lookups.")
{
    public long RetryAfter { get; } = retryAfterSeconds;
}
