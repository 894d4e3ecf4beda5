using System;
using Microsoft.Win32;

namespace NorleTra.Updater.Machine.OperatingSystem
{
    public class NetFramework
    {

        /// <summary>
        /// Obtain .NET 4.5+ Version running on this computer
        /// </summary>
        public static string Get45PlusFromRegistry()
        {
            const string subkey = @"SOFTWARE\Microsoft\NET Framework Setup\NDP\v4\Full\";

            using (RegistryKey ndpKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry32).OpenSubKey(subkey))
            {
                if (ndpKey != null && ndpKey.GetValue("Release") != null)
                    return ".NET Framework Version: " + CheckFor45PlusVersion((int)ndpKey.GetValue("Release"));
                return ".NET Framework Version 4.5 or later is not detected.";
            }
            // .NET Framework 4.5 installs as an update to the .NET Framework 4 in-place update
            //and not in a separate folder as the earlier versions do.As a result the only identifier for .NET Framework 4.5 is the value of
            //the Release registry key under the registry subkey(as well as of the subkeys for the two preview releases if you have installed 
            //any of these). In addition, for testing compatibility with .NET Framework 4.5, you need to test for the existence of this Release
            //value rather than for the detection of the Version key(which is always 4.0).
        }

        /// <summary>
        /// Avoid hardcoding ".NET Framework Version 4.5 or later is installed" by checking for existence of Release Key
        /// </summary>
        private static string CheckFor45PlusVersion(int releaseKey)
        {
            if (releaseKey > 461814)
                return "4.7.2 or later";
            if (releaseKey >= 461808)
                return "4.7.2";
            if (releaseKey >= 461308)
                return "4.7.1";
            if (releaseKey >= 460798)
                return "4.7";
            if (releaseKey >= 394802)
                return "4.6.2";
            if (releaseKey >= 394254)
                return "4.6.1";
            if (releaseKey >= 393295)
                return "4.6";
            if (releaseKey >= 379893)
                return "4.5.2";
            if (releaseKey >= 378675)
                return "4.5.1";
            if (releaseKey >= 378389)
                return "4.5";
            // This code should never execute. A non-null release key should mean
            // that 4.5 or later is installed.
            return "No 4.5 or later version detected";
        }
    }
}
