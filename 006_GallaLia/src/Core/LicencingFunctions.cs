using GallaLia.Structures;
using System;
using System.Collections.Generic;
using System.Net;

namespace GallaLia.Core
{
    public static class LicencingFunctions
    {
        #region Methods
        /// <summary>
        /// Enables RFID based on the Specified Core IDs
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be updated</param>
        /// <returns>Returns true the cores are successfully updated</returns>
        public static bool EnableRFIDInUseCoresByIDAsync(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            // Despite the Async suffix this call blocks; the name is also the endpoint path.
            return RunGenericPatchWebRequest(networkInfo, ids, "EnableRFIDInUseCoresByIDAsync");
        }

        /// <summary>
        /// Disables RFID based on the Specified Core IDs
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be updated</param>
        /// <returns>Returns true the cores are successfully updated</returns>
        public static bool DisableRFIDInUseCoresByIDAsync(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericPatchWebRequest(networkInfo, ids, "DisableRFIDInUseCoresByIDAsync");
        }

        /// <summary>
        /// Enables Barcode based on the Specified Core IDs
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be updated</param>
        /// <returns>Returns true the cores are successfully updated</returns>
        public static bool EnableBarcodeInUseCoresByIDAsync(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericPatchWebRequest(networkInfo, ids, "EnableBarcodeInUseCoresByIDAsync");
        }

        /// <summary>
        /// Disable Barcode based on the Specified Core IDs
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be updated</param>
        /// <returns>Returns true the cores are successfully updated</returns>
        public static bool DisableBarcodeInUseCoresByIDAsync(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericPatchWebRequest(networkInfo, ids, "DisableBarcodeInUseCoresByIDAsync");
        }
        #endregion

        #region Private Functions
        /// <summary>
        /// The endpoint name is used as the whole relative path, so the public method names must
        /// match the server routes.
        /// </summary>
        private static bool RunGenericPatchWebRequest(NetworkInfo networkInfo, IEnumerable<Guid> ids, string endpoint)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PATCH", endpoint, true);
            Helpers.WriteToWebRequest(httpWebRequest, ids);
            // Only an exact 200 counts as success; any other status, including other 2xx codes,
            // returns false.
            return Helpers.RunWebRequest(httpWebRequest) == HttpStatusCode.OK;
        }
        #endregion
    }
}
