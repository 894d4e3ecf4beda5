/*
 * Drives NetFramework.Get45PlusFromRegistry through Mono's file-backed registry: each case writes
 * a Release value under the v4 Full key and checks the version text, and one case removes the
 * setup tree to check the not-detected message.
 */
using Microsoft.Win32;
using NorleTra.Updater.Machine.OperatingSystem;
using System;
using System.IO;
using Xunit;

// Mono's file registry; its machine hive is moved to a fresh folder before this process first opens it.
public class NetFrameworkTests
{
    const string FullKey = @"SOFTWARE\Microsoft\NET Framework Setup\NDP\v4\Full\";

    /// <summary>
    /// The static constructor runs before any test of this class touches Registry.LocalMachine, so
    /// every run starts from an empty registry folder of its own.
    /// </summary>
    static NetFrameworkTests() =>
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "registry-" + Guid.NewGuid()));

    /// <summary>
    /// Release 528040 lies above the 4.7.2 value 461808 and maps to "4.7.2 or later"; 1000 lies
    /// below the 4.5 value 378389 and gets the not-detected text.
    /// </summary>
    [Theory]
    [InlineData(528040, "4.7.2 or later")]
    [InlineData(461808, "4.7.2")]
    [InlineData(394802, "4.6.2")]
    [InlineData(378389, "4.5")]
    [InlineData(1000, "No 4.5 or later version detected")]
    public void TheReleaseNumberInTheRegistryNamesTheVersion(int release, string version)
    {
        using (var key = Registry.LocalMachine.CreateSubKey(FullKey))
            key.SetValue("Release", release);

        Assert.Equal(".NET Framework Version: " + version, NetFramework.Get45PlusFromRegistry());
    }

    [Fact]
    public void WithoutTheKeyNoVersionIsDetected()
    {
        Registry.LocalMachine.DeleteSubKeyTree(@"SOFTWARE\Microsoft\NET Framework Setup", false);

        Assert.Equal(".NET Framework Version 4.5 or later is not detected.", NetFramework.Get45PlusFromRegistry());
    }
}
