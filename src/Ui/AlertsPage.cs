/*
 * Builds the Alerts settings page: reminder day lists and severity thresholds, the channels used
 * by each item group, a test Windows notification, SMTP mail settings, and a list of webhook
 * editors. Shown() fills every control from stored settings each time the page appears. Each save
 * handler loads fresh settings, changes only its own fields and saves them back, so one section's
 * save keeps what another section last wrote. The SMTP password and webhook addresses go through
 * App.Data's secret calls, under the key "smtp_password" or "hook:" plus the hook's Id, and never
 * into the settings object. Each HookEditor saves or removes its own hook and calls Removed on the
 * page so the list can show its placeholder again.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using System.Windows;
using System.Windows.Controls;
using Almanac.Core;

namespace Almanac.Ui;

public sealed class AlertsPage : PageBase
{
    public override string Title => "Alerts";
    /// <summary>
    /// Shared by TestMail and SummaryNow, so only one send from the mail section runs at a time; a
    /// second click while one is running returns without any message.
    /// </summary>
    private bool _busy;

    public AlertsPage()
    {
        var test = Kit.Btn("Send test notification", () =>
        {
            App.TestToast();
            Kit.Say(_toastNote, "Sent. It appears beside the clock; if it does not, check that notifications are allowed for Almanac in Windows' settings and that Do not disturb is off.");
        }, true);
        var scheduleSave = Kit.Btn("Save", SaveSchedule, false);
        // The lambda wraps SaveMail so its true/false result is dropped; the result only matters
        // to TestMail and SummaryNow, which stop when validation fails.
        var save = Kit.Btn("Save", () => SaveMail(), false);
        var testMail = Kit.Btn("Send test email", async () => await TestMail(), true);
        var summary = Kit.Btn("Send the summary now", async () => await SummaryNow(), true);
        var addHook = Kit.Btn("Add webhook", AddHook, true);

        // The options run from Sunday (0) to Saturday (6), the DayOfWeek numbering, so the value
        // stored in WeeklyDay can be cast straight back to DayOfWeek.
        _weekDay.SetOptions(Enumerable.Range(0, 7).Select(i => (((DayOfWeek)i).ToString(), (long)i)), 1);

        // The layout is built once; the controls are fields that Shown() refills, so values typed
        // but not saved are replaced by stored ones whenever the page is shown again.
        Content = Kit.Stack(14,
            Kit.Titled("Reminders before an expiry", Kit.Stack(12,
                Kit.T("A reminder goes out when a domain or a certificate has this many days left, and 0 means on the day itself. If the PC was off over several of them, you get one reminder for where things stand, not one for each. Certificates that renew by themselves use the shorter set, and on top of that Almanac warns loudly when one passes its usual renewal point without being replaced.", 12.5, Kit.Dim, selectable: true),
                Kit.Line2(Kit.Field("Days before expiry", _schedule), Kit.Field("For certificates that renew by themselves", _autoSchedule)),
                Kit.Line2(Kit.Field("\"Renew soon\" from (days left)", _soon), Kit.Field("\"Urgent\" from (days left)", _urgent)),
                Kit.Line2(scheduleSave, _scheduleNote))),
            Kit.Titled("Alerts sent straight away", Kit.T("Besides reminders, Almanac tells you at once when: a certificate problem appears (wrong name, incomplete or untrusted chain, self-signed, revoked, weak key or signature); a certificate is replaced (for information); a domain's nameservers, registrar or status change; or its MX, SPF or DMARC records change. Changes to A, AAAA and other TXT records are recorded in the history without an alert.", 12.5, Kit.Dim, selectable: true)),
            Kit.Titled("Which channels, by group", Kit.Stack(10,
                Kit.T("Each group of items can use its own channels. A single item can overrule its group: open it and choose Edit.", 12.5, Kit.Dim, selectable: true),
                _groups)),
            Kit.Titled("Windows notification", Kit.Stack(12,
                Kit.T("Notifications come from Almanac's icon in the notification area, so Almanac has to be running there. It starts with Windows unless you switch that off in Settings.", 12.5, Kit.Dim, selectable: true),
                Kit.Line2(test), _toastNote)),
            Kit.Titled("Email", Kit.Stack(14,
                Kit.Line2(Kit.Field("SMTP server", _host), Kit.Field("Port", _port)),
                _tls,
                Kit.Line2(Kit.Field("User name (leave empty if the server needs none)", _user), Kit.Field("Password", _password)),
                _passwordHint,
                Kit.Line2(Kit.Field("From address", _from), Kit.Field("Send alerts to (several: separate with commas)", _to)),
                Kit.T("Port 587 with encryption on suits most providers. Servers that only accept an encrypted connection from the first byte (port 465) are not supported. The password is stored encrypted with Windows' own data protection, readable only by your Windows account on this PC; it is never shown again, written to the log or included in an export.", 11.5, Kit.Faint, selectable: true),
                Kit.Line2(_weekly, _weekDay),
                Kit.Line2(save, testMail, summary),
                _mailNote)),
            Kit.Titled("Webhooks", Kit.Stack(12,
                Kit.T("A webhook is a web address Almanac sends a small message to. Slack, Discord and Telegram each give you such an address for a channel or a bot; \"Generic\" sends plain JSON to any address of your own. Addresses are stored encrypted, like the email password, and never shown again.", 12.5, Kit.Dim, selectable: true),
                _hooks, addHook)));
    }
    /// <summary>
    /// Stored day lists are shown largest first, matching what SaveSchedule writes. The password
    /// box is only cleared, never filled, and the hint below it says whether one is saved. Hook
    /// editors are rebuilt from settings, so unsaved webhook edits and unsaved new rows are
    /// discarded.
    /// </summary>
    public override void Shown()
    {
        var settings = App.Data.LoadSettings();
        _schedule.Text = string.Join(", ", settings.Schedule.OrderByDescending(x => x));
        _autoSchedule.Text = string.Join(", ", settings.AutoSchedule.OrderByDescending(x => x));
        _soon.Text = settings.SoonDays.ToString();
        _urgent.Text = settings.UrgentDays.ToString();
        _host.Text = settings.SmtpHost;
        _port.Text = settings.SmtpPort.ToString();
        _tls.IsChecked = settings.SmtpTls;
        _user.Text = settings.SmtpUser;
        _from.Text = settings.MailFrom;
        _to.Text = settings.MailTo;
        _weekly.IsChecked = settings.Weekly;
        _weekDay.Select(settings.WeeklyDay);
        _password.Clear();
        // Clears result messages so a "Saved." or an error from an earlier visit does not
        // reappear.
        _mailNote.Text = _toastNote.Text = _scheduleNote.Text = "";
        ShowPasswordHint();
        _hooks.Children.Clear();
        foreach (var hook in settings.Hooks) _hooks.Children.Add(new HookEditor(hook, this));
        NoHooks();
        ShowGroups(settings);
    }

    /// <summary>
    /// Adds one row for items with no group, labelled "Everything" when no group exists at all,
    /// then one row per group name in sorted order. Names differing only in case count as one
    /// group, and the first spelling found is the one shown and saved. Empty group names are left
    /// out, since those items use the default row.
    /// </summary>
    private void ShowGroups(Settings s)
    {
        _groups.Children.Clear();
        var groups = App.Data.Items().Select(i => i.Group).Where(g => g != "").Distinct(StringComparer.CurrentCultureIgnoreCase).Order().ToList();
        Row(groups.Count == 0 ? "Everything" : "Items in no group", null);
        foreach (var g in groups) Row(g, g);

        void Row(string label, string? group)
        {
            // A group without its own entry shows a copy of the default channels and nothing is
            // stored for it yet. Example: default has Toast on and Email off, and group "Web" has
            // no entry; the row shows those two states, and the first click writes Groups["Web"]
            // with all three boxes.
            var c = group == null ? s.Default
                : s.Groups.GetValueOrDefault(group) ?? new Chan { Toast = s.Default.Toast, Email = s.Default.Email, Webhook = s.Default.Webhook };
            var t = Kit.Check("Windows notification");
            var m = Kit.Check("Email");
            var h = Kit.Check("Webhooks");
            t.IsChecked = c.Toast; m.IsChecked = c.Email; h.IsChecked = c.Webhook;
            void Save()
            {
                // Settings are reloaded here rather than reusing s, which was loaded when the page
                // was shown and may be older than saves made since then on this page.
                var current = App.Data.LoadSettings();
                // All three boxes are written on every click, so the saved entry always matches
                // what the row shows.
                var updated = new Chan { Toast = t.IsChecked == true, Email = m.IsChecked == true, Webhook = h.IsChecked == true };
                if (group == null) current.Default = updated; else current.Groups[group] = updated;
                App.Data.SaveSettings(current);
            }
            t.Click += (_, _) => Save(); m.Click += (_, _) => Save(); h.Click += (_, _) => Save();
            var name = Kit.T(label, 13, null, bold: true);
            // A fixed width for the label lines up the checkbox columns of all rows.
            name.Width = 250;
            var row = Kit.Line2(name, t, m, h);
            row.Margin = new(0, 0, 0, 8);
            _groups.Children.Add(row);
        }
    }

    // ---------- schedule ----------

    private readonly TextBox _schedule = Kit.Input(260, "");
    private readonly TextBox _autoSchedule = Kit.Input(260, "");
    private readonly TextBox _soon = Kit.Input(70, "");
    private readonly TextBox _urgent = Kit.Input(70, "");

    /// <summary>Reads whole-number days from 0 to 730; false when one of them is not such a number or none is given.</summary>
    private static bool ReadDays(string text, out List<int> days)
    {
        // Parts may be separated by commas, semicolons or spaces, in any mix. Repeats are dropped
        // and the result is sorted largest first. Example: "0, 7;30 7" gives [30, 7, 0]. Blank
        // text gives an empty list and false. On a bad part it returns at once, leaving days
        // holding only what was read so far.
        days = [];
        foreach (var part in text.Split([',', ';', ' '], StringSplitOptions.RemoveEmptyEntries))
        {
            if (!int.TryParse(part, out var d) || d is < 0 or > 730) return false;
            if (!days.Contains(d)) days.Add(d);
        }
        days.Sort((a, b) => b.CompareTo(a));
        return days.Count > 0;
    }

    /// <summary>
    /// Every field is checked before anything is written, so one bad field leaves all stored
    /// schedule values unchanged.
    /// </summary>
    private void SaveSchedule()
    {
        if (!ReadDays(_schedule.Text, out var days))
        {
            Kit.Say(_scheduleNote, "Write the days as whole numbers separated by commas, like 60, 30, 14, 7, 3, 1, 0.", true);
            _schedule.Focus();
            return;
        }
        if (!ReadDays(_autoSchedule.Text, out var autoDays))
        {
            Kit.Say(_scheduleNote, "Write the days for self-renewing certificates as whole numbers separated by commas, like 7, 3, 1, 0.", true);
            _autoSchedule.Focus();
            return;
        }
        // Accepts only whole numbers with urgent at 0 or more and soon strictly larger: soon 14
        // with urgent 3 passes, while soon 3 with urgent 3 fails. Soon cannot be negative, because
        // it must exceed urgent. A non-number in either box gets the same message.
        if (!int.TryParse(_soon.Text.Trim(), out var soon) || !int.TryParse(_urgent.Text.Trim(), out var urgent)
            || urgent < 0 || soon <= urgent)
        {
            Kit.Say(_scheduleNote, "\"Renew soon\" has to be a larger number of days than \"Urgent\".", true);
            return;
        }
        var s = App.Data.LoadSettings();
        s.Schedule = days;
        s.AutoSchedule = autoDays;
        s.SoonDays = soon;
        s.UrgentDays = urgent;
        App.Data.SaveSettings(s);
        // Writes back the cleaned-up lists, so "0,7 , 30" now reads "30, 7, 0".
        _schedule.Text = string.Join(", ", days);
        _autoSchedule.Text = string.Join(", ", autoDays);
        Kit.Say(_scheduleNote, "Saved.");
    }

    // ---------- email ----------

    private readonly TextBox _host = Kit.Input(260, ""), _port = Kit.Input(70, ""), _user = Kit.Input(260, "");
    private readonly TextBox _from = Kit.Input(260, ""), _to = Kit.Input(360, "");
    private readonly PasswordBox _password = Secret(260);
    private readonly CheckBox _tls = Kit.Check("Encrypt the connection (STARTTLS)");
    private readonly CheckBox _weekly = Kit.Check("Email me a weekly summary on");
    private readonly Picker _weekDay = new(140);
    private readonly TextBlock
        _mailNote = Kit.T("", 12.5, Kit.Good, selectable: true),
        _passwordHint = Kit.T("", 11.5, Kit.Faint, selectable: true),
        _toastNote = Kit.T("", 12.5, Kit.Good, selectable: true),
        _scheduleNote = Kit.T("", 12.5, Kit.Good, selectable: true);

    /// <summary>
    /// The brushes are resource references rather than fixed values, so a box picks up new values
    /// for "Input", "Fg" and "Line" if those resources change while it is open.
    /// </summary>
    internal static PasswordBox Secret(double width)
    {
        var box = new PasswordBox
        {
            Width = width, HorizontalAlignment = System.Windows.HorizontalAlignment.Left,
            Padding = new(6, 5, 6, 5), FontSize = 13, BorderThickness = new(1),
        };
        box.SetResourceReference(Control.BackgroundProperty, "Input");
        box.SetResourceReference(Control.ForegroundProperty, "Fg");
        box.SetResourceReference(Control.BorderBrushProperty, "Line");
        box.SetResourceReference(PasswordBox.CaretBrushProperty, "Fg");
        return box;
    }

    /// <summary>
    /// Only asks whether a secret exists under the key; the password itself is never read back.
    /// </summary>
    private void ShowPasswordHint() => _passwordHint.Text =
        App.Data.HasSecret("smtp_password")
            ? "A password is saved. Leave the box empty to keep it, or type a new one to replace it."
            : "No password is saved.";

    /// <summary>Validates and saves the mail settings; false (with a message) on a number problem.</summary>
    private bool SaveMail()
    {
        // Only the port is validated; host, user and addresses are saved trimmed but otherwise as
        // typed, even when empty.
        if (!int.TryParse(_port.Text.Trim(), out var port) || port is < 1 or > 65535)
        {
            Kit.Say(_mailNote, $"\"{_port.Text}\" is not a port number. Most servers use 587.", true);
            _port.Focus();
            return false;
        }
        var s = App.Data.LoadSettings();
        s.SmtpHost = _host.Text.Trim(); s.SmtpPort = port; s.SmtpTls = _tls.IsChecked == true;
        s.SmtpUser = _user.Text.Trim(); s.MailFrom = _from.Text.Trim(); s.MailTo = _to.Text.Trim();
        s.Weekly = _weekly.IsChecked == true; s.WeeklyDay = (int)_weekDay.Value;
        App.Data.SaveSettings(s);
        // A typed password replaces the saved one. An empty box with an empty user name deletes
        // the saved password. An empty box with a user name keeps whatever is saved, so saving
        // other fields does not wipe it.
        if (_password.Password.Length > 0) App.Data.SetSecret("smtp_password", _password.Password);
        else if (s.SmtpUser == "") App.Data.SetSecret("smtp_password", null);
        // Empties the box after saving, so the password does not stay in the control and the hint
        // below describes the stored state.
        _password.Clear();
        ShowPasswordHint();
        Kit.Say(_mailNote, "Saved.");
        return true;
    }

    private async Task TestMail()
    {
        // Saves first so the test uses the values now on screen; if validation fails, SaveMail's
        // own message stays and nothing is sent.
        if (_busy || !SaveMail()) return;
        _busy = true;
        _mailNote.Foreground = Kit.Dim;
        _mailNote.Text = "Sending a test email…";
        try
        {
            // Sending runs on a worker thread so the window stays responsive. The code treats a
            // null result as success and any other text as the error to show.
            var error = await Task.Run(() => Notifier.Email(App.Data, new Alert()));
            Kit.Say(_mailNote, error ?? $"Sent to {_to.Text.Trim()}. If it does not arrive, look in the spam folder.", error != null);
        }
        finally { _busy = false; }
    }

    private async Task SummaryNow()
    {
        if (_busy || !SaveMail()) return;
        _busy = true;
        _mailNote.Foreground = Kit.Dim;
        _mailNote.Text = "Sending the summary…";
        try
        {
            // The summary is built inside the worker task as well, using Clock.Today, so it
            // reflects the stored data at the moment of sending.
            var error = await Task.Run(() => Notifier.Email(App.Data, Report.Summary(App.Data, Clock.Today)));
            Kit.Say(_mailNote, error ?? $"The summary was sent to {_to.Text.Trim()}.", error != null);
        }
        finally { _busy = false; }
    }

    // ---------- webhooks ----------

    private readonly StackPanel _hooks = new();
    private readonly StackPanel _groups = new();

    private void AddHook()
    {
        // The only child can be a TextBlock solely when it is the "No webhooks yet." placeholder,
        // which has to go before the first editor appears.
        if (_hooks.Children.Count == 1 && _hooks.Children[0] is TextBlock) _hooks.Children.Clear();
        // The new hook is not in settings until its Save succeeds; IsNew lets Remove drop the row
        // without asking for confirmation.
        _hooks.Children.Add(new HookEditor(new Hook { Name = "" }, this) { IsNew = true });
    }

    /// <summary>
    /// Called back by a HookEditor after it has deleted its own stored hook and address.
    /// </summary>
    internal void Removed(HookEditor editor)
    {
        _hooks.Children.Remove(editor);
        NoHooks();
    }

    /// <summary>
    /// Adds the placeholder only when the list is empty, keeping the check in AddHook valid.
    /// </summary>
    private void NoHooks()
    {
        if (_hooks.Children.Count == 0) _hooks.Children.Add(Kit.T("No webhooks yet.", 12.5, Kit.Faint));
    }

    /// <summary>One configured webhook: name, address (kept encrypted) and format.</summary>
    internal sealed class HookEditor : Border
    {
        private readonly Hook _hook;
        private readonly AlertsPage _page;
        /// <summary>
        /// True for a row added on the page and never saved; Save clears it.
        /// </summary>
        public bool IsNew;
        private bool _busy;
        /// <summary>
        /// The order must match the picker values 0 to 3 below, because the picker value is used
        /// directly as an index into this array.
        /// </summary>
        private static readonly string[] Formats = ["generic", "slack", "discord", "telegram"];
        private readonly TextBox _name = Kit.Input(200, ""), _url = Kit.Input(420, ""), _chat = Kit.Input(160, "");
        private readonly Picker _format = new(150);
        private readonly CheckBox _on = Kit.Check("Use this webhook");
        private readonly TextBlock _note = Kit.T("", 12.5, Kit.Good, selectable: true);
        private readonly TextBlock _hint = Kit.T("", 11.5, Kit.Faint, selectable: true);
        private readonly StackPanel _chatField;

        public HookEditor(Hook hook, AlertsPage page)
        {
            _hook = hook; _page = page;
            Background = Kit.Panel2; CornerRadius = new(8); Padding = new(14); Margin = new(0, 0, 0, 10);
            _name.Text = hook.Name; _chat.Text = hook.ChatId; _on.IsChecked = hook.Enabled;
            // The stored format name is turned back into a picker position by its index in
            // Formats.
            _format.SetOptions([("Generic JSON", 0), ("Slack", 1), ("Discord", 2), ("Telegram", 3)], Array.IndexOf(Formats, hook.Format));
            _format.Picked += _ => Hint();
            _chatField = Kit.Field("Telegram chat id", _chat);
            var save = Kit.Btn("Save", () => Save(), false);
            var test = Kit.Btn("Send test", async () => await Test(), true);
            var remove = Kit.Btn("Remove", Remove, true);
            Child = Kit.Stack(12,
                Kit.Line2(Kit.Field("Name", _name), Kit.Field("Format", _format), _chatField),
                Kit.Field("Address", _url),
                _hint, _on,
                Kit.Line2(save, test, remove),
                _note);
            Hint();
        }

        /// <summary>
        /// Called on every format change and after each save; the chat id field is visible only for
        /// Telegram, and the first part of the hint depends on whether an address is already stored
        /// for this hook's Id.
        /// </summary>
        private void Hint()
        {
            var format = Formats[_format.Value];
            _chatField.Visibility = format == "telegram" ? Visibility.Visible : Visibility.Collapsed;
            var has = App.Data.HasSecret("hook:" + _hook.Id);
            _hint.Text = (has ? "An address is saved. Leave the box empty to keep it, or paste a new one to replace it. " : "Paste the address here. ")
                + format switch
                {
                    "slack" => "Slack: the \"Incoming Webhook\" address of a channel, starting https://hooks.slack.com/services/…",
                    "discord" => "Discord: Channel settings, Integrations, Webhooks, Copy Webhook URL.",
                    "telegram" => "Telegram: the bot's token from BotFather (or the whole https://api.telegram.org/bot…/sendMessage address), plus the id of the chat to post in.",
                    _ => "Almanac sends a POST with a JSON body: kind, title, text, severity, entry, entry_type, group, owner, expires and days_left.",
                };
        }

        /// <summary>
        /// Checks, in order: a name, an address typed or already stored, a valid web address, and a
        /// chat id for Telegram. Settings change only if all of them pass.
        /// </summary>
        private bool Save()
        {
            var name = _name.Text.Trim();
            var address = _url.Text.Trim();
            var format = Formats[_format.Value];
            if (name == "")
            {
                Kit.Say(_note, "Give the webhook a name, so the log can say where an alert went.", true);
                _name.Focus();
                return false;
            }
            var existing = App.Data.HasSecret("hook:" + _hook.Id);
            if (address == "" && !existing)
            {
                Kit.Say(_note, "Paste the webhook's address first.", true);
                _url.Focus();
                return false;
            }
            if (address != "" && !(format == "telegram" && !address.Contains("://")) && !Uri.TryCreate(address, UriKind.Absolute, out var _)
                || address != "" && !(format == "telegram" && !address.Contains("://")) && Uri.TryCreate(address, UriKind.Absolute, out var uri) && uri.Scheme is not ("http" or "https"))
            {
                Kit.Say(_note, "That is not a web address. It should start with https://", true);
                _url.Focus();
                return false;
            }
            if (format == "telegram" && _chat.Text.Trim() == "")
            {
                Kit.Say(_note, "Telegram needs the chat id as well.", true);
                _chat.Focus();
                return false;
            }
            // The chat id is stored as typed for every format, though only the Telegram hint asks
            // for one.
            _hook.Name = name; _hook.Format = format; _hook.ChatId = _chat.Text.Trim();
            _hook.Enabled = _on.IsChecked == true;
            var s = App.Data.LoadSettings();
            // Removing by Id and then adding replaces an existing entry or adds a new one; either
            // way the hook ends up last in the list.
            s.Hooks.RemoveAll(h => h.Id == _hook.Id);
            s.Hooks.Add(_hook);
            App.Data.SaveSettings(s);
            // An empty box keeps the stored address, which the check above guarantees exists.
            if (address != "") App.Data.SetSecret("hook:" + _hook.Id, address);
            _url.Clear();
            IsNew = false;
            Hint();
            Kit.Say(_note, "Saved.");
            return true;
        }

        /// <summary>
        /// Saves first, so the test goes to the address and settings just stored; _busy here
        /// belongs to this editor only.
        /// </summary>
        private async Task Test()
        {
            if (_busy || !Save()) return;
            _busy = true;
            _note.Foreground = Kit.Dim;
            _note.Text = "Sending a test message…";
            try
            {
                var error = await Task.Run(() => Notifier.Webhook(App.Data, _hook, new Alert()));
                Kit.Say(_note, error ?? "Sent, and the other end accepted it.", error != null);
            }
            finally { _busy = false; }
        }

        private void Remove()
        {
            // Saved hooks need confirmation; a new row that was never saved is removed straight
            // away.
            if (!IsNew && MessageBox.Show(Window.GetWindow(this), $"Remove the webhook \"{_hook.Name}\" and its saved address?", "Almanac",
                    MessageBoxButton.OKCancel) != MessageBoxResult.OK) return;
            // Works even for a hook never saved: removing a missing Id and clearing a missing
            // secret just change nothing.
            var s = App.Data.LoadSettings();
            s.Hooks.RemoveAll(h => h.Id == _hook.Id);
            App.Data.SaveSettings(s);
            App.Data.SetSecret("hook:" + _hook.Id, null);
            _page.Removed(this);
        }
    }
}
