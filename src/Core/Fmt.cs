/*
 * Converts between Unix seconds and local or UTC date-times, and turns dates, day counts and byte
 * sizes into display text. A null or non-positive timestamp shows as a dash, or as empty text for
 * Iso.
 */
#nullable disable

namespace Almanac.Core;

// Date and number formatting, shared by both apps so they can never disagree.
public static class Fmt
{
    public const long Min = 60, Hour = 3600, Day = 86400;

    public static long Now => DateTimeOffset.UtcNow.ToUnixTimeSeconds();
    public static DateTime Local(long unix) =>
        DateTimeOffset.FromUnixTimeSeconds(unix).LocalDateTime;
    public static long Unix(DateTime local) => new DateTimeOffset(local).ToUnixTimeSeconds();
    public static long Unix(DateTimeOffset t) => t.ToUnixTimeSeconds();

    /// <summary>
    /// Only calendar dates in local time are compared, so any time later today gives 0.
    /// </summary>
    public static int DaysLeft(long unix, DateTime today) =>
        (Local(unix).Date - today.Date).Days;

    public static string Date(long? unix) => unix is > 0 ? Local(unix.Value).ToString("d MMM yyyy") : "–";
    public static string When(long unix) => unix > 0 ? Local(unix).ToString("ddd d MMM yyyy, HH:mm") : "–";
    /// <summary>
    /// The value stays at UTC offset zero, so the literal Z is accurate.
    /// </summary>
    public static string Iso(long? unix) => unix is > 0
        ? DateTimeOffset.FromUnixTimeSeconds(unix.Value).ToString("yyyy-MM-ddTHH:mm:ssZ") : "";

    public static string Left(int days) => days switch
    {
        0 => "today",
        1 => "tomorrow",
        -1 => "yesterday",
        > 0 => $"in {days} days",
        _ => $"{-days} days ago",
    };

    public static string Days(int days) => days == 1 ? "1 day" : $"{days} days";

    public static string Size(double bytes)
    {
        string[] u = { "B", "KB", "MB", "GB", "TB" };
        int i = 0;
        // Dividing stops at TB however large the input is.
        while (bytes >= 1024 && i < u.Length - 1) { bytes /= 1024; i++; }
        // One decimal is kept only between 1 and 100 units: 1536 gives "1.5 KB" and 150000 gives
        // "146 KB".
        return bytes.ToString(i == 0 || bytes >= 100 ? "0" : "0.0") + " " + u[i];
    }
}
