using NorleTra.Updater.Machine.OperatingSystem;
using System;
using System.Diagnostics;
using System.IO;
using Xunit;

// Files are signed here with Mono's own Authenticode tools (makecert, cert2spc, signcode).
public class SignatureTests
{
    static readonly string Folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName;

    static void Run(string tool, string arguments)
    {
        var start = new ProcessStartInfo(tool, arguments) { WorkingDirectory = Folder, UseShellExecute = false, RedirectStandardOutput = true };
        using (var process = Process.Start(start))
        {
            process.StandardOutput.ReadToEnd();
            process.WaitForExit();
            Assert.True(process.ExitCode == 0, tool + " " + arguments);
        }
    }

    static string Program(string name, string signer = null)
    {
        string path = Path.Combine(Folder, name + ".dll");
        File.Copy(typeof(Desktop).Assembly.Location, path);
        if (signer != null)
        {
            Run("makecert", $"-n \"CN={signer}, O={signer}\" -sv {name}.pvk {name}.cer");
            Run("cert2spc", $"{name}.cer {name}.spc");
            Run("signcode", $"-spc {name}.spc -v {name}.pvk {name}.dll");
        }
        return path;
    }

    [Fact]
    public void AProgramSignedByNorleTraLimitedPasses()
    {
        Assert.True(Desktop.CheckSignature(Program("ours", "NorleTra Limited")));
    }

    [Fact]
    public void AnotherSignerAnUnsignedProgramAndAMissingFileFail()
    {
        Assert.False(Desktop.CheckSignature(Program("theirs", "Other Software Ltd")));
        Assert.False(Desktop.CheckSignature(Program("unsigned")));
        Assert.False(Desktop.CheckSignature(Path.Combine(Folder, "missing.dll")));
    }
}
