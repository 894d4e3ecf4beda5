/*
 * Wraps three Personnel/Prebook calls: listing the bookings for a link id within a date range,
 * deleting one booking by Guid, and adding one from a PersonnelBookings body. Each method builds
 * its request through Helpers.CreateWebRequest from the given NetworkInfo and returns what
 * Helpers.GetResult gives for the stated type.
 */
using SelvoNia;
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Net;

namespace GallaLia.Personnel
{
    public class PersonnelBookingsFunctions
    {
        /// <summary>
        /// Both dates go into the path only to the whole second, so 09:30:15.750 is sent as
        /// 09:30:15.
        /// </summary>
        public static List<PersonnelBookings> GetPersonnelPrebooks(NetworkInfo networkInfo, string linkId, DateTime dateFrom, DateTime dateTo)
        {
            // The invariant culture is passed, so ':' in the format stays a colon.
            // Each date is 19 characters with a space, and HtmlEncode leaves it
            // unchanged.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "Personnel/Prebook/" + linkId + "/" + WebUtility.HtmlEncode(dateFrom.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)) + "/"+ WebUtility.HtmlEncode(dateTo.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)), true);
            return Helpers.GetResult<List<PersonnelBookings>>(request);
        }

        public static Dictionary<string, string> DeletePersonnelPrebook(NetworkInfo networkInfo, Guid id)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "DELETE", $"Personnel/Prebook/{id}", true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddPersonnelPrebook(NetworkInfo networkInfo, PersonnelBookings personnelBookings)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "POST", "Personnel/Prebook", true);
            // The booking must be written into the body before GetResult runs, and the returned
            // request is the one used from here on.
            request = Helpers.WriteToWebRequest(request, personnelBookings);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }
    }
}
