using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Authentication;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Threading;
using System.Threading.Tasks;

namespace Almanac.Core;

/// <summary>Reads the certificate a server presents and explains in plain words what is wrong with it.</summary>
public static class CertChecker
{
    static readonly string[] AutomatedIssuers = { "let's encrypt", "google trust services", "zerossl", "buypass", "cloudflare",
        "amazon", "sectigo", "cpanel", "ssl.com", "microsoft azure", "actalis", "certainly", "e-tugra" };

    /// <summary>
    /// The protocol usually spoken on a port before TLS starts.
    /// </summary>
    public static string ProtoFor(int port) => port switch { 25 or 587 or 2525 => "smtp", 143 => "imap", 110 => "pop3", 21 => "ftp", _ => "tls" };

    public static string ProtoName(string proto) => proto switch { "smtp" => "SMTP, upgraded with STARTTLS", "imap" => "IMAP, upgraded with STARTTLS",
        "pop3" => "POP3, upgraded with STLS", "ftp" => "FTP, upgraded with AUTH TLS", _ => "TLS from the first byte" };

    /// <summary>Checks what the name serves now: the certificate, its validity and identity, and what fails.</summary>
    public static async Task<CertResult> Run(Item item, CancellationToken stop)
    {
        var r = new CertResult { Ts = Fmt.Now, Proto = item.Proto is "" or "auto" ? ProtoFor(item.Port) : item.Proto };
        using var limit = CancellationTokenSource.CreateLinkedTokenSource(stop);
        limit.CancelAfter(TimeSpan.FromSeconds(25));
        var ct = limit.Token;

        X509Certificate2 leaf = null;
        var served = new List<X509Certificate2>();
        try
        {
            try
            {
                IPAddress[] addrs;
                try
                {
                    // An address literal is used as it is; a name is resolved through the operating system.
                    addrs = IPAddress.TryParse(item.Name, out var literal) ? new[] { literal } : await Dns.GetHostAddressesAsync(item.Name, ct);
                }
                catch (SocketException) { r.Error = "The name does not resolve to an address."; return r; }
                if (addrs.Length == 0) { r.Error = "The name does not resolve to an address."; return r; }

                Socket socket = null;
                Exception last = null;
                // IPv4 first, then IPv6, at most three tries: a host with a broken AAAA record should
                // not be able to stall the check for as long as the operating system times out.
                foreach (var ip in addrs.OrderBy(a => a.AddressFamily == System.Net.Sockets.AddressFamily.InterNetwork ? 0 : 1).Take(3))
                {
                    var s = new Socket(ip.AddressFamily, SocketType.Stream, ProtocolType.Tcp) { NoDelay = true };
                    try
                    {
                        using var per = CancellationTokenSource.CreateLinkedTokenSource(ct);
                        per.CancelAfter(TimeSpan.FromSeconds(8));
                        await s.ConnectAsync(new IPEndPoint(ip, item.Port), per.Token);
                        socket = s; r.Ip = ip.ToString(); break;
                    }
                    catch (Exception ex) { last = ex; s.Dispose(); }
                }
                // A port with nothing listening refuses at once; a port behind a firewall says nothing
                // at all. The two are told apart here, where the difference still exists.
                if (socket is null)
                {
                    r.Error = last is SocketException { SocketErrorCode: SocketError.ConnectionRefused }
                        ? $"Nothing is listening on port {item.Port} (connection refused)."
                        : $"No connection could be made on port {item.Port} (timed out or blocked on the way).";
                    return r;
                }

                using var net = new NetworkStream(socket, ownsSocket: true);
                if (r.Proto != "tls")
                {
                    var fail = await StartTls(net, r.Proto, ct);
                    if (fail != null) { r.Error = fail; return r; }  // the host answered on this port, but not in a way we understand
                }

                var errors = SslPolicyErrors.None;
                using var ssl = new SslStream(net, leaveInnerStreamOpen: false, (_, cert, chain, e) =>
                {
                    if (cert != null) leaf = new X509Certificate2(cert);       // ours to dispose: the callback object lives only for the handshake
                    if (chain != null) foreach (var c in chain.ChainPolicy.ExtraStore) served.Add(new X509Certificate2(c));
                    errors = e;
                    return true;                                               // every failure is collected below and reported in plain words
                });
                await ssl.AuthenticateAsClientAsync(new SslClientAuthenticationOptions { TargetHost = item.Name, CertificateRevocationCheckMode = X509RevocationMode.NoCheck }, ct);
                r.Tls = ssl.SslProtocol switch { System.Security.Authentication.SslProtocols.Tls12 => "TLS 1.2", System.Security.Authentication.SslProtocols.Tls13 => "TLS 1.3", var p => p.ToString() };
                if (leaf is null) { r.Error = "The server finished the handshake without presenting a certificate."; return r; }

                Analyse(r, item.Name, leaf, served.Where(c => c.Thumbprint != leaf.Thumbprint).DistinctBy(c => c.Thumbprint).ToList(), errors.HasFlag(SslPolicyErrors.RemoteCertificateNameMismatch));
                r.Ok = true;
                return r;
            }
            catch (OperationCanceledException) { r.Error = stop.IsCancellationRequested ? "The check was stopped." : "The server did not finish the TLS handshake in time."; return r; }
            catch (AuthenticationException ae) { r.Error = "The TLS handshake failed: " + ae.Message; return r; }
            catch (IOException) { r.Error = "The server closed the connection during the TLS handshake."; return r; }
            catch (Exception ex) { r.Error = "The check failed: " + ex.Message; return r; }
        }
        finally
        {
            // X509Certificate2 own unmanaged resources: the check runs again and again, so a
            // missed dispose is a handle leak on every pass.
            leaf?.Dispose();
            foreach (var c in served) c.Dispose();
        }
    }

    #region Protocol start-ups: speaking far enough to ask for TLS

    /// <summary>
    /// Gets a mail server or FTP server as far as agreeing to TLS, and says why it could not.
    /// </summary>
    static async Task<string> StartTls(NetworkStream net, string proto, CancellationToken ct)
    {
        string Last(string all) => all.TrimEnd('\r', '\n').Split('\n').Last().Trim();
        var buffer = new byte[4096];

        async Task<string> ReadLine()                      // one reply line, stopping at its end rather than waiting out a timeout
        {
            var sb = new System.Text.StringBuilder();
            while (sb.Length < 16384)
            {
                var n = await net.ReadAsync(buffer, ct);
                if (n == 0) break;
                sb.Append(System.Text.Encoding.ASCII.GetString(buffer, 0, n));
                if (sb[^1] == '\n') break;
            }
            return sb.ToString();
        }
        async Task<string> ReadReply()                    // SMTP and FTP carry one logical reply over several lines
        {
            var all = "";
            while (all.Length < 16384)
            {
                var piece = await ReadLine();
                if (piece == "") break;
                all += piece;
                var lines = all.TrimEnd('\r', '\n').Split('\n');
                var last = lines[^1];
                if (last.Length < 4 || last[3] != '-') break;   // "250-…" carries on, "250 …" finishes
            }
            return all;
        }
        Task Send(string s) => net.WriteAsync(System.Text.Encoding.ASCII.GetBytes(s + "\r\n"), ct).AsTask();

        switch (proto)
        {
            case "smtp":
                if (!Last(await ReadReply()).StartsWith("220")) return "The mail server did not greet as an SMTP server.";
                await Send("EHLO almanac.invalid"); if (!(await ReadReply()).Contains("STARTTLS", StringComparison.OrdinalIgnoreCase)) return "The mail server does not offer STARTTLS on this port.";
                await Send("STARTTLS"); if (!Last(await ReadReply()).StartsWith("220")) return "The mail server refused STARTTLS.";
                break;
            case "imap":
                if (!(await ReadLine()).StartsWith("* OK", StringComparison.OrdinalIgnoreCase)) return "The server did not greet as an IMAP server.";
                await Send("a1 STARTTLS"); if (!(await ReadLine()).Contains("a1 OK", StringComparison.OrdinalIgnoreCase)) return "The IMAP server refused STARTTLS.";
                break;
            case "pop3":
                if (!(await ReadLine()).StartsWith("+OK", StringComparison.OrdinalIgnoreCase)) return "The server did not greet as a POP3 server.";
                await Send("STLS"); if (!(await ReadLine()).StartsWith("+OK", StringComparison.OrdinalIgnoreCase)) return "The POP3 server refused STLS.";
                break;
            case "ftp":
                if (!Last(await ReadReply()).StartsWith("220")) return "The server did not greet as an FTP server.";
                await Send("AUTH TLS"); if (!Last(await ReadReply()).StartsWith("234")) return "The FTP server refused AUTH TLS.";
                break;
        }
        return null;
    }
    #endregion

    #region Turning the DER certificate and chain into plain words the way an operator reads them
    static bool SelfIssued(X509Certificate2 c) => c.SubjectName.RawData.AsSpan().SequenceEqual(c.IssuerName.RawData);

    static string Friendly(System.Security.Cryptography.X509Certificates.X500DistinguishedName dn, bool preferOrg)
    {
        string cn = null, org = null;
        foreach (var rdn in dn.EnumerateRelativeDistinguishedNames())
        {
            if (rdn.HasMultipleElements) continue;
            if (rdn.GetSingleElementType().Value == "2.5.4.3" && cn == null) cn = rdn.GetSingleElementValue();
            if (rdn.GetSingleElementType().Value == "2.5.4.10" && org == null) org = rdn.GetSingleElementValue();
        }
        return preferOrg && org != null && cn != null ? $"{cn} ({org})" : cn ?? org ?? dn.Name;
    }

    static (string Type, int Bits) Key(X509Certificate2 c)
    {
        try
        {
            using var rsa = c.GetRSAPublicKey(); if (rsa != null) return ("RSA", rsa.KeySize);
            using var ec = c.GetECDsaPublicKey(); if (ec != null) return ("ECDSA", ec.KeySize);
            using var dsa = c.GetDSAPublicKey(); if (dsa != null) return ("DSA", dsa.KeySize);
        }
        catch (CryptographicException) { }
        // Ed25519 and Ed448 answer none of the above, so the algorithm is named and no bit length is given.
        return (c.PublicKey.Oid.Value switch { "1.3.101.112" => "Ed25519", "1.3.101.113" => "Ed448", _ => c.PublicKey.Oid.FriendlyName ?? c.PublicKey.Oid.Value ?? "unknown" }, 0);
    }

    static string Sha256(X509Certificate2 c) => Convert.ToHexString(SHA256.HashData(c.RawData));

    static ChainCert Describe(X509Certificate2 c, bool served, bool root)
    {
        var (type, bits) = Key(c);
        return new ChainCert
        {
            Subject = Friendly(c.SubjectName, false), Issuer = Friendly(c.IssuerName, false),
            KeyType = type, KeyBits = bits, SigAlg = c.SignatureAlgorithm.FriendlyName ?? c.SignatureAlgorithm.Value ?? "",
            Sha256 = Sha256(c), NotBefore = Fmt.Unix(c.NotBefore), NotAfter = Fmt.Unix(c.NotAfter), Served = served, Root = root,
        };
    }

    static bool WeakKey(string type, int bits) => type switch { "RSA" => bits < 2048, "DSA" => true, "ECDSA" => bits < 224, _ => false };
    static bool WeakSig(string alg) => alg.Contains("md5", StringComparison.OrdinalIgnoreCase) || alg.Contains("md2", StringComparison.OrdinalIgnoreCase) || alg.Contains("sha1", StringComparison.OrdinalIgnoreCase);
    #endregion

    #region Building the chain and reading it the way an operator reads it
    /// <summary>
    /// Builds the chain from the leaf, trying every certificate the server presented as an intermediate.
    /// <para>
    /// When <paramref name="ownRoots"/> is not null, only those certificates are trusted as roots
    /// and revocation is not checked.
    /// </para>
    /// <para>
    /// Otherwise revocation is checked online for the end certificate only, with a short download timeout.
    /// </para></summary>
    static X509Chain Build(X509Certificate2 leaf, List<X509Certificate2> served, X509Certificate2Collection ownRoots)
    {
        var chain = new X509Chain();
        chain.ChainPolicy.ExtraStore.AddRange(served.ToArray());
        chain.ChainPolicy.RevocationMode = X509RevocationMode.Online;
        // Only the end certificate is asked about revocation.
        chain.ChainPolicy.RevocationFlag = X509RevocationFlag.EndCertificateOnly;
        chain.ChainPolicy.UrlRetrievalTimeout = TimeSpan.FromSeconds(10);   // a refused or filtered connection must not hold the whole check for its own socket timeout
        if (ownRoots != null)
        {
            chain.ChainPolicy.TrustMode = X509ChainTrustMode.CustomRootTrust;
            chain.ChainPolicy.CustomTrustStore.AddRange(ownRoots);
            chain.ChainPolicy.RevocationMode = X509RevocationMode.NoCheck;
        }
        chain.Build(leaf);
        return chain;
    }

    static void Analyse(CertResult r, string host, X509Certificate2 leaf, List<X509Certificate2> served, bool nameMismatch)
    {
        var (type, bits) = Key(leaf);
        var info = new CertInfo
        {
            Subject = Friendly(leaf.SubjectName, false), SubjectFull = leaf.SubjectName.Name,
            Issuer = Friendly(leaf.IssuerName, true), IssuerFull = leaf.IssuerName.Name,
            NotBefore = Fmt.Unix(leaf.NotBefore), NotAfter = Fmt.Unix(leaf.NotAfter),
            KeyType = type, KeyBits = bits, SigAlg = leaf.SignatureAlgorithm.FriendlyName ?? leaf.SignatureAlgorithm.Value ?? "",
            Serial = leaf.SerialNumber, Sha256 = Sha256(leaf), Sha1 = leaf.Thumbprint,
        };
        // The names the certificate is valid for, and nothing else: the wildcard machinery
        // belongs to the TLS library, not to this reading of what the certificate says.
        foreach (var ext in leaf.Extensions.OfType<X509SubjectAlternativeNameExtension>())
        {
            info.Names.AddRange(ext.EnumerateDnsNames());
            info.Names.AddRange(ext.EnumerateIPAddresses().Select(ip => ip.ToString()));
        }
        // Whole days, rounded rather than truncated: 89.96 of them is ninety days, not eighty-nine.
        info.LifetimeDays = (int)Math.Round((leaf.NotAfter - leaf.NotBefore).TotalDays);
        // A short lifetime from an issuer known for automated issuance suggests the certificate is renewed automatically.
        info.Auto = info.LifetimeDays <= 100 && AutomatedIssuers.Any(a => info.IssuerFull.Contains(a, StringComparison.OrdinalIgnoreCase));
        r.Cert = info;

        void Add(string code, string text) { if (r.Problems.All(p => p.Code != code)) r.Problems.Add(new Problem { Code = code, Text = text }); }

        var now = DateTime.Now;
        if (now > leaf.NotAfter) Add("expired", $"The certificate expired on {leaf.NotAfter:d MMM yyyy}.");
        if (now < leaf.NotBefore) Add("notyet", $"The certificate is not valid yet: it starts on {leaf.NotBefore:d MMM yyyy}.");
        if (nameMismatch) Add("mismatch", $"The certificate is not for this name. It covers {(info.Names.Count == 0 ? info.Subject : string.Join(", ", info.Names.Take(4)) + (info.Names.Count > 4 ? $" and {info.Names.Count - 4} more" : ""))}, not {host}.");

        var selfSigned = SelfIssued(leaf);
        using var chain = Build(leaf, served, null);
        var flags = chain.ChainStatus.Aggregate(X509ChainStatusFlags.NoError, (a, s) => a | s.Status);
        var built = chain.ChainElements.Select(e => e.Certificate).ToList();
        bool TrustedRoot(X509Certificate2 c) => ReferenceEquals(c, built[0]) || served.Any(s => s.Thumbprint == c.Thumbprint || (s.SubjectName.RawData.AsSpan().SequenceEqual(c.SubjectName.RawData) && s.PublicKey.EncodedKeyValue.RawData.AsSpan().SequenceEqual(c.PublicKey.EncodedKeyValue.RawData)));
        var trusted = (flags & (X509ChainStatusFlags.UntrustedRoot | X509ChainStatusFlags.PartialChain)) == 0;
        if (selfSigned && !trusted) Add("selfsigned", "The certificate is self-signed: it vouches for itself and no authority stands behind it, so browsers and mail servers will not trust it.");
        else if ((flags & X509ChainStatusFlags.PartialChain) != 0) Add("incomplete", $"The chain is incomplete: the server does not send the certificate of \"{Friendly(built[^1].IssuerName, false)}\", which issued \"{Friendly(built[^1].SubjectName, false)}\", and it could not be found elsewhere.");
        else if ((flags & X509ChainStatusFlags.UntrustedRoot) != 0) Add("untrusted", $"The certificate comes from an authority this PC does not trust (\"{Friendly(built[^1].SubjectName, false)}\").");
        else
        {
            // Trusted, but the server did not send an intermediate that this PC found on its own.
            var inferred = built.Skip(1).Where(b => !SelfIssued(b) && !TrustedRoot(b) && !served.Any(s => s.Thumbprint == b.Thumbprint)).ToList();
            if (inferred.Count > 0) Add("incomplete", "The chain is incomplete: the server does not send the intermediate certificate \"" + Friendly(inferred[0].SubjectName, false) + "\". This PC found it elsewhere, but many programs will not, and will refuse the connection.");
        }
        // The revocation answer, separately from the trust one above.
        if ((flags & X509ChainStatusFlags.Revoked) != 0) { info.Revocation = "revoked"; Add("revoked", "The certificate has been revoked by its issuer."); }
        else if (selfSigned || !trusted) info.Revocation = "not checked (the chain is not trusted)";
        else if ((flags & (X509ChainStatusFlags.RevocationStatusUnknown | X509ChainStatusFlags.OfflineRevocation)) != 0) info.Revocation = "no answer from the issuer's revocation service";
        else info.Revocation = "not revoked";

        for (var i = 0; i < built.Count; i++)
        {
            var c = built[i];
            var isRoot = i == built.Count - 1 && SelfIssued(c) && trusted;
            info.Chain.Add(Describe(c, i == 0 || TrustedRoot(c), isRoot));
        }
        // Certificates the server sent that the built chain did not use: shown rather than silently
        // dropped, since which ones the server chose to send is the fact.
        foreach (var s in served.Where(s => built.All(b => b.Thumbprint != s.Thumbprint) && !info.Chain.Any(c => c.Sha256 == Sha256(s))))
            info.Chain.Add(Describe(s, true, false));

        // Key size and signature algorithm of every certificate listed except a trusted root; when the
        // leaf is self-signed, only its own signature algorithm is judged.
        foreach (var ch in info.Chain.Where(c => !c.Root))
        {
            var what = ch.Sha256 == info.Sha256 ? "The certificate" : $"The intermediate certificate \"{ch.Subject}\"";
            if (WeakKey(ch.KeyType, ch.KeyBits)) Add("weakkey", $"{what} uses a weak key ({ch.KeyType} {ch.KeyBits} bits).");
            if (WeakSig(ch.SigAlg) && (!selfSigned || ch.Sha256 == info.Sha256)) Add("weaksig", $"{what} is signed with a weak algorithm ({ch.SigAlg}).");
        }
    }
    #endregion
}
