/*
 * Reads the Description property of Win32_OperatingSystem and returns an empty string when it is
 * blank or missing, or when the query fails.
 */
using System.Management;

namespace NorleTra.Updater.Machine.Settings
{
    public class ComputerDetail
    {
        public static string GetComputerDescription()
        {
            string sComputerDescription = string.Empty;

            try
            {
                ManagementObjectSearcher searcher = new ManagementObjectSearcher("SELECT Description FROM Win32_OperatingSystem");
                foreach (ManagementObject queryObj in searcher.Get())
                {
                    // The last non-blank row wins. The cast expects the property to be a string or
                    // null.
                    if (!string.IsNullOrWhiteSpace((string)queryObj["Description"]))
                        sComputerDescription = (string)queryObj["Description"];
                }
            }
            catch (System.Exception)
            {

            }

            return sComputerDescription;
        }
    }
}
