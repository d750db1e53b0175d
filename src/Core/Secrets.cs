#nullable disable
using System.Text;
using System.Security.Cryptography;

namespace Almanac.Core;

// Credentials are protected with DPAPI rather than stored in the clear.
//
// DPAPI "scope 0" ties the ciphertext to this Windows account on this machine:
// the database file can be copied anywhere and the stored SMTP password still
// will not decrypt. It is not a substitute for a real secrets vault, but it
// stops a casual or opportunistic copy of almanac.db from yielding credentials.
public static class Secrets
{
    /// <summary>
    /// Changing this text makes every blob already stored undecryptable.
    /// </summary>
    private static readonly byte[] Entropy =
        Encoding.UTF8.GetBytes("Almanac secrets v1");

    public static byte[] Protect(string text) =>
        ProtectedData.Protect(Encoding.UTF8.GetBytes(text), Entropy,
            DataProtectionScope.CurrentUser);

    /// <summary>
    /// Empty, missing and undecryptable blobs all give "", so callers cannot tell a blank password
    /// from one protected by another account.
    /// </summary>
    public static string Unprotect(byte[] blob)
    {
        if (blob is null || blob.Length == 0) return "";
        try
        {
            return Encoding.UTF8.GetString(
                ProtectedData.Unprotect(blob, Entropy, DataProtectionScope.CurrentUser));
        }
        catch (CryptographicException)
        {
            return "";
        }
    }
}
