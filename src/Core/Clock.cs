/*
 * Exposes the current local date, with its time of day at midnight.
 */
namespace Almanac.Core;

public static class Clock
{
    public static DateTime Today => DateTime.Today;
}
