/*
 * Fetches two values from the service: the external address as a string, and the datastore
 * addresses as a map from string keys to lists of strings. Each has a blocking and an awaitable
 * method that send a GET to the same path.
 */
using System.Collections.Generic;
using System.Net;
using System.Threading.Tasks;

namespace GallaLia.SystemServices
{
    public class NetworkFunctions
    {
        /// <summary>
        /// Blocking counterpart of GetExternalAddressAsync; both must build the same path to stay
        /// in step.
        /// </summary>
        public static string GetExternalAddress(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetExternalAddress", true);
            return Helpers.RunWebRequest<string>(request);

        }

        public static async Task<string> GetExternalAddressAsync(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetExternalAddress", true);
            return await Helpers.RunWebRequestAsync<string>(request);

        }

        /// <summary>
        /// Each key maps to a list, so one key can carry several addresses.
        /// </summary>
        public static Dictionary<string, List<string>> GetDatastoreAddress(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "DatastoreAddress", true);
            return Helpers.RunWebRequest<Dictionary<string, List<string>>>(request);

        }

        public static async Task<Dictionary<string, List<string>>> GetDatastoreAddressAsync(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "DatastoreAddress", true);
            return await Helpers.RunWebRequestAsync<Dictionary<string, List<string>>>(request);

        }

    }
}
