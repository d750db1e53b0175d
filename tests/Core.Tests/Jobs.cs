// One test a job, through Core as the program joins it, behind the licence gate the test sets paid.
using Xunit;

namespace Almanac.Core.Tests;

public class Jobs : Behind
{
    [Fact]
    public async Task HostCertificateIsCheckedAndItsReplacementAlerted()
    {
        using var tls = new TlsHost(TlsHost.Issue(90));
        var host = Add(new Item { Kind = Item.Host, Name = "127.0.0.1", Port = tls.Port });
        var engine = new Engine(Db);

        await engine.Check(host, manual: false, None);
        var st = Db.State(host.Id)!;
        Assert.Equal("", st.CertError);
        Assert.Equal("Almanac Test Root (Almanac Tests)", st.Cert!.Cert!.Issuer);
        Assert.Contains("127.0.0.1", st.Cert.Cert.Names);
        Assert.Empty(st.Cert.Problems);
        Assert.Equal(Level.Fine, Standing.Judge(host, st, Db.LoadSettings(), Clock.Today).Level);
        Assert.Empty(Db.Alerts());

        tls.Cert = TlsHost.Issue(90);
        await engine.Check(host, manual: false, None);
        var alert = Assert.Single(Db.Alerts());
        Assert.Equal(Alert.Replaced, alert.Kind);
        Assert.Equal("127.0.0.1:" + tls.Port + ": certificate replaced", alert.Title);
        Assert.Equal(2, Db.Certs(host.Id).Count);
        Assert.Contains(Db.Changes(host.Id), c => c.Kind == "replaced");
    }

    [Fact]
    public async Task DomainRegistrationIsReadOverRdapAndARegistrarChangeAlerted()
    {
        LocalDns.Start();
        var registrar = "First Registrar Ltd";
        long expiry = InDays(200);
        using var rdap = new Http((_, path, _) => path == "/domain/shop.test"
            ? (200, RdapJson(registrar, expiry, "client transfer prohibited", "NS1.HOST.TEST.", "ns2.host.test"), "") : (404, "", ""));
        Bootstrap(rdap.Port, "test");
        var domain = Add(new Item { Name = "shop.test" });
        var engine = new Engine(Db);

        await engine.Check(domain, manual: false, None);
        var reg = Db.State(domain.Id)!.Reg!;
        Assert.Equal(("RDAP", "127.0.0.1", "First Registrar Ltd"), (reg.Source, reg.Server, reg.Registrar));
        Assert.Equal(expiry, reg.Expiry);
        Assert.Equal(["ns1.host.test", "ns2.host.test"], reg.Nameservers);
        Assert.Empty(Db.Alerts());

        // A day later the registry names another registrar.
        var st = Db.State(domain.Id)!;
        st.RegTried -= Fmt.Day;
        Db.SetState(st);
        registrar = "Second Registrar Inc";
        await engine.Check(domain, manual: false, None);
        var alert = Assert.Single(Db.Alerts());
        Assert.Equal((Alert.Registrar, "shop.test: registrar changed"), (alert.Kind, alert.Title));
        Assert.Equal(2, rdap.Asked.Count);
    }

    [Fact]
    public async Task DomainRegistrationIsReadOverWhoisWhereTheTldHasNoRdap()
    {
        LocalDns.Start();
        using var whois = new Whois(q => """
            % a comment line
            Domain Name: SHOP.EXAMPLE
            Registrar: Whois Registrar GmbH
            Creation Date: 2012-06-01T00:00:00Z
            Registry Expiry Date: 2031-06-01T00:00:00Z
            Domain Status: clientTransferProhibited https://icann.org/epp#clientTransferProhibited
            Name Server: NS2.HOST.TEST 192.0.2.1
            Name Server: ns1.host.test
            >>> Last update of WHOIS database: 2025-01-01T00:00:00Z <<<
            """);
        Bootstrap(1, "test", whoisTld: "example");
        var domain = Add(new Item { Name = "shop.example" });

        await new Engine(Db).Check(domain, manual: false, None);
        var reg = Db.State(domain.Id)!.Reg!;
        Assert.Equal(["shop.example"], whois.Asked);
        Assert.Equal(("WHOIS", "127.0.0.1", "Whois Registrar GmbH"), (reg.Source, reg.Server, reg.Registrar));
        Assert.Equal(new DateTimeOffset(2031, 6, 1, 0, 0, 0, TimeSpan.Zero).ToUnixTimeSeconds(), reg.Expiry);
        Assert.Equal(["clientTransferProhibited"], reg.Statuses);
        Assert.Equal(["ns1.host.test", "ns2.host.test"], reg.Nameservers);
        Assert.Equal(0, reg.Updated);
    }

    [Fact]
    public async Task ARegistryThatAnswers429IsBackedOffAndNotAskedAgain()
    {
        LocalDns.Start();
        using var rdap = new Http((_, _, _) => (429, "", "Retry-After: 600\r\n"));
        Bootstrap(rdap.Port, "test");
        var domain = Add(new Item { Name = "shop.test" });
        var engine = new Engine(Db);

        var note = await engine.Check(domain, manual: true, None);
        var held = Db.GetState<Dictionary<string, Backoff>>("backoff")!["127.0.0.1"];
        Assert.Equal(1, held.Step);
        Assert.InRange(held.Until - Fmt.Now, 590, 600);
        Assert.StartsWith("The registry asked Almanac to slow down.", note);
        Assert.Null(Db.State(domain.Id)!.Reg);

        var st = Db.State(domain.Id)!;
        st.RegTried -= Fmt.Day;
        Db.SetState(st);
        await engine.Check(domain, manual: false, None);
        Assert.Single(rdap.Asked);
    }

    [Fact]
    public async Task DnsChangesAreAlertedOnTheNextCheck()
    {
        var dns = LocalDns.Start();
        dns.Set("shop.test", ("NS", "ns1.old.test"), ("NS", "ns2.old.test"), ("A", "127.0.0.1"),
            ("MX", "10 mx1.shop.test"), ("TXT", "v=spf1 include:old.test -all"), ("TXT", "site-verification=1"));
        dns.Set("_dmarc.shop.test", ("TXT", "v=DMARC1; p=none"));
        using var rdap = new Http((_, _, _) => (200, RdapJson("R", InDays(300)), ""));
        Bootstrap(rdap.Port, "test");
        var domain = Add(new Item { Name = "shop.test" });
        var engine = new Engine(Db);

        await engine.Check(domain, manual: false, None);
        var seen = Db.State(domain.Id)!.Dns!;
        Assert.Equal(["ns1.old.test", "ns2.old.test"], seen.Ns);
        Assert.Equal(["10 mx1.shop.test"], seen.Mx);
        Assert.Equal(["v=spf1 include:old.test -all"], seen.Spf);
        Assert.Empty(Db.Alerts());

        dns.Set("shop.test", ("NS", "ns1.new.test"), ("NS", "ns2.new.test"), ("A", "127.0.0.1"),
            ("MX", "20 mx2.shop.test"), ("TXT", "v=spf1 include:new.test -all"), ("TXT", "site-verification=1"));
        dns.Set("_dmarc.shop.test", ("TXT", "v=DMARC1; p=reject"));
        await engine.Check(domain, manual: false, None);

        var alerts = Db.Alerts().OrderBy(a => a.Id).Select(a => (a.Kind, a.Title)).ToList();
        Assert.Equal([("nameservers", "shop.test: Nameservers changed"), ("mail", "shop.test: MX records changed"),
            ("mail", "shop.test: SPF record changed"), ("mail", "shop.test: DMARC record changed")], alerts);
        Assert.Contains("From ns1.old.test, ns2.old.test to ns1.new.test, ns2.new.test.", Db.Changes(domain.Id).Select(c => c.Detail));
        Assert.Single(rdap.Asked);
    }

    [Fact]
    public async Task DiscoverOffersTheHostsANewDomainHas()
    {
        var dns = LocalDns.Start();
        dns.Set("shop.test", ("A", "127.0.0.1"), ("MX", "20 mx2.mail.test"), ("MX", "10 mx1.mail.test"),
            ("MX", "50 a.mail.test"), ("MX", "40 b.mail.test"), ("MX", "30 c.mail.test"));
        dns.Set("www.shop.test", ("AAAA", "::1"));
        dns.Set("mail.shop.test", ("A", "127.0.0.2"));

        var offers = await DnsSnap.Discover("shop.test", None);
        Assert.Equal([("shop.test", 443), ("www.shop.test", 443), ("mx1.mail.test", 25), ("mx2.mail.test", 25),
            ("c.mail.test", 25), ("b.mail.test", 25), ("mail.shop.test", 993), ("mail.shop.test", 465)], offers.Select(o => (o.Name, o.Port)));
    }

    [Fact]
    public async Task RemindersFallDueOnceForEachThreshold()
    {
        var domain = Add(new Item { Name = "shop.test", ManualExpiry = InDays(7) });
        var far = Add(new Item { Name = "later.test", ManualExpiry = InDays(90) });
        Db.SetState(new IState { ItemId = domain.Id, LastCheck = Fmt.Now });
        Db.SetState(new IState { ItemId = far.Id, LastCheck = Fmt.Now });
        var engine = new Engine(Db);

        await engine.RemindAll();
        await engine.RemindAll();
        var alert = Assert.Single(Db.Alerts());
        Assert.Equal((Alert.Reminder, "shop.test: domain expires in 7 days", domain.Id, true), (alert.Kind, alert.Title, alert.ItemId, alert.Bad));
        Assert.Contains("(a date entered by hand; the registry does not publish one)", alert.Message);
        Assert.Equal([7, 14, 30, 60], Db.State(domain.Id)!.Rem[Reminders.Domain].Fired.Order());
    }

    [Fact]
    public async Task AnAlertGoesToEmailAndToAWebhook()
    {
        using var smtp = new SmtpSink();
        using var hook = new Http((_, _, _) => (204, "", ""));
        var s = smtp.Use(Db.LoadSettings());
        var h = new Hook { Name = "Team chat" };
        s.Hooks.Add(h);
        Db.SaveSettings(s);
        Db.SetSecret("hook:" + h.Id, $"http://127.0.0.1:{hook.Port}/hooks/abc");
        var domain = Add(new Item { Name = "shop.test", Owner = "Ann" });

        await Notifier.Raise(Db, new Alert { Kind = Alert.Registrar, I = domain, Bad = true, Title = "shop.test: registrar changed", Text = "From A to B." });

        var (subject, body) = Assert.Single(smtp.Mail);
        Assert.Equal("[Almanac] shop.test: registrar changed", subject);
        Assert.Contains("From A to B.", body);
        Assert.Contains("Owner: Ann", body);
        var (method, path, json) = Assert.Single(hook.Asked);
        Assert.Equal(("POST", "/hooks/abc"), (method, path));
        Assert.Contains("\"kind\":\"registrar\"", json);
        Assert.Contains("\"entry\":\"shop.test\"", json);
        Assert.Equal("email: sent; Team chat: sent", Db.Alerts().Single().Sent);
    }

    [Fact]
    public async Task TheWeeklySummaryGoesOutOnceOnItsDay()
    {
        using var smtp = new SmtpSink();
        var s = smtp.Use(Db.LoadSettings());
        s.Weekly = true;
        s.WeeklyDay = (int)Clock.Today.DayOfWeek;
        Db.SaveSettings(s);
        Add(new Item { Name = "soon.test", ManualExpiry = InDays(5) });
        Add(new Item { Name = "month.test", ManualExpiry = InDays(20), Owner = "Bo" });
        Add(new Item { Name = "gone.test", ManualExpiry = InDays(-2) });
        var engine = new Engine(Db);

        await engine.WeeklySummary();
        await engine.WeeklySummary();
        var (subject, body) = Assert.Single(smtp.Mail);
        Assert.Equal("[Almanac] Weekly summary: 1 problem, 1 expiring this week, 2 within 30 days", subject);
        Assert.Contains("Problems now\n  gone.test: Expired 2 days ago\n", body);
        Assert.Contains("Expiring within 7 days\n  soon.test: domain expires in 5 days", body);
        Assert.Contains("month.test: domain expires in 20 days (" + Fmt.Date(InDays(20)) + "), owner Bo", body);
        Assert.Equal(Alert.Summary, Db.Alerts().Single().Kind);
    }

    [Fact]
    public void ReportsAreWrittenAsCsvIcsAndPdf()
    {
        var domain = Add(new Item { Name = "shop.test", Group = "Clients", Owner = "Ann" });
        Db.SetState(new IState { ItemId = domain.Id, LastCheck = Fmt.Now,
            Reg = new RegInfo { Source = "RDAP", Server = "127.0.0.1", Registrar = "=Reg, Ltd", Expiry = InDays(20) } });
        var host = Add(new Item { Kind = Item.Host, Name = "web.shop.test" });
        Db.SetState(new IState { ItemId = host.Id, LastCheck = Fmt.Now, Cert = new CertResult { Ok = true,
            Cert = new CertInfo { Issuer = "Test CA", NotAfter = InDays(100), Names = ["web.shop.test"] } } });
        Add(new Item { Name = "new.test" });

        var csv = Path.Combine(Dir, "r.csv");
        Assert.Equal(3, Report.WriteCsv(Db, csv));
        var lines = File.ReadAllLines(csv);
        Assert.StartsWith("type,name,port,group,owner,note,status", lines[0]);
        Assert.StartsWith("domain,shop.test,,Clients,Ann,,Renew soon,Expires in 20 days,,", lines[1]);
        Assert.Contains(",20,\"'=Reg, Ltd\",", lines[1]);
        Assert.StartsWith("host,web.shop.test,443,", lines[2]);
        Assert.StartsWith("domain,new.test,,,,,Not known yet,Waiting for the first check,", lines[3]);

        var ics = Path.Combine(Dir, "r.ics");
        Assert.Equal(2, Report.WriteIcs(Db, ics));
        var cal = File.ReadAllText(ics);
        Assert.Contains("SUMMARY:Domain expires: shop.test\r\n", cal);
        Assert.Contains($"DTSTART;VALUE=DATE:{Clock.Today.AddDays(20):yyyyMMdd}\r\n", cal);
        Assert.Contains("SUMMARY:Certificate expires: web.shop.test\r\n", cal);

        var pdf = Path.Combine(Dir, "r.pdf");
        Assert.Equal(1, Report.WritePdf(Db, pdf, "Clients", ""));
        var text = Pdf2Text(pdf);
        Assert.Contains("Expiry report", text);
        Assert.Contains("Group: Clients", text);
        Assert.Contains("shop.test", text);
        Assert.Contains("Renew soon, 20 days left", text);
        Assert.DoesNotContain("web.shop.test", text);
    }

    static string Pdf2Text(string pdf)
    {
        using var p = System.Diagnostics.Process.Start(new System.Diagnostics.ProcessStartInfo("pdftotext", [pdf, "-"]) { RedirectStandardOutput = true })!;
        var text = p.StandardOutput.ReadToEnd();
        p.WaitForExit();
        Assert.Equal(0, p.ExitCode);
        return text;
    }

    [Fact]
    public void APastedListOrCsvIsImported()
    {
        var (items, skipped) = Report.ReadList("""
            Type,Name,Port,Group,Client
            domain,Shop.Test,,Clients,Ann
            host,mail.shop.test,993,Clients,Ann
            ,https://web.shop.test:8443/login,,,
            ,not a name,,,
            domain,shop.test,,Again,
            """);
        Assert.Equal(["domain|shop.test", "host|mail.shop.test|993", "host|web.shop.test|8443"], items.Select(i => i.Key));
        Assert.Equal(("Clients", "Ann"), (items[1].Group, items[1].Owner));
        Assert.Equal(["not a name"], skipped);
        Assert.All(items, i => Assert.True(Db.AddItem(i) > 0));

        var (pasted, _) = Report.ReadList("example.co.uk\r\nwww.example.com\n# a comment\nshop.test");
        Assert.Equal(["domain|example.co.uk", "host|www.example.com|443", "domain|shop.test"], pasted.Select(i => i.Key));
        Assert.Equal([true, true, false], pasted.Select(i => Db.AddItem(i) > 0));
        Assert.Equal(5, Db.Items().Count);
    }
}
