namespace Almanac.Core;

public sealed class Settings
{
    /// <summary>
    /// Theme holds one of "system", "light" or "dark".
    /// </summary>
    public string Theme = "system";            // system | light | dark
    // how far ahead an ordinary domain counts as "Renew soon" on the page, separately from
    // how far ahead a reminder fires
    public int SoonDays = 30;
    public int UrgentDays = 7;

    // Days before expiry on which to fire. 0 is the expiry itself.
    public List<int> Schedule = [60, 30, 14, 7, 3, 1, 0];
    // Automatic certificates get checked for less, and closer in, because there is no longer
    // anything a person sits down and does about them.
    public List<int> AutoSchedule = [7, 3, 1, 0];

    // Which channels alerts go down: the tray toast, email and webhooks. The defaults below
    // are what a new entry and a group without its own choice get.
    public Chan Default = new();
    /// <summary>
    /// Group names match case-insensitively, so "Clients" and "clients" share one channel choice.
    /// </summary>
    public Dictionary<string, Chan> Groups = new(StringComparer.OrdinalIgnoreCase);

    // email delivery, configured in settings; the password lives in the secret store
    public string SmtpHost = "";
    public string SmtpUser = "";
    public string MailFrom = "";
    public string MailTo = "";          // comma or semicolon separated
    public int SmtpPort = 587;
    public bool SmtpTls = true;

    // webhooks to call, in whatever format the destination expects
    public List<Hook> Hooks = [];

    public bool Weekly = false;                 // off by default: quiet until asked for
    public int WeeklyDay = 1;                   // a DayOfWeek number (Sunday = 0), Monday by default

    // which channels an entry's alerts go down, the entry's own choice falling back to the
    // one for its group and then to the default
    public Chan ChannelsFor(Item i)
    {
        // A group with no entry of its own falls back to Default as a whole, and each channel the
        // entry leaves null is then taken from that result.
        var g = i.Group != "" && Groups.TryGetValue(i.Group, out var c) ? c : Default;
        return new()
        {
            Toast = i.Toast ?? g.Toast,
            Email = i.Email ?? g.Email,
            Webhook = i.Webhook ?? g.Webhook,
        };
    }
}
