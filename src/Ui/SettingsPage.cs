/*
 * Settings screen that switches the theme, turns sign-in start-up on or off through the per-user
 * Run registry key, exports ICS or CSV, imports, saves a group- or owner-filtered PDF report, and
 * shows installation details. Shown reloads the theme and start-up state with _loaded cleared, so
 * PickTheme ignores any pick fired while the pills are being set, then resets _rev. Update
 * rebuilds the group and owner lists only when the data revision changes, and the report button
 * maps picker values back into those lists. AutostartFirstRun switches start-up on once, recorded
 * by a marker value under the app's own key.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using Almanac.Core;
using Microsoft.Data.Sqlite;
using Microsoft.Win32;

namespace Almanac.Ui;

public sealed class SettingsPage : PageBase
{
    const string RunKey = @"Software\Microsoft\Windows\CurrentVersion\Run";
    /// <summary>
    /// Ordered so that the pill values 0, 1 and 2 index straight into this array in PickTheme and
    /// back out of it in Shown.
    /// </summary>
    static readonly string[] ThemeNames = ["system", "light", "dark"];

    readonly StackPanel _themes;
    readonly CheckBox _autostart = Kit.Check("Start Almanac in the notification area when I sign in");
    readonly TextBlock _fileNote = Kit.T("", 12.5, Kit.Good, false, true);
    readonly Picker _reportGroup = new(200), _reportOwner = new(200);
    readonly Table _about = new(("", 1), ("", 3));
    bool _loaded;
    List<string> _groups = [], _owners = [];
    /// <summary>
    /// -1 marks the lists as not yet built for the current display of the page.
    /// </summary>
    long _rev = -1;

    public override string Title => "Settings";

    public SettingsPage()
    {
        _themes = Kit.Pills([("Match Windows", 0), ("Light", 1), ("Dark", 2)], 0, PickTheme);

        // Writes the registry at once on each click; a failed write is only logged, so the box can
        // disagree with the registry until the page is next shown.
        _autostart.Click += (_, _) => SetAutostart(_autostart.IsChecked == true);

        var icsButton = Kit.Btn("Save upcoming expiries as a calendar file (.ics)", () =>
            Kit.Save(_fileNote, "almanac-expiries", "ics", "Calendar file",
                file => $"Saved {Report.WriteIcs(App.Data, file)} expiries. " +
                        "Open the file to add them to Outlook, Google Calendar or any other calendar."), primary: true);
        var csvButton = Kit.Btn("Save everything as CSV", () =>
            Kit.Save(_fileNote, "almanac", "csv", "CSV file",
                file => $"Saved {Report.WriteCsv(App.Data, file)} items with every recorded field."), primary: true);
        var importButton = Kit.Btn("Import a CSV file or list", () =>
        {
            // The app refreshes only when the dialog reports success.
            if (new AddDialog(Window.GetWindow(this), "").ShowDialog() == true) App.Refresh();
        }, primary: true);

        var reportButton = Kit.Btn("Save the report as PDF", () =>
        {
            // Picker value 0 means all; value k selects entry k-1, matching the numbering built in
            // Update. For example, value 2 picks _groups[1].
            var group = _reportGroup.Value > 0 ? _groups[(int)_reportGroup.Value - 1] : "";
            var owner = _reportOwner.Value > 0 ? _owners[(int)_reportOwner.Value - 1] : "";
            // For example, group "Acme Ltd" with no owner gives "almanac-report-acme-ltd".
            var name = "almanac-report" + (group != "" ? "-" + Safe(group) : "") + (owner != "" ? "-" + Safe(owner) : "");
            Kit.Save(_fileNote, name, "pdf", "PDF file",
                file => {
                    var n = Report.WritePdf(App.Data, file, group, owner);
                    return $"Saved a report of {n} items.";
                });
        }, primary: false);

        Content = Kit.Stack(14,
            Kit.Titled("Appearance", _themes),
            Kit.Titled("Start-up", Kit.Stack(8, _autostart,
                Kit.T("Almanac checks once a day from its icon in the notification area, so " +
                      "it has to be running there. It uses no Windows service. Anything that fell " +
                      "due while the PC was off is checked as soon as Almanac next starts.", 12, Kit.Faint, wrap: true))),
            Kit.Titled("Printable expiry report", Kit.Stack(12,
                Kit.T("A PDF of what expires when, for one group, one owner, or everything: something to send " +
                        "a client or keep on file.", 12.5, Kit.Dim, wrap: true),
                Kit.Line2(Kit.Field("Group", _reportGroup), Kit.Field("Owner", _reportOwner)),
                Kit.Line2(reportButton))),
            Kit.Titled("Export and import", Kit.Stack(12,
                Kit.T("Exports never contain the email password or any webhook address.", 12.5, Kit.Dim, wrap: true),
                Kit.Line2(icsButton, csvButton, importButton),
                _fileNote)),
            Kit.Titled("About this installation", _about)
        );
    }

    /// <summary>
    /// Lowercases letters, turns every other non-alphanumeric character into '-', and keeps the
    /// length. For example, "A&amp;B Co." becomes "a-b-co-".
    /// </summary>
    static string Safe(string s) => new(s.Select(ch => char.IsLetterOrDigit(ch) ? char.ToLowerInvariant(ch) : '-').ToArray());

    void PickTheme(int choice)
    {
        // Skips picks made while Shown syncs the pills, so showing the page never rewrites the
        // settings.
        if (!_loaded) return;
        // Loads fresh settings and changes only Theme before saving, so other stored fields keep
        // their values.
        var s = App.Data.LoadSettings();
        s.Theme = ThemeNames[choice];
        App.Data.SaveSettings(s);
        Kit.ApplyTheme(s.Theme);
    }

    public override void Shown()
    {
        _loaded = false;
        var s = App.Data.LoadSettings();
        // An unknown stored theme gives IndexOf -1, which is clamped to 0, "Match Windows".
        Kit.SetPill(_themes, Math.Max(0, Array.IndexOf(ThemeNames, s.Theme)));
        _autostart.IsChecked = AutostartOn();
        _fileNote.Text = "";
        _loaded = true;
        // Forces the next Update to rebuild the pickers and the about table even when the data has
        // not changed.
        _rev = -1;
    }

    public override void Update(LiveData d)
    {
        // An unchanged revision leaves the pickers alone, so a chosen group or owner is not reset
        // on every update.
        if (d.Rev == _rev) return;
        _rev = d.Rev;
        // Blank names are dropped and case-insensitive duplicates merge, so "acme" and "Acme" give
        // one entry, whichever comes first, before sorting.
        _groups = d.Rows.Select(r => r.I.Group).Where(g => g != "")
                    .Distinct(StringComparer.CurrentCultureIgnoreCase).Order().ToList();
        _owners = d.Rows.Select(r => r.I.Owner).Where(o => o != "")
                    .Distinct(StringComparer.CurrentCultureIgnoreCase).Order().ToList();
        // Option values are 0 for "All" and i+1 for list entry i, which the report button decodes.
        _reportGroup.SetOptions(new[] { ("All groups", 0L) }.Concat(
            _groups.Select((g, i) => (g, (long)i + 1))), null);
        _reportOwner.SetOptions(new[] { ("All owners", 0L) }.Concat(
            _owners.Select((o, i) => (o, (long)i + 1))), null);
        // The first column shows labels in the dim colour and the second shows values in the
        // normal colour.
        _about.SetRows([
            ["Version", Licensing.Version],
            ["Licence", Licensing.ShortLabel(Licensing.Status)],
            ["Watching", $"{d.Rows.Count(r => !r.I.IsHost)} domains and {d.Rows.Count(r => r.I.IsHost)} hosts"],
            ["History file", Paths.DbFile + "  (" + Fmt.Size(Db.FileSize()) + ")"],
            ["Politeness to registries", "Each domain's registration is looked up at most once a day, lookups are " +
                "spaced out, and a registry that asks Almanac to slow down is left alone until the time it names."],
            ["Network use", "Only this: a TLS handshake with each host you add; its issuer's revocation check and, " +
                "where a server leaves one out, the missing intermediate certificate; DNS lookups for your domains " +
                "through this PC's own resolver; registration lookups at each domain's registry (found through IANA's " +
                "list at data.iana.org, and whois.iana.org where a registry has no RDAP); the email server and webhooks " +
                "you set up; and the Mintmark store for the licence and updates. Almanac does no scanning of any kind."],
        ], (_, c) => c == 0 ? Kit.Dim : Kit.Fg, "Nothing to show yet.", wrap: true);
    }

    // --- Start-up -----------------------------------------------------------

    /// <summary>The command Windows runs when you sign in: always the tray, never the window.</summary>
    static string RunCommand => "\"" + Environment.ProcessPath + "\" --tray";

    /// <summary>
    /// Reads as on only when the Run key holds a string value named "Almanac". A missing key or any
    /// registry error reads as off.
    /// </summary>
    static bool AutostartOn()
    {
        try
        {
            using var k = Registry.CurrentUser.OpenSubKey(RunKey);
            return k?.GetValue("Almanac") is string;
        }
        catch { return false; }
    }

    static void SetAutostart(bool on)
    {
        try
        {
            // CreateSubKey opens the key or creates it. Turning start-up off when the value is
            // absent is not an error.
            using var k = Registry.CurrentUser.CreateSubKey(RunKey);
            if (on) k.SetValue("Almanac", RunCommand);
            else k.DeleteValue("Almanac", throwOnMissingValue: false);
        }
        catch (Exception ex) { Log.Write("Autostart: " + ex.Message); }
    }

    /// <summary>
    /// Very first run only: switch start-up on. Later changes belong to the user; while
    /// start-up is on, the Run entry is re-pointed at the current exe on every start.
    /// </summary>
    public static void AutostartFirstRun()
    {
        try
        {
            if (Paths.Scratch) return; // a scratch instance leaves the Run entry alone
            using var k = Registry.CurrentUser.CreateSubKey(@"Software\Almanac");
            // The marker means this is not the first run, so the user's own choice is kept.
            if (k.GetValue("AutostartSet") != null)
            {
                if (AutostartOn()) SetAutostart(true); // re-point the path after an upgrade moved the exe
                return;
            }
            // The marker is written before enabling, and SetAutostart logs rather than throws, so
            // a failed first enable is not retried on later starts.
            k.SetValue("AutostartSet", 1, RegistryValueKind.DWord);
            SetAutostart(true);
        }
        catch (Exception ex) { Log.Write("Autostart: " + ex.Message); }
    }
}
