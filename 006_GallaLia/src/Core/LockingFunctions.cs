using GallaLia.Structures;
using System;
using System.Collections.Generic;
using System.Net;

namespace GallaLia.Core
{
    public static class LockingFunctions
    {
        #region Methods
        /// <summary>
        /// Locks the cores for use
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be locked</param>
        /// <returns>Returns true the cores are successfully locked</returns>
        public static bool LockCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            // Every public method here differs only in the endpoint name, which is also the route.
            return RunGenericLockingWebRequest(networkInfo, ids, "LockCoresByID");
        }

        /// <summary>
        /// Unlocks the cores for use
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be unlocked</param>
        /// <returns>Returns true the cores are successfully unlocked</returns>
        public static bool UnlockCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericLockingWebRequest(networkInfo, ids, "UnlockCoresByID");
        }

        /// <summary>
        /// Locks the pupils for cores based on the provided ids
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be pupil locked</param>
        /// <returns>Returns true the pupils are successfully locked</returns>
        public static bool LockPupilsForCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericLockingWebRequest(networkInfo, ids, "LockPupilsForCoresByID");
        }

        /// <summary>
        /// Unlocks the pupils for cores based on the provided ids
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be pupil unlocked</param>
        /// <returns>Returns true the pupils are successfully unlocked</returns>
        public static bool UnlockPupilsForCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericLockingWebRequest(networkInfo, ids, "UnlockPupilsForCoresByID");
        }

        /// <summary>
        /// Locks the personnel for cores based on the provided ids
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be personnel locked</param>
        /// <returns>Returns true the personnel are successfully locked</returns>
        public static bool LockPersonnelForCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericLockingWebRequest(networkInfo, ids, "LockPersonnelForCoresByID");
        }

        /// <summary>
        /// Unlocks the personnel for cores based on the provided ids
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">Multiple core ids that need to be personnel unlocked</param>
        /// <returns>Returns true the personnel are successfully unlocked</returns>
        public static bool UnlockPersonnelForCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericLockingWebRequest(networkInfo, ids, "UnlockPersonnelForCoresByID");
        }

        /// <summary>
        /// Enables single use pupil sign-in
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">The core ids to use</param>
        /// <returns>Returns true if enabled successfully</returns>
        public static bool EnablePupilsForSingleUseForCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericLockingWebRequest(networkInfo, ids, "EnablePupilsForSingleUseForCoresByID");
        }

        /// <summary>
        /// Disable single use pupil sign-in based on the specified core ids
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="ids">The core ids to use</param>
        /// <returns>Returns true if disabled successfully</returns>
        public static bool DisablePupilsForSingleUseForCoresByID(NetworkInfo networkInfo, IEnumerable<Guid> ids)
        {
            return RunGenericLockingWebRequest(networkInfo, ids, "DisablePupilsForSingleUseForCoresByID");
        }
        #endregion

        #region Private Functions
        /// <summary>
        /// All locking operations are PATCH requests carrying the id collection as the body; an
        /// empty collection is still sent.
        /// </summary>
        private static bool RunGenericLockingWebRequest(NetworkInfo networkInfo, IEnumerable<Guid> ids, string endpoint)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PATCH", endpoint, true);
            Helpers.WriteToWebRequest(httpWebRequest, ids);
            // Success means exactly HttpStatusCode.OK; any other status returns false instead of
            // throwing from here.
            return Helpers.RunWebRequest(httpWebRequest) == HttpStatusCode.OK;
        }
        #endregion
    }
}
