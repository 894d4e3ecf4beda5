/*
 * Asks the server whether an event is permanent. The async and blocking methods send the same GET
 * request and differ only in how the boolean reply is read.
 */
using System;
using System.Threading.Tasks;
using GallaLia.Structures;

namespace GallaLia.Events
{
    public static class PermanentEventFunctions
    {
        public static async Task<bool> IsPermanentEventAsync(NetworkInfo networkInfo, Guid eventId)
        {
            // The Guid is appended by concatenation, giving events/IsPermanentEvent/{guid}.
            var webRequest =
                Helpers.CreateWebRequest(networkInfo, "GET", "events/IsPermanentEvent/" + eventId, true);

            return await Helpers.GetResultAsync<bool>(webRequest);
        }

        public static bool IsPermanentEvent(NetworkInfo networkInfo, Guid eventId)
        {
            var webRequest =
                Helpers.CreateWebRequest(networkInfo, "GET", "events/IsPermanentEvent/" + eventId, true);

            return Helpers.GetResult<bool>(webRequest);
        }
    }
}
