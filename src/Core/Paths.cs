#nullable disable
namespace Almanac.Core;

// Where the database lives, decided once for both apps.
//
// ALMANAC_DATA_DIR points both apps at a throwaway directory instead.
// ALMANAC_DEMO=1 only counts together with such a throwaway directory.
// ALMANAC_DEV_EXPIRED=1 is read as a flag for showing the expired state.
public static class Paths
{
    // Unless overridden, this lives in %LocalAppData%\Almanac.
    public static string DataDir
    {
        get
        {
            // An empty ALMANAC_DATA_DIR counts as unset, so the default folder is used rather than
            // the current directory.
            string scratch = System.Environment.GetEnvironmentVariable("ALMANAC_DATA_DIR");
            return string.IsNullOrEmpty(scratch)
                ? System.IO.Path.Combine(
                    System.Environment.GetFolderPath(
                        System.Environment.SpecialFolder.LocalApplicationData),
                    "Almanac")
                : scratch;
        }
    }

    /// <summary>
    /// True exactly when DataDir comes from ALMANAC_DATA_DIR; it reads the same variable with the
    /// same emptiness test.
    /// </summary>
    public static bool Scratch
    {
        get
        {
            string v = System.Environment.GetEnvironmentVariable("ALMANAC_DATA_DIR");
            return !string.IsNullOrEmpty(v);
        }
    }

    public static string DbFile => System.IO.Path.Combine(DataDir, "almanac.db");
    public static string LogFile => System.IO.Path.Combine(DataDir, "almanac.log");
    public static string LicenceDir => System.IO.Path.Combine(DataDir, "Licence");

    /// <summary>
    /// Only the exact string "1" sets this; "true" or "yes" leave it off.
    /// </summary>
    public static bool DevExpired =>
        System.Environment.GetEnvironmentVariable("ALMANAC_DEV_EXPIRED") == "1";

    /// <summary>
    /// ALMANAC_DEMO alone is ignored, so a demo run can never touch the real data folder.
    /// </summary>
    public static bool Demo => Scratch &&
        System.Environment.GetEnvironmentVariable("ALMANAC_DEMO") == "1";

    /// <summary>
    /// Every path above hangs off DataDir, so call this before creating any of those files.
    /// </summary>
    public static void EnsureDataDir() => System.IO.Directory.CreateDirectory(DataDir);
}

// Writes a timestamped line to almanac.log in the data folder.
//
// Past 2,000,000 bytes the file is deleted and started again. Not rotation.
// Writers are serialised by one lock.
public static class Log
{
    private static readonly object Gate = new();

    public static void Write(string message)
    {
        try
        {
            lock (Gate)
            {
                Paths.EnsureDataDir();
                var f = new System.IO.FileInfo(Paths.LogFile);
                // The size is checked before appending, so the file can end a little over
                // 2,000,000 bytes and is then emptied entirely on the next write.
                if (f.Exists && f.Length > 2_000_000) f.Delete();
                // The time stamp is local time, not UTC.
                System.IO.File.AppendAllText(Paths.LogFile,
                    $"{System.DateTime.Now:yyyy-MM-dd HH:mm:ss} {message}{System.Environment.NewLine}");
            }
        }
        catch
        {
            // Logging about a problem cannot be allowed to become one.
        }
    }
}
