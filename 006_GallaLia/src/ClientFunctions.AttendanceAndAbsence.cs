/*
 * Exposes one static method per server endpoint: messages, class marks, attendance, DBS and
 * visitor changes, departments, working hours, absences, absence types, holiday allowances and a
 * connector version. Each method sends one HTTP request and turns the JSON reply into typed
 * objects with Json.NET. Most methods build the HttpWebRequest inline: they install
 * ValidateServerCertificate as the process-wide certificate callback, append a path to
 * networkInfo.baseUrl, add four credential headers and the proxy from Helpers.ConfigureProxy,
 * write an optional JSON body, then read and deserialize the whole reply. The other methods leave
 * request setup and execution to Helpers.CreateWebRequest, WriteToWebRequest, RunWebRequest,
 * GetResult and GetResultAsync. The inline methods catch nothing, so network, HTTP-status and JSON
 * errors reach the caller as exceptions.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Globalization;
using Newtonsoft.Json;
using SelvoNia.Structures;
using SelvoNia.ResponseStructures;
using System.Threading.Tasks;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        /// <summary>
        /// Sends both bounds of a time window as path segments and maps the JSON array in the reply
        /// onto InViewMessage objects.
        /// </summary>
        public static List<InViewMessage> GetInViewMessages(
            NetworkInfo networkInfo, 
            DateTime startdate,
            DateTime enddate)
        {
            // ServerCertificateValidationCallback is a static ServicePointManager setting, so this
            // assignment governs certificate checks for every later HttpWebRequest in the process,
            // not just this one. Each inline method reassigns it before creating its request, so
            // the callback is in place by the time the TLS connection is opened.
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // The culture-invariant pattern gives a fixed 24-hour layout at second precision, with
            // no time-zone conversion and no offset, so the DateTime is sent exactly as held.
            // HtmlEncode leaves digits, hyphens, colons and the space unchanged, so the segment is
            // just the formatted text. For example, 13:05:09.750 goes out as 13:05:09, and the
            // milliseconds are lost.
            string strstartdate = WebUtility.HtmlEncode(startdate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            // The end bound takes the same format. Nothing checks that it falls after the start;
            // the pair is sent as given and the server decides what a reversed range means.
            string strenddate = WebUtility.HtmlEncode(enddate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            // do the Get
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"GetInViewMessages/" + strstartdate + "/" + strenddate);
            // A GET carries no body, so this header only labels the request; the reply is parsed
            // as JSON whatever content type the server declares.
            request.ContentType = "application/json";
            request.Method = "GET";
            // These four headers carry the caller's identity to the server and are added from
            // networkInfo on every inline call. Each method repeats the block, so a change to the
            // credential scheme has to be made in every copy.
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy is chosen by Helpers.ConfigureProxy from the same networkInfo, in the same
            // way as in every other inline method here.
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            // GetResponse sends the request and waits for the reply headers. For an error status
            // such as 404 or 500 it throws WebException instead of returning, so a failed call
            // never reaches the deserialization step.
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            // Disposing the reader at the end of the block also closes the response stream
            // underneath it.
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                // The entire body is buffered into one string before parsing starts.
                string content = returnReader.ReadToEnd();
                // A reply body of null yields null rather than an empty list, so a caller that
                // iterates the result must allow for that.
                return JsonConvert.DeserializeObject<List<InViewMessage>>(content);
            }
        }

        #region class marking functions
        /// <summary>
        /// Fetches the session marks for one form. FormId is appended as-is as the final path
        /// segment, so it must not contain a slash.
        /// </summary>
        public static List<ClassMarkSessionMark> GetClassMarkSessionMarks(NetworkInfo networkInfo, string FormId)
        {
            // The process-wide callback is reset here on each call, in the same way as in the
            // method above.
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            // do the Get
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"GetClassMarkSessionMarks/" + FormId);
            request.ContentType = "application/json";
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            // An error status from the server surfaces at this point as a WebException.
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                // The result has the same element type that WriteClassMarkSessionMarks posts, so
                // marks that are read, edited and written back keep one shape throughout.
                return JsonConvert.DeserializeObject<List<ClassMarkSessionMark>>(content);
            }
        }

        /// <summary>
        /// Posts the whole list of marks as a single JSON array and returns the boolean the server
        /// sends back.
        /// </summary>
        public static bool WriteClassMarkSessionMarks(NetworkInfo networkInfo, List<ClassMarkSessionMark> sessionMarks)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"WriteClassMarkSessionMarks");
            request.ContentType = "application/json";
            // POST is used because the marks travel in the body rather than in the path.
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            // GetRequestStream commits the request line and headers, so Method, ContentType, the
            // headers and Proxy must all be set before this point; changing them afterwards throws
            // InvalidOperationException.
            using (StreamWriter requestWriter = new StreamWriter(request.GetRequestStream()))
            {
                // Despite its name, this variable holds the outgoing JSON body and not a reply.
                // For example, an empty list serializes to [].
                string response = JsonConvert.SerializeObject(sessionMarks);
                requestWriter.Write(response);
                requestWriter.Flush();
                // Closing the writer closes the request stream, which completes the body before
                // GetResponse asks for the reply; the Dispose from the using statement then does
                // nothing further.
                requestWriter.Close();
                // The reply is requested inside the writer's using block, but only after Close, so
                // the body has already been sent in full.
                HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();
                using (StreamReader returnReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string content = returnReader.ReadToEnd();
                    // The body must parse as a JSON boolean such as true or false; a null body
                    // cannot become a bool and makes the call throw.
                    return JsonConvert.DeserializeObject<bool>(content);
                }
            }
        }
        #endregion

        #region attendance functions

        /// <summary>
        /// Takes no filter arguments and returns the attendance for every form in one reply, so the
        /// response size grows with the data held on the server.
        /// </summary>
        public static List<FormAttendance> GetEntireAttendance(NetworkInfo networkInfo)
        {
            ServicePointManager.ServerCertificateValidationCallback = 
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"GetEntireAttendance");
            request.ContentType = "application/json";
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            // A failing status throws WebException here, as in the other inline GETs.
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                // Each FormAttendance entry in the result comes from one element of the JSON array
                // in the reply.
                return JsonConvert.DeserializeObject<List<FormAttendance>>(content);
            }
        }        
        #endregion

        #region New Dodgy DBS Functions
        /// <summary>
        /// Formats both bounds, fills them into the ObtainDBSRecordsByLastUpdated path, and leaves
        /// building and running the request to Helpers. The endpoint name differs from the method
        /// name, so search by path when matching server routes.
        /// </summary>
        public static List<DBSRecord> GetDBSChanged(NetworkInfo networkInfo, DateTime FromDate, DateTime ToDate)
        {
            // The .fff suffix keeps milliseconds. For example, 09:30:00.250 is sent as
            // 09:30:00.250, whereas GetInViewMessages would send 09:30:00. Both bounds therefore
            // reach the server at millisecond precision.
            string strFromDate = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string strToDate = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            // This method sets no callback, headers or proxy itself; any setup the request needs
            // is done by Helpers.CreateWebRequest. The trailing true is passed in the same way by
            // every Helpers-based method in this class.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("ObtainDBSRecordsByLastUpdated/{0}/{1}", strFromDate, strToDate), true);

            // The type argument tells Helpers.RunWebRequest what to build from the reply, and this
            // method returns that result unchanged.
            return Helpers.RunWebRequest<List<DBSRecord>>(request);
        }

        /// <summary>
        /// Same shape as GetDBSChanged, but it queries the GetPreBookedEntitiesChangedByDate
        /// endpoint and returns BasicPreBookedDetails items.
        /// </summary>
        public static List<BasicPreBookedDetails> GetPreBookedChanged(NetworkInfo networkInfo, DateTime FromDate, DateTime ToDate)
        {
            string strFromDate = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string strToDate = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            // Bounds are inserted positionally, from first and to second, through string.Format
            // placeholders {0} and {1}.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetPreBookedEntitiesChangedByDate/{0}/{1}", strFromDate, strToDate), true);

            return Helpers.RunWebRequest<List<BasicPreBookedDetails>>(request);
        }

        /// <summary>
        /// Queries activity records of pre-booked entries in a millisecond-precision window and
        /// returns VisitorActivity items. The path spells Prebook differently from the method name.
        /// </summary>
        public static List<VisitorActivity> GetPreBookedActivityByDate(NetworkInfo networkInfo, DateTime FromDate, DateTime ToDate)
        {
            string strFromDate = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string strToDate = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetPrebookActivityByDate/{0}/{1}", strFromDate, strToDate), true);

            return Helpers.RunWebRequest<List<VisitorActivity>>(request);
        }

        /// <summary>
        /// Selects visitors by their last-updated time. GetVisitorActivityChanged returns the same
        /// type but selects by activity date, so the two can disagree about which visitors fall in
        /// a window.
        /// </summary>
        public static List<ExtendedVisitorDetails> GetVisitorsChanged(NetworkInfo networkInfo, DateTime FromDate, DateTime ToDate)
        {
            string strFromDate = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string strToDate = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetVisitorEntitiesByLastUpdated/{0}/{1}", strFromDate, strToDate), true);

            return Helpers.RunWebRequest<List<ExtendedVisitorDetails>>(request);
        }

        /// <summary>
        /// Differs from GetVisitorsChanged only in the endpoint name, which selects by activity
        /// date instead of by last update.
        /// </summary>
        public static List<ExtendedVisitorDetails> GetVisitorActivityChanged(NetworkInfo networkInfo, DateTime FromDate, DateTime ToDate)
        {
            string strFromDate = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string strToDate = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));

            // The GetVisitorEntitiesByActivityDate path is the only part that distinguishes this
            // call from the previous method.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetVisitorEntitiesByActivityDate/{0}/{1}", strFromDate, strToDate), true);

            return Helpers.RunWebRequest<List<ExtendedVisitorDetails>>(request);
        }
        #endregion

        #region departments
        /// <summary>
        /// Posts one Department as a JSON object and returns the server's reply as string keys and
        /// values. The keys are set by the server and are not inspected here.
        /// </summary>
        public static Dictionary<string, string> AddDepartment(NetworkInfo networkInfo, Department Dest)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"AddDepartment");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Opening the request stream fixes everything set above, so the body is written only
            // after configuration is complete.
            using (StreamWriter requestWriter = new StreamWriter(request.GetRequestStream()))
            {
                // The serialized Department is the whole request body; nothing wraps it.
                string response = JsonConvert.SerializeObject(Dest);
                requestWriter.Write(response);
                requestWriter.Flush();
                requestWriter.Close();
                HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();
                using (StreamReader returnReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string content = returnReader.ReadToEnd();
                    // The reply is expected to be a flat JSON object of string values. Nested
                    // objects or arrays in it would make DeserializeObject throw.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
                }
            }
        }

        /// <summary>
        /// Sends a DELETE with the department id in the path and no body, and returns the server's
        /// string dictionary.
        /// </summary>
        public static Dictionary<string, string> DeleteDepartment(NetworkInfo networkInfo, string DeptId)
        {
            ServicePointManager.ServerCertificateValidationCallback = 
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // DeptId is concatenated as-is, so it must form a single path segment.
            // WebRequest.Create escapes characters such as spaces when it parses the URL, but a
            // slash would start a new segment.
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"DeleteDepartment/"+ DeptId);
            request.ContentType = "application/json";
            // DELETE here carries no body, so the JSON content type only labels the request.
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
            }
        }

        /// <summary>
        /// Lists every department. Unlike the POST and DELETE calls, no ContentType is set, because
        /// nothing is sent.
        /// </summary>
        public static List<Department> ListDepartments(NetworkInfo networkInfo)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"ListDepartments");
            // Only Method is set before the headers; a ContentType is unnecessary for a request
            // without a body.
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<Department>>(content);
            }
        }
        #endregion

        #region working hours
        /// <summary>
        /// Posts a list of WorkingHours in one request, so several entries are sent together and
        /// answered with a single dictionary.
        /// </summary>
        public static Dictionary<string, string> AddWorkingHours(NetworkInfo networkInfo, List<WorkingHours> WH)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"AddWorkingHours");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (StreamWriter requestWriter = new StreamWriter(request.GetRequestStream()))
            {
                // The list serializes to a JSON array, which is the body shape the AddWorkingHours
                // endpoint receives.
                string response = JsonConvert.SerializeObject(WH);
                requestWriter.Write(response);
                requestWriter.Flush();
                requestWriter.Close();
                HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();
                using (StreamReader returnReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string content = returnReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
                }
            }
        }

        /// <summary>
        /// Removes one working-hours entry by its id, appended to the path as-is.
        /// </summary>
        public static Dictionary<string, string> DeleteWorkingHours(NetworkInfo networkInfo, string Id)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"DeleteWorkingHours/" + Id);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
            }
        }

        /// <summary>
        /// Lists the working hours filtered by the DBSID segment, which is appended as-is.
        /// </summary>
        public static List<WorkingHours> ListWorkingHours(NetworkInfo networkInfo, string DBSID)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"ListWorkingHours/" + DBSID);
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<WorkingHours>>(content);
            }
        }
        #endregion

        #region absence
        /// <summary>
        /// Posts a single Absence as a JSON object and returns the server's string dictionary.
        /// </summary>
        public static Dictionary<string, string> AddAbsence(NetworkInfo networkInfo, Absence Abs)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"AddAbsence");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (StreamWriter requestWriter = new StreamWriter(request.GetRequestStream()))
            {
                // The Absence object is the whole request body.
                string response = JsonConvert.SerializeObject(Abs);
                requestWriter.Write(response);
                requestWriter.Flush();
                requestWriter.Close();
                HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();
                using (StreamReader returnReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string content = returnReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
                }
            }
        }


        /// <summary>
        /// Deletes one absence by id with a bodiless DELETE, in the same way as DeleteWorkingHours.
        /// </summary>
        public static Dictionary<string, string> DeleteAbsence(NetworkInfo networkInfo, string Id)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"DeleteAbsence/" + Id);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
            }
        }

        /// <summary>
        /// Lists absences with no filter argument, so every absence the server returns is
        /// deserialized at once.
        /// </summary>
        public static List<Absence> ListAbsence(NetworkInfo networkInfo)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"ListAbsence");
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<Absence>>(content);
            }
        }

        /// <summary>
        /// Posts one AbsenceType as a JSON object; the reply shape matches AddAbsence.
        /// </summary>
        public static Dictionary<string, string> AddAbsenceType(
            NetworkInfo networkInfo,
            AbsenceType AT)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"AddAbsenceType");
            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (StreamWriter requestWriter = new StreamWriter(request.GetRequestStream()))
            {
                string response = JsonConvert.SerializeObject(AT);
                requestWriter.Write(response);
                requestWriter.Flush();
                requestWriter.Close();
                HttpWebResponse httpResponse = (HttpWebResponse)request.GetResponse();
                using (StreamReader returnReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string content = returnReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
                }
            }
        }

        /// <summary>
        /// Deletes an absence type by the id appended to the path.
        /// </summary>
        public static Dictionary<string, string> DeleteAbsenceType(NetworkInfo networkInfo, string Id)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"DeleteAbsenceType/" + Id);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(content);
            }
        }

        /// <summary>
        /// Returns every absence type the server lists, with no arguments beyond the connection
        /// details.
        /// </summary>
        public static List<AbsenceType> ListAbsenceType(NetworkInfo networkInfo)
        {
            ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + @"ListAbsenceType");
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (StreamReader returnReader = new StreamReader(response.GetResponseStream()))
            {
                string content = returnReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<AbsenceType>>(content);
            }
        }
        #endregion

        #region holiday allowance

        /// <summary>
        /// Builds, fills and runs a POST through Helpers instead of repeating the inline steps. The
        /// order create, write, run matters: the body has to be written before the request is sent.
        /// </summary>
        public static Dictionary<string, string> AddHolidayAllowance(
            NetworkInfo networkInfo,
            HolidayAllowance Allow)
        {
            // Only the endpoint name is given; Helpers.CreateWebRequest combines it with
            // networkInfo.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddHolidayAllowance", true);

            // The request is reassigned to whatever Helpers.WriteToWebRequest returns, so the
            // object it hands back, not the original, is the one that gets run.
            request = Helpers.WriteToWebRequest(request, Allow);

            // The reply is turned into the same string dictionary as the inline Add methods
            // return.
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Builds a bodiless DELETE with the id appended as-is to the DeleteHolidayAllowance path
        /// and runs it through Helpers.
        /// </summary>
        public static Dictionary<string, string> DeleteHolidayAllowance(NetworkInfo networkInfo, string Id)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteHolidayAllowance/" + Id, true);

            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Lists the holiday allowances for one DBSID, which is appended as-is to the path.
        /// </summary>
        public static List<HolidayAllowance> ListHolidayAllowance(NetworkInfo networkInfo, string DBSID)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "ListHolidayAllowance/" + DBSID, true);

            return Helpers.RunWebRequest<List<HolidayAllowance>>(request);
        }
        #endregion

        #region DBS Images
        /// <summary>
        /// Returns all DBS Records which had their last movement between the two dates passed
        /// </summary>
        /// <param name="networkInfo">the NetworkInfo object to tell the system which server to connect to</param>
        /// <param name="startDate">the start date and time</param>
        /// <param name="endDate">the end date and time</param>
        /// <param name="includeStaff">true to return staff dbs records</param>
        /// <param name="includeNonStaff">true to return non staff dbs records</param>
        /// <param name="includeImage">true to return images as base64 strings</param>
        /// <param name="central">true to return central DBS records</param>
        /// <returns>a list of DBS Events (which contains the image and details)</returns>
        public static List<DBSEvent> GetAllDbsEvents(
         NetworkInfo networkInfo,
         DateTime startDate,
         DateTime endDate,
         bool includeStaff,
         bool includeNonStaff,
         bool includeImage,
         bool central)
        {
            // Bounds are formatted to milliseconds with the invariant culture. HtmlEncode leaves
            // this text unchanged, so the value is the plain formatted time.
            string strStartDate = WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string strEndDate = WebUtility.HtmlEncode(endDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            // An interpolated bool renders as True or False. For example, includeStaff true,
            // includeNonStaff false, includeImage true and central false make the tail
            // /True/False/True/False. The segments are positional, so their order must match the
            // server route.
            string serviceName = $@"GetAllDbsEvents/{strStartDate}/{strEndDate}/{includeStaff}/{includeNonStaff}/{includeImage}/{central}";

            // The request is built by Helpers in the same way as in the other Helpers-based GETs
            // in this class.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", serviceName, true);

            // Uses Helpers.GetResult rather than RunWebRequest. Only GetResult has an async
            // counterpart here, which the method below relies on.
            return Helpers.GetResult<List<DBSEvent>>(request);
        }

        /// <summary>
        /// Returns all DBS Records which had their last movement between the two dates passed
        /// </summary>
        /// <param name="networkInfo">the NetworkInfo object to tell the system which server to connect to</param>
        /// <param name="startDate">the start date and time</param>
        /// <param name="endDate">the end date and time</param>
        /// <param name="includeStaff">true to return staff dbs records</param>
        /// <param name="includeNonStaff">true to return non staff dbs records</param>
        /// <param name="includeImage">true to return images as base64 strings</param>
        /// <param name="central">true to return central DBS records</param>
        /// <returns>a list of DBS Events (which contains the image and details)</returns>
        public static async Task<List<DBSEvent>> GetAllDbsEventsAsync(
         NetworkInfo networkInfo,
         DateTime startDate,
         DateTime endDate,
         bool includeStaff,
         bool includeNonStaff,
         bool includeImage,
         bool central)
        {
            // The async variant formats its bounds exactly as GetAllDbsEvents does, so both
            // methods produce the same path for the same arguments.
            string formattedStartDate = WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string formattedEndDate = WebUtility.HtmlEncode(endDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            // This path has to stay identical to the one in GetAllDbsEvents, so a route change
            // must be made in both places.
            string url = $@"GetAllDbsEvents/{formattedStartDate}/{formattedEndDate}/{includeStaff}/{includeNonStaff}/{includeImage}/{central}";

            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, true);

            // Awaits Helpers.GetResultAsync and returns its list. The request object is built
            // synchronously before the await, just as in the blocking version.
            return await Helpers.GetResultAsync<List<DBSEvent>>(httpWebRequest);
        }
        #endregion

        /// <summary>
        /// Returns the connector version as a plain string taken from the reply.
        /// </summary>
        public static string GetSimsConnectorVersionNumber(NetworkInfo networkInfo)
        {
            // The MIS/ prefix puts this endpoint one path level below the others under baseUrl, so
            // baseUrl itself is not changed for this call.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", @"MIS/GetSimsConnectorVersionNumber", true);

            return Helpers.RunWebRequest<string>(request);
        }
    }
}
