using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace GallaLia.People
{
    /// <summary>
    /// Sets per-user flags on a personnel record by id.
    /// </summary>
    public static class PersonnelUserFunctions
    {
        /// <summary>
        /// Toggles the auto picture value of a Personnel User
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dbsID"></param>
        /// <param name="autoPictureStateValue"></param>
        public async static Task<Dictionary<string, string>> ToggleAutoPictureValue(NetworkInfo networkInfo, Guid dbsID, bool autoPictureStateValue)
        {
            // Guid and bool are concatenated into the path; the bool renders as "True" or "False".
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "Personnel/AutoPicture/" + dbsID + "/" + autoPictureStateValue, true);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }

        /// <summary>
        /// Toggles the auto code value of a Personnel User
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dbsID"></param>
        /// <param name="autoCodeStateValue"></param>
        public async static Task<Dictionary<string, string>> ToggleAutoCodeValue(NetworkInfo networkInfo, Guid dbsID, bool autoCodeStateValue)
        {
            // Same pattern as the auto picture call, under the AutoCode path.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "Personnel/AutoCode/" + dbsID + "/" + autoCodeStateValue, true);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }

        /// <summary>
        /// Toggles the enable value of a Personnel User
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dbsID"></param>
        /// <param name="enableStateValue"></param>
        public async static Task<Dictionary<string, string>> TogglePersonnelRecordEnabledValue(NetworkInfo networkInfo, Guid dbsID, bool enableStateValue)
        {
            // The path segment is Active, not Enabled.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "Personnel/Active/" + dbsID + "/" + enableStateValue, true);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }
    }
}
