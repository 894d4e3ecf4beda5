using SelvoNia.Structures;
using System.Threading.Tasks;
using System.Collections.Generic;

namespace GallaLia.Users
{
    /// <summary>
    /// Fetches NorleTra user accounts, with an async and a blocking form hitting the same endpoint.
    /// </summary>
    public static class NorleTraUserFunctions
    {
        /// <summary>
        /// Gets a list of users in NorleTra
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="IncludeDisabled"></param>
        /// <returns></returns>
        public async static Task<List<NorleTraUser>> GetAllNorleTraUsersAsync(NetworkInfo networkInfo, bool IncludeDisabled)
        {
            // A bool renders as "True" or "False" in the path.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetAllNorleTraUsers/" + IncludeDisabled, true);

            return await Helpers.GetResultAsync<List<NorleTraUser>>(httpWebRequest);
        }

        /// <summary>
        /// Blocking counterpart of GetAllNorleTraUsersAsync; it must build the same path for both to
        /// stay in step.
        /// </summary>
        public static List<NorleTraUser> GetAllNorleTraUsers(NetworkInfo networkInfo, bool IncludeDisabled)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetAllNorleTraUsers/" + IncludeDisabled, true);

            return Helpers.GetResult<List<NorleTraUser>>(request);
        }
    }
}
