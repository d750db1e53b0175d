namespace Almanac.Core;

public sealed class Item
{
    public const string Domain = "domain", Host = "host";
    public long Id;
    public string Kind = Domain;        // domain or host
    public string Name = "";
    /// <summary>
    /// Ignored for domains.
    /// </summary>
    public int Port = 443;              // hosts only
    public string Proto = "auto";
    public string Group = "";
    public string Owner = "";
    public string Note = "";
    public bool IsHost => Kind == Host;
    /// <summary>
    /// Port 443 is left out of the label. Key always includes the port.
    /// </summary>
    public string Label => IsHost && Port != 443 ? Name + ":" + Port : Name;
    public string TypeName => IsHost ? "Host" : "Domain";

    /// <summary>Identifies the watched thing: the name, and for a host the port as well.</summary>
    public string Key => IsHost ? "host|" + Name + "|" + Port : "domain|" + Name;

    /// <summary>Per-item switches. A blank means "do what everything else does".</summary>
    public bool? Toast, Email, Webhook;
    public bool LetExpire;
    public long ManualExpiry;
    public long Created;
}

public sealed class ChainCert
{
    public string Subject = "", Issuer = "";
    public long NotBefore, NotAfter;          // seconds
    public string KeyType = "";              // RSA 2048, EC P-256 ...
    public int KeyBits;
    public string SigAlg = "";
    public string Sha256 = "";
    public bool Served;                       // sent by the server itself, as opposed to cached or added
    public bool Root;
}

public sealed class CertInfo
{
    public string Subject = "", SubjectFull = "";
    public string Issuer = "", IssuerFull = "";
    public List<string> Names = new();
    public long NotBefore, NotAfter;
    /// <summary>The certificate's own lifetime, set by whoever issued it. A Let's
    /// Encrypt certificate lasts three months but is renewed a month or two in;
    /// measuring overdue from the expiry date alone would miss that.</summary>
    public int LifetimeDays;
    public bool Auto;                          // issued by one that renews itself
    /// <summary>Around two thirds of the way through the life: when the next one is usually out.</summary>
    public int UsualRenewalDays => Math.Max(1, LifetimeDays / 3);
    /// <summary>15 days for a 90 day certificate, 66 for 397 days: a sixth of the life.</summary>
    public int OverdueDays => Math.Max(1, LifetimeDays / 6);
    public string KeyType = "";               // RSA 2048 / EC P-256
    public int KeyBits;
    public string SigAlg = "";
    public string Serial = "";
    public string Sha256 = "", Sha1 = "";
    public List<ChainCert> Chain = new();
    public string Revocation = "";            // empty, good, revoked, unknown
}

/// <summary>One thing worth telling the user about a certificate.</summary>
public sealed class Problem
{
    public const string Expired = "expired", NotYet = "notyet", Mismatch = "mismatch",
        Incomplete = "incomplete", Untrusted = "untrusted", SelfSigned = "selfsigned",
        Revoked = "revoked", WeakKey = "weakkey", WeakSig = "weaksig";
    public string Code = "";
    public string Text = "";
}

public sealed class CertResult
{
    public long Ts;
    public bool Ok;
    public CertInfo? Cert;
    public string Error = "";
    public string Ip = "", Tls = "", Proto = "";
    public List<Problem> Problems = new();
}

public sealed class RegInfo
{
    public long Ts;
    public string Source = "";                // rdap or whois
    public string Server = "";
    /// <summary>
    /// Defaults to true. Only a lookup that says otherwise marks a domain as unregistered.
    /// </summary>
    public bool Found = true;
    public long Created, Updated, Expiry;
    public string Registrar = "";
    public List<string> Statuses = new();
    public List<string> Nameservers = new();
    public string Error = "";
    /// <summary>
    /// Ok depends on Error alone. A lookup that finds nothing can still be Ok with Found false.
    /// </summary>
    public bool Ok => Error == "";
}

public sealed class DnsInfo
{
    public long Ts;
    /// <summary>
    /// A null list means that question failed. An empty list means it was answered with no records.
    /// </summary>
    public List<string>? Ns, A, Aaaa, Mx, Txt, Spf, Dmarc;
}

/// <summary>What was last seen of one watched thing.</summary>
public sealed class IState
{
    public long ItemId;
    public long LastCheck, NextCheck;
    public CertResult? Cert;
    /// <summary>
    /// Shared by the certificate and registry checks. A success of either resets it, and it sets
    /// the host retry backoff.
    /// </summary>
    public int Fails;
    public string CertError = "", RegError = "";
    public RegInfo? Reg;
    public long RegTried;
    public long RegManual;                     // last time this one was asked for by hand
    public DnsInfo? Dns;
    /// <summary>What has been said about each date, and what else is owed. Kept with the
    /// watching state because it has no reason to outlive the watched thing.</summary>
    public Dictionary<string, RemState> Rem = new();
}

public sealed class RemState
{
    /// <summary>
    /// Reminder thresholds already sent for Expiry, so none is sent twice.
    /// </summary>
    public List<int> Fired = new();        // days before, already sent
    public long Expiry;                    // the date these are about
    public bool OverdueSaid;
    public bool Handled;
    public long SnoozeUntil;
}

public sealed class Change
{
    public long Id, ItemId, Ts;
    public string Kind = "", Title = "", Detail = "";
    public string ItemName = "";
}

public sealed class AlertRow
{
    public long Id, ItemId, Ts;
    public string Kind = "", Title = "", Message = "", Sent = "";
    public bool Toast, Bad;
}

public sealed class Chan
{
    public bool Toast = true, Email = true, Webhook = true;
}

public sealed class Hook
{
    public const string Generic = "generic", Slack = "slack", Discord = "discord", Telegram = "telegram";
    /// <summary>
    /// The first 10 hex characters of a new GUID, which serve as a short id.
    /// </summary>
    public string Id = Guid.NewGuid().ToString("N")[..10];
    public string Name = "";
    public string Format = Generic;
    public string ChatId = "";
    public bool Enabled = true;
}
