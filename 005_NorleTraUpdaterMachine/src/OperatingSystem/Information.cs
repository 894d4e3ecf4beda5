using System;
using System.Management;
using System.Runtime.InteropServices;

namespace NorleTra.Updater.Machine.OperatingSystem
{
    public class Information
    {

        /// <summary>
        /// The GetTickCount64 function retrieves the number of milliseconds that have elapsed since the system was started.
        /// </summary>
        /// <returns>The return value is the number of milliseconds that have elapsed since the system was started.</returns>
        [DllImport("kernel32")]
        private extern static UInt64 GetTickCount64();

        public static string Version()
        {
            string result = string.Empty;

            ManagementObjectSearcher SearchVersions = new ManagementObjectSearcher("SELECT Version FROM Win32_OperatingSystem");
            foreach (ManagementObject OSObject in SearchVersions.Get())
            {
                result = OSObject["Version"].ToString();
                break;
            }

            return result;
        }

        public static string Platform()
        {
            return System.Environment.OSVersion.Platform.ToString();
        }

        public static string Name()
        {
            string result = string.Empty;

            ManagementObjectSearcher Software = new ManagementObjectSearcher("SELECT Caption FROM Win32_OperatingSystem");
            foreach (ManagementObject OSObject in Software.Get())
            {
                result = OSObject["Caption"].ToString();
                break;
            }

            return result;
        }

        public static TimeSpan SystemUpTime()
        {
            return TimeSpan.FromMilliseconds(GetTickCount64());
        }
    }
}
