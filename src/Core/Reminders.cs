namespace Almanac.Core;

// When a renewable date is getting close enough to be worth saying something about.
public static class Reminders
{
    public const string Domain = "domain";
    public const string Cert = "cert";

    // the threshold to fire for now, or null if none is due or it has already fired
    public static int? Pick(int daysLeft, IEnumerable<int> schedule, ICollection<int> fired)
    {
        // the nearest threshold that this entry has reached
        var due = schedule.Where(t => daysLeft <= t).ToList();
        if (due.Count == 0) return null;
        // Example: with the default schedule and 5 days left, 60, 30, 14 and 7 have all been
        // reached, and only 7 is returned.
        int t = due.Min();      // fire once, for the closest one: a late digest should say
                                // "7 days", not every stage it missed
        return fired.Contains(t) ? null : t;
    }

    // which date on this entry is the one worth reminding about, and what it is called
    public static (string what, long expiry, CertInfo? cert) Subject(Item i, IState st) =>
        i.IsHost
            ? (Cert, st.Cert?.Cert?.NotAfter ?? 0, st.Cert?.Cert)
            : (Domain, st.Reg is { Expiry: > 0 } r ? r.Expiry : i.ManualExpiry, null);

    // Everything that should be reported right now for this entry, and the state amended.
    // An automatic certificate that has run past its renewal window gets one reminding sentence
    // per date.
    public static List<Due> Evaluate(Item i, IState st, Settings s, DateTime today, long now)
    {
        var (what, expiry, cert) = Subject(i, st);
        var fresh = new List<Due>();
        if (expiry <= 0) return fresh;

        // a date that moved is a new date: start counting its nudges again
        if (!st.Rem.TryGetValue(what, out var stat) || stat.Expiry != expiry)
            st.Rem[what] = stat = new() { Expiry = expiry };
        if (i.LetExpire || stat.Handled || now < stat.SnoozeUntil) return fresh;

        // Thresholds are used for this date even when days is negative, so an expired entry still
        // fires the 0 step if it has not yet done so.
        int days = Fmt.DaysLeft(expiry, today);

        // an automatic certificate that should have been renewed and has not been
        bool auto = cert?.Auto == true;
        var schedule = auto ? s.AutoSchedule : s.Schedule;
        var step = Pick(days, schedule, stat.Fired);
        // The overdue notice replaces that run's reminder and is said only once per expiry date;
        // the reached thresholds are still marked below so they do not fire later.
        if (auto && !stat.OverdueSaid && days >= 0 && days <= cert!.OverdueDays)
        {
            stat.OverdueSaid = true;
            fresh.Add(new Due { What = what, DaysLeft = days, Overdue = true, Auto = true, Expiry = expiry, Threshold = cert.OverdueDays });
        }
        else if (step is { } t)
            fresh.Add(new Due { What = what, Threshold = t, DaysLeft = days, Auto = auto, Expiry = expiry });
        // Every threshold already passed is marked, not just the one fired, so a later check never
        // goes back to a wider step.
        if (step is { })
            foreach (var th in schedule.Where(th => days <= th && !stat.Fired.Contains(th)))
                stat.Fired.Add(th);
        return fresh;
    }

    public sealed class Due
    {
        public string What = Domain;
        public int Threshold;       // the day-count that prompted this; 0 for "at expiry"
        public int DaysLeft;        // the actual date arithmetic; negative when already expired
        public bool Overdue;        // an automatic certificate that didn't renew, not a plain nudge
        public bool Auto;
        public long Expiry;         // the date this is about
    }

    public static Alert ToAlert(Item i, IState st, Due d)
    {
        var phrase = d.DaysLeft < 0 ? "expired " + Fmt.Left(d.DaysLeft)
                   : d.DaysLeft == 0 ? "expires today" : "expires " + Fmt.Left(d.DaysLeft);
        var when = Fmt.Date(d.Expiry);

        if (d.What == Domain)
        {
            // With no registry expiry the date came from ManualExpiry, which is why the text marks
            // it as entered by hand.
            var moved = st.Reg is not { Expiry: > 0 };
            var by = st.Reg?.Registrar is { Length: > 0 } reg ? " The registrar is " + reg + "." : "";
            return new Alert
            {
                Kind = Alert.Reminder,
                I = i,
                Bad = d.DaysLeft <= 7,
                Expiry = d.Expiry,
                DaysLeft = d.DaysLeft,
                Title = i.Label + ": domain " + phrase,
                Text = $"The registration of {i.Label} {(d.DaysLeft < 0 ? "ran" : "runs")} until "
                     + when + (moved ? " (a date entered by hand; the registry does not publish one)" : "") + "." + by
            };
        }

        var cert = st.Cert?.Cert;
        if (d.Overdue)
        {
            return new Alert
            {
                Kind = Alert.Overdue,
                I = i,
                Bad = true,
                Expiry = d.Expiry,
                DaysLeft = d.DaysLeft,
                Title = i.Label + ": automatic certificate renewal is overdue",
                Text = $"The certificate from {cert?.Issuer} {phrase} ({when})."
                     + $" Certificates like this one are normally replaced about {cert?.UsualRenewalDays}"
                     + " days before they expire, and this one has not been. Check the renewal job on the server."
            };
        }
        return new Alert
        {
            Kind = Alert.Reminder,
            I = i,
            Bad = d.DaysLeft <= 7,
            Expiry = d.Expiry,
            DaysLeft = d.DaysLeft,
            Title = i.Label + ": certificate " + phrase,
            Text = $"The certificate served by {i.Label} {(d.DaysLeft < 0 ? "was" : "is")} valid until "
                 + when + $". It was issued by {cert?.Issuer}."
                 + (d.Auto ? " It normally renews by itself, and has not yet." : "")
        };
    }
}
