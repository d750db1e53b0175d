// Stand-in for the Mintmark store, which sells and holds Almanac's licence. The real store can't be
// reached here, so this one always answers unpaid; only a test's own call to SetPaidForTest changes that.
namespace Mintmark;

public static class Store
{
    private static bool paid;

    public static bool Owns(string licenceDir) => paid;

    public static void SetPaidForTest(bool value) => paid = value;
}
