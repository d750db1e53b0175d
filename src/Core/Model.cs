using System.Runtime.InteropServices;

namespace Almanac.Core;

// What Almanac has gathered on what is renewable: the domain's registration expiry, or
// the date a host's certificate runs out and whether that renews by itself, and how urgent
// that makes it.
public sealed class Standing
{
    public long DomainExpiry;
    public long CertExpiry;
    public bool DomainManual;           // the date was entered by hand
    public bool DomainNotPublished;     // registered, but with no expiry date in the registry
    public bool Auto;
    public bool Overdue;

    public Level Level = Level.Unknown;
    public string Text = "";
    public List<string> Problems = new();

    // The soonest date Almanac currently knows: the domain expiry if there is one, otherwise
    // the certificate expiry. 0 if it knows neither.
    public long Soonest => DomainExpiry > 0 ? DomainExpiry : CertExpiry;

    public static string Name(Level l) => l switch
    {
        Level.Fine => "Fine",
        Level.Soon => "Renew soon",
        Level.Urgent => "Urgent",
        Level.Expired => "Expired",
        Level.Problem => "Problem",
        Level.Silent => "Letting it expire",
        _ => "Not known yet",
    };

    public static Standing Judge(Item i, IState? st, Settings s, DateTime today)
    {
        var sd = new Standing();
        int? left = null;

        if (i.IsHost)
        {
            var c = st?.Cert?.Cert;
            if (c != null)
            {
                sd.CertExpiry = c.NotAfter;
                sd.Auto = c.Auto;
                left = Fmt.DaysLeft(c.NotAfter, today);
                // The overdue flag is only set inside the window of 0 to OverdueDays days; once
                // the certificate has expired it counts as Expired, not overdue.
                sd.Overdue = c.Auto && left <= c.OverdueDays && left >= 0;
                foreach (var p in st!.Cert!.Problems.Where(p => p.Code != "expired"))   // expiry has its own level
                    sd.Problems.Add(p.Text);
            }
            // Once a certificate has been seen, a single failed check is not shown as a problem;
            // it takes two failures in a row.
            if (st != null && st.CertError != "" && (c == null || st.Fails >= 2))
                sd.Problems.Add("Could not be checked: " + st.CertError);
        }
        else
        {
            var r = st?.Reg;
            if (r is { Found: false }) sd.Problems.Add("The registry says this domain is not registered.");

            // The registry date wins over one entered by hand, and the hand date is only used when
            // the registry gives none.
            if (r is { Expiry: > 0 }) sd.DomainExpiry = r.Expiry;
            else if (i.ManualExpiry > 0) { sd.DomainExpiry = i.ManualExpiry; sd.DomainManual = true; }
            else if (r != null && r.Found) sd.DomainNotPublished = true;

            if (sd.DomainExpiry > 0) left = Fmt.DaysLeft(sd.DomainExpiry, today);

            if (r != null)
                foreach (var code in r.Statuses.Where(x => BadStatuses.Contains(StatusCodes.Normal(x))))
                    sd.Problems.Add(StatusCodes.Explain(code));

            if (st != null && st.RegError != "" && r == null)
                sd.Problems.Add("Registration could not be looked up: " + st.RegError);
        }

        // The order of these checks sets the precedence: letting it expire, then expired, then
        // problems, then unknown, then days left.
        if (i.LetExpire)
        {
            sd.Level = Level.Silent;
            sd.Text = left is { } l ? "Letting it expire (" + Fmt.Left(l) + ")" : "Letting it expire";
            return sd;
        }
        // An expiry outranks any listed problem, so an expired domain that is also on hold shows
        // as Expired.
        if (left is < 0)
        {
            sd.Level = Level.Expired;
            sd.Text = "Expired " + Fmt.Left(left ?? 0);
            return sd;
        }
        if (sd.Problems.Count > 0)
        {
            sd.Level = Level.Problem;
            sd.Text = sd.Problems[0];
            return sd;
        }
        if (left is null)
        {
            // Level stays Unknown here; only the wording tells "never checked" from "checked but
            // no date".
            sd.Text = st == null || st.LastCheck == 0
                ? "Waiting for the first check"
                : sd.DomainNotPublished ? "Expiry date not published by the registry" : "Not known yet";
            return sd;
        }
        if (sd.Auto)
        {
            // An automatic certificate never becomes Soon; it is Fine until it is overdue and then
            // Urgent, whatever SoonDays and UrgentDays say.
            sd.Level = sd.Overdue ? Level.Urgent : Level.Fine;
            sd.Text = sd.Overdue ? "Automatic renewal is overdue: expires " + Fmt.Left(left.Value)
                                 : "Renews automatically; expires " + Fmt.Left(left.Value);
            return sd;
        }
        // With the defaults, 7 days or fewer is Urgent, 8 to 30 is Soon, and 31 or more is Fine.
        sd.Level = left <= s.UrgentDays ? Level.Urgent : left <= s.SoonDays ? Level.Soon : Level.Fine;
        sd.Text = left == 0 ? "Expires today" : "Expires " + Fmt.Left(left.Value);
        return sd;
    }

    // Registrations change state for reasons that are not expiry: on hold, pending delete,
    // redemption. These are the codes that mean "something to do", as opposed to the many
    // normal EPP status words.
    static readonly HashSet<string> BadStatuses = new(StringComparer.OrdinalIgnoreCase)
    {
        "clienthold", "serverhold", "pendingdelete", "redemptionperiod", "inactive",
    };
}

// What a registry means by a status word, written so a person can read it.
public static class StatusCodes
{
    public static string Normal(string code)
    {
        // some registries append the URL where you can read about each code; strip it first
        var bare = code.Trim();
        // Only a URL after a space is cut off, and only when something comes before it, so a code
        // that starts with "http" is kept whole.
        var u = bare.IndexOf(" http", StringComparison.OrdinalIgnoreCase);
        if (u > 0) bare = bare[..u];
        // Case and punctuation are removed, so "clientHold", "client hold" and "client-hold" all
        // become "clienthold" to match the tables.
        return new string(bare.Where(char.IsLetterOrDigit).ToArray()).ToLowerInvariant();
    }

    public static string Explain(string code)
        => Words.TryGetValue(Normal(code), out var e) ? e
           : "\"" + code.Trim() + "\" (a status this registry uses; Almanac has no plain wording for it)";

    // Just the code, without the URL some registries append to it.
    public static string Short(string code)
    {
        var c = code.Trim();
        var u = c.IndexOf(" http", StringComparison.OrdinalIgnoreCase);
        return u > 0 ? c[..u] : c;
    }

    // EPP status codes as registries report them, RDAP spelling, case ignored. Most sit on a
    // registered domain for ordinary, boring reasons and are not a problem; the dangerous ones
    // -- hold, pending delete, redemption -- are the set in Standing.BadStatuses.
    static readonly Dictionary<string, string> Words = new(StringComparer.OrdinalIgnoreCase)
    {
        ["ok"] = "Active, with no restrictions",
        ["active"] = "Active",
        ["inactive"] = "Inactive: no nameservers are set, so the domain does not resolve",
        ["clienthold"] = "On hold by the registrar: the domain has been taken out of DNS and does not work (often an unpaid bill or an unverified contact)",
        ["serverhold"] = "On hold by the registry: the domain has been taken out of DNS and does not work",
        ["clienttransferprohibited"] = "Transfer locked by the registrar (normal: it stops the domain being moved away without your say)",
        ["servertransferprohibited"] = "Transfer locked by the registry",
        ["clientdeleteprohibited"] = "Delete locked by the registrar (normal protection)",
        ["serverdeleteprohibited"] = "Delete locked by the registry",
        ["clientupdateprohibited"] = "Changes locked by the registrar (normal protection)",
        ["serverupdateprohibited"] = "Changes locked by the registry",
        ["clientrenewprohibited"] = "Renewal blocked by the registrar",
        ["serverrenewprohibited"] = "Renewal blocked by the registry",
        ["pendingdelete"] = "Pending delete: the domain is about to be removed and released to the public",
        ["redemptionperiod"] = "Redemption period: the domain was deleted and can only be restored through the registrar, usually for a fee",
        ["pendingrestore"] = "A restore from the redemption period is in progress",
        ["pendingtransfer"] = "A transfer to another registrar is in progress",
        ["pendingrenew"] = "A renewal is being processed",
        ["pendingupdate"] = "A change is being processed",
        ["pendingcreate"] = "The registration is still being processed",
        ["autorenewperiod"] = "Auto-renew grace period: the registry renewed it automatically and the registrar can still cancel that",
        ["renewperiod"] = "Recently renewed (renewal grace period)",
        ["addperiod"] = "Newly registered (add grace period)",
        ["transferperiod"] = "Recently transferred (transfer grace period)",
        ["connect"] = "Connected: delegated and working",
        ["associated"] = "Linked to other registry objects (normal)",
        ["locked"] = "Locked against changes",
    };
}

// Tidying what somebody typed into a name, and taking apart what they paste in. Both live in
// the core rather than in a screen, because checking a name for something to add and adding it
// have to give the same answer or a name can be accepted and then refused.
public static class Names
{
    // Built once and shared.
    static readonly System.Globalization.IdnMapping Idn = new();

    // For the editor: take what was typed and hand back the name to save, or "" if it is not
    // one. Lower-cased, no trailing dot, no spaces, and non-ASCII names become their xn-- form.
    // A pure string transform with no I/O.
    public static string Clean(string text)
    {
        // Names longer than 253 characters are refused before the IDN conversion; the 63-character
        // check on each label comes afterwards.
        var h = text.Trim().TrimEnd('.').ToLowerInvariant();
        if (h == "" || h.Length > 253) return "";
        try { h = Idn.GetAscii(h); }
        catch { return ""; }
        // A single label such as "localhost" is refused, so every saved name has at least two
        // labels.
        if (!h.Contains('.')) return "";
        if (h.Split('.').Any(l => l.Length is 0 or > 63 || l.StartsWith('-') || l.EndsWith('-')
                                  || !l.All(c => c is >= 'a' and <= 'z' or >= '0' and <= '9' or '-' or '_')))
            return "";
        return h;
    }

    // The form to put in front of a person: the xn-- name shown as the characters it is, and
    // shown as it was if that is not possible. Only ever for display, never for a query.
    public static string Display(string ascii)
    {
        try { return ascii.Contains("xn--") ? Idn.GetUnicode(ascii) : ascii; }
        catch { return ascii; }
    }

    // common second-level labels under which people register names (example.co.uk)
    static readonly HashSet<string> SecondLevel = new()
    {
        "co", "com", "net", "org", "ac", "gov", "edu", "or", "ne", "go", "gen", "firm", "ind",
        "nic", "res", "mil", "sch", "nom", "info", "biz",
    };

    // Whether three labels is a name somebody registered (example.co.uk) rather than a host.
    public static bool LooksLikeDomain(string name)
    {
        var p = name.Split('.');
        if (p.Length == 2) return true;
        return p.Length == 3 && p[2].Length == 2 && SecondLevel.Contains(p[1]);
    }

    // For adding one typed or pasted line: kind is a domain or a host depending on the caller's
    // choice, and otherwise on whether what was typed looks like a host (something with a port,
    // or a URL) or just a name. A host without a port gets 443.
    public static Item? Parse(string text, string? kind = null)
    {
        var h = text.Trim();
        if (h == "") return null;
        bool typed = false;
        int port = 0;
        if (h.Contains("://"))
        {
            if (!Uri.TryCreate(h, UriKind.Absolute, out var u)) return null;
            typed = true;
            port = u.IsDefaultPort && u.Scheme is not ("https" or "http") ? 0 :
                   u.Scheme == "http" ? 443 : u.Port;
            h = u.IdnHost;
        }
        else
        {
            int slash = h.IndexOf('/');
            if (slash >= 0) h = h[..slash];
            // LastIndexOf with colon > 0 treats the part after the last colon as a port; ":443"
            // alone, with nothing before it, is left for Clean to reject.
            int colon = h.LastIndexOf(':');
            if (colon > 0)
            {
                if (!int.TryParse(h[(colon + 1)..], out port) || port is < 1 or > 65535) return null;
                h = h[..colon];
            }
        }
        var norm = Clean(h);
        if (norm == "") return null;

        // A port, or a URL, marks a host. Otherwise judge by shape: three or more labels is
        // normally a host (www.example.co.uk, v2.api.example.com); a person types a domain
        // without those and without the usual second level registries (co.uk, com.au).
        bool host = kind == "host"
            || (kind != "domain" && (typed || port > 0 || !LooksLikeDomain(norm)));
        return new Item
        {
            Kind = host ? "host" : "domain",
            Name = norm,
            Port = host ? (port > 0 ? port : 443) : 443,
        };
    }
}

public enum Level { Unknown, Fine, Soon, Urgent, Expired, Problem, Silent }
