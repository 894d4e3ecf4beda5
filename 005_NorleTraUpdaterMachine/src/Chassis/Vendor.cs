/*
 * Reads the computer's manufacturer and model from the WMI Win32_ComputerSystem class. Both
 * methods return an empty string when WMI fails or yields no non-blank value, so callers never
 * receive null.
 */
using System;
using System.Management;

namespace NorleTra.Updater.Machine.Chassis
{
    public class Vendor
    {
        public static string GetComputerManufacturer()
        {

            try
            {
                string sIdentifier = string.Empty;

                ManagementObjectSearcher searcher = new ManagementObjectSearcher("SELECT Manufacturer FROM Win32_ComputerSystem");
                // If more than one row has a non-blank value, the value from the last row read is
                // returned.
                foreach (ManagementObject queryObj in searcher.Get())
                {
                    if (!string.IsNullOrWhiteSpace(Convert.ToString(queryObj["Manufacturer"])))
                    {
                        sIdentifier = Convert.ToString(queryObj["Manufacturer"]);
                    }
                }

                return sIdentifier;
            }
            catch (Exception ex)
            {
                // Any WMI failure is swallowed here. An empty result looks the same whether the
                // query failed or the manufacturer was blank.
                return string.Empty;
            }
        }

        public static string GetComputerModel()
        {

            try
            {
                string sIdentifier = string.Empty;

                ManagementObjectSearcher searcher = new ManagementObjectSearcher("SELECT Model FROM Win32_ComputerSystem");
                foreach (ManagementObject queryObj in searcher.Get())
                {
                    // This follows the manufacturer lookup: blank models are skipped and the last
                    // non-blank row wins.
                    if (!string.IsNullOrWhiteSpace(Convert.ToString(queryObj["Model"])))
                    {
                        sIdentifier = Convert.ToString(queryObj["Model"]);
                    }
                }

                return sIdentifier;
            }
            catch (Exception ex)
            {
                return string.Empty;
            }
        }
    }
}
