/*
 * Adds watched domains and hosts from a single typed name, a pasted list or a CSV file. Continue
 * builds Item objects with Names.Parse or Report.ReadList and fills blank group, owner and note
 * from the shared fields. When there is more than one item, it shows them in ConfirmListDialog,
 * which changes their Kind in place. It then adds each through App.Data.AddItem. For newly added
 * domains, it runs DNS discovery off the UI thread under one shared time limit, and OfferDialog
 * adds whichever found hosts are ticked, copying the domain's group and owner.
 */
using System.IO;
using System.Windows;
using System.Windows.Controls;
using Almanac.Core;
using Microsoft.Win32;

namespace Almanac.Ui;

/// <summary>
/// Add domains or hosts. One name is typed as it is and worked out; a list can be pasted or a
/// CSV file chosen, read by Report.ReadList. Worked out names can be labelled before they are
/// added, things already being watched are left alone, and a watched domain can be scanned for
/// the host names serving it.
/// </summary>
public sealed class AddDialog : Dialog
{
    readonly TextBox _one, _group, _owner, _note, _list;
    readonly TextBlock _error;
    readonly StackPanel _onePanel, _listPanel;
    /// <summary>
    /// _mode is 0 for one name, 1 for pasted text and 2 for a CSV file; modes 1 and 2 share the
    /// list panel. _kind is 0 to work it out, 1 for a domain and 2 for a host.
    /// </summary>
    int _mode, _kind;
    /// <summary>
    /// Set while DNS discovery is awaited, so that a second press of Continue cannot add the items
    /// again and start a second discovery.
    /// </summary>
    bool _busy;

    public AddDialog(Window owner, string? listText = null) : base(owner, "Add domains or hosts", 720)
    {
        _one = Kit.Input();
        _group = Kit.Input();
        _owner = Kit.Input();
        _note = Kit.Input();
        _list = Kit.Multi(170);
        _error = Kit.T("", 12.5, Kit.Bad, wrap: true);

        var modes = Kit.Pills([("One at a time", 0), ("Paste a list", 1), ("Import a CSV file", 2)],
            listText != null ? 1 : 0, Mode);
        var kinds = Kit.Pills([("Work it out", 0), ("Domain", 1), ("Host", 2)], 0, v => _kind = v);

        _onePanel = Kit.Stack(12, Kit.Field("Domain or host", _one,
            "A domain (example.com) is watched for its registration and DNS. A host (www.example.com, mail.example.com:993, " +
            "or a pasted https:// link) is watched for the certificate it serves; the port is 443 unless you give one."),
            Kit.Field("Treat it as", kinds));

        var load = Kit.Btn("Choose a CSV file…", LoadFile, quiet: true);
        _listPanel = Kit.Stack(10, Kit.Field("One per line, or CSV rows", _list,
            "Plain lines: example.com, www.example.com, mail.example.com:993. " +
            "CSV: a header row with name (or domain or host) and, if you like, type, port, group, owner and note. " +
            "Without a header the columns are taken as name, group, owner, note."), load);
        _listPanel.Visibility = Visibility.Collapsed;
        // A supplied list opens straight into paste mode by setting the state directly rather than
        // through Mode, matching the pill chosen above.
        if (listText != null)
        {
            _list.Text = listText;
            _mode = 1;
            _onePanel.Visibility = Visibility.Collapsed;
            _listPanel.Visibility = Visibility.Visible;
        }

        var ok = Kit.Btn("Continue", Continue);
        var cancel = Kit.Btn("Cancel", Close, quiet: true);
        ok.IsDefault = true;
        cancel.IsCancel = true;

        Put(Kit.Stack(14, modes, _onePanel, _listPanel,
            Kit.Row(14, [1, 1], [
                Kit.Field("Group (optional)", _group, "For example a client or a project. Alerts can be switched per group."),
                Kit.Field("Owner (optional)", _owner, "Whose it is: useful when you look after other people's domains.")]),
            Kit.Field("Note (optional)", _note),
            _error, Kit.Line2(ok, cancel)));

        Loaded += (_, _) => (_mode == 0 ? _one : _list).Focus();
    }

    void Mode(int mode)
    {
        _mode = mode;
        _onePanel.Visibility = mode == 0 ? Visibility.Visible : Visibility.Collapsed;
        _listPanel.Visibility = mode == 0 ? Visibility.Collapsed : Visibility.Visible;
        // Only CSV mode with an empty list opens the file picker by itself, so switching modes
        // never replaces text that is already there.
        if (mode == 2 && _list.Text.Trim() == "") LoadFile();
    }

    void LoadFile()
    {
        var open = new OpenFileDialog { Filter = "CSV or text files (*.csv;*.txt)|*.csv;*.txt|All files (*.*)|*.*" };
        // ShowDialog returns a nullable bool; a cancelled or closed picker leaves the list as it
        // was.
        if (open.ShowDialog(this) != true) return;
        try { _list.Text = File.ReadAllText(open.FileName); }
        catch (Exception e) { _error.Text = "That file could not be read: " + e.Message; }
    }

    async void Continue()
    {
        if (_busy) return;
        _error.Text = "";
        List<Item> items;
        var unread = new List<string>();
        if (_mode == 0)
        {
            // The kind pills map 1 to "domain", 2 to "host" and 0 to null, which leaves
            // Names.Parse to decide.
            var item = Names.Parse(_one.Text, _kind == 1 ? "domain" : _kind == 2 ? "host" : null);
            if (item == null)
            {
                _error.Text = "That is not a domain or host name. Try example.com, www.example.com or mail.example.com:993.";
                _one.Focus();
                return;
            }
            items = [item];
        }
        else
        {
            (items, unread) = Report.ReadList(_list.Text);
            if (items.Count == 0)
            {
                _error.Text = "No domain or host names were found in that list.";
                return;
            }
        }
        // Values from a CSV row win over the shared fields. For example, a row with group "Acme"
        // keeps it, while a row without a group takes the typed one.
        foreach (var item in items)
        {
            if (item.Group == "") item.Group = _group.Text.Trim();
            if (item.Owner == "") item.Owner = _owner.Text.Trim();
            if (item.Note == "") item.Note = _note.Text.Trim();
        }

        // More than one name to add: worth a look first, since the split between a domain and a
        // host under one is a guess, and a name might have been read badly.
        if (items.Count > 1 && !Confirm(items, unread)) return;

        var added = new List<Item>();
        int skipped = 0;
        foreach (var item in items)
        {
            // A result above zero counts as added; any other result counts as skipped, as when the
            // item is already watched.
            if (App.Data.AddItem(item) is > 0) added.Add(item);
            else skipped++;
        }
        if (added.Count == 0)
        {
            // With one item the message names it; otherwise every item in the list was already
            // watched.
            _error.Text = items.Count == 1 ? items[0].Label + " is already being watched." : "All of those are already being watched.";
            return;
        }

        // Newly added domains are looked up in DNS for host names under them, which can then be
        // offered for watching.
        var domains = added.Where(i => !i.IsHost).Take(25).ToList();
        // Discovery covers at most the first 25 new domains; hosts added here are never scanned.
        if (domains.Count > 0)
        {
            _busy = true;
            // The error text doubles as a status line while discovery runs, shown in the dimmer
            // colour.
            _error.Foreground = Kit.Dim;
            _error.Text = "Added. Looking in DNS for hosts under " + (domains.Count == 1 ? domains[0].Name : $"{domains.Count} new domains") + "…";
            // Each found host is paired with the domain it came from, so that OfferDialog can copy
            // that domain's group and owner.
            var offers = new List<(Item Domain, Offer Host)>();
            try
            {
                // One 45-second budget covers all domains together, not each one. Offers gathered
                // before any exception are kept, because the catch only logs.
                using var limit = new CancellationTokenSource(TimeSpan.FromSeconds(45));
                var watched = App.Data.Items().Select(i => i.Key).ToHashSet();
                foreach (var domain in domains)
                {
                    // Task.Run keeps the DNS work off the UI thread, and the await resumes on the
                    // UI thread, so the lines after it can touch the controls.
                    var found = await Task.Run(() => DnsSnap.Discover(domain.Name, limit.Token));
                    foreach (var offer in found)
                        if (watched.Add($"host|{offer.Name}|{offer.Port}")) offers.Add((domain, offer));
                }
            }
            catch (Exception e) { Log.Write("DNS discovery: " + e.Message); }
            _busy = false;
            // The dialog may have been closed during the await. The items are already added, so
            // the list is refreshed and the method stops without offering hosts or setting
            // DialogResult.
            if (!IsVisible)
            {
                App.Refresh();
                return;
            }
            // OfferDialog adds its own ticked hosts; its result is not needed here.
            if (offers.Count > 0) new OfferDialog(this, offers).ShowDialog();
        }
        App.Refresh();
        DialogResult = true;
    }

    /// <summary>
    /// Show what was understood from the pasted names before anything is added: which are
    /// domains, which hosts, and let the split be changed for any that were guessed the wrong
    /// way. Returns whether to go ahead with what was chosen.
    /// </summary>
    bool Confirm(List<Item> items, List<string> rejected)
    {
        // ConfirmListDialog edits these same Item objects, so the kinds chosen there are the ones
        // Continue adds.
        var dialog = new ConfirmListDialog(this, items, rejected);
        return dialog.ShowDialog() == true;
    }
}

/// <summary>
/// What a pasted list will add, as names (with their ports for hosts): changeable per name
/// between a domain and a host, before anything is added.
/// </summary>
public sealed class ConfirmListDialog : Dialog
{
    public ConfirmListDialog(Window owner, List<Item> items, List<string> rejected) : base(owner, "Check the list", 680)
    {
        var list = new StackPanel();
        // Only the first 400 rows are shown, but the Add button adds every item; items past 400
        // keep their guessed kind.
        foreach (var item in items.Take(400))
        {
            var combo = new Picker(110);
            combo.SetOptions([("Domain", 0L), ("Host", 1L)], item.IsHost ? 1L : 0L);
            // The label is built once and does not change when the kind is switched.
            var label = Kit.T(Names.Display(item.Label) + (item.Group != "" ? "   ·   " + item.Group : "") + (item.Owner != "" ? "   ·   " + item.Owner : ""), 13);
            combo.Picked += v =>
            {
                item.Kind = v == 1 ? "host" : "domain";
                // Switching to a domain resets the port to 443. For example, mail.example.com:993
                // switched to a domain and back to a host ends on 443.
                if (!item.IsHost) item.Port = 443;
            };
            var row = new DockPanel { Margin = new Thickness(0, 0, 0, 6) };
            DockPanel.SetDock(combo, Dock.Right);
            row.Children.Add(combo);
            label.VerticalAlignment = VerticalAlignment.Center;
            row.Children.Add(label);
            list.Children.Add(row);
        }
        var ok = Kit.Btn($"Add these {items.Count}", () => DialogResult = true);
        var cancel = Kit.Btn("Back", () => DialogResult = false, quiet: true);
        ok.IsDefault = true; cancel.IsCancel = true;
        var rest = new List<UIElement>
        {
            Kit.T("Almanac guessed which names are registered domains and which are hosts under one. " +
                  "Change any it got wrong: a domain is watched for its registration and DNS, a host for its certificate.", 12.5, Kit.Dim, wrap: true),
            new ScrollViewer { MaxHeight = 420, VerticalScrollBarVisibility = ScrollBarVisibility.Auto, Content = list, Padding = new Thickness(0, 0, 10, 0) },
        };
        // At most 12 rejected lines are listed; for example, 15 rejected lines show 12 and then
        // "and 3 more".
        if (rejected.Count > 0)
            rest.Add(Kit.T("Not understood and left out: " + string.Join(", ", rejected.Take(12)) +
                           (rejected.Count > 12 ? $" and {rejected.Count - 12} more" : "") + ".", 12.5, Kit.Watch, wrap: true));
        rest.Add(Kit.Line2(ok, cancel));
        Put(Kit.Stack(14, rest.ToArray()));
    }
}

/// <summary>Hosts found in DNS under a just-added domain, with boxes to pick which to watch.</summary>
public sealed class OfferDialog : Dialog
{
    public OfferDialog(Window owner, List<(Item Domain, Offer Host)> offers) : base(owner, "Hosts found in DNS", 700)
    {
        var boxes = new List<(CheckBox Box, Item Domain, Offer Host)>();
        var list = new StackPanel();
        foreach (var (domain, offer) in offers)
        {
            // Port 443 is left out of the label; any other port is appended after a colon.
            var box = Kit.Check(offer.Name + (offer.Port == 443 ? "" : ":" + offer.Port));
            box.Margin = new Thickness(0, 0, 0, 2);
            list.Children.Add(box);
            var why = Kit.T(offer.Why, 11.5, Kit.Faint, wrap: true);
            why.Margin = new Thickness(24, 0, 0, 10);
            list.Children.Add(why);
            boxes.Add((box, domain, offer));
        }
        var ok = Kit.Btn("Add the ticked hosts", () =>
        {
            // The note is not copied to found hosts, and AddItem's result is not checked here.
            foreach (var (box, domain, offer) in boxes.Where(b => b.Box.IsChecked == true))
                App.Data.AddItem(new Item { Kind = "host", Name = offer.Name, Port = offer.Port, Group = domain.Group, Owner = domain.Owner });
            DialogResult = true;
        });
        var none = Kit.Btn("Add none", () => DialogResult = false, quiet: true);
        ok.IsDefault = true; none.IsCancel = true;
        Put(Kit.Stack(14,
            Kit.T("These exist in DNS for what you just added. Tick the ones whose certificate Almanac should watch; " +
                  "anything left unticked is not added.", 12.5, Kit.Dim, wrap: true),
            new ScrollViewer { MaxHeight = 420, VerticalScrollBarVisibility = ScrollBarVisibility.Auto, Content = list },
            Kit.Line2(ok, none)));
    }
}
