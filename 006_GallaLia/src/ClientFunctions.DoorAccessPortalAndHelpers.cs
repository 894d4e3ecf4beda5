/*
 * Wraps calls to a JSON REST server behind static methods, using HttpWebRequest and
 * Newtonsoft.Json. Each wrapper takes a NetworkInfo and asks Helpers for a request whose URL is
 * baseUrl plus a route. It may then write a JSON body, and finally executes the request and
 * deserializes the reply into its return type. A body must be written before the response is
 * requested, because requesting the response sends the request. GetResult and GetResultAsync turn
 * 401 and 500 replies into DatastoreAuthException and DatastoreInternalException, while
 * RunWebRequest and the door-access methods let WebException escape unchanged.
 */
using SelvoNia;
using SelvoNia.Passport;
using SelvoNia.QuickScan;
using SelvoNia.Structures;
using Newtonsoft.Json;
using Newtonsoft.Json.Linq;
using Newtonsoft.Json.Serialization;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Security.Cryptography.X509Certificates;
using System.Net.Http;
using System.IO;
using System.Net.Security;
using System.Text;
using SelvoNia.DoorAccessControl;
using System.Threading.Tasks;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        /// <summary>
        /// Sends the visitor as a JSON body in a PUT and reads back a bool. Because the call goes
        /// through GetResult, a 401 reply surfaces as DatastoreAuthException and a 500 reply as
        /// DatastoreInternalException carrying the reply's Message value.
        /// </summary>
        public static bool UpdateVisitorFeedbackDetails(NetworkInfo networkInfo, SelvoNia.Structures.BasicVisitorDetails visitor)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "Visitors/UpdateVisitorFeedbackDetails", true);

            // WriteToWebRequest replaces the zero ContentLength set by CreateWebRequest with the
            // byte count of the serialized visitor and writes the body, so it has to run before
            // GetResult asks for the response.
            httpWebRequest = Helpers.WriteToWebRequest(httpWebRequest, visitor);

            return Helpers.GetResult<bool>(httpWebRequest);
        }

        #region DoorAccessControl

        /// <summary>
        /// Builds the request without the auth step, then adds the same four headers and the proxy
        /// itself, so the request matches what CreateWebRequest would produce. Error statuses from
        /// GetResponse escape as a raw WebException, because no mapping to the Datastore exceptions
        /// is done here.
        /// </summary>
        public static List<DoorAccessDepartment> GetDoorAccessDepartments(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequestNoAuth(networkInfo, "GET", "GetDoorAccessDepartments", true);

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();

            using (StreamReader streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string result = streamReader.ReadToEnd();
                // A reply body of JSON null deserializes to null rather than to an empty list, so
                // callers can receive null.
                return JsonConvert.DeserializeObject<List<DoorAccessDepartment>>(result);
            }
        }

        /// <summary>
        /// The department value is appended to the route as given, so a value containing "/" adds
        /// path segments and a "?" starts a query string. The reply is read as a flat
        /// string-to-string dictionary.
        /// </summary>
        public static Dictionary<string, string> DeleteDoorAccessDepartments(NetworkInfo networkInfo, string norletradepartment)
        {
            HttpWebRequest request = Helpers.CreateWebRequestNoAuth(networkInfo, "DELETE", "DeleteDoorAccessDepartments/" + norletradepartment, true);

            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();

            using (StreamReader streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                string result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        /// <summary>
        /// Posts the department link as JSON and returns the reply as a string dictionary. Unlike
        /// WriteToWebRequest, this method sets no ContentLength before opening the request stream.
        /// </summary>
        public static Dictionary<string, string> AddDoorAccessDepartments(NetworkInfo networkInfo, DoorAccessDepartment departmentLink)
        {
            HttpWebRequest request = Helpers.CreateWebRequestNoAuth(networkInfo, "POST", "AddDoorAccessDepartments", true);

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var json = new StreamWriter(request.GetRequestStream()))
            {
                string body = JsonConvert.SerializeObject(departmentLink);

                json.Write(body);
                json.Flush();
                // The writer is closed before GetResponse so the request body is complete when the
                // response is requested.
                json.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();

                using (StreamReader streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        #endregion

        #region WebPortal

        /// <summary>
        /// The refresh id becomes the last path segment. No body is sent, so the POST goes out with
        /// the zero ContentLength from CreateWebRequest. The reply body is deserialized as JSON
        /// into a string.
        /// </summary>
        public static string SystemRefreshBackupCompleted(NetworkInfo networkInfo, string refreshId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SystemRefreshBackupCompleted/" + refreshId, true);

            return Helpers.RunWebRequest<string>(httpWebRequest);
        }

        /// <summary>
        /// Table and column names fill two path segments; for example, "Visitors" and "Email" give
        /// the route GetColLength/Visitors/Email. RunWebRequest returns the deserialized reply and
        /// lets a WebException escape without mapping.
        /// </summary>
        public static string GetColLength(NetworkInfo networkInfo, string tblName, string colName)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", String.Format("GetColLength/{0}/{1}", tblName, colName), true);

            return Helpers.RunWebRequest<string>(httpWebRequest);
        }

        /// <summary>
        /// string.Format renders the bool through bool.ToString, so true yields a route ending in
        /// /True and false one ending in /False. The PUT carries no body, and GetResultAsync maps
        /// 401 and 500 replies to the Datastore exceptions.
        /// </summary>
        public static async Task<bool> UpdateEvacAssistForDBSRecord(NetworkInfo networkInfo, string DBSID, bool EvacAssistance)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", string.Format("UpdateEvacAssistForDBSRecord/{0}/{1}", DBSID, EvacAssistance), true);

            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        #endregion
    }

    /// <summary>
    /// Groups the core-instruction endpoints. Both go through RunWebRequest, so error replies
    /// surface as WebException rather than as the Datastore exceptions thrown by GetResult.
    /// </summary>
    public static class CoreInstructionFunctions
    {
        public static Dictionary<string, string> AddCoreInstruction(NetworkInfo networkInfo, SelvoNia.CoreInstruction coreInstruction)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "AddCoreInstruction", true);

            // WriteToWebRequest returns the same request instance it was given, so ignoring the
            // return value is enough. The body has to be written here, before RunWebRequest
            // requests the response.
            Helpers.WriteToWebRequest(httpWebRequest, coreInstruction);

            return Helpers.RunWebRequest<Dictionary<string, string>>(httpWebRequest);
        }

        /// <summary>
        /// The Guid is formatted in its default hyphenated form,
        /// xxxxxxxx-xxxx-xxxx-xxxx-xxxxxxxxxxxx, as the last path segment. Json.NET fills the
        /// IEnumerable result with a concrete list.
        /// </summary>
        public static IEnumerable<SelvoNia.CoreInstruction> GetCoreInstructions(NetworkInfo networkInfo, Guid coreId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", String.Format("GetCoreInstructions/{0}", coreId), true);

            return Helpers.RunWebRequest<IEnumerable<SelvoNia.CoreInstruction>>(httpWebRequest);
        }
    }

    /// <summary>
    /// Central builder and executor for the requests in this file. The CreateWebRequest overloads
    /// set the URL, method, JSON content type, optional auth headers, proxy and certificate
    /// handling. The Write methods add a JSON body, and the Run, WebRequestResult and GetResult
    /// families execute the request and read the reply.
    /// </summary>
    public sealed class Helpers
    {
        /// <summary>
        /// Hosts that keep normal certificate validation even when a caller passes acceptAllCerts.
        /// Only the host part of baseUrl is matched, so scheme, port and path play no part.
        /// </summary>
        private static readonly HashSet<string> remoteHosts = new HashSet<string>(new[]
        {
            "cloud-portal.example",
            "203.0.113.25"
        });

        private const string _appJson = "application/json";

        /// <summary>
        /// Returns a WebProxy only when proxyInfo and its address are both set, and null otherwise.
        /// The builders that take a NetworkInfo assign this result to request.Proxy, so a null here
        /// sends the request directly, without the system default proxy.
        /// </summary>
        public static WebProxy ConfigureProxy(NetworkInfo networkInfo)
        {
            if (networkInfo.proxyInfo != null && networkInfo.proxyInfo.address != null)
            {
                WebProxy proxy = new WebProxy(networkInfo.proxyInfo.address, networkInfo.proxyInfo.portNumber);

                // Credentials are attached only when a proxy user name is given; otherwise the
                // proxy is returned without credentials set here.
                if (networkInfo.proxyInfo.userName != null)
                {
                    proxy.UseDefaultCredentials = false;
                    proxy.Credentials = new NetworkCredential(networkInfo.proxyInfo.userName, networkInfo.proxyInfo.userPassword);
                }
                return proxy;
            }

            return null;
        }

        #region REST call helpers

        /// <summary>
        /// Shorthand that keeps default certificate validation by passing acceptAllCerts as false.
        /// </summary>
        internal static HttpWebRequest CreateWebRequest(NetworkInfo networkInfo, string method, string urlPath)
        {
            return CreateWebRequest(networkInfo, method, urlPath, false);
        }

        /// <summary>
        /// The URL is a plain concatenation of baseUrl and urlPath with no separator inserted, so
        /// baseUrl must carry the trailing separator the routes expect. The four headers carry
        /// NetworkInfo's values on every request built here.
        /// </summary>
        internal static HttpWebRequest CreateWebRequest(NetworkInfo networkInfo, string method, string urlPath, bool acceptAllCerts)
        {
            var httpWebRequest = WebRequest.CreateHttp(networkInfo.baseUrl + urlPath);
            httpWebRequest.Method = method;
            httpWebRequest.ContentType = _appJson;
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Requests without a body go out with a zero length. WriteToWebRequest and
            // WriteToWebRequestAsync overwrite this with the real byte count before writing.
            httpWebRequest.ContentLength = 0;
            
            if (acceptAllCerts)
            {
                Uri baseUri;
                // The callback is added only when baseUrl parses and its host is outside
                // remoteHosts. A baseUrl that fails to parse leaves default validation in place.
                if (System.Uri.TryCreate(networkInfo.baseUrl, UriKind.RelativeOrAbsolute, out baseUri) && !remoteHosts.Contains(baseUri.Host))
                {
                    // The handler is set on this request only, not on ServicePointManager. Because
                    // it returns true, the server certificate is accepted whatever validation
                    // errors were found.
                    httpWebRequest.ServerCertificateValidationCallback += (sender, cert, chain, errors) => true;
                }
            }

            return httpWebRequest;
        }

        /// <summary>
        /// Same shorthand as above, for requests built without the auth headers.
        /// </summary>
        internal static HttpWebRequest CreateWebRequestNoAuth(NetworkInfo networkInfo, string method, string urlPath)
        {
            return CreateWebRequestNoAuth(networkInfo, method, urlPath, false);
        }

        /// <summary>
        /// Differs from CreateWebRequest only in skipping the four auth headers and the zero
        /// ContentLength. The door-access methods call it and add the headers themselves.
        /// </summary>
        internal static HttpWebRequest CreateWebRequestNoAuth(NetworkInfo networkInfo, string method, string urlPath, bool acceptAllCerts)
        {
            var httpWebRequest = WebRequest.CreateHttp(networkInfo.baseUrl + urlPath);
            httpWebRequest.Method = method;
            httpWebRequest.ContentType = _appJson;
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            if (acceptAllCerts)
            {
                Uri baseUri;
                if (System.Uri.TryCreate(networkInfo.baseUrl, UriKind.RelativeOrAbsolute, out baseUri) && !remoteHosts.Contains(baseUri.Host))
                {
                    httpWebRequest.ServerCertificateValidationCallback += (sender, cert, chain, errors) => true;
                }
            }

            return httpWebRequest;
        }

        /// <summary>
        /// Overload for callers that have a bare base URL instead of a NetworkInfo; it again
        /// defaults acceptAllCerts to false.
        /// </summary>
        internal static HttpWebRequest CreateWebRequestNoAuth(string baseUrl, string method, string urlPath)
        {
            return CreateWebRequestNoAuth(baseUrl, method, urlPath, false);
        }

        /// <summary>
        /// Takes no NetworkInfo, so no proxy is assigned and the request keeps the default proxy.
        /// Certificate handling follows the same remoteHosts rule as the other builders.
        /// </summary>
        internal static HttpWebRequest CreateWebRequestNoAuth(string baseUrl, string method, string urlPath, bool acceptAllCerts)
        {
            var httpWebRequest = WebRequest.CreateHttp(baseUrl + urlPath);
            httpWebRequest.Method = method;
            httpWebRequest.ContentType = _appJson;

            if (acceptAllCerts)
            {
                Uri baseUri;
                if (System.Uri.TryCreate(baseUrl, UriKind.RelativeOrAbsolute, out baseUri) && !remoteHosts.Contains(baseUri.Host))
                {
                    httpWebRequest.ServerCertificateValidationCallback += (sender, cert, chain, errors) => true;
                }
            }

            return httpWebRequest;
        }

        // These simply execute the web request and return the type
        internal static HttpStatusCode RunWebRequest(HttpWebRequest httpWebRequest)
        {
            // GetResponse throws WebException for 4xx and 5xx replies, so the code returned here
            // never comes from such an error reply. The response is disposed as soon as the code
            // is read.
            using (HttpWebResponse httpWebResponse = (HttpWebResponse)httpWebRequest.GetResponse())
            {
                return httpWebResponse.StatusCode;
            }
        }

        /// <summary>
        /// Awaitable form of RunWebRequest, with the same rule that error statuses surface as
        /// WebException rather than as a returned code.
        /// </summary>
        internal static async Task<HttpStatusCode> RunWebRequestAsync(HttpWebRequest httpWebRequest)
        {
            using (var httpWebResponse = (HttpWebResponse)await httpWebRequest.GetResponseAsync())
            {
                return httpWebResponse.StatusCode;
            }
        }

        /// <summary>
        /// Reads the whole body as text and deserializes it into T. No status mapping is done, so
        /// SystemFunctions and other callers see a raw WebException on error replies.
        /// </summary>
        internal static async Task<T> RunWebRequestAsync<T>(HttpWebRequest httpWebRequest)
        {
            using (var response = await httpWebRequest.GetResponseAsync())
            using (var streamReader = new StreamReader(response.GetResponseStream()))
            {
                var result = await streamReader.ReadToEndAsync();
                return JsonConvert.DeserializeObject<T>(result);
            }
        }

        /// <summary>
        /// Synchronous twin of RunWebRequestAsync&lt;T&gt;. It returns the typed reply without the
        /// Datastore exception mapping that GetResult adds.
        /// </summary>
        internal static T RunWebRequest<T>(HttpWebRequest httpWebRequest)
        {
            using (WebResponse response = httpWebRequest.GetResponse())
            {
                using (StreamReader streamReader = new StreamReader(response.GetResponseStream()))
                {
                    string result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<T>(result);
                }
            }
        }

        // the rest are helpers that are used to handle the rest call
        internal static async Task<string> WebRequestResultAsync(HttpWebRequest httpWebRequest)
        {
            // Returns the raw reply text without deserializing it, for callers that parse the body
            // themselves.
            using (var response = await httpWebRequest.GetResponseAsync())
            using (var streamReader = new StreamReader(response.GetResponseStream()))
            {
                return await streamReader.ReadToEndAsync();
            }
        }

        /// <summary>
        /// Synchronous form of WebRequestResultAsync; it also returns the unparsed body.
        /// </summary>
        internal static string WebRequestResult(HttpWebRequest httpWebRequest)
        {
            using (WebResponse response = httpWebRequest.GetResponse())
            {
                using (StreamReader streamReader = new StreamReader(response.GetResponseStream()))
                {
                    return streamReader.ReadToEnd();
                }
            }
        }

        /// <summary>
        /// Serializes value with Json.NET, encodes it as UTF-8 and sets ContentLength to the byte
        /// count, not the character count. For example, the string Café serializes to the
        /// six-character text "Café" with quotes, which is seven bytes because é takes two. The
        /// length is set before GetRequestStream because a write longer than the declared length is
        /// rejected.
        /// </summary>
        internal static HttpWebRequest WriteToWebRequest(HttpWebRequest httpWebRequest, object value)
        {
            UTF8Encoding encoder = new UTF8Encoding();
            byte[] data = encoder.GetBytes(JsonConvert.SerializeObject(value));

            httpWebRequest.ContentLength = data.Length;
            httpWebRequest.Expect = _appJson;

            using (Stream stream = httpWebRequest.GetRequestStream())
            {
                stream.Write(data, 0, data.Length);
                stream.Flush();
                // Closing the request stream finishes the body; only after this may the caller
                // request the response.
                stream.Close();

                return httpWebRequest;
            }
        }

        /// <summary>
        /// Async twin of WriteToWebRequest with the same length rule. Callers must await it before
        /// asking for the response, as UpdateQuickscanRoom does.
        /// </summary>
        internal static async Task<HttpWebRequest> WriteToWebRequestAsync(HttpWebRequest httpWebRequest, object value)
        {
            UTF8Encoding encoder = new UTF8Encoding();
            byte[] data = encoder.GetBytes(JsonConvert.SerializeObject(value));

            httpWebRequest.ContentLength = data.Length;
            httpWebRequest.Expect = _appJson;

            using (Stream stream = await httpWebRequest.GetRequestStreamAsync())
            {
                await stream.WriteAsync(data, 0, data.Length);
                await stream.FlushAsync();
                stream.Close();

                return httpWebRequest;
            }
        }

        /// <summary>
        /// Executes the request and deserializes the body into T. On a WebException, the status of
        /// the error reply decides what is thrown.
        /// </summary>
        internal static T GetResult<T>(HttpWebRequest httpWebRequest)
        {
            try
            {
                using (var response = (HttpWebResponse) httpWebRequest.GetResponse())
                {
                    return GetResultStream<T>(response);
                }
            }
            catch (WebException webException)
            {
                var httpWebResponse = (HttpWebResponse)webException.Response;
                if (httpWebResponse != null && httpWebResponse.StatusCode == HttpStatusCode.Unauthorized)
                {
                    // A 401 reply becomes DatastoreAuthException, with the WebException kept as
                    // the inner exception.
                    throw new DatastoreAuthException("Unauthorized", webException);
                }
                else if (httpWebResponse != null && httpWebResponse.StatusCode == HttpStatusCode.InternalServerError)
                {
                    // For a 500 reply, the error body is parsed as a JSON object and its Message
                    // value becomes the exception text, or null when that key is absent.
                    var message = GetResultStreamJTokenValue<string>(httpWebResponse, "Message");
                    throw new DatastoreInternalException(message, webException);
                }
                else
                {
                    // Other statuses, and any WebException without a response such as a connection
                    // failure, are rethrown with their original stack trace.
                    throw;
                }
            }
            catch (Exception)
            {
                throw;
            }
        }

        /// <summary>
        /// Awaitable twin of GetResult with the same 401 and 500 mapping. The Message value is read
        /// asynchronously before DatastoreInternalException is thrown.
        /// </summary>
        internal static async Task<T> GetResultAsync<T>(HttpWebRequest httpWebRequest)
        {
            try
            {
                using (var response = (HttpWebResponse)await httpWebRequest.GetResponseAsync())
                {
                    return await GetResultStreamAsync<T>(response);
                }
            }
            catch (WebException ex)
            {
                var response = (HttpWebResponse)ex.Response;

                if (response != null && response.StatusCode == HttpStatusCode.Unauthorized)
                {
                    throw new DatastoreAuthException("Unauthorized", ex);
                }
                else if (response != null && response.StatusCode == HttpStatusCode.InternalServerError)
                {
                    var message = await GetResultStreamJTokenValueAsync<string>(response, "Message");
                    throw new DatastoreInternalException(message, ex);
                }
                else
                {
                    throw;
                }
            }
            catch (Exception)
            {
                throw;
            }
        }

        /// <summary>
        /// Reads the body of a successful response to its end and deserializes it. GetResult
        /// disposes the response after this returns.
        /// </summary>
        private static T GetResultStream<T>(HttpWebResponse httpWebResponse)
        {
            using (StreamReader streamReader = new StreamReader(httpWebResponse.GetResponseStream()))
            {
                string result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<T>(result);
            }
        }

        /// <summary>
        /// Async twin of GetResultStream, awaiting the read before deserializing.
        /// </summary>
        private static async Task<T> GetResultStreamAsync<T>(HttpWebResponse httpWebResponse)
        {
            using (StreamReader streamReader = new StreamReader(httpWebResponse.GetResponseStream()))
            {
                var result = await streamReader.ReadToEndAsync();
                return JsonConvert.DeserializeObject<T>(result);
            }
        }

        /// <summary>
        /// Parses the error body as a JSON object and returns the value under key, converted to T.
        /// It returns default(T) when the object has no values or lacks the key; for example,
        /// {"Message":"Timeout"} with key Message yields "Timeout".
        /// </summary>
        private static T GetResultStreamJTokenValue<T>(HttpWebResponse httpWebResponse, string key)
        {
            using (StreamReader streamReader = new StreamReader(httpWebResponse.GetResponseStream()))
            {
                string body = streamReader.ReadToEnd();
                var data = (Newtonsoft.Json.Linq.JObject)JsonConvert.DeserializeObject(body);

                if (data.HasValues && data[key] != null)
                {
                    return data[key].Value<T>();
                }
            }

            return default(T);
        }

        /// <summary>
        /// Async twin of GetResultStreamJTokenValue, with the same default(T) rule for an empty
        /// object or a missing key.
        /// </summary>
        private static async Task<T> GetResultStreamJTokenValueAsync<T>(HttpWebResponse httpWebResponse, string key)
        {
            using (StreamReader streamReader = new StreamReader(httpWebResponse.GetResponseStream()))
            {
                string body = await streamReader.ReadToEndAsync();
                var data = (Newtonsoft.Json.Linq.JObject)JsonConvert.DeserializeObject(body);

                if (data.HasValues && data[key] != null)
                {
                    return data[key].Value<T>();
                }
            }

            return default(T);
        }
        #endregion
        #region Query Parameter

        /// <summary>
        /// Builds a query string from key/value pairs, dropping any pair whose value is null or
        /// whose ToString is empty or whitespace, and form-encodes the rest. For example, name "a
        /// b", id null and tag " " give "?name=a+b", and input with no usable pairs gives just "?".
        /// </summary>
        public static string QueryBuilder(IEnumerable<KeyValuePair<string, object>> args)
        {
            string query;
            var sb = new Dictionary<string, string>();
            foreach (var arg in args)
            {
                if (arg.Value == null)
                {
                    continue;
                }
                var value = arg.Value.ToString();
                if (!string.IsNullOrEmpty(value) && !string.IsNullOrWhiteSpace(value))
                {
                    // Dictionary.Add throws ArgumentException when the same key appears twice with
                    // usable values, so each key may carry at most one value.
                    sb.Add(arg.Key, value);
                }
            }
            using (var content = new FormUrlEncodedContent(sb))
            {
                // FormUrlEncodedContent escapes keys and values and joins the pairs with "&". The
                // result is read synchronously here by blocking on the task.
                query = content.ReadAsStringAsync().GetAwaiter().GetResult();
            }
            return "?" + query;
        }

        #endregion

    }

    /// <summary>
    /// Passport endpoints under the Visitors route. All three go through GetResult or
    /// GetResultAsync, so 401 and 500 replies become the Datastore exceptions.
    /// </summary>
    public static class PassportFunctions
    {
        public static IEnumerable<PassportPupilAssociationDetails> GetPupilAssociationDetailsForVisitor(
            NetworkInfo networkInfo, string emailAddress)
        {
            // The email address is placed into the path as given, followed by a trailing slash.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "Visitors/PupilAssociationDetails/" + emailAddress + "/", true);

            return Helpers.GetResult<IEnumerable<PassportPupilAssociationDetails>>(httpWebRequest);
        }

        public static async Task<IEnumerable<PassportInvitationStatus>> GetPupilContactsInvitationStatus(
            NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "Visitors/PupilContactsInvitationStatus/", true);

            return await Helpers.GetResultAsync<IEnumerable<PassportInvitationStatus>>(httpWebRequest);
        }

        public static async Task<Dictionary<string, string>> SendPassportInvitationEmail(
            NetworkInfo networkInfo,
            RecordType recordType,
            string email)
        {
            // The record type renders by its enum member name through string.Format. The POST
            // carries no body, so the zero ContentLength from CreateWebRequest is sent.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", string.Format("Visitors/SendPassportInvitationEmail/{0}/{1}", recordType, email), true);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }
    }

    /// <summary>
    /// QuickScan endpoints keyed by hardwareId under the NorleTraQuickScan route. Apart from
    /// UpdateQuickscanRoom, each comes as a sync and async pair that builds the same request and
    /// differs only in calling GetResult or GetResultAsync.
    /// </summary>
    public sealed class QuickScan
    {
        #region Callbacks

        public static async Task<Dictionary<string, string>> UpdateQuickscanRoom(NetworkInfo networkInfo, string hardwareId, string roomInfo)
        {
            // roomInfo is a string, so the body is a quoted JSON string; for example, Lab 2 is
            // sent as "Lab 2" with the quotes. The body is written before the response is
            // requested.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "NorleTraQuickScan/" + hardwareId + "/Room", true);

            await Helpers.WriteToWebRequestAsync(httpWebRequest, roomInfo);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }

        public static async Task<Dictionary<string, string>> ApproveQuickScanAsync(NetworkInfo networkInfo, string hardwareId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/ApproveQuickScan/" + hardwareId, true);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }

        public static Dictionary<string, string> ApproveQuickScan(NetworkInfo networkInfo, string hardwareId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/ApproveQuickScan/" + hardwareId, true);

            return Helpers.GetResult<Dictionary<string, string>>(httpWebRequest);
        }

        public static async Task<QuickScanInfo> GetQuickScanAsync(NetworkInfo networkInfo, string hardwareId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/QuickScanInfo/" + hardwareId, true);

            return await Helpers.GetResultAsync<QuickScanInfo>(httpWebRequest);
        }

        public static QuickScanInfo GetQuickScan(NetworkInfo networkInfo, string hardwareId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/QuickScanInfo/" + hardwareId, true);

            return Helpers.GetResult<QuickScanInfo>(httpWebRequest);
        }

        /// <summary>
        /// Uses the QuickScanInfo route without a hardwareId segment and reads the reply as a
        /// collection.
        /// </summary>
        public static async Task<IEnumerable<QuickScanInfo>> GetQuickScansAsync(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/QuickScanInfo", true);

            return await Helpers.GetResultAsync<IEnumerable<QuickScanInfo>>(httpWebRequest);
        }

        public static IEnumerable<QuickScanInfo> GetQuickScans(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/QuickScanInfo", true);

            return Helpers.GetResult<IEnumerable<QuickScanInfo>>(httpWebRequest);
        }

        public static async Task<Dictionary<string, string>> RemoveQuickScanAsync(NetworkInfo networkInfo, string hardwareId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/RemoveQuickScan/" + hardwareId, true);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }

        public static Dictionary<string, string> RemoveQuickScan(NetworkInfo networkInfo, string hardwareId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/RemoveQuickScan/" + hardwareId, true);

            return Helpers.GetResult<Dictionary<string, string>>(httpWebRequest);
        }

        public static async Task<Dictionary<string, string>> SetQuestionsEnabledAsync(NetworkInfo networkInfo, string hardwareId, bool questionsEnabled)
        {
            // questionsEnabled.ToString gives True or False, so the route ends in /True or /False.
            // The call is a GET that carries no body.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/SetQuestionsEnabled/" + hardwareId + "/" + questionsEnabled.ToString(), true);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
        }

        public static Dictionary<string, string> SetQuestionsEnabled(NetworkInfo networkInfo, string hardwareId, bool questionsEnabled)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "NorleTraQuickScan/SetQuestionsEnabled/" + hardwareId + "/" + questionsEnabled.ToString(), true);

            return Helpers.GetResult<Dictionary<string, string>>(httpWebRequest);
        }

        #endregion
    }

    /// <summary>
    /// Holds the store login token call. It uses RunWebRequestAsync and so lets error replies
    /// surface as WebException.
    /// </summary>
    public static class SystemFunctions
    {
        public static async Task<Dictionary<string, string>> GetStoreLoginToken(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "System/GetStoreLoginToken", true);

            return await Helpers.RunWebRequestAsync<Dictionary<string, string>>(httpWebRequest);
        }
    }

    /// <summary>
    /// Connection settings read by the request builders. baseUrl prefixes every route, the four
    /// header values go on each request built by CreateWebRequest, and proxyInfo feeds
    /// ConfigureProxy.
    /// </summary>
    public class NetworkInfo
    {
        /// <summary>
        /// The server details
        /// </summary>
        public string baseUrl { get; set; }

        /// <summary>
        /// Authentication details
        /// </summary>
        public string userName { get; set; }

        /// <summary>
        /// Authentication details
        /// </summary>
        public string userPassword { get; set; }

        /// <summary>
        /// Authentication details
        /// </summary>
        public string partnerId { get; set; }

        /// <summary>
        /// Proxy settings
        /// </summary>
        public Proxy proxyInfo { get; set; }

        /// <summary>
        /// Authentication header
        /// </summary>
        public string securityToken { get; set; }
    }

    /// <summary>
    /// Proxy settings read by ConfigureProxy. address must be set for a proxy to be used, and
    /// credentials are added only when userName is set.
    /// </summary>
    public class Proxy
    {
        public string address { get; set; }

        public int portNumber { get; set; }

        public string userName { get; set; }

        public string userPassword { get; set; }
    }
}
