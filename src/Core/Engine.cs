/*
 * Runs a background loop that checks watched domains and hosts one at a time and turns what
 * changed into change records and alerts. Run takes hand-queued ids from Ask first, then the item
 * whose NextCheck is oldest, and passes each to Check. Check sends hosts to CheckCert and domains
 * to CheckDomain, compares the result with the saved IState, sets the next check time, evaluates
 * reminders, saves the state and only then raises alerts. Registry lookups share in-memory spacing
 * timestamps and a per-registry backoff saved in the database, so they are throttled across all
 * domains. When nothing is due, reminders and the weekly summary are tried, each at most once per
 * 600 seconds.
 */
using System.Collections.Concurrent;
using System.Net.NetworkInformation;

namespace Almanac.Core;

/// <summary>
/// Decides what needs checking and does it, one watched thing at a time.
/// </summary>
public sealed class Engine
{
    private readonly Db db;
    /// <summary>
    /// Ids asked for by hand, served before scheduled checks; Ask skips an id already waiting so it
    /// is queued once.
    /// </summary>
    private readonly ConcurrentQueue<long> asked = new();
    /// <summary>
    /// The last screen note per item from a hand-run check; an empty note removes the entry.
    /// </summary>
    public ConcurrentDictionary<long, string> Notes { get; } = new();

    public static long AutoRegGap = 79200;                  // 22 hours: a little under a day
    public static long ManualRegGap = Fmt.Hour;             // by hand, at most once an hour per domain
    /// <summary>
    /// A host checked by hand within this many seconds of its last check keeps its saved result,
    /// unless it has never been checked.
    /// </summary>
    public static long ManualCertGap = Fmt.Min;

    public static int RegSpacingMs = 3000;                  // pause between registry asks, across all domains
    public static int SameRegistrySpacingMs = 15000;        // pause before asking the same registry again
    /// <summary>
    /// Pause after each scheduled check, so a backlog of due items is worked through slowly.
    /// </summary>
    public static int ItemSpacingMs = 1500;
    private readonly Dictionary<string, long> lastAsked = new();    // the moment each registry was last asked, in tick time
    private long lastReg;                                   // TickCount64 of the last registry lookup, to space requests out
    /// <summary>
    /// Fmt.Now of the last reminder and summary runs; starting at zero lets both run on the first
    /// idle pass.
    /// </summary>
    private long remindersAt;
    private long summaryAt;

    public Engine(Db db)
    {
        this.db = db;
        Status = new EngineStatus();
    }

    public EngineStatus Status { get; }

    public void Ask(long itemId)
    {
        if (!asked.Contains(itemId)) asked.Enqueue(itemId);
        Status.Waiting = asked.Count;
    }

    /// <summary>
    /// Each pass does at most one thing and loops again, so a hand request made during a scheduled
    /// check is picked up before the next scheduled item.
    /// </summary>
    public async Task Run(CancellationToken stop)
    {
        Log.Write("Checker started.");
        while (!stop.IsCancellationRequested)
        {
            try
            {
                // While checking is not allowed the queue is emptied, so requests made during that
                // time are dropped, not kept for later.
                Status.Allowed = Licensing.Full && !Paths.Demo;
                if (!Status.Allowed)
                {
                    asked.Clear();
                    Status.Waiting = 0;
                    await Task.Delay(5000, stop);
                    continue;
                }
                // Offline, nothing is checked and the loop waits 20 seconds before asking again.
                Status.Online = NetworkInterface.GetIsNetworkAvailable();
                if (!Status.Online) { await Task.Delay(20000, stop); continue; }

                if (asked.TryDequeue(out long id))
                {
                    Status.Waiting = asked.Count;
                    var item = db.Item(id);
                    if (item != null)
                    {
                        // Only hand-run checks store a note; scheduled checks discard it.
                        string note = await Check(item, manual: true, stop: stop);
                        if (note != "") Notes[id] = note; else Notes.TryRemove(id, out _);
                        db.Touch();
                    }
                    continue;
                }

                long now = Fmt.Now;
                var all = db.States();
                // Due means no saved state yet, or NextCheck at or before now. Missing state sorts
                // as 0, so never-checked items go first. For example, NextCheck values 500 and 200
                // with a new item: the new item, then 200, then 500.
                var due = db.Items().Where(i => !all.TryGetValue(i.Id, out var s) || s.NextCheck <= now)
                    .OrderBy(i => all.GetValueOrDefault(i.Id)?.NextCheck ?? 0).FirstOrDefault();
                if (due != null)
                {
                    await Check(due, manual: false, stop: stop);
                    await Task.Delay(ItemSpacingMs, stop);
                    continue;
                }

                // Reached only when no item is due, so reminders and the summary wait behind a
                // backlog of checks.
                if (now - remindersAt >= 600)
                {
                    remindersAt = now;
                    await RemindAll();
                }
                if (now - summaryAt >= 600)
                {
                    summaryAt = now;
                    await WeeklySummary();
                }
                await Task.Delay(3000, stop);
            }
            catch (OperationCanceledException) when (stop.IsCancellationRequested) { break; }
            catch (Exception ex)
            {
                // Any other failure is logged and the loop waits 30 seconds; a stop during that
                // wait ends the loop.
                Log.Write("Checker: " + ex);
                try { await Task.Delay(30000, stop); } catch (OperationCanceledException) { break; }
            }
        }
        Status.Doing = "";
        Log.Write("Checker stopped.");
    }

    // ----- one watched thing

    /// Checks an item now and raises whatever alerts that finds. The returned text
    /// is for the screen: something worth saying about the result, "" when there is nothing to add.
    public async Task<string> Check(Item item, bool manual, CancellationToken stop)
    {
        // Unlicensed, nothing is read or saved and no alert is raised.
        if (!Licensing.Full) return "";

        long now = Fmt.Now;
        var st = db.State(item.Id) ?? new IState { ItemId = item.Id };
        // A state read from the database is given this item's id as well.
        st.ItemId = item.Id;
        // First means never checked, which adds an "added" change and skips the hand-check gap for
        // hosts.
        bool first = st.LastCheck == 0;
        string note = "";
        var alerts = new List<Alert>();

        Status.Doing = item.Label;
        try
        {
            if (item.IsHost)
            {
                // Within the gap, LastCheck and NextCheck are still moved on below, although the
                // certificate is not fetched again.
                if (manual && now - st.LastCheck < ManualCertGap && !first)
                    note = "This host was checked less than a minute ago; that result is shown.";
                else
                    await CheckCert(item, st, alerts, stop);
            }
            else
                note = await CheckDomain(item, st, manual, alerts, stop);
            if (first) db.AddChange(item.Id, "added", "Started watching " + item.Label);
        }
        finally { Status.Doing = ""; }

        st.LastCheck = now;
        // A domain counts as failed only when the registry gave an error and no registry record
        // was ever saved; DNS trouble alone does not count.
        bool ok = item.IsHost ? st.CertError == "" : !(st.RegError != "" && st.Reg == null);
        // After success the next check is 23 hours away. A failed host doubles from an hour with
        // each failure: Fails 1 gives 1 hour, 3 gives 4 hours, 5 and above give 16 hours. A failed
        // domain waits 6 hours.
        st.NextCheck = now + (ok ? 82800
            : item.IsHost ? Math.Min(82800, Fmt.Hour << Math.Min(4, Math.Max(0, st.Fails - 1)))
            : 21600);

        // Reminders that fall due during, or were left waiting by, this check.
        foreach (var due in Reminders.Evaluate(item, st, db.LoadSettings(), Clock.Today, now))
            alerts.Add(Reminders.ToAlert(item, st, due));

        // Saved after reminders are evaluated and before any alert is raised, so an error while
        // raising alerts does not lose the new state.
        db.SetState(st);
        Status.LastCheck = now;

        // Alerts go out in the order they were added: check findings first, then reminders.
        foreach (var a in alerts) await Notifier.Raise(db, a);
        return note;
    }

    /// <summary>
    /// On failure the previous good result stays in st.Cert, so the next success is compared with
    /// the last certificate actually seen.
    /// </summary>
    private async Task CheckCert(Item item, IState st, List<Alert> alerts, CancellationToken stop)
    {
        var res = await CertChecker.Run(item, stop);
        if (!res.Ok)
        {
            st.Fails++;
            st.CertError = res.Error;
            Log.Write("Certificate check, " + item.Label + ": " + res.Error);
            return;
        }
        var before = st.Cert;
        var cur = res.Cert!;
        db.SeeCert(item.Id, cur, res.Ts);

        // A replacement is detected by a different SHA-256 and needs an earlier certificate, so
        // the first good check never reports one.
        if (before?.Cert is { } was && was.Sha256 != cur.Sha256)
        {
            string detail = $"The old certificate was issued by {was.Issuer} and valid until {Fmt.Date(was.NotAfter)}; " +
                            $"the new one is issued by {cur.Issuer} and valid until {Fmt.Date(cur.NotAfter)}.";
            db.AddChange(item.Id, "replaced", "Certificate replaced on " + Fmt.Date(res.Ts), detail, res.Ts);
            alerts.Add(new Alert { Kind = "replaced", I = item, Title = item.Label + ": certificate replaced",
                Text = detail, Expiry = cur.NotAfter });
        }

        // Problems are matched by Code. Expired never counts as new here, but it can still appear
        // as cleared. For example, before {expired, incomplete} and now {incomplete, weakkey}
        // gives new {weakkey} and cleared {expired}. With no earlier result, every non-expired
        // problem is new.
        var problemsBefore = (before?.Problems ?? new List<Problem>()).Select(p => p.Code).ToHashSet();
        var newProblems = res.Problems.Where(p => !problemsBefore.Contains(p.Code) && p.Code != Problem.Expired).ToList();
        var cleared = (before?.Problems ?? new List<Problem>())
            .Where(p => res.Problems.All(n => n.Code != p.Code)).ToList();

        foreach (var p in newProblems)
            db.AddChange(item.Id, "problem", "Certificate problem found", p.Text, res.Ts);
        foreach (var p in cleared)
            db.AddChange(item.Id, "cleared", "Certificate problem gone", p.Text, res.Ts);

        // All new problems go into one alert, with one line each.
        if (newProblems.Count > 0)
            alerts.Add(new Alert
            {
                Kind = "problem",
                I = item,
                Bad = true,
                Expiry = cur.NotAfter,
                Title = newProblems.Count == 1 ? item.Label + ": certificate problem"
                    : $"{item.Label}: {newProblems.Count} certificate problems",
                Text = string.Join("\n", newProblems.Select(p => p.Text))
            });

        // A success after an error is recorded once, and then the error and the failure count are
        // reset.
        if (st.CertError != "") db.AddChange(item.Id, "cleared", "Can be checked again", "", res.Ts);
        st.Cert = res;
        st.CertError = "";
        st.Fails = 0;
    }

    /// <summary>
    /// DNS is read on every call; the registry is asked only when the gap, the backoff and the
    /// spacing allow it. The returned note is meant for hand-run checks.
    /// </summary>
    private async Task<string> CheckDomain(Item item, IState st, bool manual, List<Alert> alerts, CancellationToken stop)
    {
        long now = Fmt.Now;
        string note = "";
        // With no earlier DNS snapshot nothing is compared, and registry changes are not compared
        // either.
        bool first = st.Dns == null;
        var prevDns = st.Dns;
        var cur = await DnsSnap.Take(item.Name, stop);

        bool nsChanged = false;
        if (prevDns != null)
        {
            // Kept so that a nameserver change at the registry does not raise a second alert when
            // DNS already showed one in this check.
            nsChanged = !DnsSnap.Same(prevDns.Ns, cur.Ns);
            // Every difference is recorded, under alertKind or "dns", but only kinds with an
            // alertKind raise an alert; A, AAAA and other TXT changes are only logged.
            void Diff(string what, List<string>? a, List<string>? b, string? alertKind)
            {
                if (DnsSnap.Same(a, b)) return;
                string d = $"From {DnsSnap.Show(a)} to {DnsSnap.Show(b)}.";
                db.AddChange(item.Id, alertKind ?? "dns", what + " changed", d, cur.Ts);
                if (alertKind != null)
                    alerts.Add(new Alert { Kind = alertKind, I = item, Bad = true,
                        Title = item.Label + ": " + what + " changed",
                        Text = $"{what} changed from {DnsSnap.Show(a)} to {DnsSnap.Show(b)}." });
            }
            Diff("Nameservers", prevDns.Ns, cur.Ns, "nameservers");
            Diff("MX records", prevDns.Mx, cur.Mx, "mail");
            Diff("SPF record", prevDns.Spf, cur.Spf, "mail");
            Diff("DMARC record", prevDns.Dmarc, cur.Dmarc, "mail");
            Diff("A records", prevDns.A, cur.A, null);
            Diff("AAAA records", prevDns.Aaaa, cur.Aaaa, null);
            // SPF is taken out of TXT so an SPF change is not reported twice.
            var otherBefore = prevDns.Txt?.Except(prevDns.Spf ?? new()).ToList();
            var otherNow = cur.Txt?.Except(cur.Spf ?? new()).ToList();
            Diff("Other TXT records", otherBefore, otherNow, null);
            // A question that failed this time must not blank an answer we already had in hand.
            cur.Ns ??= prevDns.Ns; cur.A ??= prevDns.A; cur.Aaaa ??= prevDns.Aaaa;
            cur.Mx ??= prevDns.Mx; cur.Txt ??= prevDns.Txt; cur.Spf ??= prevDns.Spf; cur.Dmarc ??= prevDns.Dmarc;
        }
        st.Dns = cur;
        db.SeeDns(item.Id, cur);

        // Then the registry's own record, which is asked about less often than DNS.
        long gap = manual ? ManualRegGap : st.RegError != "" ? Math.Min(AutoRegGap, 21600) : AutoRegGap;
        // RegTried is set before every lookup, failed or not, so failures also count toward the
        // gap. For example, 300 seconds ago reads "5 minutes"; under 120 reads "a minute".
        if (st.RegTried > 0 && now - st.RegTried < gap)
        {
            if (manual)
                note = $"The registry was asked about {item.Label} {(now - st.RegTried < 120 ? "a minute" : (now - st.RegTried) / Fmt.Min + " minutes")} ago. Registries are asked at most once an hour per domain by hand (once a day otherwise), so the saved answer is shown; DNS was checked again.";
            return note;
        }
        string server = await RegLookup.ServerFor(db, item.Name, stop);
        // Backoff is kept per registry server in the database, so it survives restarts and applies
        // to every domain on that server.
        var backoff = db.GetState<Dictionary<string, Backoff>>("backoff") ?? new();
        var held = backoff.TryGetValue(server, out var stored) ? stored : null;
        // While held, no request is made and only a hand-run check shows the reason.
        if (held != null && held.Until > now)
        {
            st.RegError = $"The registry asked Almanac to slow down. It will be asked again after {Fmt.Local(held.Until):d MMM, HH:mm}.";
            return manual ? st.RegError : note;
        }
        // A gap between any two registry asks, and a longer one before asking the same registry again.
        long sinceAny = Environment.TickCount64 - lastReg;
        // A server never asked defaults far in the past, so only the shared gap applies to it.
        long sinceSame = Environment.TickCount64 - lastAsked.GetValueOrDefault(server, -1_000_000);
        // The longer of the two waits is used. For example, any registry 1000 ms ago and this one
        // 5000 ms ago gives max(2000, 10000), a 10000 ms wait.
        long wait = Math.Max(RegSpacingMs - sinceAny, SameRegistrySpacingMs - sinceSame);
        if (wait > 0) await Task.Delay((int)wait, stop);
        st.RegTried = Fmt.Now;
        RegInfo fresh;
        try
        {
            fresh = await RegLookup.Lookup(db, item.Name, stop);
            // Success lifts the hold and resets this server's step count.
            if (held != null) { backoff.Remove(server); db.SetState("backoff", backoff); }
        }
        catch (RateLimitedException limited)
        {
            held ??= new Backoff();
            held.Step++;
            // A Retry-After from the server is kept between a minute and a day. Otherwise the hold
            // doubles from an hour: step 1 is 1 hour, step 5 is 16 hours, and step 6 and later
            // reach the one-day cap.
            long holdSeconds = limited.RetryAfter > 0 ? Math.Clamp(limited.RetryAfter, Fmt.Min, Fmt.Day)
                : Math.Min(Fmt.Day, Fmt.Hour << Math.Min(5, held.Step - 1));
            held.Until = Fmt.Now + holdSeconds;
            backoff[server] = held;
            db.SetState("backoff", backoff);
            st.RegError = $"The registry asked Almanac to slow down. It will be asked again after {Fmt.Local(held.Until):d MMM, HH:mm}.";
            Log.Write($"Registration lookup, {item.Name}: {server} is limiting lookups; backing off for {holdSeconds / Fmt.Min} minutes.");
            return manual ? st.RegError : note;
        }
        finally { lastReg = Environment.TickCount64; lastAsked[server] = lastReg; }
        // The previous registry record is kept, so comparisons resume against it after recovery.
        if (!fresh.Ok)
        {
            st.Fails++;
            st.RegError = fresh.Error;
            Log.Write("Registration lookup, " + item.Name + ": " + fresh.Error);
            return note;
        }

        var prevReg = st.Reg;
        if (prevReg != null && !first)
        {
            if (!fresh.Found && prevReg.Found)
            {
                db.AddChange(item.Id, "status", "The registry no longer lists this domain", "", fresh.Ts);
                alerts.Add(new Alert { Kind = "status", I = item, Bad = true,
                    Title = item.Label + ": no longer registered",
                    Text = $"The registry ({fresh.Server}) no longer has a record of {item.Label}. It may have been deleted." });
            }
            if (fresh.Found && prevReg.Found)
            {
                // A blank registrar on either side is ignored, and names are compared without
                // case.
                if (prevReg.Registrar != "" && fresh.Registrar != "" &&
                    !string.Equals(prevReg.Registrar, fresh.Registrar, StringComparison.OrdinalIgnoreCase))
                {
                    db.AddChange(item.Id, "registrar", "Registrar changed",
                        $"From {prevReg.Registrar} to {fresh.Registrar}.", fresh.Ts);
                    alerts.Add(new Alert { Kind = "registrar", I = item, Bad = true,
                        Title = item.Label + ": registrar changed",
                        Text = $"The registrar changed from {prevReg.Registrar} to {fresh.Registrar}. If you did not move the domain yourself, look into it now." });
                }
                // Statuses are compared in their normalized form, but the change text lists them
                // as the registry wrote them.
                var was = prevReg.Statuses.Select(StatusCodes.Normal).ToHashSet();
                var isNow = fresh.Statuses.Select(StatusCodes.Normal).ToHashSet();
                if (!was.SetEquals(isNow))
                {
                    var added = fresh.Statuses.Where(x => !was.Contains(StatusCodes.Normal(x))).ToList();
                    var dropped = prevReg.Statuses.Where(x => !isNow.Contains(StatusCodes.Normal(x))).ToList();
                    string d = string.Join("\n",
                        added.Select(x => $"Now set: {StatusCodes.Short(x)}. {StatusCodes.Explain(x)}.")
                        .Concat(dropped.Select(x => $"No longer set: {StatusCodes.Short(x)}. {StatusCodes.Explain(x)}.")));
                    db.AddChange(item.Id, "status", "Domain status changed", d, fresh.Ts);
                    alerts.Add(new Alert { Kind = "status", I = item, Bad = true,
                        Title = item.Label + ": domain status changed", Text = d });
                }
                // An expiry change is recorded but raises no alert.
                if (prevReg.Expiry > 0 && fresh.Expiry > 0 && prevReg.Expiry != fresh.Expiry)
                {
                    db.AddChange(item.Id, "expiry", fresh.Expiry > prevReg.Expiry ? "Registration renewed" : "Registration expiry date moved earlier",
                        $"The expiry date moved from {Fmt.Date(prevReg.Expiry)} to {Fmt.Date(fresh.Expiry)}.", fresh.Ts);
                }
                // The order of the lists matters here, and an empty list on either side skips the
                // comparison.
                if (prevReg.Nameservers.Count > 0 && fresh.Nameservers.Count > 0 &&
                    !prevReg.Nameservers.SequenceEqual(fresh.Nameservers))
                {
                    string d = $"From {string.Join(", ", prevReg.Nameservers)} to {string.Join(", ", fresh.Nameservers)}.";
                    db.AddChange(item.Id, "nameservers", "Nameservers at the registry changed", d, fresh.Ts);
                    if (!nsChanged)
                        alerts.Add(new Alert { Kind = "nameservers", I = item, Bad = true,
                            Title = item.Label + ": nameservers changed at the registry", Text = "The nameservers on record at the registry changed. " + d });
                }
            }
        }
        st.Reg = fresh;
        st.RegError = "";
        st.Fails = 0;
        db.SeeReg(item.Id, fresh);
        return note;
    }

    /// Reminders that fall due between checks, or whose due moment passed while the machine was off.
    public async Task RemindAll()
    {
        // Evaluates reminders for items that already have saved state; a state is saved only when
        // something fired.
        if (!Licensing.Full) return;
        var settings = db.LoadSettings();
        var states = db.States();
        var today = Clock.Today;
        long now = Fmt.Now;
        foreach (var item in db.Items())
        {
            if (!states.TryGetValue(item.Id, out var st)) continue;
            var fired = Reminders.Evaluate(item, st, settings, today, now);
            if (fired.Count == 0) continue;
            db.SetState(st);
            foreach (var f in fired) await Notifier.Raise(db, Reminders.ToAlert(item, st, f));
        }
    }

    /// <summary>The weekly summary email. The day and whether it is wanted are
    /// in Settings; this keeps a note of which week it last went out for, so restarting
    /// Almanac does not send it again.</summary>
    public async Task WeeklySummary(bool force = false)
    {
        var s = db.LoadSettings();
        if (!Licensing.Full || (!force && (!s.Weekly || !Notifier.EmailReady(s)))) return;
        DateTime now = Clock.Today;
        // The latest WeeklyDay on or before today. The double modulo keeps the offset between 0
        // and 6: Wednesday (3) with day 1 steps back 2 days to Monday, and Sunday (0) with day 1
        // steps back 6 days to the previous Monday.
        DateTime slot = now.AddDays(-((((int)now.DayOfWeek - s.WeeklyDay) % 7 + 7) % 7));
        long sent = db.GetNumber("weekly_sent");
        // One send per slot; force skips this check, the Weekly setting and the email check.
        if (!force && sent >= Fmt.Unix(slot)) return;
        var report = Report.Summary(db, now);
        // A null from Email is taken as "sent".
        string result = await Notifier.Email(db, report) ?? "sent";
        Log.Write("Weekly summary email: " + result);
        if (result == "sent" && !force) db.SetNumber("weekly_sent", Fmt.Unix(slot));
        // After a failure, setting summaryAt 3000 seconds ahead means Run's 600-second test passes
        // again only after about an hour.
        if (result != "sent" && !force) { summaryAt = Fmt.Now + 3000; return; }
        db.AddAlert(new AlertRow { Ts = Fmt.Now, Kind = "summary", Title = report.Title, Message = "Weekly summary" });
        // Marks the newest alert, the row just added, as sent by email with the result.
        db.NoteSent(db.Alerts(1).First().Id, "email: " + result);
    }
}
