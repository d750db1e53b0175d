using System.Text;
using System.Text.Json;
using System.Text.Encodings.Web;
using System.Net;
using System.Net.Http;
using System.Net.Mail;

namespace Almanac.Core;

// One thing worth telling somebody about, already worded. "reminder" is the ordinary nudge as
// a date gets close, "overdue" is an automatic certificate that should have been renewed,
// "problem" is a registration or certificate that is changing after expiry, "replaced" is
// a certificate changing because it is genuinely new, the rest report something that changed.
// "test" proves a channel works, "summary" is the weekly digest.
public sealed class Alert
{
    /// <summary>
    /// The constants are the strings stored in the alert history and sent as "kind" in the generic
    /// webhook payload, so renaming one changes what earlier records and receivers see.
    /// </summary>
    public const string Reminder = "reminder";
    public const string Overdue = "overdue";
    public const string Problem = "problem";
    public const string Replaced = "replaced";
    public const string Nameservers = "nameservers";
    public const string Registrar = "registrar";
    public const string Status = "status";
    public const string Mail = "mail";
    public const string Test = "test";
    public const string Summary = "summary";

    /// <summary>
    /// A newly constructed Alert is already a complete test message, so the channel test can send
    /// one without setting anything.
    /// </summary>
    public string Kind = Test;
    public string Title = "Test alert from Almanac";
    public string Text = "If you can read this, this alert channel works.";
    public bool Bad;
    public Item? I;                 // which entry this is about; null when it is about no entry
    public long Expiry;             // the date it is about, where that is what the alert is about
    public int? DaysLeft;

    public string Body                // for the email, which has room for all of it
    {
        get
        {
            var b = new StringBuilder();
            b.AppendLine(Title).AppendLine().AppendLine(Text);
            if (I != null && Kind != Summary)
            {
                b.AppendLine();
                b.AppendLine($"{I.TypeName}: {I.Label}");
                if (I.Group != "") b.AppendLine($"Group: {I.Group}");
                if (I.Owner != "") b.AppendLine($"Owner: {I.Owner}");
                if (I.Note != "") b.AppendLine($"Note: {I.Note}");
            }
            // Naming the machine lets a person with several installations tell which one sent the
            // mail.
            b.AppendLine().AppendLine($"Sent by Almanac on {Environment.MachineName}.");
            return b.ToString();
        }
    }

    // for the webhook, which usually posts into a chat that has a short limit
    public string Short => Text.Length > 400 ? Text[..400] + "…" : Text;
}

// Send an alert down whichever channels the entry asks for, and keep a record of each one.
public static class Notifier
{
    /// <summary>
    /// One client is shared by every webhook call, so that sockets are reused rather than opened
    /// for each alert.
    /// </summary>
    static readonly HttpClient Http = new(new SocketsHttpHandler
    {
        AllowAutoRedirect = false,      // the address has to be the one that was saved
    }) { Timeout = TimeSpan.FromSeconds(15) };

    static readonly JsonSerializerOptions Plain = new()
    {
        // so that anything the user typed keeps all of its punctuation, and so the message in
        // the history and the one that went onward are the same text
        Encoder = JavaScriptEncoder.UnsafeRelaxedJsonEscaping,
    };

    public static bool EmailReady(Settings s) =>
        s.SmtpHost.Trim() != "" && s.MailTo.Trim() != "" && s.MailFrom.Trim() != "";

    // Send one message, and say what happened or what went wrong, in a form somebody reading
    // the Log can act on. Never throws.
    public static async Task<string?> Email(Db db, Alert a)
    {
        var s = db.LoadSettings();
        // This returns an error string rather than throwing, so a caller that skips EmailReady
        // still records why nothing was sent.
        if (!EmailReady(s)) return "Email is not set up: enter the server, the From address and the To address first.";
        try
        {
            using var m = new MailMessage
            {
                From = new MailAddress(s.MailFrom.Trim(), "Almanac"),
                Subject = "[Almanac] " + a.Title,
                Body = a.Body,
                BodyEncoding = Encoding.UTF8,
                SubjectEncoding = Encoding.UTF8,
            };
            // Empty pieces from a trailing or doubled separator are dropped; an address that is
            // not valid throws a FormatException, which is reported below.
            foreach (var to in s.MailTo.Split([',', ';'], StringSplitOptions.RemoveEmptyEntries | StringSplitOptions.TrimEntries))
                m.To.Add(to);
            using var client = new SmtpClient(s.SmtpHost.Trim(), s.SmtpPort)
            {
                EnableSsl = s.SmtpTls,
                DeliveryMethod = SmtpDeliveryMethod.Network,
                Timeout = 20000,
            };
            if (s.SmtpUser.Trim() != "")
                client.Credentials = new NetworkCredential(s.SmtpUser.Trim(), db.GetSecret("smtp_password"));
            // the timeout above bounds each operation, and this bounds the whole send
            using var cts = new CancellationTokenSource(TimeSpan.FromSeconds(25));
            await client.SendMailAsync(m, cts.Token);
            return null;
        }
        catch (FormatException) { return "The From or To address is not a valid email address."; }
        catch (SmtpException e) when (e.StatusCode == SmtpStatusCode.GeneralFailure)
            { return "The mail server could not be reached, or refused the connection."; }
        catch (SmtpException e) { return $"The mail server said no: {e.StatusCode}."; }
        catch (OperationCanceledException) { return "The mail server did not answer in time."; }
        catch (Exception e) { return "The email could not be sent (" + e.GetType().Name + ")."; }
    }

    public static string Payload(Hook h, Alert a)
    {
        // Every chat format gets the title and the shortened text joined by a newline; only the
        // generic format below sends the full text and structured fields.
        var text = a.Title + "\n" + a.Short;
        object doc;
        switch (h.Format)
        {
            case "slack": doc = new { text }; break;
            // Discord gets a further cut to 1900 characters, which matters when a long title is
            // added to the 400-character text.
            case "discord": doc = new { content = text.Length <= 1900 ? text : text[..1900] }; break;
            case "telegram": doc = new { chat_id = h.ChatId.Trim(), text }; break;
            default: doc = new
            {
                app = "Almanac",
                kind = a.Kind,
                title = a.Title,
                text = a.Text,
                severity = a.Bad ? "problem" : "info",
                entry = a.I?.Label ?? "",
                entry_type = a.I?.Kind ?? "",      // "host" or "domain"
                group = a.I?.Group ?? "",
                owner = a.I?.Owner ?? "",
                expires = a.Expiry > 0 ? Fmt.Iso(a.Expiry) : null,
                days_left = a.DaysLeft,
                machine = Environment.MachineName,
            }; break;
        }
        return JsonSerializer.Serialize(doc, Plain);
    }

    // A webhook is what a team chat actually gets. The address carries whatever secret the
    // chat uses in it, so it lives in the secret store and never in the database.
    public static async Task<string?> Webhook(Db db, Hook h, Alert a)
    {
        var url = db.GetSecret("hook:" + h.Id).Trim();
        if (url == "") return "No address has been saved for this webhook.";
        // A bare Telegram bot token is accepted and turned into the sendMessage address; a full
        // address is used as it stands.
        if (h.Format == "telegram" && !url.Contains("://"))
            url = "https://api.telegram.org/bot" + url + "/sendMessage";
        if (h.Format == "telegram" && h.ChatId.Trim() == "")
            return "Telegram needs a chat id as well as the bot's address.";
        // Because redirects are off and only http and https pass, the request goes to exactly the
        // saved host and nowhere else.
        if (!Uri.TryCreate(url, UriKind.Absolute, out var uri)
            || uri.Scheme is not ("http" or "https"))
            return "The saved address is not a web address.";
        try
        {
            using var req = new HttpRequestMessage(HttpMethod.Post, uri)
            {
                Content = new StringContent(Payload(h, a), Encoding.UTF8, "application/json"),
            };
            req.Headers.TryAddWithoutValidation("User-Agent", "Almanac/" + Licensing.Version);
            using var resp = await Http.SendAsync(req);
            // Redirects are not followed, so a 3xx answer is reported here as a failure status.
            return resp.IsSuccessStatusCode ? null : $"The webhook answered with status {(int)resp.StatusCode}.";
        }
        catch (OperationCanceledException) { return "The webhook did not answer in time."; }
        catch (Exception) { return "The webhook address could not be reached."; }
    }

    public static async Task Raise(Db db, Alert a)
    {
        // Without a full licence nothing is recorded or sent, not even the history row.
        if (!Licensing.Full) return;
        // An entry the user is letting expire never produces alerts, whatever its kind, so this
        // check also covers alerts raised elsewhere.
        if (a.I is { LetExpire: true }) return;
        var s = db.LoadSettings();
        var chan = a.I != null ? s.ChannelsFor(a.I) : s.Default;
        // record what happened regardless of channel: it is the one place a person can go
        // back and see "did that alert actually reach anyone"
        var id = db.AddAlert(new AlertRow
        {
            Ts = Fmt.Now, ItemId = a.I?.Id ?? 0, Kind = a.Kind,
            Title = a.Title, Message = a.Short, Toast = chan.Toast, Bad = a.Bad,
        });
        // The history row is written before any sending, so a crash or slow channel still leaves a
        // record with no delivery notes.
        db.Touch();
        Log.Write("Alert (" + a.Kind + "): " + a.Title);
        // Email is skipped silently when it is not configured, so nothing is noted against the
        // row; webhooks have no such check and each enabled hook notes its own error.
        if (chan.Email && EmailReady(s))
        {
            var mailed = await Email(db, a);
            var how = mailed ?? "sent";
            db.NoteSent(id, "email: " + how);
            Log.Write($"Email alert ({a.Kind}, {a.I?.Label}): {how}");
        }
        if (chan.Webhook)
            foreach (var h in s.Hooks.Where(h => h.Enabled))
            {
                var hooked = await Webhook(db, h, a);
                var how = hooked ?? "sent";
                db.NoteSent(id, h.Name + ": " + how);
                Log.Write($"Webhook alert ({a.Kind}, {a.I?.Label}) to \"{h.Name}\": {how}");
            }
    }
}
