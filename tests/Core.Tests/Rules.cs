// The rules the jobs rest on: standing levels, reminder thresholds, status words, registry answers,
// name parsing and the licence gate.
using System.Text.Json;
using Xunit;

namespace Almanac.Core.Tests;

/// <summary>
/// Every test here starts from Behind's fresh folder, Db and paid licence.
/// </summary>
public class Rules : Behind
{
    /// <summary>
    /// Read once when the class is first used, while InDays reads Clock.Today on each call.
    /// </summary>
    static readonly DateTime Today = Clock.Today;

    [Theory]
    [InlineData(40, false, "", Level.Fine, "Expires in 40 days")]
    [InlineData(30, false, "", Level.Soon, "Expires in 30 days")]
    [InlineData(7, false, "", Level.Urgent, "Expires in 7 days")]
    [InlineData(0, false, "", Level.Urgent, "Expires today")]
    [InlineData(-1, false, "", Level.Expired, "Expired yesterday")]
    [InlineData(40, true, "", Level.Silent, "Letting it expire (in 40 days)")]
    [InlineData(40, false, "client hold https://icann.org/epp#clientHold", Level.Problem, "On hold by the registrar: the domain has been taken out of DNS and does not work (often an unpaid bill or an unverified contact)")]
    [InlineData(-3, false, "pendingDelete", Level.Expired, "Expired 3 days ago")]
    [InlineData(null, false, "", Level.Fine, "Expires in 99 days")]
    public void ADomainsLevelFollowsItsDaysLeftStatusAndChoice(int? days, bool letExpire, string status, Level level, string text)
    {
        // The manual date of 99 days shows up only in the null row, where the registry expiry
        // stays 0; a hold status gives Problem even with 40 days left, and pendingDelete with -3
        // days still reads as Expired.
        var i = new Item { Name = "shop.test", LetExpire = letExpire, ManualExpiry = InDays(99) };
        var st = new IState { LastCheck = Fmt.Now, Reg = new RegInfo { Expiry = days is int d ? InDays(d) : 0, Statuses = status == "" ? [] : [status] } };
        var s = Standing.Judge(i, st, new Settings(), Today);
        Assert.Equal((level, text), (s.Level, s.Text));
        // The registry's date wins over the one typed in by hand, which counts only when the registry gives none.
        Assert.Equal(days == null, s.DomainManual);
    }

    /// <summary>
    /// The rows show a certificate that renews itself as Fine at 20 of 90 days but Urgent and
    /// overdue at 10, one failed check not yet changing the level, and two failed checks turning
    /// into Problem with the saved error text.
    /// </summary>
    [Theory]
    [InlineData(true, 20, 0, Level.Fine, "Renews automatically; expires in 20 days")]
    [InlineData(true, 10, 0, Level.Urgent, "Automatic renewal is overdue: expires in 10 days")]
    [InlineData(false, 20, 0, Level.Soon, "Expires in 20 days")]
    [InlineData(false, 20, 1, Level.Soon, "Expires in 20 days")]
    [InlineData(false, 20, 2, Level.Problem, "Could not be checked: refused")]
    public void AHostsLevelFollowsItsCertificateAndFailedChecks(bool auto, int days, int fails, Level level, string text)
    {
        var i = new Item { Kind = Item.Host, Name = "web.shop.test" };
        var st = new IState { LastCheck = Fmt.Now, Fails = fails, CertError = fails > 0 ? "refused" : "",
            Cert = new CertResult { Ok = true, Cert = new CertInfo { Auto = auto, LifetimeDays = 90, NotAfter = InDays(days) } } };
        var s = Standing.Judge(i, st, new Settings(), Today);
        Assert.Equal((level, text), (s.Level, s.Text));
    }

    /// <summary>
    /// Only the nearest reached, unfired threshold is returned. At 5 days with nothing fired that
    /// is 7, not 14; with 7 already fired and 3 not yet reached it is null; past expiry with
    /// everything fired it is 0. An empty `fired` splits into an empty list.
    /// </summary>
    [Theory]
    [InlineData(5, "", 7)]
    [InlineData(14, "", 14)]
    [InlineData(5, "60,30,14,7", null)]
    [InlineData(61, "", null)]
    [InlineData(-2, "60,30,14,7,3,1", 0)]
    public void TheNearestReachedThresholdFiresOnce(int daysLeft, string fired, int? expected) =>
        Assert.Equal(expected, Reminders.Pick(daysLeft, new Settings().Schedule, fired.Split(',', StringSplitOptions.RemoveEmptyEntries).Select(int.Parse).ToList()));

    [Fact]
    public void AMovedDateStartsItsRemindersAgainUnlessHandledOrSnoozed()
    {
        var i = new Item { Name = "shop.test" };
        var st = new IState { Reg = new RegInfo { Expiry = InDays(10) } };
        var s = new Settings();
        // At 10 days 14 is reached and 7 is not; the second call returns nothing because the first
        // one is remembered in `st`.
        Assert.Equal(14, Reminders.Evaluate(i, st, s, Today, Fmt.Now).Single().Threshold);
        Assert.Empty(Reminders.Evaluate(i, st, s, Today, Fmt.Now));

        st.Reg.Expiry = InDays(3);   // a new date (the registry moved it)
        Assert.Equal(3, Reminders.Evaluate(i, st, s, Today, Fmt.Now).Single().Threshold);

        st.Rem[Reminders.Domain].SnoozeUntil = Fmt.Now + 60;
        // Two days on, 1 day is left, but the snooze holds until the clock passes SnoozeUntil; one
        // step past it threshold 1 fires, and once the reminder is marked handled nothing fires
        // the next day.
        Assert.Empty(Reminders.Evaluate(i, st, s, Today.AddDays(2), Fmt.Now));
        Assert.Equal(1, Reminders.Evaluate(i, st, s, Today.AddDays(2), Fmt.Now + 61).Single().Threshold);
        st.Rem[Reminders.Domain].Handled = true;
        Assert.Empty(Reminders.Evaluate(i, st, s, Today.AddDays(3), Fmt.Now + 61));
    }

    [Fact]
    public void AnAutomaticCertificatePastItsRenewalWindowIsSaidOverdueOnce()
    {
        var i = new Item { Kind = Item.Host, Name = "web.shop.test" };
        var st = new IState { Cert = new CertResult { Cert = new CertInfo { Auto = true, LifetimeDays = 90, NotAfter = InDays(10), Issuer = "Auto CA" } } };
        var s = new Settings();
        // With 10 of 90 days left, the certificate is past the point where it would normally have
        // been replaced, so a single overdue reminder comes first and is not repeated on the same
        // day.
        var due = Reminders.Evaluate(i, st, s, Today, Fmt.Now).Single();
        Assert.True(due.Overdue);
        var alert = Reminders.ToAlert(i, st, due);
        Assert.Equal((Alert.Overdue, "web.shop.test: automatic certificate renewal is overdue"), (alert.Kind, alert.Title));
        Assert.Contains("normally replaced about 30 days before", alert.Text);
        Assert.Empty(Reminders.Evaluate(i, st, s, Today, Fmt.Now));

        // A week on, still not renewed: the automatic schedule's reminders take over.
        var later = Reminders.Evaluate(i, st, s, Today.AddDays(7), Fmt.Now).Single();
        Assert.Equal((3, false), (later.Threshold, later.Overdue));
        Assert.EndsWith("It normally renews by itself, and has not yet.", Reminders.ToAlert(i, st, later).Text);
    }

    /// <summary>
    /// Normal form lower-cases the code, keeps only letters and drops a trailing link, although a
    /// bare link keeps its own letters; the short form drops the link only when text comes before
    /// it.
    /// </summary>
    [Theory]
    [InlineData("clientHold", "clienthold", "clientHold")]
    [InlineData("client hold https://icann.org/epp#clientHold", "clienthold", "client hold")]
    [InlineData("Client-Transfer-Prohibited", "clienttransferprohibited", "Client-Transfer-Prohibited")]
    [InlineData("https://example.test/x", "httpsexampletestx", "https://example.test/x")]
    public void StatusWordsAreNormalisedAndExplained(string code, string normal, string shortForm)
    {
        Assert.Equal(normal, StatusCodes.Normal(code));
        Assert.Equal(shortForm, StatusCodes.Short(code));
    }

    [Fact]
    public void AStatusWithoutWordingIsQuoted()
    {
        Assert.Equal("Transfer locked by the registrar (normal: it stops the domain being moved away without your say)", StatusCodes.Explain("client transfer prohibited"));
        // An unknown status is trimmed and quoted.
        Assert.Equal("\"frozen\" (a status this registry uses; Almanac has no plain wording for it)", StatusCodes.Explain(" frozen "));
    }

    /// <summary>
    /// The record holds an unreadable expiration event, a repeated status, upper-case and empty
    /// name servers, and a registrant entity.
    /// </summary>
    [Fact]
    public void AnRdapRecordIsRead()
    {
        var info = new RegInfo();
        RegLookup.ParseRdap(JsonDocument.Parse("""
            {"events":[{"eventAction":"registration","eventDate":"2015-04-01T10:00:00Z"},
                       {"eventAction":"expiration","eventDate":"not a date"},
                       {"eventAction":"expiration","eventDate":"2031-06-01T00:00:00Z"},
                       {"eventAction":"last changed","eventDate":"2025-01-02T03:04:05Z"}],
             "status":["active","client delete prohibited","active"],
             "nameservers":[{"ldhName":"NS2.HOST.TEST."},{"ldhName":"ns1.host.test"},{"ldhName":""}],
             "entities":[{"roles":["registrant"],"handle":"OWNER"},
                         {"roles":["registrar"],"handle":"99","vcardArray":["vcard",[["org",{},"text","Reg Org"],["fn",{},"text","Reg Name"]]]}]}
            """).RootElement, info);
        // The unreadable expiration is skipped in favour of the later valid one, and the three
        // dates match the ISO times given above.
        Assert.Equal((1427882400L, 1938038400L, 1735787045L), (info.Created, info.Expiry, info.Updated));
        Assert.Equal(["active", "client delete prohibited"], info.Statuses);
        // Name servers come out lower-cased without the trailing dot, the empty one dropped, ns1
        // first although NS2 was given first; the registrar takes the registrar entity's fn over
        // its org.
        Assert.Equal(["ns1.host.test", "ns2.host.test"], info.Nameservers);
        Assert.Equal("Reg Name", info.Registrar);
    }

    /// <summary>
    /// The .ru row takes paid-till over expires and splits state on commas. The .de row has no
    /// date, which gives "". The last row skips lines starting with % and #, ignores "soon", takes
    /// the registrar's 2031 date over the registry's 2032, drops the IP after a name server, skips
    /// localhost, merges NS1 regardless of case, and splits statuses, dropping the link.
    /// </summary>
    [Theory]
    [InlineData("domain: SHOP.RU\nnserver: ns1.host.ru.\nstate: REGISTERED, DELEGATED\nregistrar: RU-CENTER-RU\npaid-till: 2031-06-01T21:00:00Z\nexpires: 2040-01-01",
        "2031-06-01T21:00:00Z", "RU-CENTER-RU", "ns1.host.ru", "REGISTERED|DELEGATED")]
    [InlineData("Domain: shop.de\nNserver: ns1.host.de\n[Status]: connect\nChanged: 2024-01-01T10:00:00+01:00", "", "", "ns1.host.de", "connect")]
    [InlineData("% Expiry date: 2020-01-01\n# Expiry date: 2019-01-01\nExpiration Date: soon\nRegistrar Registration Expiration Date: 2031-06-01 10:00:00\nRegistry Expiry Date: 2032-01-01\n" +
        "Name Server: ns1.host.test 192.0.2.1\nName Server: localhost\nnserver: NS1.HOST.TEST\nDomain Status: clientHold https://icann.org/epp#clientHold, serverHold",
        "2031-06-01T10:00:00Z", "", "ns1.host.test", "clientHold|serverHold")]
    public void WhoisRecordsInTheirRegistriesOwnLayoutsAreRead(string text, string expiry, string registrar, string ns, string statuses)
    {
        var info = new RegInfo();
        RegLookup.ParseWhois(text, info);
        Assert.Equal(expiry, Fmt.Iso(info.Expiry));
        Assert.Equal(registrar, info.Registrar);
        Assert.Equal(ns, string.Join("|", info.Nameservers));
        Assert.Equal(statuses, string.Join("|", info.Statuses));
    }

    /// <summary>
    /// A bare date is midnight UTC and offsets are converted (12:00+02:00 is 10:00Z). With a zone
    /// abbreviation like CET only the date counts, while GMT keeps the time; 1970-01-01 is refused
    /// like unreadable text, and the out value then prints as "".
    /// </summary>
    [Theory]
    [InlineData("2031-06-01", "2031-06-01T00:00:00Z")]
    [InlineData("01-Jun-2031 10:00:00", "2031-06-01T10:00:00Z")]
    [InlineData("2031-06-01 12:00:00+02:00", "2031-06-01T10:00:00Z")]
    [InlineData("2025-03-01 10:00:00 CET", "2025-03-01T00:00:00Z")]
    [InlineData("Mon Jun 02 10:00:00 GMT 2031", "2031-06-02T10:00:00Z")]
    [InlineData("1970-01-01", "")]
    [InlineData("next year", "")]
    public void RegistryDatesAreReadAsUtc(string text, string iso)
    {
        Assert.Equal(iso != "", RegLookup.ParseDate(text, out var unix));
        Assert.Equal(iso, Fmt.Iso(unix));
    }

    [Theory]
    [InlineData("No match for \"SHOP.EXAMPLE\".\n>>> Last update of whois database <<<", "")]
    [InlineData("Domain: shop.example\nStatus:    free", "")]
    [InlineData("", "The registry's WHOIS service sent an empty answer.")]
    [InlineData("Welcome to the registry.\nTerms of use apply.", "The registry's WHOIS answer had no registration details Almanac could read.")]
    public async Task WhoisAnswersWithoutARecordSayNotFoundOrFail(string answer, string error)
    {
        using var whois = new Whois(_ => answer);
        Bootstrap(1, "test", whoisTld: "example");
        var info = await RegLookup.Lookup(Db, "shop.example", None);
        // A no-match or "free" answer leaves Found false with no error; an empty or unreadable
        // answer keeps Found set and carries the message.
        Assert.Equal((error == "", error), (!info.Found, info.Error));
    }

    [Fact]
    public async Task AShortRateLimitAnswerOverWhoisIsALimit()
    {
        using var whois = new Whois(_ => "Query rate limit exceeded. Try again later.");
        Bootstrap(1, "test", whoisTld: "example");
        var limited = await Assert.ThrowsAsync<RateLimitedException>(() => RegLookup.Lookup(Db, "shop.example", None));
        // No retry time is in the answer, so RetryAfter is 0.
        Assert.Equal(0, limited.RetryAfter);
    }

    [Theory]
    [InlineData(404, "", true, "")]
    [InlineData(503, "", false, "The registry's RDAP service answered with status 503.")]
    [InlineData(200, "<html>", false, "The registry's RDAP service sent an answer that could not be read.")]
    public async Task RdapAnswersWithoutARecordSayNotFoundOrFail(int status, string body, bool notFound, string error)
    {
        using var rdap = new Http((_, _, _) => (status, body, ""));
        Bootstrap(rdap.Port, "test");
        var info = await RegLookup.Lookup(Db, "shop.test", None);
        Assert.Equal((notFound, error), (!info.Found, info.Error));
    }

    [Fact]
    public async Task AHostThatCannotBeReachedIsRetriedSoonerAndShownAsAProblem()
    {
        // The listener's port is noted and then closed, so the check meets a refused connection.
        var port = new Tcp(0, _ => Task.CompletedTask);
        var host = Add(new Item { Kind = Item.Host, Name = "127.0.0.1", Port = port.Port });
        port.Dispose();
        var engine = new Engine(Db);

        await engine.Check(host, manual: false, None);
        var st = Db.State(host.Id)!;
        Assert.Equal($"Nothing is listening on port {host.Port} (connection refused).", st.CertError);
        // The first failure sets the next check 3600 after the last one; the second doubles that
        // to 7200.
        Assert.Equal(3600L, st.NextCheck - st.LastCheck);
        Assert.Equal(Level.Problem, Standing.Judge(host, st, Db.LoadSettings(), Today).Level);
        await engine.Check(host, manual: false, None);
        st = Db.State(host.Id)!;
        Assert.Equal((2, 7200L), (st.Fails, st.NextCheck - st.LastCheck));
    }

    [Theory]
    [InlineData("self", "selfsigned", "problem")]
    [InlineData("other.test", "mismatch", "problem")]
    [InlineData("expired", "expired", "reminder")]
    public async Task WhatIsWrongWithACertificateIsFoundAndOnlyNewProblemsAlerted(string kind, string problem, string alerted)
    {
        // A leaf signed by its own key, one named other.test, and one issued 100 days ago for 90
        // days, which has been expired for 10 days.
        using var tls = new TlsHost(kind switch
        {
            "self" => TlsHost.Issue(90, self: true),
            "expired" => TlsHost.Issue(90, from: 100),
            _ => TlsHost.Issue(90, kind),
        });
        var host = Add(new Item { Kind = Item.Host, Name = "127.0.0.1", Port = tls.Port });
        await new Engine(Db).Check(host, manual: false, None);
        var st = Db.State(host.Id)!;
        Assert.Equal(problem, string.Join("|", st.Cert!.Problems.Select(p => p.Code)));
        // Self-signed and name-mismatch certificates raise a problem alert, while the expired one
        // raises a reminder and judges as Expired.
        Assert.Equal(alerted, string.Join("|", Db.Alerts().Select(a => a.Kind)));
        Assert.Equal(kind == "expired" ? Level.Expired : Level.Problem, Standing.Judge(host, st, Db.LoadSettings(), Today).Level);
    }

    [Theory]
    [InlineData("smtp", "", "220 mx ESMTP\r\n", "250-mx\r\n250-SIZE 1000\r\n250 STARTTLS\r\n", "220 go ahead\r\n")]
    [InlineData("imap", "", "* OK ready\r\n", "a1 OK begin TLS\r\n")]
    [InlineData("pop3", "", "+OK ready\r\n", "+OK begin TLS\r\n")]
    [InlineData("ftp", "", "220-welcome\r\n220 ftp\r\n", "234 go ahead\r\n")]
    [InlineData("smtp", "The mail server does not offer STARTTLS on this port.", "220 mx ESMTP\r\n", "250-mx\r\n250 SIZE 1000\r\n")]
    public async Task MailAndFtpHostsAreAskedToStartTlsFirst(string proto, string error, string greeting, params string[] replies)
    {
        // TlsHost answers each reply only after reading one client line; in the last row the EHLO
        // answer lists no STARTTLS, so the check stops there, keeps no certificate and leaves
        // Proto null.
        using var tls = new TlsHost(TlsHost.Issue(90), greeting, replies);
        var host = Add(new Item { Kind = Item.Host, Name = "127.0.0.1", Port = tls.Port, Proto = proto });
        await new Engine(Db).Check(host, manual: false, None);
        var st = Db.State(host.Id)!;
        Assert.Equal(error, st.CertError);
        Assert.Equal(error == "" ? proto : null, st.Cert?.Proto);
    }

    /// <summary>
    /// Input is trimmed, lower-cased and stripped of the final dot. A registrable name like
    /// example.co.uk stays a domain and www becomes a host on 443, unless `kind` forces the other
    /// way. Ports and URLs give hosts, IDN goes to punycode, a bare path is dropped, and localhost,
    /// port 70000, a label edged with hyphens or empty text give null.
    /// </summary>
    [Theory]
    [InlineData("example.com", null, "domain|example.com")]
    [InlineData(" Example.COM. ", null, "domain|example.com")]
    [InlineData("example.co.uk", null, "domain|example.co.uk")]
    [InlineData("www.example.com", null, "host|www.example.com|443")]
    [InlineData("www.example.com", "domain", "domain|www.example.com")]
    [InlineData("example.com", "host", "host|example.com|443")]
    [InlineData("mail.example.com:993", null, "host|mail.example.com|993")]
    [InlineData("https://example.com:8443/path", null, "host|example.com|8443")]
    [InlineData("http://example.com/", null, "host|example.com|443")]
    [InlineData("bücher.de", null, "domain|xn--bcher-kva.de")]
    [InlineData("example.com/page", null, "domain|example.com")]
    [InlineData("localhost", null, null)]
    [InlineData("example.com:70000", null, null)]
    [InlineData("-bad-.com", null, null)]
    [InlineData("", null, null)]
    public void TypedNamesAreParsedIntoDomainsOrHosts(string text, string? kind, string? key) =>
        Assert.Equal(key, Names.Parse(text, kind)?.Key);

    /// <summary>
    /// Commas, semicolons and tabs all split cells, quotes keep separators inside a cell, a doubled
    /// quote is one quote, space after a separator is trimmed, and a trailing comma adds an empty
    /// cell.
    /// </summary>
    [Theory]
    [InlineData("a,\"b,c\";d\t e", "a|b,c|d|e")]
    [InlineData("\"say \"\"hi\"\"\",", "say \"hi\"|")]
    public void ListLinesSplitOnCommasSemicolonsAndTabs(string line, string cells) =>
        Assert.Equal(cells, string.Join("|", Report.SplitCsv(line)));

    /// <summary>
    /// The two rows are a store that is not paid, and a paid store with ALMANAC_DEV_EXPIRED set to
    /// 1.
    /// </summary>
    [Theory]
    [InlineData(false, null, LicenceStatus.Unpaid)]
    [InlineData(true, "1", LicenceStatus.Expired)]
    public async Task WithoutAFullLicenceNothingIsCheckedRemindedOrSent(bool paid, string? devExpired, LicenceStatus status)
    {
        var domain = Add(new Item { Name = "shop.test", ManualExpiry = InDays(3) });
        // The domain gets a saved state so that its reminder list can be read afterwards.
        Db.SetState(new IState { ItemId = domain.Id });
        var host = Add(new Item { Kind = Item.Host, Name = "127.0.0.1", Port = 1 });
        Mintmark.Store.SetPaidForTest(paid);
        Environment.SetEnvironmentVariable("ALMANAC_DEV_EXPIRED", devExpired);
        var engine = new Engine(Db);

        Assert.Equal(status, Licensing.Status);
        Assert.False(Licensing.Full);
        // A manual check returns an empty string and saves no state for the host; the reminder
        // run, the forced summary and the raised alert leave no reminders and no alerts.
        Assert.Equal("", await engine.Check(host, manual: true, None));
        await engine.RemindAll();
        await engine.WeeklySummary(force: true);
        await Notifier.Raise(Db, new Alert { I = domain });
        Assert.Null(Db.State(host.Id));
        Assert.Empty(Db.State(domain.Id)!.Rem);
        Assert.Empty(Db.Alerts());
    }
}
