namespace Almanac.Core;

public enum LicenceStatus { Unpaid, Full, Expired }

// The licence is bought through the Mintmark store; Almanac only asks it whether this user owns one.
// ALMANAC_DEV_EXPIRED=1 shows the expired state whatever the store says.
public static class Licensing
{
    public static string Version =>
        typeof(Licensing).Assembly.GetName().Version?.ToString(3) ?? "1.0.0";

    public static LicenceStatus Status =>
        Paths.DevExpired ? LicenceStatus.Expired
        : Mintmark.Store.Owns(Paths.LicenceDir) ? LicenceStatus.Full
        : LicenceStatus.Unpaid;

    public static bool Full => Status == LicenceStatus.Full;

    public static string ShortLabel(LicenceStatus s) => s switch
    {
        LicenceStatus.Full => "Full licence",
        LicenceStatus.Expired => "Licence expired",
        _ => "Not bought yet (checks are paused)",
    };
}
