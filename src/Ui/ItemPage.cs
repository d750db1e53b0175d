/*
 * Builds the detail view for one watched item: either a host whose certificate is read, or a
 * domain whose registration and DNS are looked up. The view is rebuilt whenever the live data
 * moves on. Load picks the item, and Update decides whether a redraw is needed by comparing the
 * data revision and the day with what was last drawn. Render assembles the cards from the stored
 * item, its state and the verdict from Standing.Judge, with Host or Domain adding the
 * type-specific sections and Reminders adding the schedule and snooze controls. Buttons write
 * through App.Data and then call Say, which records a status line and forces the next Update to
 * redraw.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Media;
using Almanac.Core;

namespace Almanac.Ui;

/// <summary>
/// One item: what it is, how it looks now, everything Almanac knows about it,
/// its alert history, and the controls for snoozing and dismissing.
/// </summary>
public sealed class ItemPage : PageBase
{
    /// <summary>
    /// Page heading, updated from the item's label on every render.
    /// </summary>
    private string _title = "";
    /// <summary>
    /// Data revision last drawn. -1 never matches a real revision, so setting it forces the next
    /// Update to redraw.
    /// </summary>
    private long _rev = -1;
    /// <summary>
    /// Status line from the last action. It is drawn under the header unless a checker note is
    /// present, and Load clears it.
    /// </summary>
    private string _said = "";
    /// <summary>
    /// Called to leave the page, including when a render finds the item gone.
    /// </summary>
    public Action? Back;

    /// <summary>Point the page at one item. False if it no longer exists.</summary>
    public bool Load(long id)
    {
        var it = App.Data.Item(id);
        if (it == null) return false;
        _id = id;
        _title = Names.Display(it.Label);
        // Clearing the message and the revision means the new item is drawn fresh on the next
        // Update, without the previous item's status line.
        _said = "";
        _rev = -1;
        return true;
    }

    public override string Title => _title;
    /// <summary>
    /// Forces a full redraw each time the page comes into view, even if the data revision has not
    /// moved.
    /// </summary>
    public override void Shown() => _rev = -1;

    public override void Update(LiveData d)
    {
        // Redraws only when the revision or the calendar day changes. The day matters because
        // days-left figures and reminder statuses depend on it even when no data changed.
        if (d.Rev == _rev && d.Today == _day) return;
        _rev = d.Rev;
        _day = d.Today;
        Render(d);
    }

    private long _id;
    /// <summary>
    /// Colours the status line in the bad colour instead of the good one.
    /// </summary>
    private bool _saidBad;
    /// <summary>
    /// Day last drawn, compared in Update alongside the revision.
    /// </summary>
    private DateTime _day;

    private void Say(string text, bool bad = false)
    {
        _said = text;
        _saidBad = bad;
        // Invalidating the revision makes the refresh that follows redraw this page, so the new
        // message appears.
        _rev = -1;
        App.Refresh();
    }

    private static TextBlock Wrapped(string text, Brush? fg = null, double size = 12.5)
        => Kit.T(text, size, fg ?? Kit.Dim, false, true);

    private void Render(LiveData d)
    {
        var it = App.Data.Item(_id);
        // If the item was deleted between refreshes, the page leaves instead of drawing.
        if (it == null) { Back?.Invoke(); return; }
        // An item that has never been checked has no stored state. An empty one lets the sections
        // below show their not-yet-run messages.
        var st = App.Data.State(_id) ?? new IState { ItemId = _id };
        var v = Standing.Judge(it, st, d.Settings, d.Today);
        _title = Names.Display(it.Label);

        var back = Kit.Link("‹  Back to the list", () => Back?.Invoke());
        var check = Kit.Btn("Check now", () =>
        {
            // Clearing any earlier checker note matters because a note takes priority over the
            // page's own message and would otherwise hide "Checking now".
            App.Checker.Notes.TryRemove(_id, out _);
            App.Checker.Ask(_id);
            Say(it.IsHost ? "Checking now…"
                : "Checking now. DNS is read again straight away; the registry is asked at most once an hour per domain by hand.");
        });
        var edit = Kit.Btn("Edit", () =>
        {
            if (new ItemDialog(Window.GetWindow(this), it).ShowDialog() == true) Say("Saved.");
        }, primary: true);
        var remove = Kit.Btn("Remove", () =>
        {
            var ok = MessageBox.Show(Window.GetWindow(this),
                $"Stop watching {it.Label} and delete its history?", "Almanac",
                MessageBoxButton.OKCancel) == MessageBoxResult.OK;
            if (!ok) return;
            // After deletion the page is left at once, since a later Render would find no item.
            App.Data.DeleteItem(_id);
            App.Refresh();
            Back?.Invoke();
        }, primary: true);

        // Levels in this set, and automatic verdicts, show the verdict text alone. Every other
        // level is prefixed with its name and a colon.
        var noPrefix = v.Level is Level.Unknown or Level.Expired or Level.Problem or Level.Silent;
        var head = Kit.T((noPrefix || v.Auto ? "" : Standing.Name(v.Level) + ": ") + v.Text, 15, Kit.Tone(v.Level), true);
        // An empty or "auto" protocol is resolved from the port through ProtoFor before its name
        // is shown.
        var who = Wrapped(
            it.TypeName
            + (it.IsHost ? $", port {it.Port} ({Almanac.Core.CertChecker.ProtoName(it.Proto is "" or "auto" ? Almanac.Core.CertChecker.ProtoFor(it.Port) : it.Proto)})" : "")
            + (it.Group != "" ? "  ·  Group: " + it.Group : "")
            + (it.Owner != "" ? "  ·  Owner: " + it.Owner : "")
            + "  ·  Last checked: " + (st.LastCheck > 0 ? Fmt.When(st.LastCheck) : "not yet"),
            Kit.Faint, 12);

        var bits = new List<UIElement> { back, Kit.Bar(head, null, check, edit, remove), who };
        if (it.Note != "") bits.Add(Wrapped("Note: " + it.Note));
        // A checker note for this item takes priority over the page's own status message; at most
        // one of them is shown.
        if (App.Checker.Notes.TryGetValue(_id, out var note)) bits.Add(Wrapped(note, Kit.Watch));
        else if (_said != "") bits.Add(Wrapped(_said, _saidBad ? Kit.Bad : Kit.Good));

        var parts = new List<UIElement> { Kit.Card(Kit.Stack(8, bits.ToArray()), 16) };

        if (v.Problems.Count > 0)
        {
            var box = new StackPanel();
            foreach (var p in v.Problems)
                box.Children.Add(new TextBlock
                {
                    Text = "●  " + p, Foreground = Kit.Violet, FontSize = 13,
                    TextWrapping = TextWrapping.Wrap, Margin = new Thickness(0, 0, 0, 6)
                });
            parts.Add(Kit.Titled("Problems", box));
        }

        if (it.IsHost) Host(parts, it, st, d);
        else Domain(parts, it, st, d);

        parts.Add(Reminders(it, st, d));

        // At most 200 changes are listed. Column 1, the change title, is drawn brighter than the
        // rest.
        var hist = App.Data.Changes(_id, 200);
        var tbl = new Table(("When", 1.3, false), ("What changed", 2.0, false), ("Detail", 5, false));
        tbl.SetRows(hist.Select(c => new[] { Fmt.When(c.Ts), c.Title, c.Detail }).ToList(),
            (_, c) => c == 1 ? Kit.Fg : Kit.Dim, "Nothing has changed since Almanac started watching.");
        parts.Add(Kit.Titled("Change history", tbl));

        // Lists up to 60 alerts for this item, and the whole section is left out when there are
        // none. Titles of alerts flagged Bad are drawn in the urgent colour.
        var alerts = App.Data.Alerts(60, _id);
        if (alerts.Count > 0)
        {
            var tb = new Table(("When", 1.3, false), ("Alert", 3, false), ("Where it went", 3, false));
            tb.SetRows(alerts.Select(a => new[] { Fmt.When(a.Ts), a.Title, Where(a) }).ToList(),
                (r, c) => c == 1 ? (alerts[r].Bad ? Kit.Urgent : Kit.Fg) : Kit.Dim,
                "Nothing to show yet.");
            parts.Add(Kit.Titled("Alerts sent about this", tb));
        }

        Content = Kit.Stack(14, parts.ToArray());
    }

    /// <summary>
    /// Joins the notification flag and the Sent text with "; ", dropping empty parts. Toast true
    /// with Sent "email" gives "Windows notification; email"; Toast false with empty Sent gives an
    /// empty string.
    /// </summary>
    internal static string Where(AlertRow a) => string.Join("; ", new[]
    {
        a.Toast ? "Windows notification" : "",
        a.Sent,
    }.Where(x => x != ""));

    // ---- hosts ------------------------------------------------------------

    private void Host(List<UIElement> parts, Item item, IState st, LiveData d)
    {
        var cr = st.Cert;
        var c = cr?.Cert;
        // Without a parsed certificate, the section explains why: either the last error, or that
        // no check has run yet. The chain and history tables are then skipped.
        if (c == null)
        {
            parts.Add(Kit.Titled("Certificate", Wrapped(st.CertError != ""
                ? "No certificate could be read: " + st.CertError
                : "The first check has not run yet. It runs within a minute or two of adding a host.")));
            return;
        }
        // Negative once today is past NotAfter, which switches the wording to "expired …".
        var left = Fmt.DaysLeft(c.NotAfter, d.Today);

        var rows = new List<string[]>
        {
            new[] { "Issued to", c.Subject },
            new[] { "Names it covers", string.Join(", ", c.Names) },
            new[] { "Issued by", c.Issuer },
            new[] { "Valid from", Fmt.When(c.NotBefore) },
            new[] { "Valid until", Fmt.When(c.NotAfter) + "  (" + (left < 0 ? "expired " + Fmt.Left(left) : Fmt.Days(left) + " left") + ")" },
            new[] { "Renewal", c.Auto
                ? $"Looks automatically renewed: a {c.LifetimeDays}-day certificate from an issuer that works that way. Such certificates are normally replaced about {c.UsualRenewalDays} days before they expire; Almanac warns if this one gets to {c.OverdueDays} days without being replaced."
                : $"A {c.LifetimeDays}-day certificate that someone has to renew." },
            new[] { "Key", c.KeyType + (c.KeyBits > 0 ? $", {c.KeyBits} bits" : "") },
            new[] { "Signature algorithm", c.SigAlg },
            new[] { "Serial number", c.Serial },
            new[] { "SHA-256 fingerprint", c.Sha256 },
            new[] { "SHA-1 fingerprint", c.Sha1 },
            new[] { "Revocation", c.Revocation },
            new[] { "Read from", $"{cr!.Ip}, port {item.Port}, {cr.Tls}, {CertChecker.ProtoName(cr.Proto)}, on {Fmt.When(cr.Ts)}" },
        };
        // If the latest check failed, the earlier certificate stays on screen and this row says
        // when it was read.
        if (st.CertError != "") rows.Add(new[] { "Latest check", $"Could not read the certificate ({st.CertError}). What is shown is from {Fmt.When(cr.Ts)}." });
        parts.Add(Kit.Titled("Certificate being served", Kit.Facts(rows)));

        var ch = new Table(("", 0.3, false), ("Certificate", 3, false), ("Issued by", 3, false),
            ("Valid until", 1.4, false), ("Key and signature", 2, false), ("Where it came from", 2.2, false));
        // Rows are numbered from 1. When KeyBits is 0, the format leaves the key type followed by
        // " ," and the Replace tightens that to ",". Column 5 turns violet for chain members that
        // were neither sent by the server nor a trusted root.
        ch.SetRows(c.Chain.Select((x, i) => new[]
        {
            (i + 1).ToString(), x.Subject, x.Issuer, Fmt.Date(x.NotAfter),
            $"{x.KeyType} {(x.KeyBits > 0 ? x.KeyBits.ToString() : "")}, {x.SigAlg}".Replace(" ,", ","),
            x.Root ? "Trusted root on this PC" : x.Served ? "Sent by the server" : "Not sent by the server; found elsewhere",
        }).ToList(), (r, col) => col == 5 && !c.Chain[r].Served && !c.Chain[r].Root ? Kit.Violet : col == 1 ? Kit.Fg : Kit.Dim,
            "Nothing to show yet.");
        parts.Add(Kit.Titled("Certificate chain", ch));

        var seen = App.Data.Certs(_id);
        // History appears only when more than one certificate has been recorded. Fingerprints
        // longer than 24 characters are cut to their first 24 plus an ellipsis.
        if (seen.Count > 1)
        {
            var tbl = new Table(("First seen", 1.3, false), ("Last seen", 1.3, false), ("Issued by", 2.4, false),
                ("Valid until", 1.2, false), ("SHA-256 fingerprint", 3, false));
            tbl.SetRows(seen.Select(x => new[] { Fmt.Date(x.First), Fmt.Date(x.Last), x.Info.Issuer, Fmt.Date(x.Info.NotAfter), x.Info.Sha256.Length > 24 ? x.Info.Sha256[..24] + "…" : x.Info.Sha256 }).ToList(),
                (_, _) => Kit.Dim, "Nothing to show yet.", null, false);
            parts.Add(Kit.Titled("Certificates seen on this host", tbl));
        }
    }

    // ---- domains ----------------------------------------------------------

    private void Domain(List<UIElement> parts, Item item, IState st, LiveData d)
    {
        var r = st.Reg;
        var reg = new List<UIElement>();
        // There are three cases: no lookup result yet (an error, or not run), a lookup that found
        // no record, or a found record with its details.
        if (r == null)
        {
            reg.Add(Wrapped(st.RegError != "" ? "The registration could not be looked up: " + st.RegError
                : "The first lookup has not run yet. It runs within a minute or two of adding a domain."));
        }
        else if (!r.Found)
        {
            reg.Add(Wrapped($"The registry ({r.Server}) has no record of this domain. Checked {Fmt.When(r.Ts)}.", Kit.Violet, 13));
        }
        else
        {
            // Expiry comes from the registry when it publishes one. Otherwise it comes from the
            // manually entered date, and failing that the text prompts for one.
            var expiry = r.Expiry > 0 ? Fmt.When(r.Expiry) + "  (" + Left(r.Expiry, d) + ")"
                : item.ManualExpiry > 0 ? Fmt.Date(item.ManualExpiry) + ", entered manually  (" + Left(item.ManualExpiry, d) + "). The registry itself does not publish a date."
                : "Not published by the registry. Enter the date from your registrar's invoice or control panel below, and Almanac will remind you from that.";

            // "Latest lookup" stays empty unless the most recent lookup failed. In that case it
            // gives the error and dates the older data still shown.
            reg.Add(Kit.Facts(new[]
            {
                new[] { "Registrar", r.Registrar == "" ? "not given by the registry" : r.Registrar },
                new[] { "Registered on", r.Created > 0 ? Fmt.Date(r.Created) : "not given by the registry" },
                new[] { "Last changed", r.Updated > 0 ? Fmt.Date(r.Updated) : "not given by the registry" },
                new[] { "Expires", expiry },
                new[] { "Nameservers on record", r.Nameservers.Count == 0 ? "not given by the registry" : string.Join(", ", r.Nameservers) },
                new[] { "Looked up", $"{Fmt.When(r.Ts)} by {r.Source} at {r.Server}" },
                new[] { "Latest lookup", st.RegError == "" ? "" : st.RegError + " What is shown is from " + Fmt.When(r.Ts) + "." },
            }));

            if (r.Statuses.Count > 0)
            {
                var tbl = new Table(("Status code", 1.4, false), ("In plain words", 5, false));
                tbl.SetRows(r.Statuses.Select(x => new[] { StatusCodes.Short(x), StatusCodes.Explain(x) }).ToList(),
                    (_, c) => c == 0 ? Kit.Fg : Kit.Dim, "Nothing to show yet.");
                reg.Add(tbl);
            }
        }

        // a date for a domain the registry does not publish, typed in by the owner
        if (r == null || r.Expiry <= 0)
        {
            // The input is offered whenever no registry expiry is known. It is prefilled with any
            // saved manual date in year-month-day form.
            var box = Kit.Input(130, item.ManualExpiry > 0 ? Fmt.Local(item.ManualExpiry).ToString("yyyy-MM-dd") : "");
            var save = Kit.Btn("Save date", () =>
            {
                var s = box.Text.Trim();
                // An empty box removes the manual date by storing 0, rather than being rejected as
                // unreadable.
                if (s == "")
                {
                    item.ManualExpiry = 0;
                    App.Data.SaveItem(item);
                    Say("The manual date was removed.");
                    return;
                }
                // Only these exact patterns are accepted, under the invariant culture. "31/3/2027"
                // matches d/M/yyyy and "31 Mar 2027" matches d MMM yyyy, and both give 31 March
                // 2027.
                if (!DateTime.TryParseExact(s, new[] { "yyyy-MM-dd", "d/M/yyyy", "d-M-yyyy", "d MMM yyyy" },
                        System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, out var dt))
                {
                    Say("That is not a date Almanac can read. Write it as year-month-day, like 2027-03-31.", true);
                    return;
                }
                // noon, so the day does not slide when different clocks look at it
                item.ManualExpiry = Fmt.Unix(dt.Date.AddHours(12));
                App.Data.SaveItem(item);
                Say($"Saved. Reminders now count down to {dt:d MMM yyyy}, shown everywhere as entered manually.");
            }, primary: true);
            reg.Add(Kit.Field("Expiry date, entered manually (year-month-day; leave empty for none)",
                Kit.Line2(box, save),
                "Almanac never works a date out for itself. This one is yours, and it is labelled \"entered manually\" in the list, the calendar, reminders and exports."));
        }

        parts.Add(Kit.Titled("Registration", Kit.Stack(14, reg.ToArray())));

        var dns = st.Dns;
        if (dns != null)
        {
            // TXT records minus those already shown under SPF, with a missing SPF list treated as
            // empty. A null Txt list leaves this null, which is shown as a failed lookup.
            var other = dns.Txt?.Except(dns.Spf ?? new()).ToList();
            parts.Add(Kit.Titled("DNS records", Kit.Stack(10,
                Kit.Facts(new[]
                {
                    new[] { "Nameservers", DnsSnap.Show(dns.Ns) },
                    new[] { "A (IPv4 address)", DnsSnap.Show(dns.A) },
                    new[] { "AAAA (IPv6 address)", DnsSnap.Show(dns.Aaaa) },
                    new[] { "MX (mail)", DnsSnap.Show(dns.Mx) },
                    new[] { "SPF", DnsSnap.Show(dns.Spf) },
                    new[] { "DMARC", DnsSnap.Show(dns.Dmarc) },
                    new[] { "Other TXT records", other == null ? "(lookup failed)" : other.Count == 0 ? "(none)" : string.Join("\n", other) },
                }),
                Wrapped("Snapshot taken " + Fmt.When(dns.Ts) + ". One is recorded each day; changes appear in the change history below.", Kit.Faint, 11.5))));

            var snaps = App.Data.DnsHistory(_id);
            // The snapshot table appears only when more than one snapshot has been recorded. A and
            // AAAA addresses share one column, and a missing list counts as empty.
            if (snaps.Count > 1)
            {
                var tbl = new Table(("From", 1.2, false), ("Until", 1.2, false), ("Nameservers", 2.5, false),
                    ("A / AAAA", 2.2, false), ("MX", 2.2, false));
                tbl.SetRows(snaps.Select(s => new[]
                {
                    Fmt.Date(s.First), Fmt.Date(s.Last), DnsSnap.Show(s.Info.Ns),
                    DnsSnap.Show((s.Info.A ?? new()).Concat(s.Info.Aaaa ?? new()).ToList()),
                    DnsSnap.Show(s.Info.Mx),
                }).ToList(), (_, _) => Kit.Dim, "Nothing to show yet.");
                parts.Add(Kit.Titled("DNS snapshots over time", tbl));
            }
        }
    }

    // ---- reminders --------------------------------------------------------

    private static string Left(long expiry, LiveData d)
    {
        // Uses the same wording as the certificate row: -3 gives "expired" plus Fmt.Left(-3), and
        // 5 gives Fmt.Days(5) plus " left".
        var left = Fmt.DaysLeft(expiry, d.Today);
        return left < 0 ? "expired " + Fmt.Left(left) : Fmt.Days(left) + " left";
    }

    private UIElement Reminders(Item item, IState st, LiveData d)
    {
        // Subject returns the reminder key for this item, the expiry to count down to, and c,
        // whose Auto flag chooses between the two schedules.
        var (what, expiry, c) = Almanac.Core.Reminders.Subject(item, st);
        var parts = new List<UIElement>();

        TextBlock Line(string text, Brush? fg = null, double size = 12.5, bool bold = false)
            => Kit.T(text, size, fg ?? Kit.Dim, bold, true);

        st.Rem.TryGetValue(what, out var rs);
        if (rs != null && rs.Expiry != expiry) rs = null; // new expiry: old marks do not apply

        var channels = d.Settings.ChannelsFor(item);
        var chText = string.Join(", ", new[] { channels.Toast ? "Windows notification" : "", channels.Email ? "email" : "", channels.Webhook ? "webhooks" : "" }.Where(x => x != ""));
        // The stated source is the item's own setting if any of its three channel overrides is
        // set. Otherwise it is the group's, when that group exists in the settings, and otherwise
        // the default.
        var chWhere = item.Toast == null && item.Email == null && item.Webhook == null
            ? (item.Group != "" && d.Settings.Groups.ContainsKey(item.Group) ? "its group's setting (" + item.Group + ")" : "the default")
            : "this item's own setting";

        if (expiry <= 0)
        {
            parts.Add(Line("There is no expiry date to remind you about yet."));
        }
        else
        {
            var auto = c is { Auto: true };
            // Sorted longest lead first, so a schedule of 7, 30, 0, 14 is listed as 30, 14, 7, 0.
            var want = (auto ? d.Settings.AutoSchedule : d.Settings.Schedule).OrderByDescending(x => x).ToList();
            var days = Fmt.DaysLeft(expiry, d.Today);

            var lines = want.Select(t =>
            {
                // The reminder date is the local calendar date of the expiry, minus t days.
                var on = Fmt.Local(expiry).Date.AddDays(-t);
                // For each lead time t, "fired" wins, then "Due" once the days left are at most t,
                // otherwise "Coming up". With 10 days left and nothing fired, t = 14 is Due and t
                // = 7 is Coming up.
                var passed = rs?.Fired.Contains(t) == true;
                return new[] { t == 0 ? "On the day" : Fmt.Days(t) + " before", on.ToString("ddd d MMM yyyy"),
                    passed ? "Sent, or passed while it was already later than this" : days <= t ? "Due" : "Coming up" };
            }).ToList();
            var tbl = new Table(("Reminder", 1.4, false), ("Date", 1.6, false), ("", 4, false));
            // Rows whose status starts with "Sent" fade to the faint colour.
            tbl.SetRows(lines, (r, c) => c == 2 && lines[r][2].StartsWith("Sent") ? Kit.Faint : c == 0 ? Kit.Fg : Kit.Dim,
                "Nothing to show yet.", null, false);

            parts.Add(Line(auto
                ? $"This certificate renews by itself, so it uses the shorter schedule, and Almanac warns loudly if it reaches {c!.OverdueDays} days left without having been replaced."
                : "The schedule is the same for every item and is set on the Alerts page."));
            parts.Add(tbl);

            // Only one hold message is shown, checked in this order: letting it expire, then
            // marked handled, then a snooze that ends after now.
            var hold = item.LetExpire ? "You are letting this one expire: no reminders or change alerts are sent for it."
                : rs?.Handled == true ? "Marked as handled: no more reminders for the expiry on " + Fmt.Date(expiry) + ". They start again by themselves once the date moves."
                : rs != null && rs.SnoozeUntil > d.Now ? $"Snoozed until {Fmt.Local(rs.SnoozeUntil):ddd d MMM yyyy}."
                : "";
            if (hold != "") parts.Add(Line(hold, Kit.Watch, 13));

            void remState(Action<RemState> edit, string said)
            {
                // Re-reads the stored state so the edit lands on the current copy rather than the
                // one captured at render time. A missing entry, or one for a different expiry, is
                // replaced by a fresh RemState for this expiry before the edit is applied and
                // saved.
                var current = App.Data.State(_id) ?? st;
                if (!current.Rem.TryGetValue(what, out var r) || r.Expiry != expiry)
                    current.Rem[what] = r = new RemState { Expiry = expiry };
                edit(r);
                App.Data.SetState(current);
                Say(said);
            }

            // Snooze ends are counted from the d.Now of the render that built these buttons.
            var snooze7 = Kit.Btn("Snooze 7 days", () => remState(r => r.SnoozeUntil = d.Now + 7 * Fmt.Day, "Snoozed for 7 days."), primary: true);
            var snooze30 = Kit.Btn("Snooze 30 days", () => remState(r => r.SnoozeUntil = d.Now + 30 * Fmt.Day, "Snoozed for 30 days."), primary: true);
            var done = Kit.Btn("Mark as handled", () => remState(r => { r.Handled = true; }, "Marked as handled."), primary: true);
            var clear = Kit.Btn("Remind me again", () => remState(r => { r.Handled = false; r.SnoozeUntil = 0; }, "Reminders are on again."), primary: true);
            // While the reminder is handled or snoozed, only "Remind me again" is offered, and it
            // clears both marks. Otherwise the two snoozes and "Mark as handled" are shown.
            parts.Add(rs != null && (rs.Handled || rs.SnoozeUntil > d.Now)
                ? Kit.Line2(clear)
                : Kit.Line2(snooze7, snooze30, done));
        }

        var let = Kit.Check("I am letting this one expire (silences its reminders and change alerts)");
        let.IsChecked = item.LetExpire;
        // The choice is stored on the item and saved at once. It is shown even when there is no
        // expiry to remind about.
        let.Click += (_, _) =>
        {
            item.LetExpire = let.IsChecked == true;
            App.Data.SaveItem(item);
            Say(item.LetExpire ? "Noted: nothing more will be announced about this one. It stays in the list, greyed."
                : "Reminders and change alerts are on again for this one.");
        };
        parts.Add(let);

        // chText is empty when every channel is off, and that case gets its own wording.
        parts.Add(Line($"Alerts about this item go by: {(chText == "" ? "nothing (all channels are off)" : chText)}, from {chWhere}. Change it with Edit, or for a whole group on the Alerts page.", Kit.Faint, 11.5));
        return Kit.Titled("Reminders", Kit.Stack(12, parts.ToArray()));
    }
}
