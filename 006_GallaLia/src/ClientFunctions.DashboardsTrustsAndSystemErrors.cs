/*
 * Exposes Core's web endpoints as static calls that each make one HTTP round trip. The endpoints
 * cover dashboard layouts, table update times, widgets, groups, trusts, quick scans, signed-in
 * personnel, face data, events, files, system errors and clubs. Most methods build an
 * HttpWebRequest by hand: they clear the process-wide certificate validation callback, append an
 * endpoint name and any path arguments to networkInfo.baseUrl, and copy four credential fields
 * from NetworkInfo into headers. They take the proxy from Helpers.ConfigureProxy, and the POST
 * methods write their argument as a JSON body. Every hand-built method reads the whole reply into
 * a string and deserializes it with Json.NET, while the remaining methods hand building and
 * sending to Helpers.CreateWebRequest and Helpers.RunWebRequest.
 */
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Security;
using System.Globalization;
using SelvoNia.Structures;
using System.Security.Cryptography.X509Certificates;
using FileInfo = SelvoNia.Structures.FileInfo;

namespace GallaLia
{
    /// <summary>
       /// All exposed functions required to retrieve data from Core.
       /// </summary>
    public sealed partial class ClientFunctions
    {
        #region Dashboard Layouts

        /// <summary>
        /// Adds the DashBoard Layout specified
        /// </summary>
        /// <param name="networkInfo">Credentials and network info</param>
        /// <param name="Layout">Layout to add</param>
        public static Dictionary<string, string> AddDashboardLayout(NetworkInfo networkInfo, DashboardLayout Layout)
        {
            // ServerCertificateValidationCallback is a static on ServicePointManager, so this
            // assignment affects every request in the process, not just this one. With no callback
            // set, .NET applies its default certificate check. Each hand-built method in this file
            // starts by writing null here.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // The endpoint name is joined to baseUrl by plain concatenation with no separator
            // added. A baseUrl ending in a slash gives baseUrl followed by "AddDashboardLayout".
            // Without that slash, the name is glued onto the last segment of the base path.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddDashboardLayout");
            // The content type labels the JSON body written below; POST methods set it before the
            // request stream is opened.
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            // Credentials travel as four custom headers rather than through
            // HttpWebRequest.Credentials. Every hand-built call in this file sends the same four
            // headers, taken unchanged from networkInfo.
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // All request properties, the proxy included, must be set before GetRequestStream
            // starts the request. HttpWebRequest throws InvalidOperationException if they are
            // changed afterwards.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Opening the request stream begins sending the POST, so the body has to be written
            // through this writer before GetResponse is called.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // Json.NET serializes Layout with default settings, so the JSON property names
                // follow DashboardLayout's members unless that type carries its own attributes.
                string json = JsonConvert.SerializeObject(Layout);

                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing the writer also closes the request stream, which completes the body
                // before GetResponse waits for the reply. The Dispose at the end of the using
                // block then has nothing left to do.
                streamWriter.Close();
                // GetResponse throws WebException on a non-success status or a network failure.
                // Nothing here catches it, so callers get the exception instead of a dictionary.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    // ReadToEnd buffers the whole reply as one string before parsing, so memory
                    // use grows with the size of the response.
                    string data = streamReader.ReadToEnd();
                    // The reply must be a flat JSON object whose values can become strings. A
                    // nested object or array as a value makes Json.NET throw rather than return a
                    // partial dictionary.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(data);
                }

            }
        }

        /// <summary>
        /// Retrieves a list of all the dashboard layouts in Core
        /// </summary>
        /// <param name="networkInfo">Credentials and network info</param>
        public static List<DashboardLayout> GetDashboardLayouts(NetworkInfo networkInfo)
        {
            // Same global callback reset as in AddDashboardLayout, repeated because each call
            // stands alone.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // This GET carries no body, so no content type is set and no request stream is opened.
            // GetResponse alone sends the request.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetDashboardLayouts");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // As with the POST calls, a failing status surfaces as a WebException from
            // GetResponse.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // The reply is expected to be a JSON array; each element is mapped onto a
                // DashboardLayout.
                return JsonConvert.DeserializeObject<List<DashboardLayout>>(data);
            }

        }

        /// <summary>
        /// Deletes the specified dashboard layout.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info</param>
        /// <param name="LayID">Layout to delete.</param>
        public static Dictionary<string, string> DeleteDashboardLayout(NetworkInfo networkInfo, string LayID)
        {
            // Each method repeats this callback reset, so the order in which callers use these
            // methods makes no difference to the setting.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // LayID is appended without escaping, so "L1" gives "DeleteDashboardLayout/L1". A
            // slash or question mark inside the ID changes the path or starts a query string.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteDashboardLayout/" + LayID);
            // No body is written for this DELETE; the content type only labels an empty request.
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // GetResponse is called directly because nothing has to be written to the request
            // stream first.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string result = streamReader.ReadToEnd();
                // The reply has the same string-to-string shape as the add calls, so callers can
                // treat add and delete results alike.
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }

        }

        /// <summary>
        /// Gets a dashboard layout associated with the specified user ID.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info</param>
        /// <param name="UserId">User ID to get layout for.</param>
        public static DashboardLayout GetDashboardLayoutByUserID(NetworkInfo networkInfo, string UserId)
        {
            // Callback reset, as in the other hand-built calls.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // UserId goes into the path as typed. An empty UserId leaves the URL ending in
            // "GetDashboardLayoutByUserID/".
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetDashboardLayoutByUserID/" + UserId);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // A failing status throws from here, before any layout is read.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // A single JSON object is expected here. A JSON null reply deserializes to a null
                // DashboardLayout rather than throwing.
                return JsonConvert.DeserializeObject<DashboardLayout>(data);
            }

        }

        #endregion

        #region Databases

        /// <summary>
        /// Gets all of the tables from the database with the last time they were updated.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        public static Dictionary<string, DateTime> GetTableUpdates(NetworkInfo networkInfo)
        {
            // Helpers.CreateWebRequest takes the HTTP method, the endpoint path and a true flag,
            // so the header and proxy setup seen in the hand-built methods is not written out
            // here.
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetTableUpdates", true);
            // RunWebRequest is asked for a map from string keys to DateTime values, so the reply
            // is typed as that map.
            return Helpers.RunWebRequest<Dictionary<string, DateTime>>(httpWebRequest);
        }

        #endregion

        #region Dashboard Widgets

        /// <summary>
        /// Finds out if the specified widget is being used.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="WidgetID">Widget ID to check</param>
        public static bool WidgetInUse(NetworkInfo networkInfo, int WidgetID)
        {
            // Global callback reset, as in every hand-built method.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // The integer ID is converted with ToString, so WidgetID 42 produces "WidgetInUse/42".
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "WidgetInUse/" + WidgetID.ToString());
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Errors from the server arrive as a WebException, not as a false result.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // The body must be a bare JSON true or false. Any other content fails to convert
                // to bool.
                return JsonConvert.DeserializeObject<bool>(data);
            }

        }

        #endregion

        #region Groups

        /// <summary>
        /// Retrieves all the groups in Core.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        public static List<GroupDetails> GetGroups(NetworkInfo networkInfo)
        {
            // Callback reset again before this stand-alone GET.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // GetGroups takes no path arguments; the endpoint name is the whole suffix.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetGroups");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // The reply is read only after GetResponse returns successfully.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // The JSON array maps onto GroupDetails items; an empty array gives an empty list.
                return JsonConvert.DeserializeObject<List<GroupDetails>>(data);
            }
        }

        #endregion

        #region Profile

        /// <summary>
        /// Adds the specified trust.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="Trust">Trust to add.</param>
        public static Dictionary<string, string> AddTrust(NetworkInfo networkInfo, Trust Trust)
        {
            // Callback reset before the trust POST.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // This method follows the same POST sequence as AddDashboardLayout: set headers and
            // proxy, write the JSON, close, then read the reply.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddTrust");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy must be assigned before GetRequestStream below starts the request.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Writing through this writer starts sending the trust as the request body.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The whole Trust object is serialized, so every public member it exposes to
                // Json.NET is sent.
                string json = JsonConvert.SerializeObject(Trust);

                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing before GetResponse ensures the trust JSON is complete on the wire.
                streamWriter.Close();
                // A rejected trust surfaces here as a WebException from GetResponse.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string data = streamReader.ReadToEnd();
                    // The returned dictionary is the server's reply, not the trust that was sent.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(data);
                }

            }
        }

        /// <summary>
        /// Deletes the specified trust.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="TrustId">Trust ID to be deleted.</param>
        public static Dictionary<string, string> DeleteTrust(NetworkInfo networkInfo, string TrustId)
        {
            // Callback reset before the trust DELETE.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // TrustId is concatenated raw, like LayID in DeleteDashboardLayout, so path characters
            // inside it are not escaped.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteTrust/" + TrustId);
            // The content type is set although this DELETE has no body.
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Failure statuses throw here before anything is read.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string result = streamReader.ReadToEnd();
                // The reply is parsed into the same flat dictionary shape as the add calls.
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }

        }

        /// <summary>
        /// Gets a list of all trusts
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        public static List<Trust> GetTrusts(NetworkInfo networkInfo)
        {
            // Callback reset before listing trusts.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // GetTrusts takes no path arguments.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetTrusts");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // A WebException from GetResponse reaches the caller unchanged.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // Each array element becomes a Trust; a JSON null reply gives a null list.
                return JsonConvert.DeserializeObject<List<Trust>>(data);
            }
        }

        #endregion

        #region Quick Scan

        /// <summary>
        /// Updates the specified quick scan.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="QS">Quick Scan to update.</param>
        public static Dictionary<string, string> UpdateQS(NetworkInfo networkInfo, QuickScan QS)
        {
            // Callback reset before the quick scan POST.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // Only the serialized QuickScan and the credential headers are sent, so nothing in the
            // URL names the scan being updated.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "UpdateQS");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy is assigned before GetRequestStream opens the request.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The quick scan JSON is written through this writer as the request body.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The whole QS object is serialized and sent as the body.
                string json = JsonConvert.SerializeObject(QS);

                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing before GetResponse ensures the body is complete.
                streamWriter.Close();
                // Errors come back as a WebException thrown from GetResponse.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string data = streamReader.ReadToEnd();
                    // The reply is parsed into the flat string dictionary used by the add and
                    // update calls.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(data);
                }
            }
        }

        /// <summary>
        /// Deletes the specified quick scan.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="MacAddress">Mac Address of the QS to delete.</param>
        public static Dictionary<string, string> DeleteQuickScan(NetworkInfo networkInfo, string MacAddress)
        {
            // Callback reset before the quick scan DELETE.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // The MAC address is appended as passed in. Separators such as colons stay in the path
            // segment, and a slash would split it into two segments.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteQuickScan/" + MacAddress);
            // The content type is set, but this DELETE carries no body.
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // GetResponse is called without a request stream because there is no body to send.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string result = streamReader.ReadToEnd();
                // The DELETE reply is parsed into a string dictionary.
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Gets a list of all quick scans in Core.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        public static List<QuickScan> GetQuickScans(NetworkInfo networkInfo)
        {
            // Callback reset before listing quick scans.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // GetQuickScans takes no path arguments.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetQuickScans");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Failure statuses throw from GetResponse.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // The reply is expected as a JSON array of QuickScan objects.
                return JsonConvert.DeserializeObject<List<QuickScan>>(data);
            }
        }

        /// <summary>
        /// Gets a list of all trust scan codes.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        public static List<ScanInfo> GetTrustScanCodes(NetworkInfo networkInfo)
        {
            // Callback reset before fetching trust scan codes.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // GetTrustScanCodes takes no path arguments.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetTrustScanCodes");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Errors from the server arrive as a WebException.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // The elements are mapped onto ScanInfo, not Trust, so the reply shape follows
                // ScanInfo's members.
                return JsonConvert.DeserializeObject<List<ScanInfo>>(data);
            }
        }

        /// <summary>
        /// Gets all the signed in personell.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        public static List<DBSRecord> GetSignedInPersonnel(NetworkInfo networkInfo)
        {
            // Callback reset before fetching signed-in personnel.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // GetSignedInPersonnel takes no path arguments.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetSignedInPersonnel");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // A failing status throws here.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // Each array element becomes a DBSRecord.
                return JsonConvert.DeserializeObject<List<DBSRecord>>(data);
            }
        }
        #endregion

        #region Reports

        /// <summary>
        /// Gets the face data by date.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="DateNeeded">The date the data is required for.</param>
        public static List<FaceData> GetFaceDataByDate(NetworkInfo networkInfo, DateTime DateNeeded)
        {
            // The date is formatted with the invariant culture, so the thread's culture cannot
            // change the digits or the calendar. Taking .Date and a format with no time part both
            // drop the time, so any moment on the same day gives the same segment. HtmlEncode
            // leaves digits and hyphens as they are, so the segment stays in yyyy-MM-dd form.
            string encodedDate = WebUtility.HtmlEncode(DateNeeded.Date.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture));

            // Callback reset, done after the date is prepared and before the request is created.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // The encoded date becomes the only path segment after the endpoint name.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetFaceDataByDate/" + encodedDate);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // A failing status throws from GetResponse.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // The face records for the requested day arrive as a JSON array.
                return JsonConvert.DeserializeObject<List<FaceData>>(data);
            }

        }
        #endregion

        #region Event

        /// <summary>
        /// Removes the group Members from event.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="GroupID">The group identifier.</param>
        /// <param name="EventID">The event identifier.</param>
        public static Dictionary<string, string> RemoveGroupMembersFromEvent(NetworkInfo networkInfo, int GroupID, string EventID)
        {
            // Callback reset before the event DELETE.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // The group ID comes first and the event ID second, so GroupID 7 with EventID "E1"
            // builds "RemoveGroupMembersFromEvent/7/E1". Swapping them would address a different
            // resource.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "RemoveGroupMembersFromEvent/" + GroupID.ToString() + "/" + EventID);
            // No body is written; the content type only labels the empty DELETE.
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Errors from the server arrive as a WebException.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string data = streamReader.ReadToEnd();
                // The reply is parsed into the flat string dictionary used by the other delete
                // calls.
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(data);
            }
        }
        #endregion

        #region Files

        /// <summary>
        /// Retrieves the specified file from the files table in core.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="Filename">Name of the file required.</param>
        /// <param name="UsedBy">What the file is used for, if unknown pass empty string.</param>
        public static List<FileInfo> GetFileByName(NetworkInfo networkInfo, string Filename, string UsedBy)
        {
            // Both arguments go into the path unescaped. Filename "a.png" with an empty UsedBy
            // builds "GetFileByName/a.png/", ending in a trailing slash.
            string httpString = string.Format("GetFileByName/{0}/{1}", Filename, UsedBy);
            // The request is built by the shared helper rather than written out here.
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", httpString, true);
            // A name lookup returns a list, so more than one FileInfo can come back for the same
            // name.
            return Helpers.RunWebRequest<List<FileInfo>>(httpWebRequest);
        }

        #endregion

        #region Alerts

        /// <summary>
        /// Adds a system error message.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="errorObject">Error object to add.</param>
        public static Dictionary<string, string> AddSystemError(NetworkInfo networkInfo, SystemError errorObject)
        {
            // Callback reset before posting a system error.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // AddSystemError follows the same POST sequence as AddDashboardLayout.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddSystemError");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy is set before GetRequestStream opens the request.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The error object's JSON is written through this writer as the request body.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The whole SystemError object is serialized and sent.
                string json = JsonConvert.SerializeObject(errorObject);

                streamWriter.Write(json);
                streamWriter.Flush();
                // The body is completed by closing before GetResponse.
                streamWriter.Close();
                // A failure while logging the error throws from GetResponse.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string data = streamReader.ReadToEnd();
                    // The server's reply becomes a string dictionary.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(data);
                }

            }
        }

        /// <summary>
        /// Gets all the system errors from database yet to be acted on.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="ShowImage">Should the image be shown provide true.</param>
        /// <param name="MinError">The minimum error number to be returned provide 0 for all.</param>
        /// <param name="MaxError">The maximum error number to be returned provide 0 for all.</param>
        public static List<SystemError> GetUnactionedSystemErrors(NetworkInfo networkInfo, bool ShowImage, int MinError, int MaxError)
        {
            // string.Format writes the bool as "True" or "False", so
            // GetUnactionedSystemErrors(info, true, 0, 0) builds
            // "GetUnactionedSystemErrors/True/0/0".
            string httpString = string.Format("GetUnactionedSystemErrors/{0}/{1}/{2}", ShowImage, MinError, MaxError);
            // The request is built by the shared helper.
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", httpString, true);
            // The reply is typed as a list of SystemError.
            return Helpers.RunWebRequest<List<SystemError>>(httpWebRequest);
        }

        /// <summary>
        /// Gets the specified error images.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="ErrorID">The error identifier to get image for.</param>
        public static string GetErrorImage(NetworkInfo networkInfo, int ErrorID)
        {
            // The integer ID becomes the single path segment, so ErrorID 5 gives
            // "GetErrorImage/5".
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetErrorImage/" + ErrorID.ToString(), true);
            // RunWebRequest is asked for a string, so the image comes back as text rather than
            // bytes.
            return Helpers.RunWebRequest<string>(httpWebRequest);
        }


        /// <summary>
        /// Sets the erorr obect to processed.
        /// </summary>
        /// <param name="networkInfo">Credentials and network info.</param>
        /// <param name="Id">The identifier.</param>
        public static Dictionary<string,string> SetSystemErrorProcessed(NetworkInfo networkInfo, int Id)
        {
            // This PUT is built by the helper with only the ID in the path, so no error object is
            // sent.
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "SetSystemErrorProcessed/" + Id.ToString(), true);
            // The reply is typed as a string dictionary.
            return Helpers.RunWebRequest<Dictionary<string, string>>(httpWebRequest);
        }

        /// <summary>
        /// Purges all errors logged to the system before the given date.
        /// </summary>
        public static Dictionary<string, string> PurgeSystemErrorsBefore(NetworkInfo networkInfo, DateTime DateToPurgeBefore)
        {
            // Unlike GetFaceDataByDate, the format keeps hours, minutes, seconds and milliseconds,
            // so the cutoff is precise to the millisecond. HtmlEncode leaves digits, hyphens, the
            // space, the colons and the period unchanged, so these characters reach the URL as
            // formatted.
            string encodedDate = WebUtility.HtmlEncode(DateToPurgeBefore.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            // Callback reset before the purge request.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // The timestamp is appended with no separator other than the slash.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "PurgeSystemErrorsBefore/"+ encodedDate);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "PUT";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy is set before GetRequestStream starts the PUT.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The request stream is opened but nothing is written, so the PUT goes out with an
            // empty body. The writer is closed before the response is read inside this block.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                streamWriter.Close();
                // GetResponse runs only after the empty body has been closed.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string data = streamReader.ReadToEnd();
                    // The purge reply is parsed into the flat string dictionary.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(data);
                }

            }

        }

        #endregion

        #region Club

        /// <summary>
        /// Adds a club.
        /// </summary>
        public static Dictionary<string, string> addClub(NetworkInfo networkInfo, Club Club)
        {
            // Callback reset before the club POST.
            ServicePointManager.ServerCertificateValidationCallback = null;
            // The endpoint path starts with a lowercase "a" ("addClub"), and the name is sent
            // exactly as written here.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "addClub");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy is assigned before GetRequestStream opens the request.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The club JSON is written through this writer as the request body.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The Club object is serialized as the POST body.
                string json = JsonConvert.SerializeObject(Club);

                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing completes the body before the response is requested.
                streamWriter.Close();
                // A rejected club throws from GetResponse.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string data = streamReader.ReadToEnd();
                    // The reply is parsed into a string dictionary.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(data);
                }

            }
        }

        /// <summary>
        /// Lists all clubs between specified dates, the show only switch can be used to only show clubs that weren't closed in the period between the two dates.
        /// </summary>
        public static List<Club> ListClubs(NetworkInfo networkInfo, DateTime StartDt, DateTime EndDt, bool ShowOnly)
        {
            // Both bounds use the same invariant format down to milliseconds, so the start and end
            // of the range are formatted identically.
            string encodedStartDate = WebUtility.HtmlEncode(StartDt.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string encodedEndDate = WebUtility.HtmlEncode(EndDt.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            // The segments are ordered start, end, then the flag, so ShowOnly false ends the path
            // with "/False".
            string httpString = string.Format("ListClubs/{0}/{1}/{2}", encodedStartDate, encodedEndDate, ShowOnly);
            // The request is built by the shared helper.
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", httpString, true);
            // The reply is typed as a list of Club.
            return Helpers.RunWebRequest<List<Club>>(httpWebRequest);
        }

        /// <summary>
        /// Gets the full club details of the given club.
        /// </summary>
        public static Club GetClub(NetworkInfo networkInfo, string clubId)
        {
            // clubId is concatenated raw, so any slash in it adds another path segment.
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetClub/" + clubId, true);
            // The reply is typed as a single Club.
            return Helpers.RunWebRequest<Club>(httpWebRequest);
        }

        #endregion
    }

}
