/*
 * Client-side wrappers that run the actions of a remote HTTP service: attendance scan codes,
 * absence and sign-in reports, visitors, pupil data, rules, settings, reports and widgets. Every
 * method is static and takes a NetworkInfo. Its baseUrl is followed directly by the endpoint name
 * and any path values. Its user, password, partner and token values go into request headers, and
 * it is also passed to Helpers.ConfigureProxy. Most methods build the HttpWebRequest by hand,
 * write an optional JSON body, block on GetResponse and deserialize the whole response with
 * Newtonsoft.Json. The rest hand the same work to the Helpers request methods. No state is shared
 * between calls; the only ordering that matters is inside each method, where setup and body come
 * before the response is read.
 */
#region Using directives
using System;
using System.Collections.Generic;
using System.DirectoryServices.AccountManagement; // for UserPrincipal
using SelvoNia.Structures;
#endregion

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        #region Attendence checking functions
        /// <summary>
        /// Sends a batch of scans in one PUT to the AddScancodes endpoint and returns the boolean
        /// the service sends back. The request creation, body writing and result reading are all
        /// done by Helpers, so serialization and error handling follow whatever those helpers do.
        /// An empty sequence is still sent as a request.
        /// </summary>
        public static Boolean AddScancodes(NetworkInfo networkInfo, IEnumerable<ScanInfo> scaninfo)
        {
            System.Net.HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "AddScancodes", true);

            // The returned request replaces the local one, so the body-writing helper may hand
            // back a different instance than it received.
            httpWebRequest = Helpers.WriteToWebRequest(httpWebRequest, scaninfo);

            // The body must be written before this call, because reading the result is the point
            // where the request is sent.
            return Helpers.GetResult<bool>(httpWebRequest);
        }

        /// <summary>
        /// Asynchronous twin of AddScancodes, with the same verb, endpoint and body. Only the write
        /// and the read are awaited; creating the request stays synchronous.
        /// </summary>
        public static async System.Threading.Tasks.Task<Boolean> AddScancodesAsync(NetworkInfo networkInfo, IEnumerable<ScanInfo> scaninfo)
        {
            System.Net.HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "AddScancodes", true);

            // The body write is awaited before the result is requested, keeping the same
            // write-then-read order as the synchronous version.
            httpWebRequest = await Helpers.WriteToWebRequestAsync(httpWebRequest, scaninfo);

            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Posts a single scan to AddScancodeCore. The flag is appended to the path through
        /// bool.ToString, so true produces "AddScancodeCore/True" and false produces
        /// "AddScancodeCore/False". The service's reply is returned as string pairs.
        /// </summary>
        public static Dictionary<string, string> AddScancodeCore(NetworkInfo networkInfo, ScanInfo SI, bool UpdateOnSI)
        {
            System.Net.HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "POST", "AddScancodeCore/" + UpdateOnSI.ToString(), true);

            httpWebRequest = Helpers.WriteToWebRequest(httpWebRequest, SI);

            return Helpers.GetResult<Dictionary<string, string>>(httpWebRequest);
        }
        #endregion

        #region DBS Functions

        /// <summary>
        /// Fetches a count per reason for the range between the two dates. Each date is reduced to
        /// its day part with the "yyyy-MM-dd" pattern, so any time of day is dropped before the
        /// request is sent. The two dates become consecutive path segments in the order start, then
        /// end.
        /// </summary>
        public static Dictionary <string, int> GetDBSReasonFrequencies(NetworkInfo networkInfo, DateTime startDate, DateTime endDate)
        {
            var start = System.Net.WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd"));
            var end = System.Net.WebUtility.HtmlEncode(endDate.ToString("yyyy-MM-dd"));
            // The endpoint name is joined to baseUrl with no separator, so baseUrl is expected to
            // end where an endpoint name can follow directly.
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetDBSReasonFrequencies/" + start + "/" + end);
            request.Method = "GET";
            // The same four credential headers are added in every hand-built request in this
            // class. A change to how the service authenticates has to be repeated in each of them.
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            // ConfigureProxy's result is cast to IWebProxy, so it must return something that
            // implements that interface, or this cast throws InvalidCastException.
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            // GetResponse blocks the calling thread. It throws WebException on a failed connection
            // or on an error status, and nothing here catches it, so the exception reaches the
            // caller.
            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            // The reader wraps the response stream, and disposing it when the block ends also
            // closes that stream.
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                // The body is read in full as text before it is parsed, so the whole response is
                // held in memory at once. The JSON must be an object whose values are integers.
                return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, int>>(responseData);
            }
        }

        /// <summary>
        /// Gets the records for a single day. The date is cut to "yyyy-MM-dd", so two DateTimes on
        /// the same day produce the same request.
        /// </summary>
        public static List<DBSRecord> GetDBSAbsences(NetworkInfo networkInfo, DateTime absenceDate)
        {
            var date = System.Net.WebUtility.HtmlEncode(absenceDate.ToString("yyyy-MM-dd"));
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetDBSAbsences/" + date);
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<DBSRecord>>(responseData);
            }
        }

        /// <summary>
        /// Same request shape as GetDBSAbsences but aimed at the GetStayedSignedInDBS endpoint, and
        /// it also returns DBSRecord items.
        /// </summary>
        public static List<DBSRecord> GetStayedSignedInDBS(NetworkInfo networkInfo, DateTime forDate)
        {
            var date = System.Net.WebUtility.HtmlEncode(forDate.ToString("yyyy-MM-dd"));
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetStayedSignedInDBS/" + date);
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<DBSRecord>>(responseData);
            }
        }


        #endregion

        #region visitor system functions
        /// <summary>
        /// Takes no parameters besides the connection details. The response body is parsed directly
        /// as a single DateTime rather than as a collection.
        /// </summary>
        public static DateTime FirstVisitorDate (NetworkInfo networkInfo)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "FirstVisitorDate");
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<DateTime>(responseData);
            }
        }

        /// <summary>
        /// Lists visitors between two day-precision dates. The picture flag is added last in the
        /// path as "True" or "False" through bool.ToString. The path order is from, to, then the
        /// flag, and the service reads the segments by position.
        /// </summary>
        public static List<FullVisitorDetails> GetFullVisitorList(NetworkInfo networkInfo, DateTime fromDate, DateTime toDate, bool withPictures)
        {
            var fDate = System.Net.WebUtility.HtmlEncode(fromDate.ToString("yyyy-MM-dd"));
            var tDate = System.Net.WebUtility.HtmlEncode(toDate.ToString("yyyy-MM-dd"));
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetFullVisitorList/" + fDate + "/" + tDate + "/" + withPictures.ToString());
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<FullVisitorDetails>>(responseData);
            }
        }

        /// <summary>
        /// Posts a visitor comment as JSON and returns the service's reply as string pairs. This
        /// body-then-response pattern is reused by AddMISRule, AddReport, AddWidget and
        /// AddSystemRule.
        /// </summary>
        public static Dictionary<string, string> UpdateVisitorComment(NetworkInfo networkInfo, VisitorComment vComment)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "UpdateVisitorComment");
            // ContentType and Method are set before GetRequestStream is called, because an
            // HttpWebRequest cannot change them once the request stream has been opened.
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);
            // Opening the request stream starts the request, so all headers and the proxy are set
            // above this line.
            using (System.IO.StreamWriter writer = new System.IO.StreamWriter(request.GetRequestStream()))
            {
                var jsonData = Newtonsoft.Json.JsonConvert.SerializeObject(vComment);
                writer.Write(jsonData);
                writer.Flush();
                // Closing the writer also closes the request stream, which completes the body
                // before GetResponse is called. The later dispose by the using block acts on a
                // writer that is already closed and does nothing further.
                writer.Close();

            
                // The response is read inside the writer's using block, but only after the writer
                // has been closed, so the body is complete when the request is sent.
                System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
                using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
                {
                    var responseData = reader.ReadToEnd();
                    return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
                }
            }
        }
        #endregion

        #region MIS Data

        /// <summary>
        /// Fetches extended pupil data for one pupil and activity type over a time range, with two
        /// flags. All six values are placed in the path in a fixed order: from, to, pupIld,
        /// activityType, IncludeLowerSchool, IncludeSixthForm.
        /// </summary>
        public static List<ExtendedPupil> GetPupilExtended(NetworkInfo networkInfo, DateTime fromDate, DateTime toDate, string pupIld, string activityType, bool IncludeLowerSchool, bool IncludeSixthForm)
        {
            // Unlike the day-only methods, these timestamps keep the time down to milliseconds.
            // Using InvariantCulture stops the current culture from changing the separators or the
            // digits in the output.
            var fDate = System.Net.WebUtility.HtmlEncode(fromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture));
            var tDate = System.Net.WebUtility.HtmlEncode(toDate.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture));

            // pupIld and activityType are inserted as they stand, so a "/" inside either would
            // split into extra path segments. Each flag becomes "True" or "False".
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetPupilExtended/" + fDate + "/" + tDate + "/" + pupIld + "/" + activityType + "/"
                + IncludeLowerSchool.ToString() + "/" + IncludeSixthForm.ToString());
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<ExtendedPupil>>(responseData);
            }
        }


        #endregion

        #region MIS System Rules

        /// <summary>
        /// Posts a rule as JSON to AddMISRule and returns the service's reply as string pairs. The
        /// request is built the same way as UpdateVisitorComment.
        /// </summary>
        public static Dictionary<string, string> AddMISRule(NetworkInfo networkInfo, MISRule rule)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddMISRule");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);
            using (System.IO.StreamWriter writer = new System.IO.StreamWriter(request.GetRequestStream()))
            {
                var jsonData = Newtonsoft.Json.JsonConvert.SerializeObject(rule);
                writer.Write(jsonData);
                writer.Flush();
                writer.Close();

            
                System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
                using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
                {
                    var responseData = reader.ReadToEnd();
                    return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
                }
            }
        }

        /// <summary>
        /// Deletes a rule by placing its ID as the last path segment of a DELETE request. No
        /// request body is written, so the ID in the path is the only thing that identifies the
        /// rule.
        /// </summary>
        public static Dictionary<string, string> DeleteMISRule(NetworkInfo networkInfo, string ruleId)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteMISRule/" + ruleId);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);
            

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                   return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
            }
        }

        /// <summary>
        /// Reads all rules in one GET with no parameters besides the connection details. The
        /// response is parsed as a JSON array of MISRule.
        /// </summary>
        public static List<MISRule> GetMISRules (NetworkInfo networkInfo)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetMISRules");
            request.Method = "GET";
            
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<MISRule>>(responseData);
            }
        }
        #endregion

        #region SYSTEM SETUP
        /// <summary>
        /// Wraps the name and value in a SetSetting structure and posts it as JSON. The response
        /// goes through Helpers.RunWebRequest instead of the GetResult path used by the scan-code
        /// methods.
        /// </summary>
        public static Dictionary<string, string> SetSetting(NetworkInfo networkInfo, string settingName, string settingValue)
        {
            var setting = new SelvoNia.Structures.SetSetting();
            setting.settingName = settingName;
            setting.settingValue = settingValue;

            // The request is created first and then the body is written into it; the write must
            // finish before RunWebRequest sends the request.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "SetSetting", true);
            request = Helpers.WriteToWebRequest(request, setting);

            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }
        #endregion

        #region REPORT SETUP

        /// <summary>
        /// Posts a report definition as JSON and returns the service's reply as string pairs. The
        /// steps are identical to AddMISRule apart from the endpoint and the type that is
        /// serialized.
        /// </summary>
        public static Dictionary<string, string> AddReport(NetworkInfo networkInfo, NorleTraReport rpt)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddReport");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);
            using (System.IO.StreamWriter writer = new System.IO.StreamWriter(request.GetRequestStream()))
            {
                var jsonData = Newtonsoft.Json.JsonConvert.SerializeObject(rpt);
                writer.Write(jsonData);
                writer.Flush();
                writer.Close();


                // The body stream has been closed before this point, so the service receives the
                // complete report JSON before the response is read.
                System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
                using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
                {
                    var responseData = reader.ReadToEnd();
                    return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
                }
            }
        }


        /// <summary>
        /// Deletes a report by passing its ID as the final path segment of a DELETE request, with
        /// no body.
        /// </summary>
        public static Dictionary<string, string> DeleteReport(NetworkInfo networkInfo, string ReportID)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteReport/" + ReportID);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);


            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
            }
        }

        /// <summary>
        /// Gets every report definition in one GET. The response is a JSON array that is turned
        /// into NorleTraReport objects.
        /// </summary>
        public static List<NorleTraReport> GetAllReports(NetworkInfo networkInfo)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetAllReports");
            request.Method = "GET";

            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<NorleTraReport>>(responseData);
            }
        }

        #endregion

        #region WIDGETS 

        /// <summary>
        /// Posts a widget as JSON to AddWidget and returns the service's reply as string pairs. The
        /// parameter has the same name as its type, so inside this method the name Widget refers to
        /// the argument.
        /// </summary>
        public static Dictionary<string, string> AddWidget(NetworkInfo networkInfo, Widget Widget)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddWidget");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);
            using (System.IO.StreamWriter writer = new System.IO.StreamWriter(request.GetRequestStream()))
            {
                var jsonData = Newtonsoft.Json.JsonConvert.SerializeObject(Widget);
                writer.Write(jsonData);
                writer.Flush();
                writer.Close();


                System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
                using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
                {
                    var responseData = reader.ReadToEnd();
                    return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
                }
            }
        }


        /// <summary>
        /// Deletes a widget whose ID is appended to the path, following the same DELETE pattern as
        /// DeleteReport and DeleteMISRule.
        /// </summary>
        public static Dictionary<string, string> DeleteWidget(NetworkInfo networkInfo, string WidgetID)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteWidget/" + WidgetID);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);


            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
            }
        }

        /// <summary>
        /// Gets every widget in one GET, parsed from a JSON array into Widget objects.
        /// </summary>
        public static List<Widget> GetAllWidgets(NetworkInfo networkInfo)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetAllWidgets");
            request.Method = "GET";

            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<Widget>>(responseData);
            }
        }
        #endregion

        #region SYSTEM RULES

        /// <summary>
        /// Posts a SystemRule as JSON to AddSystemRule and returns the service's reply as string
        /// pairs. The argument is named Layout, but it is the rule object that gets serialized.
        /// </summary>
        public static Dictionary<string, string> AddSystemRule(NetworkInfo networkInfo, SystemRule Layout)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddSystemRule");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);
            using (System.IO.StreamWriter writer = new System.IO.StreamWriter(request.GetRequestStream()))
            {
                var jsonData = Newtonsoft.Json.JsonConvert.SerializeObject(Layout);
                writer.Write(jsonData);
                writer.Flush();
                writer.Close();


                System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
                using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
                {
                    var responseData = reader.ReadToEnd();
                    return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
                }
            }
        }

        /// <summary>
        /// Reads all system rules in one GET with no parameters besides the connection details.
        /// </summary>
        public static List<SystemRule> GetSystemRules(NetworkInfo networkInfo)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetSystemRules");
            request.Method = "GET";

            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);

            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<List<SystemRule>>(responseData);
            }
        }


        /// <summary>
        /// Removes a system rule by ID in the path of a DELETE request. A failure status comes back
        /// as a WebException from GetResponse, not as an entry in the returned dictionary.
        /// </summary>
        public static Dictionary<string, string> DeleteSystemRule(NetworkInfo networkInfo, string ID)
        {
            var request = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteSystemRule/" + ID);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = (System.Net.IWebProxy)Helpers.ConfigureProxy(networkInfo);


            System.Net.HttpWebResponse response = (System.Net.HttpWebResponse)request.GetResponse();
            using (System.IO.StreamReader reader = new System.IO.StreamReader(response.GetResponseStream()))
            {
                var responseData = reader.ReadToEnd();
                return Newtonsoft.Json.JsonConvert.DeserializeObject<Dictionary<string, string>>(responseData);
            }
        }

        #endregion
    }
}
