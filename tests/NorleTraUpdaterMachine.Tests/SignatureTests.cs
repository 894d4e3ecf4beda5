/*
 * Checks Desktop.CheckSignature with copies of the Desktop assembly, Authenticode-signed by
 * command-line tools in one temp folder that the TrustedTestRoot fixture also uses. xUnit builds
 * the fixture once for the class before its tests: it makes a self-signed root, writes an empty
 * revocation list for it under the user's .mono/certs/CA folder and adds it to the current user's
 * Root store, and Dispose undoes both. A NorleTra Limited certificate issued by that root is
 * expected to pass; a self-issued one with the same name, another signer, an unsigned copy and a
 * missing file are expected to fail.
 */
using NorleTra.Updater.Machine.OperatingSystem;
using System;
using System.Diagnostics;
using System.IO;
using System.Security.Cryptography.X509Certificates;
using Xunit;

// Files are signed here with Mono's own Authenticode tools (makecert, cert2spc, signcode).
public class SignatureTests : IClassFixture<TrustedTestRoot>
{
    /// <summary>
    /// Every tool runs in this folder, so key and certificate files such as root.pvk and root.cer
    /// are found by relative name by both the fixture and the tests.
    /// </summary>
    internal static readonly string Folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName;

    internal static void Run(string tool, string arguments)
    {
        // Output is read to the end before WaitForExit so a tool that writes a lot cannot stall on
        // a full pipe; a non-zero exit fails the test with the command line as its message.
        var start = new ProcessStartInfo(tool, arguments) { WorkingDirectory = Folder, UseShellExecute = false, RedirectStandardOutput = true };
        using (var process = Process.Start(start))
        {
            process.StandardOutput.ReadToEnd();
            process.WaitForExit();
            Assert.True(process.ExitCode == 0, tool + " " + arguments);
        }
    }

    static string Program(string name, string signer = null, bool byTrustedRoot = false)
    {
        string path = Path.Combine(Folder, name + ".dll");
        // Each call needs a distinct name, since File.Copy throws when the target already exists
        // and the folder is shared by the whole class.
        File.Copy(typeof(Desktop).Assembly.Location, path);
        if (signer != null)
        {
            // With byTrustedRoot, makecert issues the certificate under the fixture's root.cer and
            // root.pvk; otherwise the certificate is self-issued under the signer's own name.
            Run("makecert", $"-n \"CN={signer}, O={signer}\" {(byTrustedRoot ? "-ic root.cer -iv root.pvk " : "")}-sv {name}.pvk {name}.cer");
            Run("cert2spc", $"{name}.cer {name}.spc");
            Run("signcode", $"-spc {name}.spc -v {name}.pvk {name}.dll");
        }
        return path;
    }

    [Fact]
    public void AProgramSignedByNorleTraLimitedPasses()
    {
        Assert.True(Desktop.CheckSignature(Program("ours", "NorleTra Limited", byTrustedRoot: true)));
    }

    [Fact]
    public void AnotherSignerASelfIssuedCertificateAnUnsignedProgramAndAMissingFileFail()
    {
        Assert.False(Desktop.CheckSignature(Program("selfissued", "NorleTra Limited")));
        Assert.False(Desktop.CheckSignature(Program("theirs", "Other Software Ltd")));
        Assert.False(Desktop.CheckSignature(Program("unsigned")));
        Assert.False(Desktop.CheckSignature(Path.Combine(Folder, "missing.dll")));
    }
}

// A root that this machine trusts while the tests run, with the empty revocation list that a signing CA publishes.
public class TrustedTestRoot : IDisposable
{
    readonly X509Certificate2 root;
    readonly string revocationList = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), ".mono", "certs", "CA", Guid.NewGuid() + ".crl");

    public TrustedTestRoot()
    {
        SignatureTests.Run("makecert", "-r -n \"CN=NorleTra Test Root\" -sv root.pvk root.cer");
        // The PVK key and DER certificate from makecert are turned into PEM for openssl ca;
        // -pvk-none reads the key without a password.
        SignatureTests.Run("openssl", "rsa -inform PVK -in root.pvk -pvk-none -out root.key");
        SignatureTests.Run("openssl", "x509 -inform DER -in root.cer -out root.pem");
        // A minimal CA configuration: the empty index.txt lists no revoked certificates, so the
        // generated list is empty, numbered 01 and valid for 30 days.
        File.WriteAllText(Path.Combine(SignatureTests.Folder, "ca.cnf"), "[ca]\ndefault_ca=d\n[d]\ndatabase=index.txt\ncrlnumber=crlnumber\ndefault_md=sha256\ndefault_crl_days=30\n");
        File.WriteAllText(Path.Combine(SignatureTests.Folder, "index.txt"), "");
        File.WriteAllText(Path.Combine(SignatureTests.Folder, "crlnumber"), "01\n");
        SignatureTests.Run("openssl", "ca -gencrl -batch -config ca.cnf -keyfile root.key -cert root.pem -out root.crl");
        Directory.CreateDirectory(Path.GetDirectoryName(revocationList));
        // The list is written in DER under a GUID name, so it cannot clash with other lists in
        // that folder and Dispose deletes only this one.
        SignatureTests.Run("openssl", $"crl -in root.crl -outform DER -out \"{revocationList}\"");
        root = new X509Certificate2(Path.Combine(SignatureTests.Folder, "root.cer"));
        using (var store = new X509Store(StoreName.Root, StoreLocation.CurrentUser))
        {
            store.Open(OpenFlags.ReadWrite);
            store.Add(root);
        }
    }

    public void Dispose()
    {
        using (var store = new X509Store(StoreName.Root, StoreLocation.CurrentUser))
        {
            store.Open(OpenFlags.ReadWrite);
            store.Remove(root);
        }
        File.Delete(revocationList);
    }
}
