/*
 * Reads every logical disk from WMI Win32_LogicalDisk into DiskInformation records, and separately
 * lists removable drives through DriveInfo. GetDiskInformation copies selected properties with
 * direct casts. A disk whose property values do not cast, such as one reporting no size, is
 * dropped from the list without an error.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Management;
using System.Linq;

namespace NorleTra.Updater.Machine.Storage
{
    public class Disk
    {
        /// <summary>
        /// The values follow the numeric drive type codes WMI returns, which lets the raw uint be
        /// cast straight to this enum.
        /// </summary>
        public enum DriveType : uint
        {
            UNKNOWN = 0,
            NO_ROOT_DIRECTORY = 1,
            REMOVABLE_DISK = 2,
            LOCAL_DISK = 3,
            NETWORK_DRIVE = 4,
            COMPACT_DISC = 5,
            RAM_DISK = 6
        }

        /// <summary>
        /// Success is set to true whenever the loop finishes; skipped disks do not change it.
        /// </summary>
        public struct GetDiskInformationResult
        {
            public bool Success;
            public string Exception;
            public List<DiskInformation> DiskInfo;
        }

        public struct DiskInformation
        {
            public string Caption;
            public bool Compressed;
            public string Description;
            public string DeviceID;
            public DriveType DriveType;
            public string VolumeSerialNumber;
            public string FileSystem;
            public ulong FreeSpace;
            public ulong Size;
        }

        public static GetDiskInformationResult GetDiskInformation()
        {
            GetDiskInformationResult result = new GetDiskInformationResult();
            result.DiskInfo = new List<DiskInformation>();
            
            ManagementObjectSearcher driveInfo = new ManagementObjectSearcher("SELECT * FROM Win32_LogicalDisk");

            foreach (ManagementObject driveQuery in driveInfo.Get())
            {

                try
                {
                    DiskInformation driveDetail = new DiskInformation();
                    driveDetail.Caption = (string)driveQuery["Caption"];
                    // A null Compressed value is read as false instead of failing the cast.
                    driveDetail.Compressed = (bool)(driveQuery["Compressed"] ?? false);
                    driveDetail.Description = (string)driveQuery["Description"];
                    driveDetail.DeviceID = (string)driveQuery["DeviceID"];
                    uint driveType = (uint)driveQuery["DriveType"];
                    driveDetail.DriveType = (DriveType)driveType;
                    driveDetail.VolumeSerialNumber = (string)driveQuery["VolumeSerialNumber"];
                    driveDetail.FileSystem = (string)driveQuery["FileSystem"];
                    // A null FreeSpace or Size makes the unboxing throw, and the catch below then
                    // drops this disk.
                    driveDetail.FreeSpace = (ulong)driveQuery["FreeSpace"];
                    driveDetail.Size = (ulong)driveQuery["Size"];
                    result.DiskInfo.Add(driveDetail);
                }
                catch (System.Exception) { }

            }
            
            result.Success = true;

            return result;
        }

        public static List<DriveInfo> CheckForRemovableDrives()
        {
            
            // This uses the System.IO DriveType, not the enum declared above, and keeps only
            // drives reported as Removable.
            List<DriveInfo> result = DriveInfo.GetDrives().Where(drive => drive.DriveType == System.IO.DriveType.Removable).ToList();

            return result;
        }



    }
}
