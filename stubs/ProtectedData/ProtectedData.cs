// Stand-in for Windows DPAPI (System.Security.Cryptography.ProtectedData), which throws off Windows.
// It really encrypts: AES-GCM under a random key kept in the current user's profile, created on first
// use and readable by that user alone. A blob made under another account or machine fails to decrypt
// with a CryptographicException, as DPAPI's does.
namespace System.Security.Cryptography;

public enum DataProtectionScope { CurrentUser, LocalMachine }

public static class ProtectedData
{
    public static byte[] Protect(byte[] userData, byte[]? optionalEntropy, DataProtectionScope scope)
    {
        var nonce = RandomNumberGenerator.GetBytes(12);
        var tag = new byte[16];
        var sealedData = new byte[userData.Length];
        using (var aes = new AesGcm(Key(), 16))
            aes.Encrypt(nonce, userData, sealedData, tag, optionalEntropy);
        return [.. nonce, .. tag, .. sealedData];
    }

    public static byte[] Unprotect(byte[] encryptedData, byte[]? optionalEntropy, DataProtectionScope scope)
    {
        if (encryptedData.Length < 28) throw new CryptographicException("The data is not a protected blob.");
        var plain = new byte[encryptedData.Length - 28];
        using (var aes = new AesGcm(Key(), 16))
            aes.Decrypt(encryptedData.AsSpan(0, 12), encryptedData.AsSpan(28), encryptedData.AsSpan(12, 16), plain, optionalEntropy);
        return plain;
    }

    private static byte[] Key()
    {
        var dir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData, Environment.SpecialFolderOption.Create), "dpapi");
        var file = Path.Combine(dir, "user.key");
        if (File.Exists(file)) return File.ReadAllBytes(file);
        Directory.CreateDirectory(dir);
        var key = RandomNumberGenerator.GetBytes(32);
        using (var f = new FileStream(file, new FileStreamOptions { Mode = FileMode.CreateNew, Access = FileAccess.Write,
            UnixCreateMode = UnixFileMode.UserRead | UnixFileMode.UserWrite }))
            f.Write(key);
        return key;
    }
}
