/*
 * Shows upcoming expiries in three views built from the same rows: a Monday-first month grid you
 * can page through, a twelve-month dot timeline, and a grid of twelve month cards. Update keeps
 * the latest LiveData and calls Draw only when its revision or its today changes. The month
 * buttons change _showing and call Draw directly, and Draw does nothing until a first Update has
 * supplied data. Each Draw clears and rebuilds every grid. The timeline is handed a list of date,
 * colour and auto-renew triples, which Timeline paints itself in OnRender.
 */
using Almanac.Core;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Media;


namespace Almanac.Ui;

/// <summary>Every expiry on a calendar, and a long-range timeline of them.</summary>
public sealed class CalendarPage : PageBase
{
    public override string Title => "Calendar";

    private readonly Grid _month = new();
    private readonly TextBlock _monthName = Kit.T("", 17, bold: true);
    private readonly Timeline _line = new() { Height = 86 };
    private readonly Grid _year = new();
    /// <summary>
    /// Always the first day of the shown month: every assignment builds day 1, and AddMonths keeps
    /// day 1.
    /// </summary>
    private DateTime _showing = new(DateTime.Today.Year, DateTime.Today.Month, 1);
    /// <summary>
    /// Starts at -1, and Shown resets it to -1, so the next Update differs from it and redraws
    /// unless that Update's Rev is also -1.
    /// </summary>
    private long _rev = -1;
    private DateTime _day;
    /// <summary>
    /// Kept so the month buttons can redraw at once instead of waiting for the next Update.
    /// </summary>
    private LiveData? _last;

    public CalendarPage()
    {
        var prev = Kit.Btn("‹", () => Move(-1), small: true);
        var next = Kit.Btn("›", () => Move(1), small: true);
        var today = Kit.Btn("This month", () => { _showing = new DateTime(Clock.Today.Year, Clock.Today.Month, 1); Draw(); }, small: true);
        _monthName.MinWidth = 190;
        Content = Kit.Stack(14,
            Kit.Card(Kit.Stack(14, Kit.Bar(_monthName, null, prev, today, next), _month)),
            Kit.Titled("The next 12 months", Kit.Stack(14, _line,
                Kit.T("Each dot is an expiry: green is fine, amber is renew soon, orange is urgent, red has expired, and grey is one you are letting expire. Hollow dots are certificates that renew by themselves.", 11.5, Kit.Faint, wrap: true),
                _year)));
    }

    /// <summary>
    /// Adding months to a day-1 date stays on day 1, for example 1 Jan + 1 gives 1 Feb, so month
    /// lengths never shift the grid.
    /// </summary>
    private void Move(int months) { _showing = _showing.AddMonths(months); Draw(); }

    /// <summary>
    /// Only resets state; the redraw happens on the following Update because _rev no longer
    /// matches.
    /// </summary>
    public override void Shown() { _showing = new DateTime(Clock.Today.Year, Clock.Today.Month, 1); _rev = -1; }
    /// <summary>
    /// A change of date also redraws, so today's highlight moves at midnight even when the data
    /// revision is unchanged.
    /// </summary>
    public override void Update(LiveData d) { _last = d; if (d.Rev != _rev || d.Today != _day) { _rev = d.Rev; _day = d.Today; Draw(); } }

    private static string What(Row r)
        => r.I.IsHost ? "certificate"
         : r.S.DomainManual ? "domain, date entered manually"
         : "domain";

    private void Draw()
    {
        if (_last is not { } d) return;
        // Rows whose Soonest is 0 or less have no expiry. They are left out of every view and out
        // of the past count.
        var rows = d.Rows.Where(r => r.S.Soonest > 0).ToList();
        // Keys are local calendar dates at midnight, so they match the midnight day values built
        // for the grid cells.
        var byDay = rows.GroupBy(r => Fmt.Local(r.S.Soonest).Date).ToDictionary(g => g.Key, g => g.ToList());

        _monthName.Text = _showing.ToString("MMMM yyyy");
        _month.Children.Clear(); _month.ColumnDefinitions.Clear(); _month.RowDefinitions.Clear();
        for (int i = 0; i < 7; i++) _month.ColumnDefinitions.Add(new ColumnDefinition());
        _month.RowDefinitions.Add(new RowDefinition { Height = GridLength.Auto });

        // Steps back to the Monday on or before day 1. A month starting on Wednesday (DayOfWeek 3)
        // goes back (3+6)%7 = 2 days; one starting on Sunday (0) goes back 6.
        var first = _showing.AddDays(-(((int)_showing.DayOfWeek + 6) % 7));
        for (int i = 0; i < 7; i++)
        {
            var day = first.AddDays(i);
            var head = Kit.T(day.ToString("ddd"), 11.5, Kit.Dim, bold: true);
            head.Margin = new Thickness(8, 0, 0, 6);
            Grid.SetColumn(head, i); _month.Children.Add(head);
        }

        // Counts the weeks from that Monday up to the next month's first day. A 31-day month
        // starting on Sunday spans 6 + 31 = 37 days, and ceil(37/7) = 6 rows.
        var weeks = (int)Math.Ceiling((_showing.AddMonths(1) - first).TotalDays / 7);
        for (int w = 0; w < weeks; w++)
        {
            // Week w goes in grid row w+1 because row 0 holds the weekday headers.
            _month.RowDefinitions.Add(new RowDefinition { MinHeight = 84 });
            for (int i = 0; i < 7; i++)
            {
                var day = first.AddDays(w * 7 + i);
                bool inMonth = day.Month == _showing.Month;
                var cell = new StackPanel();
                // Today's number is accent-coloured and bold. Leading and trailing days from the
                // neighbouring months are faint.
                var num = Kit.T(day.Day.ToString(), 12, day == d.Today ? Kit.Accent : (inMonth ? Kit.Fg : Kit.Faint), bold: day == d.Today);
                num.Margin = new Thickness(0, 0, 0, 3);
                cell.Children.Add(num);
                if (byDay.TryGetValue(day, out var dueThen))
                {
                    // A cell lists at most three names, and the remainder is summarised as "+n
                    // more".
                    foreach (var r in dueThen.Take(3))
                    {
                        var label = Kit.T("● " + Names.Display(r.I.Label), 11.5, Kit.Tone(r.S.Level));
                        label.Cursor = System.Windows.Input.Cursors.Hand;
                        label.ToolTip = $"{Names.Display(r.I.Label)}: {What(r)} expires {day:d MMM yyyy}";
                        long id = r.I.Id;
                        label.MouseLeftButtonUp += (_, _) => Kit.OpenItem?.Invoke(id);
                        cell.Children.Add(label);
                    }
                    if (dueThen.Count > 3) cell.Children.Add(Kit.T($"+{dueThen.Count - 3} more", 11, Kit.Faint));
                }
                var box = new Border
                {
                    Child = cell, Padding = new Thickness(8, 6, 6, 6), Margin = new Thickness(2),
                    CornerRadius = new CornerRadius(6),
                    Background = inMonth ? Kit.Panel2 : Brushes.Transparent,
                    BorderBrush = day == d.Today ? Kit.Accent : Brushes.Transparent, BorderThickness = new Thickness(1),
                    Opacity = inMonth ? 1 : 0.55,
                };
                Grid.SetRow(box, w + 1); Grid.SetColumn(box, i);
                _month.Children.Add(box);
            }
        }

        // The timeline and the month cards always start at the first of today's month, no matter
        // which month the grid above is showing.
        var start = new DateTime(d.Today.Year, d.Today.Month, 1);
        _line.Set(start, d.Today, rows.Select(r => (Fmt.Local(r.S.Soonest).Date, Kit.Tone(r.S.Level), r.S.Auto)).ToList());

        _year.Children.Clear(); _year.ColumnDefinitions.Clear(); _year.RowDefinitions.Clear();
        for (int i = 0; i < 4; i++) _year.ColumnDefinitions.Add(new ColumnDefinition());
        for (int m = 0; m < 12; m++)
        {
            // A new row starts every fourth month, so the twelve cards form three rows of four.
            if (m % 4 == 0) _year.RowDefinitions.Add(new RowDefinition { Height = GridLength.Auto });
            var month = start.AddMonths(m);
            // Matches on year and month of the local expiry date, so a card for January 2025
            // ignores January 2026.
            var due = rows.Where(r => { var t = Fmt.Local(r.S.Soonest).Date; return t.Year == month.Year && t.Month == month.Month; }).ToList();
            var card = new StackPanel();
            var heading = new DockPanel { Margin = new Thickness(0, 0, 0, 6) };
            var count = Kit.T(due.Count == 0 ? "" : due.Count.ToString(), 12, Kit.Dim, bold: true);
            DockPanel.SetDock(count, Dock.Right);
            heading.Children.Add(count);
            heading.Children.Add(Kit.T(month.ToString("MMMM yyyy"), 12.5, bold: true));
            card.Children.Add(heading);
            if (due.Count == 0) card.Children.Add(Kit.T("Nothing expires", 11.5, Kit.Faint));
            foreach (var r in due.Take(8))
            {
                var t = Kit.T($"{Fmt.Local(r.S.Soonest).Day,2}   {Names.Display(r.I.Label)}", 11.5, Kit.Tone(r.S.Level));
                t.Cursor = System.Windows.Input.Cursors.Hand;
                t.ToolTip = $"{What(r)} expires {Fmt.Date(r.S.Soonest)}{(r.S.Auto ? " (renews by itself)" : "")}";
                long id = r.I.Id;
                t.MouseLeftButtonUp += (_, _) => Kit.OpenItem?.Invoke(id);
                card.Children.Add(t);
            }
            if (due.Count > 8) card.Children.Add(Kit.T($"+{due.Count - 8} more", 11, Kit.Faint));
            // The outer columns drop their outside margin so the cards line up with the grid
            // edges: m=0 has no left margin and m=3 has no right margin.
            var box = new Border
            {
                Child = card, Background = Kit.Panel2, CornerRadius = new CornerRadius(8),
                Padding = new Thickness(12, 10, 12, 10), Margin = new Thickness(m % 4 == 0 ? 0 : 5, 0, m % 4 == 3 ? 0 : 5, 10),
                MinHeight = 76,
            };
            // For example, m=5 goes to row 1, column 1.
            Grid.SetRow(box, m / 4); Grid.SetColumn(box, m % 4);
            _year.Children.Add(box);
        }
        // Counts only dates before the start of the window. Expiries more than twelve months out
        // get no card, and they are not counted here either.
        int past = rows.Count(r => Fmt.Local(r.S.Soonest).Date < start);
        if (past > 0)
        {
            _year.RowDefinitions.Add(new RowDefinition { Height = GridLength.Auto });
            var n = Kit.T($"{past} expired before {start:MMMM yyyy} and {(past == 1 ? "is" : "are")} not on this timeline; the Dashboard lists {(past == 1 ? "it" : "them")} first.", 12, Kit.Bad, wrap: true);
            // Row 3 is the fourth row, added just above, below the three rows of month cards.
            Grid.SetRow(n, 3); Grid.SetColumnSpan(n, 4); _year.Children.Add(n);
        }
    }
}

/// <summary>A twelve-month timeline: every expiry drawn as a dot on one axis.</summary>
public sealed class Timeline : FrameworkElement
{
    private DateTime _start;
    private DateTime _today;
    /// <summary>
    /// May hold any dates in any order; OnRender filters and sorts them.
    /// </summary>
    private List<(DateTime when, Brush tone, bool auto)> _dots = new();

    /// <summary>
    /// Brushes are read while rendering, so a theme change only needs a repaint.
    /// </summary>
    public Timeline() => Kit.ThemeChanged += InvalidateVisual;

    public void Set(DateTime start, DateTime today, List<(DateTime, Brush, bool)> dots)
    { _start = start; _today = today; _dots = dots; InvalidateVisual(); }

    protected override void OnRender(System.Windows.Media.DrawingContext dc)
    {
        double w = ActualWidth, h = ActualHeight;
        // Skips painting when the element is very narrow, or before Set has been called, since
        // _start is still default then.
        if (w < 50 || _start == default) return;
        var end = _start.AddMonths(12);
        double total = (end - _start).TotalDays;
        // Maps dates linearly across the width. With 365 days in the window and a width of 730, a
        // date 73 days after the start lands at x = 146.
        double XOf(DateTime day) => (day - _start).TotalDays / total * w;
        // The axis sits 22 px above the bottom, leaving room for the month labels drawn under it.
        double axis = h - 22;

        var pen = new System.Windows.Media.Pen(Kit.Line, 1);
        dc.DrawLine(pen, new Point(0, axis), new Point(w, axis));
        var tf = new Typeface("Segoe UI");
        double ppd = System.Windows.Media.VisualTreeHelper.GetDpi(this).PixelsPerDip;
        for (int i = 0; i < 12; i++)
        {
            var m = _start.AddMonths(i);
            double x = XOf(m);
            dc.DrawLine(pen, new Point(x, axis - 4), new Point(x, axis + 4));
            // Only January and the first tick show the year, so the year boundary stays readable.
            var t = new System.Windows.Media.FormattedText(m.ToString(m.Month == 1 || i == 0 ? "MMM yy" : "MMM"),
                System.Globalization.CultureInfo.CurrentCulture, FlowDirection.LeftToRight, tf, 11, Kit.Dim, ppd);
            dc.DrawText(t, new Point(x + 4, axis + 5));
        }
        double now = XOf(_today);
        dc.DrawLine(new System.Windows.Media.Pen(Kit.Accent, 1.5), new Point(now, 4), new Point(now, axis));

        var placed = new List<(double x, int level)>();
        // Only dates in the window from start up to, but not including, start plus twelve months
        // are drawn. Sorting by date makes the stacking fill from left to right.
        foreach (var (when, tone, isAuto) in _dots.Where(p => p.when >= _start && p.when < end).OrderBy(p => p.when))
        {
            double x = XOf(when);
            int level = 0;
            while (placed.Any(t => t.level == level && Math.Abs(t.x - x) < 11)) level++;
            placed.Add((x, level));
            // Each level raises the dot by 11 px, but the height stops at level 5, so a deeper
            // pile overlaps at the top.
            var point = new Point(x, axis - 9 - Math.Min(level, 5) * 11);
            // Auto-renewing items are drawn as hollow rings; all other items are filled dots.
            if (isAuto) dc.DrawEllipse(null, new System.Windows.Media.Pen(tone, 1.6), point, 3.6, 3.6);
            else dc.DrawEllipse(tone, null, point, 4.4, 4.4);
        }
    }
}
