using System.Windows;
using System.Windows.Controls;
using System.Windows.Threading;
using Almanac.Core;
using Forms = System.Windows.Forms;

namespace Almanac.Ui;

/// <summary>
/// The start: one store, one checker running for as long as the program does, the icon in the
/// notification area with its toasts, and the main window. Closing the window leaves the checker
/// running in the tray; only Quit on the icon's menu ends it. `--tray` starts without the window.
/// </summary>
public sealed class App : Application
{
    public static Db Data { get; private set; } = null!;
    public static Engine Checker { get; private set; } = null!;
    internal static bool Quitting { get; private set; }

    static Forms.NotifyIcon _tray = null!;
    static MainWindow? _window;

    [STAThread]
    public static void Main(string[] args)
    {
        Data = new Db();
        Checker = new Engine(Data);
        var app = new App { ShutdownMode = ShutdownMode.OnExplicitShutdown };
        Kit.ApplyTheme(Data.LoadSettings().Theme);
        SettingsPage.AutostartFirstRun();

        using var stop = new CancellationTokenSource();
        var run = Task.Run(() => Checker.Run(stop.Token));

        var menu = new Forms.ContextMenuStrip();
        menu.Items.Add("Open Almanac", null, (_, _) => Open());
        menu.Items.Add("Quit", null, (_, _) => Quit());
        _tray = new Forms.NotifyIcon { Icon = System.Drawing.SystemIcons.Application, Text = "Almanac", ContextMenuStrip = menu, Visible = true };
        _tray.DoubleClick += (_, _) => Open();

        // Toasts for new alerts, and fresh data for the page in view.
        var timer = new DispatcherTimer { Interval = TimeSpan.FromSeconds(2) };
        timer.Tick += (_, _) =>
        {
            foreach (var a in Data.TakeUnshownAlerts().Where(a => a.Toast)) Toast(a.Title, a.Message, a.Bad);
            if (_window is { IsVisible: true }) Refresh();
        };
        timer.Start();

        if (!args.Contains("--tray")) Open();
        app.Run();

        timer.Stop();
        _tray.Visible = false;
        _tray.Dispose();
        stop.Cancel();
        run.Wait(TimeSpan.FromSeconds(10));
        Data.Dispose();
    }

    /// <summary>Builds the data afresh and hands it to the page in view.</summary>
    public static void Refresh()
    {
        if (_window == null) return;
        var today = Clock.Today;
        _window.Push(new LiveData(Data.Rev, today, Fmt.Now, Report.Rows(Data, today), Data.LoadSettings()));
    }

    public static void TestToast() =>
        Toast("Almanac", "This is a test notification. Reminders and alerts appear like this.", false);

    static void Toast(string title, string text, bool bad) =>
        _tray.ShowBalloonTip(10000, title, text == "" ? title : text, bad ? Forms.ToolTipIcon.Warning : Forms.ToolTipIcon.Info);

    static void Open()
    {
        _window ??= new MainWindow();
        _window.Show();
        if (_window.WindowState == WindowState.Minimized) _window.WindowState = WindowState.Normal;
        _window.Activate();
        Refresh();
    }

    static void Quit()
    {
        Quitting = true;
        _window?.Close();
        Current.Shutdown();
    }
}

/// <summary>The pages, the list of them on the left, and the title of the one in view.</summary>
public sealed class MainWindow : Window
{
    readonly PageBase[] _pages = [new DashboardPage(), new CalendarPage(), new AlertsPage(), new HistoryPage(), new SettingsPage()];
    readonly ItemPage _item = new();
    readonly TextBlock _title = Kit.T("", 22, bold: true);
    readonly ScrollViewer _host = new() { VerticalScrollBarVisibility = ScrollBarVisibility.Auto, Padding = new(28, 12, 28, 28) };
    PageBase _shown, _before;

    public MainWindow()
    {
        _shown = _before = _pages[0];
        Title = "Almanac";
        Width = 1240; Height = 840;
        Background = Kit.Bg;

        var nav = new StackPanel { Width = 170, Margin = new(12, 20, 0, 0) };
        foreach (var page in _pages)
        {
            var b = Kit.Btn(page.Title, () => Show(page), quiet: true);
            b.HorizontalAlignment = HorizontalAlignment.Stretch;
            b.HorizontalContentAlignment = HorizontalAlignment.Left;
            nav.Children.Add(b);
        }
        Kit.OpenItem = id =>
        {
            if (!_item.Load(id)) return;
            if (_shown != _item) _before = _shown;
            Show(_item);
        };
        _item.Back = () => Show(_before);

        _title.Margin = new(28, 20, 28, 0);
        var main = new DockPanel();
        DockPanel.SetDock(nav, Dock.Left);
        DockPanel.SetDock(_title, Dock.Top);
        main.Children.Add(nav);
        main.Children.Add(_title);
        main.Children.Add(_host);
        Content = main;

        // Closing only hides the window: the checker goes on in the tray.
        Closing += (_, e) => { if (!App.Quitting) { e.Cancel = true; Hide(); } };

        Show(_pages[0]);
    }

    void Show(PageBase page)
    {
        _shown = page;
        _host.Content = page;
        _host.ScrollToTop();
        page.Shown();
        _title.Text = page.Title;
        App.Refresh();
    }

    internal void Push(LiveData d)
    {
        _shown.Update(d);
        _title.Text = _shown.Title;
    }
}
