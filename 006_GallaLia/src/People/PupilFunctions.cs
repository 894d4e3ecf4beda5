using SelvoNia.Pupils;
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Net;

namespace GallaLia.People
{
    /// <summary>
    /// Lesson mark and timetable calls. All date paths use invariant culture with milliseconds, for
    /// example 23 characters with a space in the middle.
    /// </summary>
    public class PupilFunctions
    {
        /// <summary>
        /// Gets the status and lesson detail of selected lessons of pupils
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dateFrom">The start date/time.</param>
        /// <param name="dateTo">The end date/time.</param>
        /// <returns>Status and lesson detail of selected lessons of pupils</returns>
        public static Dictionary<string, string> GetLessonMarks(NetworkInfo networkInfo, DateTime dateFrom, DateTime dateTo)
        {
            // Invariant culture keeps ':' and '.' fixed whatever the machine's locale; HtmlEncode
            // leaves these characters unchanged.
            string convertedDateFrom = WebUtility.HtmlEncode(dateFrom.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string convertedDateTo = WebUtility.HtmlEncode(dateTo.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            var request = Helpers.CreateWebRequest(networkInfo, "GET", "Pupils/LessonMark/" + convertedDateFrom + "/" + convertedDateTo, true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets the status and lesson detail of selected lessons of pupils
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dateFrom">The start date/time.</param>
        /// <param name="dateTo">The end date/time.</param>
        /// <param name="status">Filter the results based on the status eg CheckedIn, CheckedOut, NoShow</param>
        /// <returns>Status and lesson detail of selected lessons of pupils</returns>
        public static Dictionary<string, string> GetLessonMarks(NetworkInfo networkInfo, DateTime dateFrom, DateTime dateTo, string status)
        {
            string convertedDateFrom = WebUtility.HtmlEncode(dateFrom.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string convertedDateTo = WebUtility.HtmlEncode(dateTo.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            // The status is appended to the query as given, without escaping.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "Pupils/LessonMark/" + convertedDateFrom + "/" + convertedDateTo + "?status=" + status, true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets the status and lesson detail of selected lessons of a specific pupil
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dateFrom">The start date/time.</param>
        /// <param name="dateTo">The end date/time.</param>
        /// <param name="pupilId">Filter the results by pupilId</param>
        /// <returns>Status and lesson detail of selected lessons of pupils</returns>
        public static Dictionary<string, string> GetLessonMarks(NetworkInfo networkInfo, DateTime dateFrom, DateTime dateTo, Guid pupilId)
        {
            string convertedDateFrom = WebUtility.HtmlEncode(dateFrom.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string convertedDateTo = WebUtility.HtmlEncode(dateTo.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            // The pupilId filter goes in the query string, not the path.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", $"Pupils/LessonMark/{convertedDateFrom}/{convertedDateTo}?pupilId={pupilId}", true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets the status and lesson detail of selected lessons of a specific pupil
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dateFrom">The start date/time.</param>
        /// <param name="dateTo">The end date/time.</param>
        /// <param name="pupilId">Filter the results by pupilId</param>
        /// <param name="status">Filter the results based on the status eg checkedin, checkedout, noshow</param>
        /// <returns>Status and lesson detail of selected lessons of a specific pupil</returns>
        public static Dictionary<string, string> GetLessonMarks(NetworkInfo networkInfo, DateTime dateFrom, DateTime dateTo, Guid pupilId, string status)
        {
            string convertedDateFrom = WebUtility.HtmlEncode(dateFrom.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string convertedDateTo = WebUtility.HtmlEncode(dateTo.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            // Both filters go in the query, joined by '&'.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", $"Pupils/LessonMark/{convertedDateFrom}/{convertedDateTo}?pupilId={pupilId}&status={status}", true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Add or update a pupil's mark for a lesson
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="lessonMark">Contains the details of the mark</param>
        /// <returns>Status if the operation succeded</returns>
        public static Dictionary<string, string> SaveLessonMark(NetworkInfo networkInfo, LessonMark lessonMark)
        {
            // PUT both adds and updates, per the summary.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "PUT", "Pupils/LessonMark", true);
            Helpers.WriteToWebRequest(request, lessonMark);
            
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Removes a pupil lesson mark record
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="lessonMarkId">The identifier of the pupil lesson mark to be deleted</param>
        /// <returns>If request was successful</returns>
        public static Dictionary<string, string> DeleteLessonMark(NetworkInfo networkInfo, Guid lessonMarkId)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "DELETE", $"Pupils/LessonMark/{lessonMarkId}", true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }


        /// <summary>
        /// Updates Timetable
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="timetables"></param>
        public static Dictionary<string, string> SaveLessonTimetable(NetworkInfo networkInfo, List<Timetable> timetables)
        {
            // All timetables are sent in one POST body.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "Pupils/Timetables", true);
            Helpers.WriteToWebRequest(request, timetables);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets Timetables
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dateFrom"></param>
        /// <param name="dateTo"></param>
        /// <param name="pupilId"></param>
        public static IEnumerable<Timetable> GetLessonTimetables(NetworkInfo networkInfo, DateTime dateFrom, DateTime dateTo, Guid pupilId)
        {
            string convertedDateFrom = WebUtility.HtmlEncode(dateFrom.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string convertedDateTo = WebUtility.HtmlEncode(dateTo.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            // Here pupilId is a path segment, unlike the lesson mark query filter.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", $"Pupils/Timetables/{convertedDateFrom}/{convertedDateTo}/{pupilId}", true);
            return Helpers.GetResult<IEnumerable<Timetable>>(request);
        }
    }
}
