/*
 * Wraps a remote JSON-over-HTTP service as static calls for files, event attendance, activity
 * status, licences, pupil records, pupil images, pupil events and pupil deletion. Some methods
 * hand the work to Helpers: they create a request for a relative path, optionally write a body,
 * then run it and get back a typed value. The rest build an HttpWebRequest inline from
 * NetworkInfo, which supplies the base URL, four credential headers and the proxy. These write any
 * JSON body to the request stream before GetResponse and parse the reply with Newtonsoft. The only
 * shared state is the static ServicePointManager certificate callback, which each inline method
 * sets before it connects; calls need no particular order.
 */
using SelvoNia.Structures;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;
using System.Net;
using System.Net.Http;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {

        /// <summary>
        /// Builds the relative path from FileID and the flag; bool.ToString gives "True" or
        /// "False", so ID "a1" with true becomes "GetFile/a1/True". FileID is concatenated without
        /// escaping, so it must already be a valid single path segment. The return type is written
        /// as SelvoNia.Structures.FileInfo because System.IO is also imported and has its own
        /// FileInfo, so the short name would be ambiguous.
        /// </summary>
        public static SelvoNia.Structures.FileInfo GetFile(NetworkInfo networkInfo, string FileID, bool IncludeContect)
        {

            var wb = Helpers.CreateWebRequest(networkInfo, "GET", "GetFile/" + FileID + "/" + IncludeContect.ToString(), true);

            return Helpers.RunWebRequest<SelvoNia.Structures.FileInfo>(wb);
        }

        /// <summary>
        /// Same path shape as GetFile but keyed by a hash, for example "GetFileByHash/" + hash +
        /// "/False" when content is not wanted. The hash is inserted as-is, so it must contain no
        /// '/', '?' or '#' that would change the path.
        /// </summary>
        public static SelvoNia.Structures.FileInfo GetFileByHash(NetworkInfo networkInfo, string FileHash, bool IncludeContect)
        {

            var wb = Helpers.CreateWebRequest(networkInfo, "GET", "GetFileByHash/" + FileHash + "/" + IncludeContect.ToString(), true);

            return Helpers.RunWebRequest<SelvoNia.Structures.FileInfo>(wb);
        }

        /// <summary>
        /// GET "WasEventAttended/" + EventID through the helpers, with the reply read as a bool;
        /// EventID is not escaped.
        /// </summary>
        public static bool WasEventAttended(NetworkInfo networkInfo, string EventID)
        {

            var wb = Helpers.CreateWebRequest(networkInfo, "GET", "WasEventAttended/" + EventID, true);

            return Helpers.RunWebRequest<bool>(wb);
        }

        /// <summary>
        /// Both dates go into the path as consecutive segments, start first and finish second. This
        /// code does not check that start precedes finish; whatever order the caller passes is what
        /// the server receives.
        /// </summary>
        public static SelvoNia.Structures.ActivityStatus GetActivityStatus(NetworkInfo networkInfo, DateTime startDate, DateTime finishDate)
        {
            // The format string keeps only the year, month and day, so any time of day on either
            // argument is dropped. HtmlEncode leaves digits and hyphens as they are, so the
            // segment equals the formatted text.
            var sDate = WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd"));
            var eDate = WebUtility.HtmlEncode(finishDate.ToString("yyyy-MM-dd"));

            var wb = Helpers.CreateWebRequest(networkInfo, "GET", "GetActivityStatus/" + sDate + "/" + eDate, true);
            return Helpers.RunWebRequest<SelvoNia.Structures.ActivityStatus>(wb);
        }

        /// <summary>
        /// GET "isBadgeInUse/" + FileID, reading a bool from the reply; the argument is named
        /// FileID and is placed in the path unescaped.
        /// </summary>
        public static bool isBadgeInUse(NetworkInfo networkInfo, string FileID)
        {

            var wb = Helpers.CreateWebRequest(networkInfo, "GET", "isBadgeInUse/" + FileID, true);

            return Helpers.RunWebRequest<bool>(wb);
        }

        /// <summary>
        /// Inline POST to "ExpireScanCodes" with no body, returning the server's string-to-string
        /// reply map. The URL is baseUrl with the endpoint name appended and no separator added, so
        /// baseUrl needs a trailing slash. Without one, the name is glued onto the last segment of
        /// the base path.
        /// </summary>
        public static Dictionary<string, string> ExpireScanCodes(NetworkInfo networkInfo)
        {

            // ServerCertificateValidationCallback is a static property of ServicePointManager, so
            // this assignment replaces the callback for every HTTPS connection the process makes
            // afterwards, not only this one. Each inline method sets it again, so the callback is
            // in place whichever method runs first.
            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ExpireScanCodes");
            // The content type is set even though this call writes nothing to the request stream.
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            // The four credential values from NetworkInfo go out as custom headers on every call,
            // exactly as stored, with no encoding applied here.
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy comes from Helpers.ConfigureProxy for the same NetworkInfo, so every
            // inline call uses the same proxy decision as the helper-based calls.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The request stream is opened but nothing is written, so the POST carries only its
            // URL and headers. The response is fetched while the writer is still in scope.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // GetResponse throws WebException for a non-success HTTP status, so the body is
                // read and parsed only when the server answers successfully.
                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    // The whole body is read as text and parsed as a JSON object whose property
                    // values become dictionary entries keyed by property name.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        #region "Licensing"

        /// <summary>
        /// Inline POST to "GetLicences" with no body. The reply is expected to be a JSON array, and
        /// each element is deserialized into a Lic.
        /// </summary>
        public static List<Lic> GetLicences(NetworkInfo networkInfo)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetLicences");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Opened and left unwritten, as in ExpireScanCodes; the reply alone carries the data.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<List<Lic>>(result);
                }
            }
        }

        /// <summary>
        /// POSTs LicString to "ImportLicences" as a JSON string literal and returns the server's
        /// reply text unparsed. Unlike the dictionary-returning methods, a JSON string reply keeps
        /// its quotes and escapes in the returned value.
        /// </summary>
        public static string ImportLicences(NetworkInfo networkInfo, string LicString)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ImportLicences");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // SerializeObject on a string yields a quoted, escaped JSON literal: ab"c becomes
                // "ab\"c", and a null LicString becomes the bare token null.
                var json = JsonConvert.SerializeObject(LicString);

                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing the writer closes the request stream and completes the body. That has to
                // happen before GetResponse, which sends the request and waits for the reply.
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    // Returned as raw text, so an empty reply gives an empty string rather than
                    // null.
                    return streamReader.ReadToEnd();
                }
            }
        }

        #endregion




        #region "Pupils"

        /// <summary>
        /// Serializes one PupilRecord to a JSON object, POSTs it to "AddPupilRecord" and parses the
        /// reply as a string-to-string map. The record is sent in full, with whatever fields
        /// Newtonsoft includes for PupilRecord.
        /// </summary>
        public static Dictionary<string, string> AddPupilRecord(NetworkInfo networkInfo, SelvoNia.Structures.PupilRecord pupil)
            {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddPupilRecord");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Write, flush and close happen in that order inside the using, so the body is
            // complete before GetResponse runs.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var json = JsonConvert.SerializeObject(pupil);

                streamWriter.Write(json);
                streamWriter.Flush();
                // The using block later disposes the same writer again, which does nothing on an
                // already closed StreamWriter.
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);

                }
            }
        }

        /// <summary>
        /// GET "GetPupil/" + PupilID through the helpers, with the reply deserialized into a
        /// PupilRecord; the ID is not escaped.
        /// </summary>
        public static SelvoNia.Structures.PupilRecord GetPupil(NetworkInfo networkInfo, string PupilID) {

            var wb = Helpers.CreateWebRequest(networkInfo, "GET", "GetPupil/" + PupilID, true);

            return Helpers.RunWebRequest<SelvoNia.Structures.PupilRecord>(wb);
        }

        /// <summary>
        /// The flag becomes a path segment via bool.ToString, so false gives "GetPupilList/False".
        /// The reply is read as a list of PupilRecord.
        /// </summary>
        public static List<SelvoNia.Structures.PupilRecord> GetPupilList(NetworkInfo networkInfo, bool IncludeDisabled) {

            var wb = Helpers.CreateWebRequest(networkInfo, "GET", "GetPupilList/" + IncludeDisabled.ToString(), true);

            return Helpers.RunWebRequest<List<SelvoNia.Structures.PupilRecord>>(wb);
        }

        /// <summary>
        /// Same body and reply handling as AddPupilRecord; only the endpoint name "ChangePupil"
        /// differs. The entire record is serialized, so fields the caller leaves at their defaults
        /// are sent as those defaults.
        /// </summary>
        public static Dictionary<string, string> ChangePupil(NetworkInfo networkInfo, SelvoNia.Structures.PupilRecord pupil)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ChangePupil");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var json = JsonConvert.SerializeObject(pupil);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// Serializes the whole list as one JSON array and sends it in a single POST. An empty list
        /// still makes a request with body "[]". The reply map is returned as parsed.
        /// </summary>
        public static Dictionary<string, string> UpdatePupilsByAdmissionsNumber(NetworkInfo networkInfo, List<SelvoNia.Structures.PupilRecord> pupils)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "UpdatePupilsByAdmissionsNumber");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The list is serialized in its own order; this code does not sort or deduplicate
                // the records.
                var json = JsonConvert.SerializeObject(pupils);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// The body and reply handling are identical to UpdatePupilsByAdmissionsNumber. Only the
        /// endpoint name differs, so any difference in how records are matched lies with the
        /// server.
        /// </summary>
        public static Dictionary<string, string> UpdatePupilsByPersonID(NetworkInfo networkInfo, List<SelvoNia.Structures.PupilRecord> pupils)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "UpdatePupilsByPersonID");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var json = JsonConvert.SerializeObject(pupils);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// Same operation style as the other bulk pupil updates, but it goes through the helpers:
        /// create a POST for "UpdatePupilsByPupilID", write the list, then run it and parse the
        /// reply as a map.
        /// </summary>
        public static Dictionary<string, string> UpdatePupilsByPupilID(NetworkInfo networkInfo, List<SelvoNia.Structures.PupilRecord> pupils) {

            var wb = Helpers.CreateWebRequest(networkInfo, "POST", "UpdatePupilsByPupilID", true);
            // WriteToWebRequest returns a request, and that returned value is the one passed to
            // RunWebRequest, so the reassignment must stay.
            wb = Helpers.WriteToWebRequest(wb, pupils);

            return Helpers.RunWebRequest<Dictionary<string, string>>(wb);
        }

        /// <summary>
        /// POST to "DisablePupil/" + PupilID with no body; the ID in the path is the only payload,
        /// and the reply is parsed as a string-to-string map.
        /// </summary>
        public static Dictionary<string, string> DisablePupil(NetworkInfo networkInfo, string PupilID)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DisablePupil/" + PupilID);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// Plain GET with no content type and no request stream. HttpWebRequest throws
        /// ProtocolViolationException if GetRequestStream is called for a GET, so GetResponse is
        /// called directly.
        /// </summary>
        public static string GetPupilImage(NetworkInfo networkInfo, string Id)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetPupilImage/" + Id);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                // The body must be a JSON string literal. DeserializeObject<string> removes the
                // surrounding quotes and unescapes it, and a body of the token null yields null.
                return JsonConvert.DeserializeObject<string>(result);
            }
        }

        /// <summary>
        /// Same GET-and-parse-a-JSON-string pattern as GetPupilImage, on "GetPupilCovert/" with
        /// EventId appended unescaped.
        /// </summary>
        public static string GetPupilCovert(NetworkInfo networkInfo, string EventId)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetPupilCovert/" + EventId);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);

            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<string>(result);
            }
        }

        /// <summary>
        /// Identical in shape to GetPupilCovert; only the endpoint "GetDBSCovert/" differs, with
        /// EventId appended unescaped.
        /// </summary>
        public static string GetDBSCovert(NetworkInfo networkInfo, string EventId)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetDBSCovert/" + EventId);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);

            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<string>(result);
            }
        }

        /// <summary>
        /// GET with no path parameters. The reply must be a JSON array of strings, which becomes a
        /// List&lt;string&gt; in server order.
        /// </summary>
        public static List<string> GetUniqueChecks(NetworkInfo networkInfo)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetUniqueChecks");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);

            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<string>>(result);
            }
        }

        /// <summary>
        /// Same as GetUniqueChecks but on "GetUniqueCustomFields"; a JSON array of strings becomes
        /// the returned list.
        /// </summary>
        public static List<string> GetUniqueCustomFields(NetworkInfo networkInfo)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetUniqueCustomFields");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);

            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<string>>(result);
            }
        }


        #endregion




        #region "Pupil Images"

        /// <summary>
        /// The target ID travels in the path, and the image string travels as the JSON body. Both
        /// are needed: the URL says which pupil, and the body says what to store.
        /// </summary>
        public static Dictionary<string, string> ReplacePupilImage(NetworkInfo networkInfo, string PupilID, string PupilImage)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ReplacePupilImage/" + PupilID);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The image text is sent as a JSON string literal, so quotes and backslashes
                // inside it are escaped by the serializer. A null image becomes the body null.
                var json = JsonConvert.SerializeObject(PupilImage);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        #endregion
        #region "Pupil Events"

        /// <summary>
        /// Helper-based POST of a single PupilEvent to "AddPupilEvent". Inside the method, the name
        /// PupilEvent refers to the parameter, not the type.
        /// </summary>
        public static Dictionary<string, string> AddPupilEvent(NetworkInfo networkInfo, PupilEvent PupilEvent) {
            var wb = Helpers.CreateWebRequest(networkInfo, "POST", "AddPupilEvent", true);
            wb = Helpers.WriteToWebRequest(wb, PupilEvent);
            return Helpers.RunWebRequest<Dictionary<string, string>>(wb);
        }
            /// <summary>
            /// Like AddPupilEvent but with the plural endpoint and a list, which WriteToWebRequest
            /// receives as a whole, so the events go in one request.
            /// </summary>
            public static Dictionary<string,string> AddPupilEvents(NetworkInfo networkInfo, List<PupilEvent> PupilEvent) {
            var wb = Helpers.CreateWebRequest(networkInfo, "POST", "AddPupilEvents", true);
            wb = Helpers.WriteToWebRequest(wb, PupilEvent);
            return Helpers.RunWebRequest<Dictionary<string,string>>(wb);
        }
        

        /// <summary>
        /// Inline POST of the whole event list as one JSON array to "UpdatePupilEvents", returning
        /// the parsed reply map; an empty list still sends "[]".
        /// </summary>
        public static Dictionary<string, string> UpdatePupilEvents(NetworkInfo networkInfo, List<SelvoNia.Structures.PupilEvent> PupilEvent)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "UpdatePupilEvents");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var json = JsonConvert.SerializeObject(PupilEvent);

                streamWriter.Write(json);
                streamWriter.Flush();
                // The request stream must be closed before GetResponse so the body is complete
                // when the request is sent.
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        #endregion


        #region "Pupil Activity"

        /// <summary>
        /// Sends a list of PupilRecord, not a dedicated activity type, to
        /// "AddPupilLastActivityInformation". Each record is serialized in full, so any fields the
        /// caller fills in are sent along with whatever activity fields the server reads.
        /// </summary>
        public static Dictionary<string, string> AddPupilLastActivityInformation(NetworkInfo networkInfo, List<SelvoNia.Structures.PupilRecord> PupilRecord)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddPupilLastActivityInformation");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var json = JsonConvert.SerializeObject(PupilRecord);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }




        #endregion

        /// <summary>
        /// Uses the DELETE verb with the pupil ID in the path. The request stream is opened but
        /// never written, so the only input is the URL and the headers.
        /// </summary>
        public static Dictionary<string, string> DeletePupil(NetworkInfo networkInfo, string PupilId)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeletePupil/" + PupilId);
            httpWebRequest.ContentType = "application/json";
            // The verb is set before GetRequestStream is called, because the method cannot be
            // changed once the request stream has been obtained.
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// DELETE on "DeleteAllPupils" with no ID and no body; the endpoint name alone selects the
        /// operation, and the reply is parsed as a string-to-string map.
        /// </summary>
        public static Dictionary<string, string> DeleteAllPupils(NetworkInfo networkInfo)
        {

            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            //Set the various webrequest objects
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteAllPupils");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                var httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        /// <summary>
        /// Helper-based POST to "CheckPupilEventStatus/" + PupilId. WriteToWebRequest is not
        /// called, so nothing is written before RunWebRequest executes it, and the ID in the path
        /// is the only input.
        /// </summary>
        public static Dictionary<string, string> CheckPupilEventStatus(NetworkInfo networkInfo, string PupilId)
        {

            var wb = Helpers.CreateWebRequest(networkInfo, "POST", "CheckPupilEventStatus/" + PupilId, true);

            return Helpers.RunWebRequest<Dictionary<string, string>>(wb);
        }
    }
}
