/*
 * Manages checkpoint devices through routes under "checkpoint/devices" rather than the central
 * route. Each method builds one request with Helpers.CreateWebRequest, writes a body where needed,
 * and reads the result synchronously. Associate, delete and save return string-to-string
 * dictionaries. The device list comes back as an enumerable of Device.
 */
using System;
using System.Collections.Generic;
using SelvoNia.Checkpoint;

namespace GallaLia.Checkpoint
{
    public static class DeviceFunctions
    {
        public static Dictionary<string, string> AssociateDevice(NetworkInfo networkInfo, string pinNumber, string deviceName)
        {
            // The PIN is appended directly to the path and the device name is sent as the body.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "checkpoint/devices/associate/" + pinNumber);
            // The request returned by WriteToWebRequest is not kept; the same request object is
            // the one passed to GetResult.
            Helpers.WriteToWebRequest(request, deviceName);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        public static IEnumerable<Device> GetCheckpointDevices(NetworkInfo networkInfo)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "checkpoint/devices");
            return Helpers.GetResult<IEnumerable<Device>>(request);
        }

        public static Dictionary<string, string> DeleteCheckpointDevice(NetworkInfo networkInfo, Guid deviceId)
        {
            // Only the Guid in the path identifies which device to delete; no body is sent.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", $"checkpoint/devices/{deviceId}");
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> SaveCheckpointDevice(NetworkInfo networkInfo, Device device)
        {
            // The whole Device is sent as the PUT body.
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "checkpoint/devices");
            Helpers.WriteToWebRequest(request, device);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }
    }
}
