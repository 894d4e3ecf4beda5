/*
 * Collects the physical addresses of network interfaces that are up and returns them as one
 * comma-separated string.
 */
using System;
using System.Net.NetworkInformation;
using System.Collections.Generic;

namespace NorleTra.Updater.Machine.Networking
{
    public class MacAddresses
    {

        public static string GetMACAddressesOnline()
        {
            List<string> Identifier = new List<string>();
            string sIdentifier = string.Empty;

            try
            {
                NetworkInterface[] nics = NetworkInterface.GetAllNetworkInterfaces();

                foreach (NetworkInterface nic in nics)
                {
                    // Interfaces that report an empty physical address are left out. Addresses
                    // appear as bare hex such as '001A2B3C4D5E'.
                    if (nic.OperationalStatus == OperationalStatus.Up)
                        if(!string.IsNullOrEmpty(nic.GetPhysicalAddress().ToString()))
                            Identifier.Add(nic.GetPhysicalAddress().ToString());
                }
            }
            catch (Exception ex)
            {
                sIdentifier = ex.ToString();
            }

            // The result is an empty string when no interface qualifies or when enumeration fails
            // before any address is added.
            sIdentifier = String.Join(", ", Identifier);

            return sIdentifier;
        }
    }
}
