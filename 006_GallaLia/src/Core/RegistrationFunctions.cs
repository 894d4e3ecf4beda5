using System.Collections.Generic;
using System.Threading.Tasks;
using GallaLia.Structures;
using SelvoNia;

namespace GallaLia.Core
{
    public static class RegistrationFunctions
    {
        /// <summary>
        /// Configures permission set for the remote core
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <returns>True if the remote core did not have a user and the permission set was correctly configured</returns>
        public static async Task<bool> ConfigureCorePermissionSetAsync(NetworkInfo networkInfo)
        {
            // Unlike most calls, this uses the three-argument overload of CreateWebRequest without
            // the trailing true.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ConfigureCorePermissionSet");

            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Configures permission set for the remote core
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <returns>True if the remote core did not have a user and the permission set was correctly configured</returns>
        public static bool ConfigureCorePermissionSet(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ConfigureCorePermissionSet");

            return Helpers.GetResult<bool>(httpWebRequest);
        }

        /// <summary>
        /// Determines if the caller IP is the master machine
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ipAddresses">List of ipAddresses to be checked</param>
        /// <returns>returns true if master machine else false</returns>
        public static async Task<bool> IsMasterMachineAsync(NetworkInfo networkInfo, List<string> ipAddresses)
        {
            // The address list goes in the POST body; the result is the server's bool verdict.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", "IsMasterMachine");
            httpWebRequest = Helpers.WriteToWebRequest(httpWebRequest, ipAddresses);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Determines if the caller IP is the master machine
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ipAddresses">List of ipAddresses to be checked</param> 
        /// <returns>returns true if master machine else false</returns>
        public static bool IsMasterMachine(NetworkInfo networkInfo, List<string> ipAddresses)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", "IsMasterMachine");
            httpWebRequest = Helpers.WriteToWebRequest(httpWebRequest, ipAddresses);
            return Helpers.GetResult<bool>(httpWebRequest);
        }

        /// <summary>
        /// Returns the core with the given hardware id
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="hardwareID">core hardware id</param>
        /// <param name="name">core name</param>
        /// <param name="locationName">location name</param>
        /// <returns>The retreived deatils of registered core</returns>
        public static RegisteredCore Register(NetworkInfo networkInfo, string hardwareID, string name, string locationName)
        {
            // Hardware id, name and location are placed as raw path segments, so a name containing
            // '/' would shift the segments.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", string.Format("RegisterCore/{0}/{1}/{2}", hardwareID, name, locationName), true);
            return Helpers.GetResult<RegisteredCore>(httpWebRequest);
        }

        /// <summary>
        /// Returns the core with the given ID
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="id">core id</param>
        /// <returns>Retreived core with the id</returns>
        public static RegisteredCore GetRegisteredCoreByID(NetworkInfo networkInfo, System.Guid id)
        {
            var webReq = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetRegisteredCoreByID/{0}", id), true);
            return Helpers.GetResult<RegisteredCore>(webReq);
        }

        /// <summary>
        /// Gets all cores from database.
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <returns>Returns a list of all cores.</returns>
        public static IList<RegisteredCore> GetAllRegisteredCores(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetAllRegisteredCores", true);
            // Deserialized as List so it satisfies the IList return type.
            return Helpers.GetResult<List<RegisteredCore>>(httpWebRequest);
        }
    }
}
