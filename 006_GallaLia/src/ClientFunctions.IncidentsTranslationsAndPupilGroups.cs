using System;
using System.Collections.Generic;
using System.IO;
using Newtonsoft.Json;
using SelvoNia.Structures;
using System.Net;
using System.Net.Http;
using System.Net.Http.Headers;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        #region<ClubActions>

        /// <summary>
        /// Gets the a list of all the Club actions.
        /// </summary>
        /// <param name="networkInfo">Your Network information</param>
        /// <returns>All club actions</returns>
        public static List<ClubActions> GetClubActions(NetworkInfo networkInfo,string ClubId)
        {
            // ClubId is appended to the path as given, without escaping, so it must not contain
            // '/', '?' or '#'. Any of those would change which route or query the service sees. An
            // empty ClubId leaves a trailing slash on the path.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetClubActions" + "/" + ClubId);
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            // Every request in this class sends the same four headers: Username, Password,
            // PartnerId and SecurityToken. Each one is added separately here, so a change to the
            // header set has to be repeated in every method that builds its request by hand, not
            // only in Helpers.CreateWebRequest.
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy is assigned before GetResponse because HttpWebRequest resolves its route
            // when the request is sent. Setting it any later would have no effect.
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            // GetResponse throws a WebException for any non-success status, so this reader only
            // ever sees a success body. The response object itself is not wrapped in a using, so
            // only the stream is disposed here.
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                string results = sr.ReadToEnd();
                // A JSON body of null deserializes to a null list, not an empty one, so callers
                // should check for null before enumerating.
                return JsonConvert.DeserializeObject<List<ClubActions>>(results);
            }


        }

        #endregion


        #region<Incident>
        /// <summary>
        /// The Incident is sent as the JSON body, and the service replies with string-to-string
        /// pairs. This method does not interpret the keys; the caller reads whatever the service
        /// returns.
        /// </summary>
        public static Dictionary<string, string> AddIncident(NetworkInfo networkInfo, Incident Incident)
        {
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddIncident");
            webRequest.ContentType = "application/json";
            webRequest.Method = "POST";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.

            using (StreamWriter sw = new StreamWriter(webRequest.GetRequestStream()))
            {
                // The body has to be fully written and the stream closed before GetResponse is
                // called. HttpWebRequest will not send the request while the request stream is
                // still open.
                string json = JsonConvert.SerializeObject(Incident);
                sw.Write(json);
                sw.Flush();
                // Close here ends the request body early. When the using block later disposes the
                // writer, that second dispose does nothing.
                sw.Close();

                // The response is read inside the writer's using block. By this point the writer
                // has already been closed, so the nesting only affects scope, not when the body is
                // sent.
                System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
                using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
                {
                    // Get the response.

                    string results = sr.ReadToEnd();

                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
                }

            }
        }
        #endregion
        #region<Incident>
        /// <summary>
        /// An Incident is an precursor to a visitor visit envoking a Safeguarding/Policing report of some description. An incident
        /// can be added for Visitor or Staff. An incidnt is lined generically to one or more policing reports via a unique PType and PDesc field.
        /// It is possible for an Incident to be generated for a mormal visitor, usually this would be a visitor attending an event as part of the 
        /// "At My School" system.
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="IncidentID"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteIncident(NetworkInfo networkInfo, string IncidentID)
        {
            // DELETE carries the id in the path, with no body. The ContentType header is set but
            // no content follows it.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteIncident/" + IncidentID);
            webRequest.ContentType = "application/json";
            webRequest.Method = "DELETE";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.

            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                // Get the response.

                string results = sr.ReadToEnd();

                return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
            }
            
    }
        #endregion
        #region<Incident>
        /// <summary>
        /// An Incident is an precursor to a visitor visit envoking a Safeguarding/Policing report of some description. An incident
        /// can be added for Visitor or Staff. An incidnt is lined generically to one or more policing reports via a unique PType and PDesc field.
        /// It is possible for an Incident to be generated for a mormal visitor, usually this would be a visitor attending an event as part of the 
        /// "At My School" system.
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="DateFrom"></param>
        /// <param name="DateTo"></param>
        /// <returns></returns>
        public static List<Incident> GetIncidentsByDateRange(NetworkInfo networkInfo, DateTime DateFrom, DateTime DateTo)
        {
            // Both bounds are formatted with InvariantCulture and a fixed pattern, so the client's
            // regional settings cannot change the separators or digits the service has to parse.
            // HH is the 24-hour clock and fff is always three digits of milliseconds. The space
            // and colons in the result are placed raw into the URL path.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetIncidentsByDateRange/" + DateFrom.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture) + "/" + DateTo.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture));
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                string results = sr.ReadToEnd();
                return JsonConvert.DeserializeObject<List<Incident>>(results);
            }
            
    }
        #endregion
        #region<Incident>
        /// <summary>
        /// An Incident is an precursor to a visitor visit envoking a Safeguarding/Policing report of some description. An incident
        /// can be added for Visitor or Staff. An incidnt is lined generically to one or more policing reports via a unique PType and PDesc field.
        /// It is possible for an Incident to be generated for a mormal visitor, usually this would be a visitor attending an event as part of the 
        /// "At My School" system.
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="IncidentID"></param>
        /// <returns></returns>
        public static Incident GetIncidentById(NetworkInfo networkInfo, string IncidentID)
        {
            // Helpers.CreateWebRequest builds the same authenticated request that other methods
            // assemble by hand. The final true is passed straight through to it unchanged.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetIncidentById/" + IncidentID, true);
            // RunWebRequest sends the request and deserializes the reply into the type argument.
            // Changing that argument changes the expected JSON shape.
            return Helpers.RunWebRequest<Incident>(webRequest);
            
    }
        #endregion

        public static List<Incident> GetIncidentByPersonId(NetworkInfo networkInfo, string PersonID)
        {
            // The name says "Incident", but the result is a list, because one person can have
            // several incidents.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetIncidentByPersonId/" + PersonID, true);
            return Helpers.RunWebRequest<List<Incident>>(webRequest);
        }

        #region<Incidents>
        /// <summary>
        /// An Incident is an precursor to a visitor visit envoking a Safeguarding/Policing report of some description. An incident
        /// can be added for Visitor or Staff. An incidnt is lined generically to one or more policing reports via a unique PType and PDesc field.
        /// It is possible for an Incident to be generated for a mormal visitor, usually this would be a visitor attending an event as part of the 
        /// "At My School" system.
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="PType"></param>
        /// <returns></returns>
        public static List<Incident> GetIncidentByType(NetworkInfo networkInfo, string PType)
        {
            // PType is appended raw to the path, so the same character rules apply as for the
            // other ids.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GetIncidentByType/" + PType);
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                string results = sr.ReadToEnd();
                return JsonConvert.DeserializeObject<List<Incident>>(results);
            }
            
    }
        #endregion
        /// <summary>
        /// A simple list fo all the Established Incident types available for searching bi-annual/termly etc.
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<string> IncidentTypes(NetworkInfo networkInfo)
        {
            // No parameters are sent, so the result depends only on the credentials and partner
            // headers.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "IncidentTypes");
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                // Get the response.

                string results = sr.ReadToEnd();

                // The service returns a JSON array of strings. A null reply gives null here, not
                // an empty list.
                return JsonConvert.DeserializeObject<List<string>>(results);
            }


        }
        /// <summary>
        /// A simple list of Established Incident Locations.
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<string> IncidentLocations(NetworkInfo networkInfo)
        {
            // This is built the same way as IncidentTypes and differs only in the route name.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "IncidentLocations");
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                // Get the response.

                string results = sr.ReadToEnd();

                return JsonConvert.DeserializeObject<List<string>>(results);
            }


        }

        #region<<Visitor Management Tablet>>

        /// <summary>
        /// For VCP Only
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="fromDate"></param>
        /// <param name="toDate"></param>
        /// <returns></returns>
        public static List<string> GetVisitorCompanyList(NetworkInfo networkInfo, DateTime fromDate, DateTime toDate)
        {
            // HtmlEncode leaves digits, '-', ':', ' ' and '.' unchanged. For this pattern, the
            // output is therefore identical to the formatted date itself.
            string fd = WebUtility.HtmlEncode(fromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture));
            string td = WebUtility.HtmlEncode(toDate.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture));
            // The route puts the from-date first and the to-date second. Swapping the arguments
            // swaps the range the service receives.
            string url = $"GetVisitorCompanyList/{fd}/{td}";

            // Going through CreateWebRequest means these requests get the same headers and proxy
            // as the hand-built ones.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, true);
            return Helpers.RunWebRequest<List<string>>(webRequest);
        }

        /// <summary>
        /// For VCP Only
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="fromDate"></param>
        /// <param name="toDate"></param>
        /// <returns></returns>
        public static List<VisitorQuickPick> GetVisitorNameList(NetworkInfo networkInfo, DateTime fromDate, DateTime toDate)

        {
            // This is formatted exactly like GetVisitorCompanyList, so both lists are queried with
            // the same range text.
            string fd = WebUtility.HtmlEncode(fromDate.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture));
            string td = WebUtility.HtmlEncode(toDate.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture));
            string url = $"GetVisitorNameList/{fd}/{td}";

            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, true);
            return Helpers.RunWebRequest<List<VisitorQuickPick>>(webRequest);
        }

        #endregion

        #region<<Translation>>

        /// <summary>
        /// Get Translation scema is [PartnerId],[AppName],[FormName],[ControlName],[Text]
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="translationData"></param>
        /// <returns></returns>
        public static string GetTranslation(NetworkInfo networkInfo, Translation translationData)
        {
            
            // A POST made through the helpers must have its body written before RunWebRequest is
            // called, which sends it.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "GetTranslation", true);
            // WriteToWebRequest returns the request, and that return value is reassigned. Later
            // calls therefore use whatever object it hands back.
            webRequest = Helpers.WriteToWebRequest(webRequest, translationData);
            // The reply is deserialized as a JSON string, so the service is expected to send a
            // quoted value rather than raw text.
            return Helpers.RunWebRequest<string>(webRequest);
            
        }

        /// <summary>
        /// bool.ToString gives "True" or "False" with a capital first letter. That exact text
        /// becomes the last path segment.
        /// </summary>
        public static List<Language> getLanguages(NetworkInfo networkInfo, bool IncludeDisabled)
        {
            // Passing true asks for disabled languages as well. Passing false sends "False".
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetLanguages/" + IncludeDisabled.ToString(), true);
            return Helpers.RunWebRequest<List<Language>>(webRequest);
        }

        #endregion

        public static Dictionary<string,string> SetLanguageInUse(NetworkInfo networkInfo, string IsoCode, bool InUse)
        {
            // The in-use flag travels as "True" or "False" in the path, and the request is a GET
            // even though it changes state. A caching proxy could therefore answer it without
            // reaching the service.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "SetLanguageInUse/" + IsoCode + "/" + InUse.ToString());
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                string results = sr.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
            }
        }

        /// <summary>
        /// Removal is requested with GET, not DELETE, so the server route must accept GET for this
        /// name.
        /// </summary>
        public static Dictionary<string, string> DeleteGroupMember(NetworkInfo networkInfo, string MemberId)
        {
            // MemberId is appended raw, so an id containing '/' would add another path segment.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteGroupMember/" + MemberId);
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                string results = sr.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
            }
        }

        /// <summary>
        /// Unlike DeleteGroupMember, this call uses the DELETE verb for the same kind of removal.
        /// </summary>
        public static Dictionary<string,string> DeleteGroup(NetworkInfo networkInfo, string GroupId)
        {
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteGroup/" + GroupId);
            webRequest.ContentType = "application/json";
            webRequest.Method = "DELETE";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.

            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                // Get the response.

                string results = sr.ReadToEnd();

                return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
            }
        }



        #region <<<Reports>

        /// <summary>
        /// The report object is posted as JSON. The reply must be a bare JSON true or false, which
        /// is read as a bool.
        /// </summary>
        public static bool UploadReportToCloud(NetworkInfo networkInfo, UploadReportToCloudObject reportData)
        {
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "UploadReportToCloud");
            webRequest.ContentType = "application/json";
            webRequest.Method = "POST";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.

            using (StreamWriter sw = new StreamWriter(webRequest.GetRequestStream()))
            {
                // Newtonsoft default settings are used, so property names go out exactly as
                // declared on UploadReportToCloudObject.
                string json = JsonConvert.SerializeObject(reportData);
                sw.Write(json);
                sw.Flush();
                sw.Close();

                System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
                using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
                {
                    // Get the response.

                    string results = sr.ReadToEnd();

                    // DeserializeObject<bool> throws a JsonReaderException if the body is not a
                    // JSON boolean, for example an error message object.
                    return JsonConvert.DeserializeObject<bool>(results);
                }

            }
        }

        /// <summary>
        /// Eid and ReportId are joined with '/', so neither may contain '/', or the route would see
        /// extra segments.
        /// </summary>
        public static string GenerateReport(NetworkInfo networkInfo, string Eid, string ReportId)
        {
            // The order of the path segments is Eid first, then ReportId.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "GenerateReport/" + Eid + "/" + ReportId);
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                string results = sr.ReadToEnd();
                // The service must reply with a quoted JSON string. A bare text body would fail to
                // parse here.
                return JsonConvert.DeserializeObject<string>(results);
            }
        }

        /// <summary>
        /// Removal from the cloud is done with GET, with the same segment order as GenerateReport.
        /// </summary>
        public static bool RemoveReportFromCloud(NetworkInfo networkInfo, string Eid, string ReportId)
        {
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "RemoveReportFromCloud/" + Eid + "/" + ReportId);
            webRequest.Method = "GET";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.
            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                string results = sr.ReadToEnd();
                // The result is read from a JSON boolean body, in the same way as
                // UploadReportToCloud.
                return JsonConvert.DeserializeObject<bool>(results);
            }
        }


        #endregion

        #region<Personal Barcode Events>

        /// <summary>
        /// The recurring event is posted as JSON, and the service returns string-to-string pairs
        /// describing the outcome.
        /// </summary>
        public static Dictionary<string,string> AddRecurringEvent(NetworkInfo networkInfo, RecurringEventDetails PBEvent)
        {
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddRecurringEvent");
            webRequest.ContentType = "application/json";
            webRequest.Method = "POST";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Writing the body and closing the stream must finish before GetResponse, as in
            // AddIncident.
            using (StreamWriter sw = new StreamWriter(webRequest.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(PBEvent);
                sw.Write(json);
                sw.Flush();
                sw.Close();

                System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
                using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string results = sr.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
                }
                
            }

        }

        public static Dictionary<string,string> DeleteRecurringEvent(NetworkInfo networkInfo, string EventID)
        {
            // EventID is put in the path, and the verb is DELETE.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeleteRecurringEvent/" + EventID);
            webRequest.ContentType = "application/json";
            webRequest.Method = "DELETE";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The request stream is opened but nothing is written to it before GetResponse.
            using (StreamWriter sw = new StreamWriter(webRequest.GetRequestStream()))
            {
                sw.Close();
                // Get the response.

                System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
                using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string results = sr.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
                }

            }
        }

        public static RecurringEventDetails GetRecurringEvent(NetworkInfo networkInfo, string EventId)
        {
            // A single event is returned by its id. The id is appended raw.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetRecurringEvent/" + EventId, true);
            return Helpers.RunWebRequest<RecurringEventDetails>(webRequest);
        }
        /// <summary>
        /// Client Function to Get All Recurring Events. Data set returns the unique event Id as well as the basic event details.
        /// The Id should be used to get the day by day actions for each eveny in turn
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<RecurringEventDetails> GetRecurringEvents(NetworkInfo networkInfo)
        {
            // The list gives each event's id. Each id is then passed to GetRecurringEvent to fetch
            // that event's details.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetRecurringEvents", true);
            return Helpers.RunWebRequest<List<RecurringEventDetails>>(webRequest);
        }

        #endregion

        #region<Pupil Groups>

        /// <summary>
        /// The PupilGroup is posted as JSON, and the response pairs come back as a dictionary.
        /// </summary>
        public static Dictionary<string, string> AddPupilGroup(NetworkInfo networkInfo, PupilGroup PupilGroup)
        {
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddPupilGroup");
            webRequest.ContentType = "application/json";
            webRequest.Method = "POST";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The body must be closed before GetResponse, or the request is never sent.
            using (StreamWriter sw = new StreamWriter(webRequest.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(PupilGroup);
                sw.Write(json);
                sw.Flush();
                sw.Close();

                System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
                using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string results = sr.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
                }

            }

        }

        public static Dictionary<string, string> AddPupilToGroup(NetworkInfo networkInfo, string PupilID, string GroupID)
        {
            // Both ids are put in the path, pupil first and then group. Reversing them would
            // target the wrong records.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "AddPupilToGroup/" + PupilID + "/" + GroupID);
            webRequest.ContentType = "application/json";
            webRequest.Method = "POST";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The request stream is opened with nothing written, so the POST carries only what is
            // in the path.
            using (StreamWriter sw = new StreamWriter(webRequest.GetRequestStream()))
            {
                sw.Close();
                // Get the response.

                System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
                using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
                {
                    string results = sr.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
                }

            }
        }

        public static List<PupilGroup> ListPupilGroups(NetworkInfo networkInfo, bool ShowDisabled)
        {
            // ShowDisabled becomes "True" or "False" in the path, in the same way as in
            // getLanguages.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ListPupilGroups/" + ShowDisabled.ToString(), true);
            return Helpers.RunWebRequest<List<PupilGroup>>(webRequest);
        }

        public static Dictionary<string, string> DeletePupilGroup(NetworkInfo networkInfo, string GroupId)
        {
            // GroupId is put raw into the DELETE path.
            System.Net.HttpWebRequest webRequest = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(networkInfo.baseUrl + "DeletePupilGroup/" + GroupId);
            webRequest.ContentType = "application/json";
            webRequest.Method = "DELETE";

            // Set HttpWebRequest security header properties.
            webRequest.Headers.Add("Username", networkInfo.userName);
            webRequest.Headers.Add("Password", networkInfo.userPassword);
            webRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            webRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Submit the request.

            System.Net.HttpWebResponse httpResponse = (System.Net.HttpWebResponse)webRequest.GetResponse();
            using (StreamReader sr = new StreamReader(httpResponse.GetResponseStream()))
            {
                // Get the response.

                string results = sr.ReadToEnd();

                return JsonConvert.DeserializeObject<Dictionary<string, string>>(results);
            }
        }

        public static List<PupilGroupMember> ListPupilGroupMembers(NetworkInfo networkInfo, string GroupId)
        {
            // GroupId is appended raw, and the reply is a list of members. A JSON null reply gives
            // null.
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ListPupilGroupMembers/" + GroupId, true);
            return Helpers.RunWebRequest<List<PupilGroupMember>>(webRequest);
        }

        #endregion
    }
}
