/*
 * Bundles an item, its state and standing. Days is null without a soonest date.
 */
namespace Almanac.Core;

public sealed record Row (Item I, IState St, Standing S)
{
    public int? Days (DateTime today) => S.Soonest > 0 ? Fmt.DaysLeft (S.Soonest, today) : null;
}
