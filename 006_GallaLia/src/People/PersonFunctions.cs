using System.Collections.Generic;

namespace GallaLia.People
{
    /// <summary>
    /// Looks up a person by e-mail address.
    /// </summary>
    public static class PersonFunctions
    {
        /// <summary>
        /// Gets person details from an email address
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="emailAddress"></param>
        /// <returns>A Dictionary containing the details</returns>
		public static Dictionary<string, string> CollectPersonDetailsFromEmailAddress(NetworkInfo networkInfo, string emailAddress)
        {
            // POST keeps the address in the body rather than the path.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "Person/FromEmailAddress", true);
            request = Helpers.WriteToWebRequest(request, emailAddress);

            // Returns whatever pairs the service sends for the address.
            var results = Helpers.RunWebRequest<Dictionary<string, string>>(request);

            return results;
        }
    }
}
