/*
 * Asks the service to update licences with a GET to Licence/AutoUpdate, then awaits and returns
 * the string dictionary produced by Helpers.RunWebRequestAsync.
 */
using System.Collections.Generic;
using System.Net;
using System.Threading.Tasks;

namespace GallaLia.SystemServices
{
    public class LicencingFunctions
    {
        public static async Task<Dictionary<string, string>> UpdateLicences(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "Licence/AutoUpdate", true);

            Dictionary<string, string> responseDictionary = await Helpers.RunWebRequestAsync<Dictionary<string, string>>(request);

            return responseDictionary;
        }
    }
}
