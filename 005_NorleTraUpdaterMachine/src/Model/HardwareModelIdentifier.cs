/*
 * Maps the model and manufacturer strings from WMI Win32_ComputerSystem to a HardwareModel value
 * by exact match after trimming. GetModelName and GetManufacturerName read the first WMI row.
 * GetHardwareModel and GetHardwareManufacturer turn those strings into enum values and fall back
 * to Unknown for unmatched text or for an exception during the read. IsGen5 and IsGen6 are built
 * on top of these, and every call runs the WMI queries again because nothing is cached.
 */
using System;
using System.Management;

namespace NorleTra.Updater.Machine.Model
{
    /// <summary>
    /// Member order sets the underlying integers, so inserting a member changes every later value
    /// wherever these are stored as numbers.
    /// </summary>
    public enum HardwareModel
    {
        Unknown,
        Virtual,
        AOpenWT19MFW,
        AOpenAT15MFB,
        AOpenETileFP,
        DellOptiPlex3011,
        DellOptiPlex3020,
        DellOptiPlex3030,
        DellOptiPlex3040,
        DellOptiPlex3050,
        DellOptiPlex7040,
        DellOptiPlex9030,
        FujitsuEsprimoQ510,
        FujitsuEsprimoQ520,
        MicrosoftSurfaceGo,
        MicrosoftSurfacePro,
        MicrosoftSurfacePro6,
        NorleTraGeneration6_1,
        NorleTraGeneration6_2,
        FUTURE,
        MF,
        MTS

    };

    public static class HardwareModelIdentifier
    {
        public static bool IsGen5()
        {
            // Both 'eTILE FP' and 'eTILE 312' map to AOpenETileFP, so either model counts as Gen5.
            return (GetHardwareModel().Equals(HardwareModel.AOpenETileFP));
        }

        public static bool IsGen6()
        {
            // A generation 6 device is recognized through either the Model or the Manufacturer
            // field, since both switches map 'Generation 6.1' and 'Generation 6.2'. One call can
            // run up to four WMI queries.
            return (GetHardwareModel().Equals(HardwareModel.NorleTraGeneration6_1) || GetHardwareManufacturer().Equals(HardwareModel.NorleTraGeneration6_1)
                || GetHardwareModel().Equals(HardwareModel.NorleTraGeneration6_2) || GetHardwareManufacturer().Equals(HardwareModel.NorleTraGeneration6_2));
        }

        public static HardwareModel GetHardwareModel()
        {

            string modelName = null;

            try
            {
                modelName = GetModelName();
            }
            catch (Exception ex)
            {
                // A failed WMI read is reported as Unknown instead of being thrown to the caller.
                return HardwareModel.Unknown;
            }

            // Matching is exact and case-sensitive after surrounding whitespace is trimmed, so '
            // OptiPlex 3040 ' maps to DellOptiPlex3040 but 'Optiplex 3040' gives Unknown.
            switch (modelName.Trim())
            {
                //All in ones AOpen
                case "eTILE FP":
                case "eTILE 312":
                    return HardwareModel.AOpenETileFP;
                case "AT15M-FB":
                    return HardwareModel.AOpenAT15MFB;
                case "WT19M-FW":
                    return HardwareModel.AOpenWT19MFW;

                //Dell Devices
                case "OptiPlex 3011 AIO":
                    return HardwareModel.DellOptiPlex3011;
                case "OptiPlex 3020":
                    return HardwareModel.DellOptiPlex3020;
                case "OptiPlex 3030 AIO":
                    return HardwareModel.DellOptiPlex3030;
                case "OptiPlex 3040":
                    return HardwareModel.DellOptiPlex3040;
                case "OptiPlex 3050":
                    return HardwareModel.DellOptiPlex3050;
                case "OptiPlex 7040":
                    return HardwareModel.DellOptiPlex7040;
                case "OptiPlex 9030 AIO":
                    return HardwareModel.DellOptiPlex9030;

                //Fujitsu Devices
                case "ESPRIMO Q510":
                    return HardwareModel.FujitsuEsprimoQ510;
                case "ESPRIMO Q520":
                    return HardwareModel.FujitsuEsprimoQ520;

                //Microsoft Devices
                case "Surface Go":
                    return HardwareModel.MicrosoftSurfaceGo;
                case "Surface Pro":
                    return HardwareModel.MicrosoftSurfacePro;
                case "Surface Pro 6":
                    return HardwareModel.MicrosoftSurfacePro6;

                //Virtual
                case "VirtualBox":
                // Several hypervisor model strings all map to the single Virtual value.
                case "Virtual Machine":
                case "Parallels Virtual Platform":
                case "VMware Virtual Platform":
                case "VMware20,1":
                case "VMware7,1":
                    return HardwareModel.Virtual;

                // The same Generation strings are also checked against the manufacturer in
                // GetHardwareManufacturer.
                case "Generation 6.1":
                    return HardwareModel.NorleTraGeneration6_1;
                case "Generation 6.2":
                    return HardwareModel.NorleTraGeneration6_2;

                default:
                    return HardwareModel.Unknown;
            }
        }

        public static HardwareModel GetHardwareManufacturer()
        {
            string manufacturerName = null;

            try
            {
                manufacturerName = GetManufacturerName();
            }
            catch (Exception ex)
            {
                return HardwareModel.Unknown;
            }

            // Only the two generation 6 tags are recognized here; every other manufacturer name
            // maps to Unknown.
            switch (manufacturerName.Trim())
            {
                //NorleTra Manufacturer Tag
                case "Generation 6.1":
                    return HardwareModel.NorleTraGeneration6_1;
                case "Generation 6.2":
                    return HardwareModel.NorleTraGeneration6_2;

                default:
                    return HardwareModel.Unknown;
            }
        }



        public static string GetModelName()
        {
            SelectQuery Sq = new SelectQuery("Select Model from Win32_ComputerSystem");
            using (ManagementObjectSearcher objSearcher = new ManagementObjectSearcher(Sq))
            {
                // Only the first returned row is used, because the loop returns on its first pass.
                foreach (ManagementObject mObject in objSearcher.Get())
                    return mObject["Model"].ToString();
            }

            // This is reached only when WMI returns no rows.
            return null;
        }

        public static string GetManufacturerName()
        {
            SelectQuery Sq = new SelectQuery("Select Manufacturer from Win32_ComputerSystem");
            using (ManagementObjectSearcher objSearcher = new ManagementObjectSearcher(Sq))
            {
                // This uses the same first-row rule as GetModelName.
                foreach (ManagementObject mObject in objSearcher.Get())
                    return mObject["Manufacturer"].ToString();
            }

            return null;
        }
    }
}
