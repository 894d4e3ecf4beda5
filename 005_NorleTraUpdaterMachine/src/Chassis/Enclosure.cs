/*
 * Finds an identifier for this machine by querying WMI in up to three stages: the enclosure serial
 * number, then the BIOS serial number, then the computer system product UUID. A later stage runs
 * only when the earlier ones left no identifier. Each stage skips values that are blank or equal
 * to one of a few placeholder strings. The result holds the identifier and a tag naming the source
 * that produced it.
 */
using System;
using System.Management;

namespace NorleTra.Updater.Machine.Chassis
{
    public class Enclosure
    {
        /// <summary>
        /// Both fields stay null when no stage accepts a value, because the struct is returned as
        /// first created.
        /// </summary>
        public struct ServiceTagResult
        {
            public string Identifier;
            public string IdentifierType;
        }
        
        public static ServiceTagResult GetUniqueIdentifier()
        {
            string sIdentifier = string.Empty;
            string sValue = string.Empty;
            
            ServiceTagResult result = new ServiceTagResult();
            
            ManagementObjectSearcher searcher = new ManagementObjectSearcher("SELECT SerialNumber FROM Win32_SystemEnclosure");
            // When several enclosure rows pass the filters, each one overwrites the last, so the
            // last accepted row wins.
            foreach (ManagementObject queryObj in searcher.Get())
            {
                if (!string.IsNullOrWhiteSpace(Convert.ToString(queryObj["SerialNumber"])))
                {
                    sValue = Convert.ToString(queryObj["SerialNumber"]);

                    // These placeholder texts stand in for a real serial in some firmware; a
                    // serial equal to one of them is ignored, which leaves the next stage to run.
                    if (sValue != "To Be Filled By O.E.M." && sValue != "None" && sValue != "Default string")
                    {
                        sIdentifier = Convert.ToString(queryObj["SerialNumber"]);
                        result.Identifier = sIdentifier;
                        result.IdentifierType = "SERIALNUMBER_WIN32SYSTEMENCLOSURE";
                    }
                }
            }

            // sIdentifier, not result, decides whether to fall through: it is set only when a
            // value passed the filters.
            if (string.IsNullOrWhiteSpace(sIdentifier))
            {
                ManagementObjectSearcher searcher2 = new ManagementObjectSearcher("SELECT SerialNumber FROM Win32_BIOS");
                foreach (ManagementObject queryObj in searcher2.Get())
                {
                    if (!string.IsNullOrWhiteSpace(Convert.ToString(queryObj["SerialNumber"])))
                    {
                        sValue = Convert.ToString(queryObj["SerialNumber"]);

                        // Only the two placeholder strings listed here are rejected for the BIOS
                        // serial.
                        if (sValue != "To Be Filled By O.E.M." && sValue != "None")
                        {
                            sIdentifier = Convert.ToString(queryObj["SerialNumber"]);
                            result.Identifier = sIdentifier;
                            result.IdentifierType = "SERIALNUMBER_WIN32BIOS";
                        }
                    }
                }
            }


            if (string.IsNullOrWhiteSpace(sIdentifier))
            {
                ManagementObjectSearcher searcher4 = new ManagementObjectSearcher("SELECT UUID FROM Win32_ComputerSystemProduct");
                foreach (ManagementObject queryObj in searcher4.Get())
                {
                    // A UUID is accepted when it is non-empty and not one of the two placeholders;
                    // if this stage also finds nothing, Identifier and IdentifierType stay null.
                    if (!string.IsNullOrEmpty(Convert.ToString(queryObj["UUID"])))
                    {
                        sValue = Convert.ToString(queryObj["UUID"]);

                        if (sValue != "To Be Filled By O.E.M." && sValue != "None")
                        {
                            sIdentifier = Convert.ToString(queryObj["UUID"]);
                            result.Identifier = sIdentifier;
                            result.IdentifierType = "UUID_WIN32COMPUTERSYSTEMPRODUCT";
                        }
                    }
                }
            }
            

            // Example: an enclosure serial of 'Default string' and a BIOS serial of 'ABC123' give
            // Identifier 'ABC123' with type SERIALNUMBER_WIN32BIOS.
            return result;
        }
    }
}
