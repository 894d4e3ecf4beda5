using System.Collections.Generic;
using System.Net;

namespace GallaLia.Visitors
{
    /// <summary>
    /// Thin wrappers that send visitor health-pass requests to the service and return its reply as
    /// string pairs.
    /// </summary>
    public static class VisitorFunctions
    {
        /// <summary>
        /// Validates an NHS Covid Pass .
        /// </summary>
        /// <param name="networkInfo"/> required.
        /// <param name="covidPass"/> required.
        /// <returns></returns>
        public static Dictionary<string, string> ValidateNhsCovidPass(NetworkInfo networkInfo, string covidPass)
        {
            // POST because the pass goes in the request body, not the path.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "POST", "Visitors/ValidateNhsCovidPass", true);

            // The body must be written before the request is run.
            Helpers.WriteToWebRequest(request, covidPass);

            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Sends the notification for a prebook notifying of the reason why the visitor's photo failed the covid pass validation.
        /// </summary>
        /// <param name="networkInfo"/> required.
        /// <param name="id"/> required Id of prebook.
        /// <returns></returns>
        public static Dictionary<string, string> SendPrebookCovidApprovalNotification(NetworkInfo networkInfo, string id)
        {
            // The prebook id is appended to the path as given, so it must be non-empty and fit in
            // a URL segment.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "POST", "Visitors/SendPrebookCovidApprovalNotification/" + id, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }
    }
}
