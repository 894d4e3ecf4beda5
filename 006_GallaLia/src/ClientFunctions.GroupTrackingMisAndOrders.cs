/*
 * Wraps a set of remote HTTP endpoints for pupil groups, destinations, group tracking, MIS sync
 * and tests, external marks, meal types and orders, with one static method per endpoint. Each
 * method appends a route name and any path arguments to networkInfo.baseUrl. It sends the request
 * with the four credential headers from the same NetworkInfo and a proxy from
 * Helpers.ConfigureProxy, then deserializes the JSON reply with Newtonsoft.Json into its return
 * type. Some methods do this inline with HttpWebRequest; others pass the same steps through
 * Helpers.CreateWebRequest, Helpers.WriteToWebRequest and Helpers.RunWebRequest. Nothing here
 * catches exceptions; in the inline methods GetResponse throws WebException on a non-success
 * status, and that reaches the caller.
 */
using GallaLia.Properties;
using SelvoNia.Structures;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Net;
using System.Net.NetworkInformation;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        /// <summary>
        /// Sends a GET to baseUrl + "ListPupilGroupsBelongedTo/" + PupilId and parses the reply as
        /// a List&lt;PupilGroup&gt;. Nothing is inserted between baseUrl and the route, so baseUrl
        /// must already end with the separator the route needs. PupilId is appended as given, so a
        /// value containing '/' or '?' changes the path that is requested.
        /// </summary>
        public static List<PupilGroup> ListPupilGroupsBelongedTo(NetworkInfo networkInfo, string PupilId)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ListPupilGroupsBelongedTo/" + PupilId);
            httpWebRequest.Method = "GET";
            // These four headers identify the caller on each request, and every method in this
            // class sends the same set, read from networkInfo at call time.
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy must be assigned before GetResponse, because that call opens the
            // connection and the request can no longer be changed afterwards.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // GetResponse sends the request and blocks until the status and headers arrive. A 4xx
            // or 5xx status throws WebException here, so the reading code below runs only for
            // success statuses.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            // Disposing the reader also closes the response stream it wraps.
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                // The whole body is read into one string before parsing. A body that is not a JSON
                // array of objects matching PupilGroup makes DeserializeObject throw.
                return JsonConvert.DeserializeObject < List<PupilGroup>>(result);
            }
        }

        /// <summary>
        /// Sends a DELETE with both ids as path segments, pupil first and group second; for
        /// example, ids "P1" and "G7" give the route "DeletePupilFromGroup/P1/G7". The reply is
        /// read as a flat string-to-string map: numbers and booleans become their text, while a
        /// nested object or array value makes deserialization throw.
        /// </summary>
        public static Dictionary<string, string> DeletePupilFromGroup(NetworkInfo networkInfo, string PupilId, string GroupId)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeletePupilFromGroup/" + PupilId + "/" + GroupId);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Sends a POST to "AddDestination" with the Destination serialized as the JSON body, and
        /// returns the reply as a string-to-string map.
        /// </summary>
        public static Dictionary<string, string> AddDestination(NetworkInfo networkInfo, Destination Dest)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddDestination");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // GetRequestStream is called only after method, content type, headers and proxy are
            // set, because once the request stream is open those properties can no longer be
            // changed.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // Default serializer settings are used, so null members of Dest are written out as
                // JSON null.
                string json = JsonConvert.SerializeObject(Dest);
                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing the writer closes the request stream and completes the body, which must
                // happen before GetResponse can send the request. The later Dispose from the using
                // block has no further effect on a writer that is already closed.
                streamWriter.Close();

                // This is inside the writer's using block only for structure; by this point the
                // body is complete and the response is read exactly as in the GET methods.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// Sends a DELETE to "DeleteDestination/" + DestId with no body. DestId is appended as
        /// given, in the same way as the pupil and group ids above.
        /// </summary>
        public static Dictionary<string, string> DeleteDestination(NetworkInfo networkInfo, string DestId)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteDestination/" + DestId);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Builds the route with ShowDisabled.ToString(), which yields "True" or "False", so the
        /// path ends in "ListDestinations/True" or "ListDestinations/False". Building the request,
        /// attaching credentials and reading the reply are handed to Helpers; the final true
        /// argument is passed through unchanged.
        /// </summary>
        public static List<Destination> ListDestinations(NetworkInfo networkInfo, bool ShowDisabled)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"ListDestinations/{ShowDisabled.ToString()}", true);
            // RunWebRequest is typed with the expected result, so the reply must be JSON that fits
            // List<Destination>.
            return Helpers.RunWebRequest<List<Destination>>(httpWebRequest);
        }

        /// <summary>
        /// Puts the start time, end time and completed flag into the path as three segments, in
        /// that order.
        /// </summary>
        public static List<GroupTrackingActivity> ListGroupTrackingActivity(NetworkInfo networkInfo, DateTime FromDate, DateTime ToDate, bool ShowCompleted)
        {
            // The invariant culture fixes the Gregorian calendar and the ':' and '-' separators
            // regardless of the thread's culture. The pattern always yields 23 characters: a
            // 10-character date, a space, and a time such as 13:05:09.250. HtmlEncode leaves
            // digits, '-', ' ', ':' and '.' unchanged, so the segment equals the formatted text.
            // DateTime.Kind is not converted, so the value is sent exactly as the caller holds it.
            string str_fromdate = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string str_todate = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            // ShowCompleted interpolates as "True" or "False", in the same way as ShowDisabled
            // above.
            string apiFunction = $"ListGroupTrackingActivity/{str_fromdate}/{str_todate}/{ShowCompleted}";
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", apiFunction, true);
            return Helpers.RunWebRequest<List<GroupTrackingActivity>>(httpWebRequest);
        }

        /// <summary>
        /// The reply is parsed into a string-to-DateTime map, so every value in the JSON object
        /// must be readable as a date or deserialization throws.
        /// </summary>
        public static Dictionary<string, DateTime> PupilGroupActivityStatusSummary(NetworkInfo networkInfo, string ActId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"PupilGroupActivityStatusSummary/{ActId}", true);
            return Helpers.RunWebRequest<Dictionary<string, DateTime>>(httpWebRequest);
        }

        /// <summary>
        /// Takes no arguments beyond the connection details. The route sent is
        /// "TodaysGroupTrackingSummary", without the "Controller" suffix in the method name.
        /// </summary>
        public static List<TrackingSummary> TodaysGroupTrackingSummaryController(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "TodaysGroupTrackingSummary", true);
            return Helpers.RunWebRequest<List<TrackingSummary>>(httpWebRequest);
        }

        /// <summary>
        /// The order is create, then write, then run. The body has to be written by
        /// WriteToWebRequest before RunWebRequest asks for the response, and the request object
        /// that WriteToWebRequest returns is the one that is run.
        /// </summary>
        public static Dictionary<string, string> AddGroupTrackingActivity(NetworkInfo networkInfo, GroupTrackingActivity Activity)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", "AddGroupTrackingActivity", true);
            httpWebRequest = Helpers.WriteToWebRequest(httpWebRequest, Activity);
            return Helpers.RunWebRequest<Dictionary<string, string>>(httpWebRequest);
        }

        /// <summary>
        /// Parses the reply into a string-to-object map. JSON strings become string, integers
        /// become long, other numbers become double, and booleans become bool. Nested objects and
        /// arrays stay as JObject and JArray, so callers must cast each value to the type it
        /// actually holds.
        /// </summary>
        public static Dictionary<string, object> CheckRequest(NetworkInfo networkInfo, string RequestId)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "CheckRequest/" + RequestId);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                // A reply that is not a JSON object, such as an array, throws here instead of
                // returning a map.
                return JsonConvert.DeserializeObject<Dictionary<string, object>>(result);
            }
        }

        /// <summary>
        /// A parameterless GET to "MISTest". The credentials and proxy are still sent, so the
        /// outcome depends on networkInfo as in every other call here.
        /// </summary>
        public static Dictionary<string, string> MISTest(NetworkInfo networkInfo)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "MISTest");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Has the same shape as MISTest, differing only in the route "TestAnywhere".
        /// </summary>
        public static Dictionary<string, string> TestAnywhere(NetworkInfo networkInfo)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "TestAnywhere");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Sent as a GET with no body, so whatever the endpoint does happens just by requesting the
        /// route. Its result comes back as a string-to-string map.
        /// </summary>
        public static Dictionary<string, string> UpdatePupilsFromMIS(NetworkInfo networkInfo)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "UpdatePupilsFromMIS");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Has the same pattern as UpdatePupilsFromMIS, with the route "UpdateStaffFromMIS".
        /// </summary>
        public static Dictionary<string, string> UpdateStaffFromMIS(NetworkInfo networkInfo)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "UpdateStaffFromMIS");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result) ;
            }
        }

        /// <summary>
        /// Sends a POST to "AddExternalMark" with Mark serialized as JSON. It follows the same
        /// write-close-then-respond order as AddDestination.
        /// </summary>
        public static Dictionary<string, string> AddExternalMark(NetworkInfo networkInfo, ExternalMark Mark)
        {
            var httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddExternalMark");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // With the default settings, null members of Mark are written as JSON null, not
                // left out.
                string json = JsonConvert.SerializeObject(Mark);
                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing the writer here completes the request body; GetResponse below depends on
                // that.
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// The id is an int, so ID.ToString() gives plain digits; for example, 42 produces the
        /// route "DeleteExternalMark/42".
        /// </summary>
        public static Dictionary<string, string> DeleteExternalMark(NetworkInfo networkInfo, int ID)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteExternalMark/" + ID.ToString());
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Fetches every mark the endpoint returns, with no filter in the path, as a
        /// List&lt;ExternalMark&gt;.
        /// </summary>
        public static List<ExternalMark> GetExternalMarks(NetworkInfo networkInfo)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetExternalMarks");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<ExternalMark>>(result);
            }
        }

        /// <summary>
        /// Only the pupil id goes into the route; no date is sent from this side. PupilID is
        /// appended as given.
        /// </summary>
        public static List<ExternalMark> GetTodaysMarksForPupil(NetworkInfo networkInfo, string PupilID)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetTodaysMarksForPupil/" + PupilID);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<ExternalMark>>(result);
            }
        }

        /// <summary>
        /// MarkType becomes the last path segment as given, so characters such as '/' or '?' in it
        /// change the route.
        /// </summary>
        public static List<ExternalMark> GetExternalMarksByType(NetworkInfo networkInfo, string MarkType)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetExternalMarksByType/" + MarkType);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<ExternalMark>>(result);
            }
        }

        /// <summary>
        /// ExState.ToString() yields "True" or "False", so the route ends with one of those two
        /// words.
        /// </summary>
        public static List<ExternalMark> GetExternalMarksByExceptionState(NetworkInfo networkInfo, bool ExState)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetExternalMarksByExceptionState/" + ExState.ToString());
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<ExternalMark>>(result);
            }
        }

        public static List<ExternalMark> GetExternalMarksByDate(NetworkInfo networkInfo, DateTime MarkDate)
        {
            // Uses the same invariant 23-character format as ListGroupTrackingActivity; for
            // example, the time part reads 08:00:00.000 for a value at eight o'clock. HtmlEncode
            // leaves the text unchanged, so it forms one path segment containing a space and
            // colons.
            string str_date = WebUtility.HtmlEncode(MarkDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetExternalMarksByDate/" + str_date);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<ExternalMark>>(result);
            }
        }

        /// <summary>
        /// The interpolated string has no placeholders, so the route is the fixed text
        /// "GetDMMealTypes". Building, sending and parsing are done by Helpers, as in
        /// ListDestinations.
        /// </summary>
        public static List<DMMealType> GetDMMealTypes(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"GetDMMealTypes", true);
            return Helpers.RunWebRequest<List<DMMealType>>(httpWebRequest);
        }

        /// <summary>
        /// Sends a POST to "AddOrder" with Ord serialized as the JSON body, and returns the reply
        /// as a string-to-string map.
        /// </summary>
        public static Dictionary<string, string> AddOrder(NetworkInfo networkInfo, Order Ord)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddOrder");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(Ord);
                streamWriter.Write(json);
                streamWriter.Flush();
                // The body is complete only once the writer is closed, and GetResponse must come
                // after this line.
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// Sends a DELETE to "DeleteOrder/" + OrderID with no body. The id is a string appended as
        /// given, unlike the int id used for external marks.
        /// </summary>
        public static Dictionary<string, string> DeleteOrder(NetworkInfo networkInfo, string OrderID)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteOrder/" + OrderID);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Fetches orders with no filter in the path and parses them as a List&lt;Order&gt;, the
        /// same type that AddOrder serializes.
        /// </summary>
        public static List<Order> GetOrders(NetworkInfo networkInfo)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetOrders");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();

            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<Order>>(result);
            }
        }

        /// <summary>
        /// Sends a POST to "AddBadgeOrder" with BO serialized as JSON, using the same
        /// write-close-then-respond sequence as AddOrder.
        /// </summary>
        public static Dictionary<string, string> AddBadgeOrder(NetworkInfo networkInfo, BadgeOrder BO)
        {
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddBadgeOrder");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(BO);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                // The request is sent only at this call, after the closed writer has finished the
                // body; a non-success status throws WebException here.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

    }
}
