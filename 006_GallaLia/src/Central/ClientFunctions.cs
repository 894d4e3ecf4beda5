/*
 * Wraps each satellite-side endpoint in a static method that builds a relative URL, creates the
 * request with Helpers.CreateWebRequest, writes a serialized body when there is one, and reads
 * back a typed result. No state is kept between calls; every method gets its target from the
 * NetworkInfo passed in. Most methods are async over Helpers.GetResultAsync.
 * CollectLocalSatelliteInfo, GetCentralRejectedRecordData, GetCentralSatelliteMessages,
 * DeleteCentralSatelliteMessages and InsertCentralSatelliteMessage block the caller instead. Where
 * a body is sent, it is written before the response is read.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Net;
using System.Threading.Tasks;
using SelvoNia.Structures;
using GallaLia;



namespace GallaLia.Central
{
    /// <summary>
    /// Calls the central server makes to a satellite's local endpoints, all under the
    /// "NorleTraCentral/" route. The methods that take a NetworkInfo use Helpers.CreateWebRequest
    /// without a final flag. ServerFunctions passes false for that flag.
    /// </summary>
    public sealed class ClientFunctions

    {
        /// <summary>
        /// Both id and addToLocalDB go into the path. The bool prints as "True" or "False", for
        /// example "NorleTraCentral/GetDbsRecord/abc/True".
        /// </summary>
        public static async Task<DBSExtendedRecord> GetDbsRecordAsync(NetworkInfo networkInfo, string id, bool addToLocalDB)
        {
            var url = $"NorleTraCentral/GetDbsRecord/{id}/{addToLocalDB}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url);
            var result = await Helpers.GetResultAsync<DBSExtendedRecord>(httpWebRequest);
            return result;
        }

        /// <summary>
        /// Same request as GetDbsRecordAsync, but the task from GetResultAsync is returned without
        /// awaiting it. Anything CreateWebRequest throws is therefore thrown straight from this
        /// call rather than stored in the returned task.
        /// </summary>
        public static Task<DBSExtendedRecord> GetDbsRecord(NetworkInfo networkInfo, string id, bool addToLocalDB)
        {
            var url = $"NorleTraCentral/GetDbsRecord/{id}/{addToLocalDB}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url);
            var result = Helpers.GetResultAsync<DBSExtendedRecord>(httpWebRequest);
            return result;
        }

        public static async Task<List<DBSExtendedRecord>> CollectLocalDBSRecordsAsync(NetworkInfo networkInfo, bool includeStaff, bool includeNonStaff, DateTime lastSyncDate)
        {
            // The invariant culture keeps the 24-hour "yyyy-MM-dd HH:mm:ss" text identical on
            // every machine. HtmlEncode changes only characters such as < > & and quotes, so the
            // digits, dashes, single space and colons reach the path unchanged.
            var cleanDate = WebUtility.HtmlEncode(lastSyncDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            // Segment order is fixed: includeStaff, includeNonStaff, then the date. Each bool
            // prints as "True" or "False".
            var url = $"NorleTraCentral/CollectLocalDBSRecords/{includeStaff}/{includeNonStaff}/{cleanDate}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url);
            return await Helpers.GetResultAsync<List<DBSExtendedRecord>>(httpWebRequest);

        }

        /// <summary>
        /// Each filter defaults to null, so a caller can name only the filters it needs, for
        /// example isStaff: true.
        /// </summary>
        public static async Task<List<Guid>> CollectLocalDbsIdsAsync(NetworkInfo networkInfo, bool? enabled = null, bool? syncToAll = null,
                            bool? syncToCentral = null, bool? createdLocally = null, bool? isStaff = null)
        {
            // All five keys are added even when their value is null. How null entries show up in
            // the query string is up to Helpers.QueryBuilder.
            var args = new Dictionary<string, object>();
            args.Add("enabled", enabled);
            args.Add("syncToAll", syncToAll);
            args.Add("syncToCentral", syncToCentral);
            args.Add("createdLocally", createdLocally);
            args.Add("isStaff", isStaff);

            // The query text from QueryBuilder is appended straight onto the route with no
            // separator added here.
            var url = "NorleTraCentral/CollectLocalDbsIds" + Helpers.QueryBuilder(args);
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url);
            return await Helpers.GetResultAsync<List<Guid>>(httpWebRequest);

        }
        /// <summary>
        /// Sends the ids as the PUT body and returns the int the endpoint answers with.
        /// </summary>
        public static async Task<int> DisableLocalRecordsByIds(NetworkInfo networkInfo, IEnumerable<Guid> recordIds)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/DisableLocalRecordsByIds");
            // WriteToWebRequestAsync returns the request it wrote to, and the reassigned variable
            // is what GetResultAsync then reads. This keeps the body written before the response
            // is requested.
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, recordIds);
            return await Helpers.GetResultAsync<int>(httpWebRequest);
        }

        public static async Task<List<ScanInfo>> CollectLocalScaninfoAsync(
            NetworkInfo networkInfo,
            bool? recordEnabled = null,
            bool? recordSyncToCentral = null,
            bool? recordIsStaff = null,
            DateTime? scancodeCreatedFrom = null)
        {
            var args = new Dictionary<string, object>();
            args.Add("recordEnabled", recordEnabled);
            args.Add("recordSyncToCentral", recordSyncToCentral);
            args.Add("recordIsStaff", recordIsStaff);

            // Unlike the three bool filters, the date key is added only when a value is given. It
            // is added as already formatted and encoded text, in the same form as
            // CollectLocalDBSRecordsAsync uses.
            if (scancodeCreatedFrom != null)
                args.Add("scancodeCreatedFrom", WebUtility.HtmlEncode(scancodeCreatedFrom.Value.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)));

            var url = "NorleTraCentral/CollectLocalScaninfo" + Helpers.QueryBuilder(args);
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url);
            return await Helpers.GetResultAsync<List<ScanInfo>>(httpWebRequest);
        }


        public static async Task<SatelliteInfo> CollectLocalSatelliteInfoAsync(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/CollectLocalSatelliteInfo");
            return await Helpers.GetResultAsync<SatelliteInfo>(httpWebRequest);
        }

        /// <summary>
        /// Blocking twin of CollectLocalSatelliteInfoAsync: same route, read with
        /// Helpers.GetResult.
        /// </summary>
        public static SatelliteInfo CollectLocalSatelliteInfo(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/CollectLocalSatelliteInfo");
            return Helpers.GetResult<SatelliteInfo>(httpWebRequest);
        }

        public static async Task<List<SatelliteInfo>> GetAllSatelliteInfoAsync(NetworkInfo networkInfo)
        {
            // The route segment itself ends in "Async" and is sent exactly as written.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/GetAllSatelliteInfoAsync");
            return await Helpers.GetResultAsync<List<SatelliteInfo>>(httpWebRequest);
        }

        public static async Task<int> SyncLocalSatelliteInfoAsync(NetworkInfo networkInfo, IEnumerable<SatelliteInfo> satellites)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/SyncLocalSatelliteInfo");
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, satellites);
            return await Helpers.GetResultAsync<int>(httpWebRequest);
        }

        /// <summary>
        /// The request body is only the name string, with no wrapping object.
        /// </summary>
        public static async Task<bool> CreateLocalSatelliteInfoAsync(NetworkInfo networkInfo, string name)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", $"NorleTraCentral/CreateLocalSatelliteInfo");
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, name);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Sends the whole SatelliteInfo as a POST body and returns the endpoint's bool.
        /// </summary>
        public static async Task<bool> UpdateLocalSatelliteInfoAsync(NetworkInfo networkInfo, SatelliteInfo satellite)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", $"NorleTraCentral/UpdateLocalSatelliteInfo");
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, satellite);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Posts the full list of rejected records in one body.
        /// </summary>
        public static async Task<bool> InsertCentralRejectedRecords(NetworkInfo networkInfo, List<CentralRejectedRecord> rejectedRecords)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", $"NorleTraCentral/InsertCentralRejectedRecords");
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, rejectedRecords);
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        public static async Task<List<string>> GetCentralResolvedRecordIds(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/GetCentralResolvedRecordIds");
            return await Helpers.GetResultAsync<List<string>>(httpWebRequest);
        }

        public static async Task<List<string>> RemoveCentralResolvedRecords(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/RemoveCentralResolvedRecords");
            return await Helpers.GetResultAsync<List<string>>(httpWebRequest);
        }
        /// <summary>
        /// Blocks on Helpers.RunWebRequest rather than using GetResult or GetResultAsync.
        /// </summary>
        public static List<CentralRejectedRecord> GetCentralRejectedRecordData(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/GetCentralRejectedRecordData");
            return Helpers.RunWebRequest<List<CentralRejectedRecord>>(httpWebRequest);
        }


        /// <summary>
        /// The body is the list of ids to resolve. The endpoint's reply comes back as a raw string.
        /// </summary>
        public static async Task<string> ResolveCentralRejectedRecords(NetworkInfo networkInfo, List<string> resolvedCentralIds)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", $"NorleTraCentral/ResolveCentralRejectedRecords");
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, resolvedCentralIds);
            return await Helpers.GetResultAsync<string>(httpWebRequest);
        }

        /// <summary>
        /// Each IdCollection in the posted list travels in one body. The reply is returned as a
        /// string.
        /// </summary>
        public static async Task<string> DisableAndTransferCentralDuplicateRecord(NetworkInfo networkInfo, List<IdCollection> transferIds)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", $"NorleTraCentral/DisableAndTransferCentralDuplicateRecord");
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, transferIds);
            return await Helpers.GetResultAsync<string>(httpWebRequest);
        }

        /// <summary>
        /// DELETE with no body; the endpoint's bool is returned as is.
        /// </summary>
        public static async Task<bool> ClearCentralRejectedRecords(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", $"NorleTraCentral/ClearCentralRejectedRecords");
            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Blocking call through RunWebRequest; the messages come back in whatever order the
        /// endpoint returns them.
        /// </summary>
        public static List<NorleTraCentralMessage> GetCentralSatelliteMessages(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"NorleTraCentral/GetCentralSatelliteMessages");
            return Helpers.RunWebRequest<List<NorleTraCentralMessage>>(httpWebRequest);
        }

        /// <summary>
        /// Blocking DELETE with no body, read through RunWebRequest like the other message calls.
        /// </summary>
        public static bool DeleteCentralSatelliteMessages(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", $"NorleTraCentral/DeleteCentralSatelliteMessages");
            return Helpers.RunWebRequest<bool>(httpWebRequest);
        }

        public static bool InsertCentralSatelliteMessage(NetworkInfo networkInfo, string actionType, object payload, string satelliteId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", $"NorleTraCentral/InsertCentralSatelliteMessage");
            return Helpers.RunWebRequest<bool>(httpWebRequest);
        }
    }
}
