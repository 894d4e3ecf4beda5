/*
 * Asks the service whether a prebooked visitor, identified by its Guid, has signed in before, by
 * sending a GET and awaiting the bool it answers with.
 */
using System;
using System.Threading.Tasks;

namespace GallaLia.People
{
    public class PrebookVisitorFunctions
    {
        public static async Task<bool> HasPreviousSignIns(NetworkInfo networkInfo, Guid prebookId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"PrebookedVisitor/{prebookId}/HasPreviousSignIns", true);

            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }
    }
}
