/*
 * Checks the machine-fact helpers against answers the test computes itself from the framework on
 * the same host: removable drives, non-loopback host addresses, MAC addresses of interfaces that
 * are up, platform, time zone and region names, the server time offset, and the core connection
 * status driven by a settings file. Each fact reads both sides back to back, so a test passes on
 * any machine whose state does not change between the two reads.
 */
using NorleTra.Updater.Machine.DateTimeFunctions;
using NorleTra.Updater.Machine.Networking;
using NorleTra.Updater.Machine.NorleTra;
using NorleTra.Updater.Machine.OperatingSystem;
using NorleTra.Updater.Machine.Region;
using NorleTra.Updater.Machine.Storage;
using System;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.NetworkInformation;
using Xunit;

public class MachineFactsTests
{
    [Fact]
    public void OnlyRemovableDrivesAreListed()
    {
        var removable = DriveInfo.GetDrives().Where(d => d.DriveType == System.IO.DriveType.Removable).Select(d => d.Name);

        // Assert.Equal compares the two sequences element by element, so the helper must also keep
        // the order that DriveInfo.GetDrives gives.
        Assert.Equal(removable, Disk.CheckForRemovableDrives().Select(d => d.Name));
    }

    [Fact]
    public void TheLocalAddressesAreTheHostsOwnWithoutLoopback()
    {
        var own = Dns.GetHostEntry(Dns.GetHostName()).AddressList.Select(a => a.ToString()).ToList();

        // The helper returns a single string with addresses separated by semicolons; empty pieces,
        // such as one after a trailing semicolon, are dropped, and an empty result passes with no
        // checks at all.
        foreach (var address in IPAddresses.GetLocalIPAddresses().Split(new[] { ';' }, StringSplitOptions.RemoveEmptyEntries))
        {
            Assert.True(IPAddress.TryParse(address, out _), address);
            Assert.DoesNotContain(address, new[] { "127.0.0.1", "::1" });
            Assert.Contains(address, own);
        }
    }

    [Fact]
    public void TheMacAddressesAreThoseOfTheInterfacesThatAreUp()
    {
        var up = NetworkInterface.GetAllNetworkInterfaces().Where(n => n.OperationalStatus == OperationalStatus.Up)
            .Select(n => n.GetPhysicalAddress().ToString()).Where(a => a.Length > 0);

        // Interfaces with an empty physical address are left out, and the rest are expected joined
        // by comma and space in the order the interfaces are listed.
        Assert.Equal(string.Join(", ", up), MacAddresses.GetMACAddressesOnline());
    }

    [Fact]
    public void PlatformTimeZoneAndRegionAreThoseOfThisMachine()
    {
        Assert.Equal(Environment.OSVersion.Platform.ToString(), Information.Platform());
        Assert.Equal(TimeZoneInfo.Local.StandardName, LocalTimeZone.TimeZoneStandardName());
        Assert.Equal(TimeZoneInfo.Local.DisplayName, LocalTimeZone.TimeZoneDisplayName());
        Assert.Equal(RegionInfo.CurrentRegion.TwoLetterISORegionName, Localization.RegionISOCode());
        Assert.Equal(RegionInfo.CurrentRegion.EnglishName, Localization.RegionEnglishName());
        Assert.Equal(RegionInfo.CurrentRegion.NativeName, Localization.RegionNativeName());
    }

    [Fact]
    public void TheServerTimeOffsetIsInSecondsAndPositiveWhenTheServerIsBehind()
    {
        // Worked numbers: a server clock 90 seconds behind gives about +90, and one 2 minutes
        // ahead gives about -120; the ranges leave a few seconds for the time that passes between
        // DateTime.Now here and inside the helper.
        Assert.InRange(DateTimeInfo.CalculateServerTimeOffset(DateTime.Now.AddSeconds(-90)), 89, 95);
        Assert.InRange(DateTimeInfo.CalculateServerTimeOffset(DateTime.Now.AddMinutes(2)), -121, -115);
    }

    // Under Mono a Windows path is a file of that literal name in the working directory.
    [Fact]
    public void TheCoreConnectionStatusFollowsTheConnectionFile()
    {
        const string connectionFile = @"C:\ProgramData\NorleTra\NorleTra Core\1.0.0.0\ConnectionSettings.NorleTra";
        File.Delete(connectionFile);
        // With the file absent, both the core and the datastore status report FILE_NOT_FOUND;
        // File.Delete does not throw when the file is already missing, so a first run starts the
        // same as a repeated one.
        Assert.Equal(Connectivity.ConnectionStatus.FILE_NOT_FOUND, new Connectivity().CoreConnectionStatus());
        Assert.Equal(Connectivity.ConnectionStatus.FILE_NOT_FOUND, new Connectivity().DatastoreConnectionStatus());

        File.WriteAllText(connectionFile, "settings");
        try
        {
            Assert.Equal(Connectivity.ConnectionStatus.FILE_FOUND, new Connectivity().CoreConnectionStatus());
        }
        finally
        {
            // Removing the file in finally keeps a failed assertion from leaving a settings file
            // behind for later runs.
            File.Delete(connectionFile);
        }
    }
}
