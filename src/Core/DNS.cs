using DnsClient;
using DnsClient.Protocol;

namespace Almanac.Core;

// Reads what a domain publishes about itself in DNS: its name servers, addresses, mail
// servers and text records. Comparing one snapshot with the next shows what changed.
public static class DnsSnap
{
    // Caching is off, since a change must be seen on the next check.
    static readonly Lazy<LookupClient> Client = new(() => new(new LookupClientOptions { UseCache = false, Timeout = TimeSpan.FromSeconds(6), Retries = 1, ThrowDnsErrors = false }));

    // Ask each of the network's DNS servers in turn until one answers definitively - found it,
    // or "no such name" - and give up only when none does. Null means nothing answered;
    // an empty list is a genuine answer of "none".
    static async Task<List<string>?> Ask(string name, QueryType type, Func<IDnsQueryResponse, IEnumerable<string>> read, CancellationToken ct)
    {
        // Keeps only the last server's failure; earlier failures are overwritten and never logged.
        var failure = "";
        foreach (var server in Client.Value.NameServers.Take(6))
        {
            try
            {
                // Each server is queried on its own so that one server's error does not hide
                // another's answer.
                var reply = await Client.Value.QueryServerAsync(new[] { server }, name, type, QueryClass.IN, ct);
                // NXDOMAIN counts as definitive, so a missing name yields an empty list rather
                // than null and is not retried elsewhere.
                if (!reply.HasError || reply.Header.ResponseCode == DnsHeaderResponseCode.NotExistentDomain)
                    return read(reply).Select(s => s.Trim()).Where(s => s != "").Distinct(StringComparer.Ordinal).Order(StringComparer.Ordinal).ToList();
                failure = $"{reply.ErrorMessage} (from {server})";
            }
            catch (Exception ex) when (ex is not OperationCanceledException || !ct.IsCancellationRequested) { failure = $"{ex.Message} (from {server})"; }
        }
        // Reached only when every server tried failed or errored; cancellation requested by the
        // caller propagates instead.
        Log.Write($"DNS {type} {name}: {failure}");
        return null;
    }

    static string Host(DnsString s) => s.Value.TrimEnd('.').ToLowerInvariant();   // "EXAMPLE.com." -trailing dot changes nothing

    static string Text(TxtRecord t) => string.Concat(t.Text);             // TXT values are split into <=255-byte pieces; rejoin

    // Everything the network can say about `domain`. A list whose lookup failed stays null,
    // so it can be skipped in a comparison rather than reported as changed.
    public static async Task<DnsInfo> Take(string domain, CancellationToken ct)
    {
        // The lookups run one after another, so a slow network can cost up to several timeouts per
        // record type.
        var info = new DnsInfo
        {
            Ts = Fmt.Now,
            Ns = await Ask(domain, QueryType.NS, r => r.Answers.NsRecords().Select(n => Host(n.NSDName)), ct),
            A = await Ask(domain, QueryType.A, r => r.Answers.ARecords().Select(a => a.Address.ToString()), ct),
            Aaaa = await Ask(domain, QueryType.AAAA, r => r.Answers.AaaaRecords().Select(a => a.Address.ToString()), ct),
            Mx = await Ask(domain, QueryType.MX, r => r.Answers.MxRecords().Select(m => $"{m.Preference} {Host(m.Exchange)}"), ct),
            Txt = await Ask(domain, QueryType.TXT, r => r.Answers.TxtRecords().Select(Text), ct),
        };
        // SPF is taken from the TXT records already fetched, so it is null exactly when the TXT
        // lookup failed.
        info.Spf = info.Txt?.Where(t => t.StartsWith("v=spf1", StringComparison.OrdinalIgnoreCase)).ToList();
        // DMARC lives at the _dmarc subdomain, so it needs its own lookup and can fail
        // independently of TXT.
        info.Dmarc = await Ask("_dmarc." + domain, QueryType.TXT, r => r.Answers.TxtRecords().Select(Text).Where(t => t.StartsWith("v=DMARC1", StringComparison.OrdinalIgnoreCase)), ct);
        return info;
    }

    // Whether `name` has an IPv4 or IPv6 address.
    static async Task<bool> Exists(string name, CancellationToken ct)
    {
        var a = await Ask(name, QueryType.A, r => r.Answers.ARecords().Select(x => x.Address.ToString()), ct);
        // AAAA is asked only when no IPv4 address was found.
        if (a is { Count: > 0 }) return true;
        var aaaa = await Ask(name, QueryType.AAAA, r => r.Answers.AaaaRecords().Select(x => x.Address.ToString()), ct);
        return aaaa is { Count: > 0 };
    }

    // Hosts and ports of `domain` worth connecting to: the domain itself, www, up to four
    // mail exchangers from its MX records, and a mail host if one exists.
    public static async Task<List<Offer>> Discover(string domain, CancellationToken ct)
    {
        var offers = new List<Offer>();
        if (await Exists(domain, ct)) offers.Add(new() { Name = domain, Port = 443, Why = "the domain itself has an address" });
        if (await Exists("www." + domain, ct)) offers.Add(new() { Name = "www." + domain, Port = 443, Why = "www exists" });
        // Exchanges without a dot, such as the "." null MX that refuses mail, are dropped before
        // taking the four most preferred.
        foreach (var mx in (await Ask(domain, QueryType.MX, r => r.Answers.MxRecords().Select(m => $"{m.Preference:D5} {Host(m.Exchange)}"), ct) ?? []).Select(s => s[5..].TrimStart()).Distinct(StringComparer.Ordinal).Where(h => h.Contains('.')).Take(4))
            offers.Add(new() { Name = mx, Port = 25, Why = "receives this domain's mail (MX record); port 25 is often blocked on home connections" });
        if (await Exists("mail." + domain, ct))
        {
            offers.Add(new() { Name = "mail." + domain, Port = 993, Why = "mail host: IMAP over TLS" });
            offers.Add(new() { Name = "mail." + domain, Port = 465, Why = "mail host: SMTP over TLS" });
        }
        return offers;
    }

    /// <summary>
    /// A failed lookup on either side counts as unchanged; a case-only difference is not reported
    /// either.
    /// </summary>
    public static bool Same(List<string>? a, List<string>? b) => a is null || b is null || a.SequenceEqual(b, StringComparer.OrdinalIgnoreCase);
    public static string Show(List<string>? list) => list is null ? "(lookup failed)" : list.Count == 0 ? "(none)" : string.Join(", ", list);
}

public sealed class EngineStatus
{
    public bool Allowed = true, Online = true;
    public int Waiting;
    public string Doing = "";
    public long LastCheck;
}
