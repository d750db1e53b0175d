/*
 * Shows two tables, past changes and sent alerts, with pill tabs that make one card visible and
 * collapse the other. Update rebuilds both tables from App.Data whenever the data revision differs
 * from the last one seen. Shown clears that revision so the next Update always rebuilds. Each
 * row's click handler uses the row index to look up the list the rows were built from.
 */
using Almanac.Core;
using System.Windows;
using System.Windows.Controls;


namespace Almanac.Ui;

/// <summary>Everything that ever changed, and every alert the app has sent.</summary>
public sealed class HistoryPage : PageBase
{
    public override string Title => "History";

    // the tables are built once; only their data changes
    private readonly Table _changes = new(("When", 1.3, false), ("Item", 2.0, false), ("What changed", 2, false), ("Detail", 4.4, false));
    private readonly Table _alerts = new(("When", 1.3, false), ("Alert", 3.4, false), ("Message", 3.6, false), ("Where it went", 2.2, false));
    private readonly Border _changesCard;
    private readonly Border _alertsCard;
    private long _rev = -1;

    public HistoryPage()
    {
        _changesCard = Kit.Titled("Changes", _changes);
        _alertsCard = Kit.Titled("Alerts sent", _alerts);
        _alertsCard.Visibility = Visibility.Collapsed;
        // Tab value 0 shows Changes and 1 shows Alerts. The initial 0 matches the alerts card
        // starting collapsed.
        var tabs = Kit.Pills(new[] { ("Changes", 0), ("Alerts sent", 1) }, 0, v =>
        {
            _changesCard.Visibility = v == 0 ? Visibility.Visible : Visibility.Collapsed;
            _alertsCard.Visibility = v == 1 ? Visibility.Visible : Visibility.Collapsed;
        });
        Content = Kit.Stack(14, tabs, _changesCard, _alertsCard);
    }

    public override void Shown() => _rev = -1;

    public override void Update(LiveData d)
    {
        // the tables live behind a collapsed tab; rebuilding them on every poll is
        // wasted work, so keep the last rendering until the data actually changes
        if (d.Rev == _rev) return;
        _rev = d.Rev;

        // ToDictionary throws if two rows share an Id. A change whose item is not among the
        // current rows shows a blank Item cell.
        var names = d.Rows.ToDictionary(r => r.I.Id, r => Names.Display(r.I.Label));
        var changes = App.Data.Changes(0);
        // Item and What changed (columns 1 and 2) use the normal colour, while When and Detail are
        // dimmed. A click opens the item of the clicked row.
        _changes.SetRows(changes.Select(c => new[] { Fmt.When(c.Ts), names.GetValueOrDefault(c.ItemId, ""), c.Title, c.Detail }).ToList(),
            (_, c) => c is 1 or 2 ? Kit.Fg : Kit.Dim,
            "Nothing has changed yet. A replaced certificate, new nameservers, a different registrar and changed mail records all show up here.",
            r => Kit.OpenItem?.Invoke(changes[r].ItemId));

        var alerts = App.Data.Alerts(300);
        // The Alert title column turns urgent for bad alerts. A click opens an item only when the
        // alert has a positive ItemId.
        _alerts.SetRows(alerts.Select(a => new[] { Fmt.When(a.Ts), a.Title, a.Message, ItemPage.Where(a) }).ToList(),
            (r, c) => c == 1 ? (alerts[r].Bad ? Kit.Urgent : Kit.Fg) : Kit.Dim,
            "No alerts have been sent yet.",
            r => { if (alerts[r].ItemId > 0) Kit.OpenItem?.Invoke(alerts[r].ItemId); });
    }
}
