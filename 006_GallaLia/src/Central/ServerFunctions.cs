/*
 * Wraps each central-server endpoint in a static method that builds a relative URL, creates the
 * request, writes a serialized body for PUT, POST, PATCH and body-carrying DELETE calls, and reads
 * back a typed result. No state is shared between calls; the target comes from the NetworkInfo
 * argument each time. SyncDBSEvents, CollectDBSEvents and SyncDBSRecords also have blocking forms
 * built on WriteToWebRequest and GetResult. Dates in paths use the same invariant "yyyy-MM-dd
 * HH:mm:ss" formatting followed by HtmlEncode.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Net;
using System.Threading.Tasks;
using SelvoNia.Structures;
using System.Net.Security;
using System.Security.Cryptography.X509Certificates;

namespace GallaLia.Central
{
    /// <summary>
    /// Calls a satellite makes to the central server under "NorleTraCentral/". Every authenticated
    /// request passes false as the final argument to Helpers.CreateWebRequest.
    /// </summary>
    public sealed class ServerFunctions
    {
        private const bool _acceptAllCerts = false;

        /// <summary>
        /// The only call in this class built with CreateWebRequestNoAuth. Every other method goes
        /// through CreateWebRequest.
        /// </summary>
        public static async Task<bool> StatusAsync(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequestNoAuth(networkInfo, "GET", $"NorleTraCentral/Status", false);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        public static async Task<DateTime> LicenceExpirationAsync(NetworkInfo networkInfo)
        {
            // Calls CreateWebRequest without the final argument that the other authenticated calls
            // in this class pass as false.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/LicenceExpiration");
            return await Helpers.GetResultAsync<DateTime>(httpWebRequest);
        }

        /// <summary>
        /// Blocking twin of SyncDBSEventsAsync. The body is written with WriteToWebRequest and the
        /// bool is read with GetResult on the same thread.
        /// </summary>
        public static bool SyncDBSEvents(NetworkInfo networkInfo, IEnumerable<DBSEvent> events)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "NorleTraCentral/SyncDBSEvents", false);
            request = Helpers.WriteToWebRequest(request, events);
            return Helpers.GetResult<bool>(request);
        }

        public static async Task<bool> SyncDBSEventsAsync(NetworkInfo networkInfo, IEnumerable<DBSEvent> events)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/SyncDBSEvents", false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, events);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        public static List<DBSEvent> CollectDBSEvents(NetworkInfo networkInfo, DateTime lastSyncDate, Guid satelliteToExclude)
        {
            // Invariant formatting keeps the date text independent of the current culture.
            // HtmlEncode leaves its digits, dashes, space and colons unchanged.
            var currentSyncDateClean = WebUtility.HtmlEncode(lastSyncDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            // Path order is date first, then the satellite to exclude. The Guid prints in its
            // default hyphenated form.
            var url = $"NorleTraCentral/CollectDBSEvents/{currentSyncDateClean}/{satelliteToExclude.ToString()}";
            var request = Helpers.CreateWebRequest(networkInfo, "GET", url, false);
            return Helpers.GetResult<List<DBSEvent>>(request);
        }

        /// <summary>
        /// Async twin of CollectDBSEvents with the same URL, so the two must change together.
        /// </summary>
        public static async Task<List<DBSEvent>> CollectDBSEventsAsync(NetworkInfo networkInfo, DateTime lastSyncDate, Guid satelliteToExclude)
        {
            var currentSyncDateClean = WebUtility.HtmlEncode(lastSyncDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            var url = $"NorleTraCentral/CollectDBSEvents/{currentSyncDateClean}/{satelliteToExclude.ToString()}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, false);
            var result = await Helpers.GetResultAsync<List<DBSEvent>>(httpWebRequest);
            return result;
        }

        /// <summary>
        /// Only the satellite id goes in the path. The id-to-activity-date pairs travel as the PUT
        /// body, serialized by WriteToWebRequestAsync.
        /// </summary>
        public static async Task<IEnumerable<DBSEvent>> CollectSignInEventsAsync(NetworkInfo networkInfo, Guid satelliteId, IEnumerable<KeyValuePair<string, DateTime>> dbsIdActivityDate)
        {
            var url = $"NorleTraCentral/CollectSignInEvents/{satelliteId.ToString()}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", url, false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, dbsIdActivityDate);
            return await Helpers.GetResultAsync<IEnumerable<DBSEvent>>(httpWebRequest);
        }

        /// <summary>
        /// Blocking twin of SyncDBSRecordsAsync on the same route and body.
        /// </summary>
        public static bool SyncDBSRecords(NetworkInfo networkInfo, IEnumerable<DBSExtendedRecord> ExtendedRecords)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "NorleTraCentral/SyncDBSRecords", false);
            request = Helpers.WriteToWebRequest(request, ExtendedRecords);
            return Helpers.GetResult<bool>(request);
        }

        /// <summary>
        /// Sends all records in one PUT body and returns the endpoint's bool.
        /// </summary>
        public static async Task<bool> SyncDBSRecordsAsync(NetworkInfo networkInfo, IEnumerable<DBSExtendedRecord> ExtendedRecords)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/SyncDBSRecords", false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, ExtendedRecords);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        public static async Task<List<DBSExtendedRecord>> CollectDBSRecordsAsync(NetworkInfo networkInfo, DateTime lastSyncDate, Guid satelliteToExclude)
        {
            // Formats the date the same way as CollectDBSEvents; the path again has the date
            // before the excluded satellite id.
            var currentSyncDateClean = WebUtility.HtmlEncode(lastSyncDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            var url = $"NorleTraCentral/CollectDBSRecords/{currentSyncDateClean}/{satelliteToExclude.ToString()}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, false);
            return await Helpers.GetResultAsync<List<DBSExtendedRecord>>(httpWebRequest);
        }

        /// <summary>
        /// Asks for DBSRecord rather than DBSExtendedRecord and takes no filter arguments.
        /// </summary>
        public static async Task<List<DBSRecord>> GetCentralReducedDBSRecords(NetworkInfo networkInfo)
        {
            var url = "NorleTraCentral/GetCentralReducedDBSRecords";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, false);
            return await Helpers.GetResultAsync<List<DBSRecord>>(httpWebRequest);
        }

        public static async Task<List<DBSExtendedRecord>> CollectDbsRecordsForIdsAsync(NetworkInfo networkInfo, Guid satelliteIdToExclude, DateTime lastSyncDate, IEnumerable<Guid> recordIds)
        {
            // The segment order here is the reverse of CollectDBSRecordsAsync: satellite id first,
            // then the encoded date. The Guid is printed by interpolation in its default
            // hyphenated form.
            var url = $"NorleTraCentral/CollectDbsRecordsForIds/{satelliteIdToExclude}/{WebUtility.HtmlEncode(lastSyncDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))}";
            // POST, because the ids to fetch go in the request body rather than the path.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", url, false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, recordIds);
            return await Helpers.GetResultAsync<List<DBSExtendedRecord>>(httpWebRequest);
        }

        public static async Task<List<Guid>> CollectDBSRecordIdsAsync(NetworkInfo networkInfo, Guid satelliteId)
        {
            // The route is spelled "CollectDBSRecordIDs", with capital IDs, and that spelling is
            // sent unchanged.
            var url = $"NorleTraCentral/CollectDBSRecordIDs/{satelliteId.ToString()}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, false);
            return await Helpers.GetResultAsync<List<Guid>>(httpWebRequest);
        }

        public static async Task<int> SyncDisabledRecordIdsAsync(NetworkInfo networkInfo, Guid satelliteId, IEnumerable<Guid> dbsIds)
        {
            // The satellite id is joined onto the route by concatenation. The resulting path has
            // the same shape as the interpolated routes elsewhere in this class.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/SyncDisabledRecordIDs/" + satelliteId.ToString(), false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, dbsIds);
            // The endpoint answers with an int, unlike the bool results of the other sync calls.
            return await Helpers.GetResultAsync<int>(httpWebRequest);
        }

        /// <summary>
        /// Posts the satellite's ids and returns the Guid list the endpoint sends back.
        /// </summary>
        public static async Task<List<Guid>> CollectRecordsToDisableLocallyAsync(NetworkInfo networkInfo, Guid satelliteId, IEnumerable<Guid> dbsIds)
        {
            var url = $"NorleTraCentral/CollectRecordsToDisableLocally/{satelliteId}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", url, false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, dbsIds);
            return await Helpers.GetResultAsync<List<Guid>>(httpWebRequest);
        }

        public static async Task<bool> SyncScancodesAsync(NetworkInfo networkInfo, IEnumerable<ScanInfo> scancards)
        {
            // The method name says Scancodes, but the route is "SyncScaninfo".
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/SyncScaninfo", false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, scancards);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// No filters: the endpoint decides which scan info is returned.
        /// </summary>
        public static async Task<List<ScanInfo>> CollectAllScaninfoAsync(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/CollectAllScaninfo", false);
            return await Helpers.GetResultAsync<List<ScanInfo>>(httpWebRequest);
        }

        public static async Task<bool> DeleteScaninfoAsync(NetworkInfo networkInfo, Guid satelliteId, IEnumerable<string> scaninfoIds)
        {
            var url = $"NorleTraCentral/DeleteScaninfo/{satelliteId.ToString()}";
            // A DELETE that still carries a body: the scan info ids are written into it on the
            // next line.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", url, false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, scaninfoIds);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Sends a single SatelliteInfo as the PUT body.
        /// </summary>
        public static async Task<bool> SyncSatelliteInfoAsync(NetworkInfo networkInfo, SatelliteInfo satelliteInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/SyncSatelliteInfo", false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, satelliteInfo);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        public static async Task<List<SatelliteInfo>> CollectSatelliteInfoAsync(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/CollectSatelliteInfo", false);
            return await Helpers.GetResultAsync<List<SatelliteInfo>>(httpWebRequest);
        }

        /// <summary>
        /// A bool read with no request body or path arguments.
        /// </summary>
        public static async Task<bool> GetAllowCentralDuplications(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/GetAllowCentralDuplications", false);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// PUTs every message in one body and returns the endpoint's bool.
        /// </summary>
        public static async Task<bool> CreateMessage(NetworkInfo networkInfo, IEnumerable<NorleTraCentralMessage> centralMessages)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/CreateMessage", false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, centralMessages);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        public static async Task<List<NorleTraCentralMessage>> GetCentralMessages(NetworkInfo networkInfo)
        {
            var url = $"NorleTraCentral/GetCentralMessages";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, false);
            return await Helpers.GetResultAsync<List<NorleTraCentralMessage>>(httpWebRequest);
        }

        public static async Task<bool> MarkMessageProcessed(NetworkInfo networkInfo, IEnumerable<Guid> centralMessages)
        {
            // PATCH whose body is the list of message Guids to mark.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PATCH", $"NorleTraCentral/MarkMessageProcessed", false);
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, centralMessages);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }
    }
}
