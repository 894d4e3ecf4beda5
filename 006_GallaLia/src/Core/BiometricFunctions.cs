using GallaLia.Structures;

namespace GallaLia.Core
{
    /// <summary>
    /// Simple methods to get information / do things with biometrics for a core
    /// </summary>
    public static class BiometricFunctions
    {
        /// <summary>
        /// Attempts to register the given core hardware id with norletra - makes it part of the licencing system and logs it in the core table
        /// </summary>
        /// <param name="networkInfo">Where norletra currently is (this will be the masterip for using the admin client)</param>
        /// <param name="hardwareID">Cores hardware id (can be lan mac or wlan mac address)</param>
        /// <returns>bool of whether or not the core registered successfully</returns>
        public static bool CoreRegistration(NetworkInfo networkInfo, string hardwareID)
        {
            // The hardware id is placed into the path unescaped; MAC addresses containing ':' or
            // '-' pass through as written.
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "Biometric/Core/Register/" + hardwareID, true);

            // The server's reply is deserialized as a bool, which is the registration outcome.
            return Helpers.GetResult<bool>(request);
        }
    }
}
