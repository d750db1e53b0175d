/*
 * Builds the sorted list of watched items, each paired with its stored state and a judged
 * standing. It turns that list into a CSV export, an iCalendar file of due dates, a paginated PDF
 * report and a weekly text summary. It can also read a name list back into items with SplitCsv and
 * ReadList. Rows loads the settings and states from the Db and has Standing.Judge rate each item
 * against today's date. WriteCsv, WriteIcs, WritePdf and Summary all start from Rows, so they
 * share its order.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;

namespace Almanac.Core;

public static class Report {
    /// <summary>
    /// An item with no stored state gets the default value from GetValueOrDefault, and the writers
    /// below read that state only through null-conditional access.
    /// </summary>
    public static   List<Row> Rows(Db db, DateTime today) {
        var settings = db.LoadSettings();
        var states = db.States();
        var rows = (from i in db.Items() let s = states.GetValueOrDefault(i.Id) select new Row(i, s, Standing.Judge(i, s, settings, today))).ToList();
        // Rows with a date (Soonest above zero) come first, earliest first, and undated rows go
        // last; ties fall back to an ordinal name sort. Soonest values 5, 0 and 3 come out as 3,
        // 5, then 0.
        return rows.OrderBy(r => r.S.Soonest <= 0 ? 1 : 0).ThenBy(r => r.S.Soonest).ThenBy(r => r.I.Name, StringComparer.Ordinal).ToList();
    }

    // The text put into the cell and shown in reports. A date a registry does
    // not publish is never claimed and never guessed at.
    public static string DomainExpiryText(Row r) {
        // A host has no domain registration, so its cell stays blank, not a dash.
        if (r.I.IsHost) return "";
        if (r.S.DomainExpiry > 0) return Fmt.Date(r.S.DomainExpiry) + (r.S.DomainManual ? " (entered manually)" : "");
        return r.S.DomainNotPublished ? "not published by the registry" : "–";
    }

    /// <summary>
    /// Quotes a value for one CSV cell, with null treated as empty.
    /// </summary>
    static string Csv(string v) {
        v ??= "";
        if (v.Length > 0 && "=+-@".Contains(v[0])) v = "'" + v;   // do not let a cell be read as a formula
        // Embedded quotes are doubled inside the surrounding quotes, so a"b,c becomes "a""b,c".
        if (v.Contains(',') || v.Contains('"') || v.Contains('\n')) return "\"" + v.Replace("\"", "\"\"") + "\"";
        return v;
    }

    /// <summary>
    /// Returns the number of rows written, not counting the header.
    /// </summary>
    public static int WriteCsv(Db db, string file) {
        var today = Clock.Today;
        var rows = Rows(db, today);
        var sb = new StringBuilder();
        sb.AppendLine("type,name,port,group,owner,note,status,status_detail,letting_expire,domain_expires,domain_expiry_source,domain_days_left,registrar,domain_created,domain_updated,domain_statuses,registry_nameservers,lookup_source,certificate_expires,certificate_days_left,certificate_valid_from,issued_to,names_covered,issuer,key,signature_algorithm,serial,sha256_fingerprint,auto_renewed,revocation,certificate_problems,chain,dns_nameservers,dns_a,dns_aaaa,dns_mx,dns_spf,dns_dmarc,last_checked");
        foreach (var r in rows) {
            // St may be null for an item never checked, so each derived object is null-propagated
            // and its cells come out empty.
            var reg = r.St?.Reg; var cert = r.St?.Cert?.Cert; var d = r.St?.Dns;
            // The cells are matched to the header by position, so any column added or moved must
            // change both lists the same way.
            var cells = new[] {
                r.I.Kind, r.I.Name, r.I.IsHost ? r.I.Port.ToString() : "", r.I.Group, r.I.Owner, r.I.Note,
                Standing.Name(r.S.Level), r.S.Text, r.I.LetExpire ? "yes" : "",
                r.I.IsHost ? "" : Fmt.Iso(r.S.DomainExpiry),
                r.I.IsHost ? "" : r.S.DomainManual ? "entered manually" : r.S.DomainExpiry > 0 ? "registry" : r.S.DomainNotPublished ? "not published by the registry" : "",
                r.I.IsHost || r.S.DomainExpiry <= 0 ? "" : Fmt.DaysLeft(r.S.DomainExpiry, today).ToString(),
                reg?.Registrar ?? "", Fmt.Iso(reg?.Created), Fmt.Iso(reg?.Updated),
                reg == null ? "" : string.Join("; ", reg.Statuses.Select(StatusCodes.Short)),
                reg == null ? "" : string.Join("; ", reg.Nameservers),
                reg == null ? "" : (reg.Source + " " + reg.Server).Trim(),
                Fmt.Iso(cert?.NotAfter), cert == null ? "" : Fmt.DaysLeft(cert.NotAfter, today).ToString(), Fmt.Iso(cert?.NotBefore),
                cert?.Subject ?? "", cert == null ? "" : string.Join("; ", cert.Names), cert?.Issuer ?? "",
                cert == null ? "" : $"{cert.KeyType} {cert.KeyBits}".Trim(), cert?.SigAlg ?? "", cert?.Serial ?? "", cert?.Sha256 ?? "",
                cert == null ? "" : cert.Auto ? "yes" : "no", cert?.Revocation ?? "",
                r.St?.Cert == null ? "" : string.Join("; ", r.St.Cert.Problems.Select(p => p.Text)),
                cert == null ? "" : string.Join(" > ", cert.Chain.Select(x => x.Subject)),
                Joined(d?.Ns), Joined(d?.A), Joined(d?.Aaaa), Joined(d?.Mx), Joined(d?.Spf), Joined(d?.Dmarc),
                Fmt.Iso(r.St?.LastCheck),
            };
            sb.AppendLine(string.Join(",", cells.Select(Csv)));
        }
        File.WriteAllText(file, sb.ToString(), new UTF8Encoding(true));  // plain and reads in Excel
        return rows.Count;
    }

    /// <summary>
    /// Splits one line on a comma, semicolon or tab outside quotes and trims each cell. Inside
    /// quotes a doubled quote gives one literal quote, so a; "b,""c"" " yields a and b,"c".
    /// </summary>
    public static List<string> SplitCsv(string line) {
        var cells = new List<string>(); var sb = new StringBuilder(); var inq = false;
        for (int i = 0; i < line.Length; i++) {
            var ch = line[i];
            if (inq) {
                if (ch == '"' && i + 1 < line.Length && line[i + 1] == '"') { sb.Append('"'); i++; }
                else if (ch == '"') inq = false; else sb.Append(ch);
            } else if (ch == '"') inq = true;
            else switch (ch) { case ',': case ';': case '\t': cells.Add(sb.ToString().Trim()); sb.Clear(); break; default: sb.Append(ch); break; }
        }
        // The last cell is always added, so an empty line gives one empty cell.
        cells.Add(sb.ToString().Trim());
        return cells;
    }

    // Read a name list into items. A spreadsheet saved with its own headings is
    // understood; otherwise the columns are read in the order this program keeps.
    // Names that cannot be read are returned so they can be reported, not dropped.
    public static (List<Item> items, List<string> skipped) ReadList(string text) {
        var items = new List<Item>(); var skipped = new List<string>();
        // Trim removes a trailing \r left by Windows line endings, and a leading byte-order mark
        // is stripped. Blank lines and lines starting with # are dropped before the header is
        // looked for.
        var lines = text.Split('\n').Select(l => l.Trim().TrimStart('\uFEFF')).Where(l => l != "" && !l.StartsWith('#')).ToList();
        if (lines.Count == 0) return (items, skipped);
        var head = SplitCsv(lines[0]).Select(h => h.ToLowerInvariant()).ToList();
        // Returns the index of the first heading that matches any of the given aliases, or -1 if
        // none does.
        int Col(string[] names) { for (int i = 0; i < head.Count; i++) if (names.Contains(head[i])) return i; return -1; }
        int ci = Col(new[] { "name", "domain", "host", "hostname", "address" });
        int ck = Col(new[] { "type", "kind" });
        int cp = Col(new[] { "port" });
        int cg = Col(new[] { "group" });
        int co = Col(new[] { "owner", "client" });
        int cn = Col(new[] { "note", "notes" });
        // A first line counts as a header only when it has a name-like heading; otherwise it is
        // read as data.
        bool headed = ci >= 0;
        // In the fixed layout, type and port stay -1, so Get returns empty for them and the kind
        // is left for Names.Parse to work out.
        if (!headed) { ci = 0; cg = 1; co = 2; cn = 3; }
        foreach (var line in headed ? lines.Skip(1) : lines) {
            var c = SplitCsv(line);
            // An index of -1 or past the end of a short line reads as an empty string.
            string Get(int i) => i < 0 || i >= c.Count ? "" : c[i];
            string kindCell = Get(ck).ToLowerInvariant();
            // Any other type text, including none, passes null, so Names.Parse decides the kind
            // itself.
            string kind = kindCell is "domain" ? "domain" : (kindCell is "host" or "certificate" or "cert" ? "host" : "");
            var it = Names.Parse(Get(ci), kind == "" ? null : kind);
            // The raw name cell is kept so the caller can report what was skipped.
            if (it == null) { skipped.Add(Get(ci)); continue; }
            // A port is set only for hosts and only in the range 1 to 65535; otherwise the port
            // from Names.Parse stands.
            if (it.IsHost && int.TryParse(Get(cp), out int p) && p > 0 && p < 65536) it.Port = p;
            it.Group = Get(cg); it.Owner = Get(co); it.Note = Get(cn);
            // Duplicates are matched by Key, and the first occurrence keeps its group, owner and
            // note.
            if (items.All(x => x.Key != it.Key)) items.Add(it);
        }
        return (items, skipped);
    }

    // ---------------------------------------------------------------- calendar (.ics)

    static string IcsText(string s) => s.Replace("\\", "\\\\").Replace(";", "\\;").Replace(",", "\\,").Replace("\r", "").Replace("\n", "\\n");

    /// <summary>
    /// Writes one content line with CRLF, folding long lines as iCalendar requires.
    /// </summary>
    static void IcsLine(StringBuilder sb, string line) {
        // A line may not be longer than 75 octets. Fold on bytes, but only at
        // character boundaries, so that a name containing an accent is not split.
        byte[] bytes = Encoding.UTF8.GetBytes(line);
        // The first segment may be 75 bytes, but each continuation is limited to 74 because its
        // leading space counts toward the line.
        int start = 0; int limit = 75;
        while (bytes.Length - start > limit) {
            int cut = limit;
            while (cut > 0 && (bytes[start + cut] & 0xC0) == 0x80) cut--;   // do not split a character
            sb.Append(Encoding.UTF8.GetString(bytes, start, cut)).Append("\r\n ");
            start += cut; limit = 74;
        }
        sb.Append(Encoding.UTF8.GetString(bytes, start, bytes.Length - start)).Append("\r\n");
    }

    // One all-day event per watched item, on the day it comes due.
    public static int WriteIcs(Db db, string file) {
        var today = Clock.Today;
        var rows = Rows(db, today);
        var sb = new StringBuilder();
        IcsLine(sb, "BEGIN:VCALENDAR");
        IcsLine(sb, "VERSION:2.0");
        IcsLine(sb, "PRODID:-//Almanac//Expiry watcher//EN");
        IcsLine(sb, "CALSCALE:GREGORIAN");
        IcsLine(sb, "X-WR-CALNAME:Almanac expiries");
        int n = 0;
        // One UTC stamp is shared by every event in the file.
        string stamp = DateTime.UtcNow.ToString("yyyyMMdd'T'HHmmss'Z'");
        foreach (var r in rows) {
            // Items with no date, items let expire on purpose and dates already past get no event.
            if (r.S.Soonest <= 0 || r.I.LetExpire || Fmt.DaysLeft(r.S.Soonest, today) < 0) continue;
            // The date is taken in local time, so the event falls on the local calendar day.
            var d = Fmt.Local(r.S.Soonest).Date;
            string what = r.I.IsHost ? "Certificate expires" : "Domain expires";
            var note = new List<string> {
                r.I.IsHost ? $"Certificate served by {r.I.Label}, issued by {r.St?.Cert?.Cert?.Issuer}." : $"Registration of {r.I.Name}" + (r.St?.Reg?.Registrar is {Length: > 0} reg ? " at " + reg + "." : ".")
            };
            if (r.S.DomainManual) note.Add("The date was entered manually; the registry does not publish one.");
            if (r.S.Auto) note.Add("This certificate normally renews automatically.");
            if (r.I.Group != "") note.Add("Group: " + r.I.Group);
            if (r.I.Owner != "") note.Add("Owner: " + r.I.Owner);
            if (r.I.Note != "") note.Add("Note: " + r.I.Note);
            IcsLine(sb, "BEGIN:VEVENT");
            // Soonest is part of the UID, so a changed expiry yields a distinct event and not an
            // update of the old one.
            IcsLine(sb, $"UID:almanac-{r.I.Kind}-{r.I.Name}-{r.I.Port}-{r.S.Soonest}@almanac");
            IcsLine(sb, "DTSTAMP:" + stamp);
            IcsLine(sb, $"DTSTART;VALUE=DATE:{d:yyyyMMdd}");
            // DTEND is exclusive, so the next day makes a one-day all-day event.
            IcsLine(sb, $"DTEND;VALUE=DATE:{d.AddDays(1):yyyyMMdd}");
            IcsLine(sb, "SUMMARY:" + IcsText(what + ": " + r.I.Label));
            IcsLine(sb, "DESCRIPTION:" + IcsText(string.Join("\n", note)));
            // TRANSPARENT keeps the event from marking the day as busy.
            IcsLine(sb, "TRANSP:TRANSPARENT");
            IcsLine(sb, "END:VEVENT");
            n++;
        }
        IcsLine(sb, "END:VCALENDAR");
        File.WriteAllText(file, sb.ToString(), new UTF8Encoding(false));
        // The count is of events written, which can be fewer than the rows.
        return n;
    }

    // ---------------------------------------------------------------- PDF

    static (double, double, double) Rgb(Level l) => l switch {
        Level.Fine => (0.1, 0.6, 0.34), Level.Soon => (0.85, 0.6, 0.05), Level.Urgent => (0.93, 0.42, 0.1),
        Level.Expired => (0.82, 0.2, 0.2), Level.Problem => (0.55, 0.3, 0.8), _ => (0.6, 0.6, 0.6)
    };

    // Select what is to go in, then write it out. `group` or `owner` empty
    // means that part of the selection is not restricted.
    public static int WritePdf(Db db, string file, string group, string owner) {
        var today = Clock.Today;
        // The filters compare case-insensitively under the current culture.
        var rows = Rows(db, today).Where(r =>
            (group == "" || r.I.Group.Equals(group, StringComparison.CurrentCultureIgnoreCase)) &&
            (owner == "" || r.I.Owner.Equals(owner, StringComparison.CurrentCultureIgnoreCase))).ToList();
        var pdf = new Pdf();
        // These are the column left edges in points. The y value grows downward as used here: the
        // title sits at 52, rows break at 792 and the footer sits at 812.
        var x = new[] { 40.0, 222, 268, 368, 468 };   // name, type, domain, certificate, status
        double y = 0;
        int page = 0;

        // Counts a new page, draws the title block and column headings, and leaves y at 123 for
        // the first row.
        void Header() {
            page++;
            pdf.Text(x[0], 52, Pdf.Bold, 18, "Expiry report", 0);
            string scope = group != "" && owner != "" ? "Group: " + group + "  -  Owner: " + owner
                : group != "" ? "Group: " + group : owner != "" ? "Owner: " + owner : "All domains and hosts";
            pdf.Text(x[0], 72, Pdf.Regular, 11, scope, 0.25);
            string when = $"Made by Almanac on {today:d MMM yyyy}";
            pdf.Text(555 - Pdf.Width(when, Pdf.Regular, 9), 52, Pdf.Regular, 9, when, 0.45);
            pdf.Line(40, 84, 555, 84, 0.6, 0.8);
            y = 104;
            var hd = new[] { "Name", "Type", "Domain expires", "Certificate expires", "Standing" };
            // The Name heading is indented 10 to line up with labels drawn after the colour box.
            for (int i = 0; i < hd.Length; i++) pdf.Text(x[i] + (i == 0 ? 10 : 0), y, Pdf.Bold, 8.5, hd[i], 0.35);
            y += 6; pdf.Line(40, y, 555, y, 0.8, 0.5); y += 13;
        }

        // The footer prints the current page count, so it must be drawn before NewPage and Header
        // increment it.
        void Footer() => pdf.Text(40, 812, Pdf.Regular, 8,
            $"Page {page}   Dates are as published by each registry and as read from each server's certificate. A date marked \"manual\" was typed in by hand.", 0.5);

        Header();
        if (rows.Count == 0) pdf.Text(40, y, Pdf.Regular, 10, "Nothing is being watched in this selection.", 0.4);
        foreach (var r in rows) {
            var extra = new List<string>();
            // Each problem is wrapped to lines of at most 495 points at size 8.
            foreach (var p in r.S.Problems) extra.AddRange(Pdf.Wrap(p, Pdf.Regular, 8, 495 - 0));
            // The group or owner is shown under a row only when the selection is not already
            // filtered by it, and it goes above the problem lines.
            if ((r.I.Owner != "" && owner == "") || (r.I.Group != "" && group == ""))
                extra.Insert(0, string.Join("   ", new[] {
                    r.I.Group != "" && group == "" ? "Group: " + r.I.Group : "",
                    r.I.Owner != "" && owner == "" ? "Owner: " + r.I.Owner : "" }.Where(s => s != "")));
            // Two extra lines give 15 + 21 = 36, so a row starting at y 760 moves to a new page.
            double rowH = 15 + extra.Count * 10.5;
            if (y + rowH > 792) { Footer(); pdf.NewPage(); Header(); }
            var (rr, rg, rb) = Rgb(r.S.Level);
            pdf.Box(x[0], y - 7.5, 5, 8.5, rr, rg, rb);
            var label = r.I.Label;
            while (Pdf.Width(label, Pdf.Bold, 9.5) > x[1] - x[0] - 16 && label.Length > 4) label = label[..^2];
            pdf.Text(x[0] + 10, y, Pdf.Bold, 9.5, label == r.I.Label ? label : label + "...", 0);
            pdf.Text(x[1], y, Pdf.Regular, 9, r.I.TypeName, 0.3);
            string dom = r.I.IsHost ? "" : r.S.DomainExpiry > 0 ? Fmt.Date(r.S.DomainExpiry) + (r.S.DomainManual ? " (manual)" : "") : r.S.DomainNotPublished ? "not published" : "-";
            pdf.Text(x[2], y, Pdf.Regular, 9, dom, 0);
            pdf.Text(x[3], y, Pdf.Regular, 9, r.S.CertExpiry > 0 ? Fmt.Date(r.S.CertExpiry) + (r.S.Auto ? " (auto)" : "") : "", 0);
            // Days are shown only for levels with a date to count from. A negative count is worded
            // by Fmt.Left, and a positive one as that many days left.
            string when = r.Days(today) is int d && r.S.Level != Level.Problem && r.S.Level != Level.Unknown
                ? Standing.Name(r.S.Level) + ", " + (d < 0 ? Fmt.Left(d) : Fmt.Days(d) + " left")
                : (r.S.DomainNotPublished && r.S.Level == Level.Unknown ? "No date to go by" : Standing.Name(r.S.Level));
            pdf.Text(x[4], y, Pdf.Regular, 9, when, 0);
            y += 11.5;
            foreach (var xtra in extra) { pdf.Text(x[0] + 10, y, Pdf.Regular, 8, xtra, 0.4); y += 10.5; }
            // The separator is drawn 4 above the current y, and 6 more gives the gap before the
            // next row.
            pdf.Line(40, y - 4, 555, y - 4, 0.9, 0.4);
            y += 6;
        }
        Footer();
        pdf.Save(file);
        return rows.Count;
    }

    // ---------------------------------------------------------------- weekly summary

    // A plain summary of what needs attention, for the notification sent once
    // a week.
    public static Alert Summary(Db db, DateTime today) {
        // Items marked to be let expire are left out of every section and out of the total.
        var rows = Rows(db, today).Where(r => !r.I.LetExpire).ToList();
        // A row can appear both here and in a date section below.
        var problems = rows.Where(r => r.S.Level is Level.Expired or Level.Problem || r.S.Overdue).ToList();
        // The three sections split days left into 0–7, 8–30 and 31–60, so 10 days lands in the
        // 30-day section. Automatically renewing certificates are skipped unless their renewal is
        // overdue.
        var week = rows.Where(r => r.Days(today) is int d && d >= 0 && d <= 7 && (!r.S.Auto || r.S.Overdue)).ToList();
        var month = rows.Where(r => r.Days(today) is int d && d >= 8 && d <= 30 && (!r.S.Auto || r.S.Overdue)).ToList();
        var soon = rows.Where(r => r.Days(today) is int d && d >= 31 && d <= 60 && (!r.S.Auto || r.S.Overdue)).ToList();
        string Line(Row r) => $"{r.I.Label}: {(r.I.IsHost ? "certificate" : "domain")} {r.S.Text.ToLowerInvariant()} ({Fmt.Date(r.S.Soonest)})" +
            (r.I.Owner != "" ? ", owner " + r.I.Owner : "");
        var sb = new StringBuilder();
        // An empty section still prints its title with "none".
        void Section(string title, List<Row> list, Func<Row, string> line) {
            sb.AppendLine(title);
            if (list.Count == 0) sb.AppendLine("  none");
            foreach (var r in list) sb.AppendLine("  " + line(r));
            sb.AppendLine();
        }
        Section("Problems now", problems, r => r.I.Label + ": " + r.S.Text);
        Section("Expiring within 7 days", week, Line);
        Section("Expiring within 30 days", month, Line);
        Section("Expiring within 60 days", soon, Line);
        sb.Append($"{rows.Count} items watched in all. Certificates that renew automatically are listed only when a renewal is overdue.");
        // The 30-day figure adds the week and month lists: 1 problem, 2 this week and 3 more this
        // month read as "1 problem, 2 expiring this week, 5 within 30 days".
        return new Alert { Kind = "summary",
            Title = $"Weekly summary: {problems.Count} problem{(problems.Count == 1 ? "" : "s")}, {week.Count} expiring this week, {week.Count + month.Count} within 30 days",
            Text = sb.ToString() };
    }

    /// <summary>
    /// Joins a list with "; ", and a null list gives an empty cell.
    /// </summary>
    internal static string Joined(List<string>? l) => l == null ? "" : string.Join("; ", l);
}
