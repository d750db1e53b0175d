#nullable disable
using System.Text.Json;

namespace Almanac.Core;

public sealed class Bootstrap
{
    public long Ts;
    public Dictionary<string, string> Rdap = new(), Whois = new();
}

// A registry we do not trust with another request right now.
public sealed class Backoff
{
    /// <summary>
    /// Until and Step are public fields with no logic here; their units and meaning are set by the
    /// code that uses them.
    /// </summary>
    public long Until;
    public int Step;
}
