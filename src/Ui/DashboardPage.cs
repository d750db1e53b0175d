/*
 * Shows the watched names as four count tiles plus a filtered table, rebuilt from the LiveData
 * snapshot that Update receives. Update keeps the snapshot in _last, skips work unless the
 * revision or day changed, recomputes the tiles and group/owner options, then calls Fill. Fill is
 * also called directly by every filter control, so it reads only _last and the current control
 * values. Shown resets _rev, so the next Update always recomputes. CheckAll uses the same _last
 * snapshot to queue each row with App.Checker.
 */
using System.Windows;
using System.Windows.Controls;

using Almanac.Core;

namespace Almanac.Ui;

/// <summary>Overview of every watched domain and host: counts of what expires soon and a filterable list of all names.</summary>
public sealed class DashboardPage : PageBase
{
    public override string Title => "Dashboard";

    /// <summary>
    /// The position in this array is the status picker's value, and Fill indexes it with that
    /// value; a null level means no status filter.
    /// </summary>
    static readonly (string, Level?)[] Statuses =
    [
        ("Any standing", null), ("Fine", Level.Fine), ("Renew soon", Level.Soon), ("Urgent", Level.Urgent),
        ("Expired", Level.Expired), ("Problem", Level.Problem), ("Not known yet", Level.Unknown), ("Letting it expire", Level.Silent),
    ];

    readonly Stat _in7 = new("Expiring within 7 days", 24);
    readonly Stat _in30 = new("Within 30 days", 24);
    readonly Stat _in60 = new("Within 60 days", 24);
    readonly Stat _problems = new("Problems now", 24);
    readonly Picker _group = new(180), _owner = new(180), _status = new(170);
    readonly TextBox _search = Kit.Input(200);
    readonly StackPanel _type;
    readonly Table _table = new(("", .22, false), ("Name", 3, false), ("Type", .8, false), ("Group", 1.1, false), ("Owner", 1.3, false), ("Domain expires", 2.9, false), ("Certificate expires", 2, false), ("Standing", 3.4, false));
    readonly TextBlock _note = Kit.T("", 12.5, Kit.Good, italic: true), _count = Kit.T("", 12, Kit.Faint);
    List<string> _groups = [], _owners = [];
    List<Row> _shown = [];
    int _typeChoice;
    /// <summary>
    /// Starts at -1 and is set back to -1 by Shown, so the next Update does not take the early
    /// return on a matching revision.
    /// </summary>
    long _rev = -1;
    DateTime _day;
    LiveData? _last;

    public DashboardPage()
    {
        _type = Kit.Pills([("Everything", 0), ("Domains", 1), ("Hosts", 2)], 0, v => { _typeChoice = v; Fill(); });
        _status.SetOptions(Statuses.Select((s, i) => (s.Item1, (long)i)), 0);
        _group.Picked += _ => Fill();
        _owner.Picked += _ => Fill();
        _status.Picked += _ => Fill();
        _search.TextChanged += (_, _) => Fill();

        Content = Kit.Stack(14,
            Kit.Tiles(_in7, _in30, _in60, _problems),
            Kit.Card(Kit.Stack(14,
                Kit.Bar(_type, null, Kit.Btn("Check all now", CheckAll, true), Kit.Btn("Add domains or hosts", () => { if (new AddDialog(Window.GetWindow(this), null).ShowDialog() == true) App.Refresh(); }, false)),
                Kit.Line2(_group, _owner, _status, Kit.T("Find", 12, Kit.Dim), _search),
                _note,
                _table,
                _count)));
        _note.Visibility = Visibility.Collapsed;
    }

    // This page is how a person asks for a check right now. The worker does the asking, one name
    // at a time and once an hour per registry, so a long list takes a few minutes; the tiles above
    // fall as answers come in.
    void CheckAll()
    {
        if (_last is null || _last.Rows.Count == 0) return;
        foreach (var r in _last.Rows) App.Checker.Ask(r.I.Id);
        _note.Visibility = Visibility.Visible;
        Kit.Say(_note, $"Asked for a fresh check of all {_last.Rows.Count}. They are done one at a time, and each registry is asked at most once an hour per domain, so results arrive over the next few minutes.");
    }

    public override void Shown()
    {
        _rev = -1;
        _note.Visibility = Visibility.Collapsed;
    }

    public override void Update(LiveData d)
    {
        _last = d;
        // The day is compared as well as the revision, so the day counts in the tiles move to a
        // new day even when the data revision is unchanged.
        if (d.Rev == _rev && d.Today == _day) return;
        _rev = d.Rev; _day = d.Today;

        // Names that are being left to expire are not counted in the tiles.
        var live = d.Rows.Where(r => !r.I.LetExpire).ToList();
        // A row counts when its day count is known and falls between 0 and the limit inclusive;
        // automatic renewals count only when overdue. A non-automatic row 5 days out counts in all
        // three tiles, and one 45 days out counts only in the 60-day tile.
        int Within(int days) => live.Count(r => r.Days(d.Today) is { } n && n >= 0 && n <= days && (!r.S.Auto || r.S.Overdue));
        int in7 = Within(7), in30 = Within(30), in60 = Within(60);
        int problems = live.Count(r => r.S.Level is Level.Problem or Level.Expired);
        _in7.Set($"{in7}", null, in7 > 0 ? Kit.Urgent : Kit.Fg);
        // Takes the watch colour only when something lies between 8 and 30 days out; if every row
        // within 30 days is also within 7, the tile keeps the urgent colour.
        _in30.Set($"{in30}", null, in30 > in7 ? Kit.Watch : in7 > 0 ? Kit.Urgent : Kit.Fg);
        _in60.Set($"{in60}", "certificates that renew by themselves are not counted", null);
        _problems.Set($"{problems}", problems > 0 ? $"{live.Count(r => r.S.Level == Level.Expired)} expired" : "nothing expired, no certificate or registry problems", problems > 0 ? Kit.Bad : Kit.Good);

        var groups = d.Rows.Select(r => r.I.Group).Where(g => g != "").Distinct(StringComparer.CurrentCultureIgnoreCase).Order().ToList();
        var owners = d.Rows.Select(r => r.I.Owner).Where(o => o != "").Distinct(StringComparer.CurrentCultureIgnoreCase).Order().ToList();
        // Options are rebuilt when the name set changes, or when nothing is picked and the list is
        // still empty, as on the first update.
        if (!groups.SequenceEqual(_groups) || (_group.Value == 0 && _groups.Count == 0))
        {
            // The selection is kept by name. The old 1-based value maps to a name, and that name's
            // index in the new list plus one becomes the new value. With old [a, b] and b picked
            // (value 2), a new list [b, c] gives IndexOf 0, so the value is 1. A name that is gone
            // gives -1, which becomes 0, "All groups".
            var keep = _group.Value > 0 && _group.Value <= _groups.Count ? _groups[(int)_group.Value - 1] : "";
            _groups = groups;
            _group.SetOptions([("All groups", 0L), .. groups.Select((g, i) => (g, i + 1L))], Math.Max(0, groups.IndexOf(keep) + 1));
        }
        if (!owners.SequenceEqual(_owners) || (_owner.Value == 0 && _owners.Count == 0))
        {
            var keep = _owner.Value > 0 && _owner.Value <= _owners.Count ? _owners[(int)_owner.Value - 1] : "";
            _owners = owners;
            _owner.SetOptions([("All owners", 0L), .. owners.Select((o, i) => (o, i + 1L))], Math.Max(0, owners.IndexOf(keep) + 1));
        }
        Fill();
    }

    void Fill()
    {
        if (_last is null) return;
        // Value 0 means no filter; any other value is a 1-based position in _groups, and an
        // out-of-range value also falls back to no filter.
        var group = _group.Value > 0 && _group.Value <= _groups.Count ? _groups[(int)_group.Value - 1] : "";
        var owner = _owner.Value > 0 && _owner.Value <= _owners.Count ? _owners[(int)_owner.Value - 1] : "";
        var level = Statuses[(int)_status.Value].Item2;
        var find = _search.Text.Trim();

        _shown = _last.Rows.Where(r =>
            (_typeChoice == 0 || (_typeChoice == 2) == r.I.IsHost)
            && (group == "" || r.I.Group.Equals(group, StringComparison.CurrentCultureIgnoreCase))
            && (owner == "" || r.I.Owner.Equals(owner, StringComparison.CurrentCultureIgnoreCase))
            && (level is null || r.S.Level == level)
            && (find == "" || r.I.Label.Contains(find, StringComparison.OrdinalIgnoreCase) || Names.Display(r.I.Name).Contains(find, StringComparison.CurrentCultureIgnoreCase) || r.I.Note.Contains(find, StringComparison.CurrentCultureIgnoreCase))).ToList();

        var rows = _shown.Select(r =>
        {
            var type = r.I.TypeName;
            var c = r.S.CertExpiry > 0 ? Fmt.Date(r.S.CertExpiry) + (r.S.Auto ? "  (auto)" : "") : "";
            // Non-automatic rows at Fine, Soon or Urgent get the standing name as a prefix, with
            // the first letter of their text lower-cased after the colon.
            var text = r.S.Level is Level.Expired or Level.Problem or Level.Unknown or Level.Silent || r.S.Auto
                ? r.S.Text
                : $"{Standing.Name(r.S.Level)}: {char.ToLowerInvariant(r.S.Text[0])}{r.S.Text[1..]}";
            var mark = "●";
            return new[] { mark, Names.Display(r.I.Label), type, r.I.Group, r.I.Owner, Report.DomainExpiryText(r), c, text };
        }).ToList();

        // The colour callback and the click handler get a row index into _shown, so _shown must
        // match the rows just built. The two expiry columns are drawn faint when their date is 0.
        // The empty message tells apart "nothing watched" from "nothing matches".
        _table.SetRows(rows, (r, c) => c switch
        {
            0 or 7 => Kit.Tone(_shown[r].S.Level),
            1 => Kit.Fg,
            5 => _shown[r].S.DomainExpiry > 0 ? Kit.Tone(_shown[r].S.Level) : Kit.Faint,
            6 => _shown[r].S.CertExpiry > 0 ? Kit.Tone(_shown[r].S.Level) : Kit.Faint,
            _ => Kit.Dim,
        }, _last.Rows.Count == 0 ? "Nothing is being watched yet. Choose \"Add domains or hosts\" to begin: one name, a pasted list or a CSV file." : "Nothing matches these filters.", r => Kit.OpenItem?.Invoke(_shown[r].I.Id), false);

        // The count line is left blank when nothing is watched, since the table's empty message
        // already covers that case.
        _count.Text = _last.Rows.Count == 0 ? "" : $"{_shown.Count} of {_last.Rows.Count} shown, soonest expiry first. Click a row for its details and history.";
    }
}
