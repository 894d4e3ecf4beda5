/*
 * Wraps the server endpoints for clubs, club members, recurring clubs, scheduled reports, report
 * history, favourite reports, notifications and notification history as static methods that each
 * make one HTTP call. Nearly every method builds its HttpWebRequest inline: it installs
 * ValidateServerCertificate as the process-wide certificate callback, appends a path to
 * networkInfo.baseUrl, adds the four credential headers and the proxy, and for POSTs writes a JSON
 * body before reading the reply. Add and Delete calls return the server's reply as a string
 * dictionary, while Get and List calls return typed lists. ListClubMembers is the exception and
 * goes through Helpers.CreateWebRequest and RunWebRequest. Nothing is caught, so HTTP errors
 * arrive as WebException and malformed replies as Json.NET exceptions.
 */
using System.Collections.Generic;
using System.IO;
using System.Net;

using Newtonsoft.Json;
using SelvoNia.Structures;


namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        #region "Report Scheduler"
        #region "Instant Clubs"

        /// <summary>
        /// Delete club
        /// </summary> 
        public static Dictionary<string, string> DeleteClub(NetworkInfo networkInfo, string ClubId)
        {
            // Assigning the static ServicePointManager callback affects every HttpWebRequest in
            // the process; each method in this class sets it again before building its own
            // request.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // ClubId is appended as-is under DeleteClub, which is a separate endpoint from
            // DeleteRecurringClub further down.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteClub/" + ClubId);
            // No body is sent with this DELETE, so the JSON content type only labels the request.
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            // The four credential headers are copied from networkInfo on every call, in the same
            // order and with the same names in each method.
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            // The proxy comes from Helpers.ConfigureProxy, which is given the same networkInfo.
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // GetResponse throws WebException for an error status, so a missing club id fails here
            // rather than returning an empty dictionary.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                // The whole reply is read into one string before it is parsed.
                var responseString = streamReader.ReadToEnd();
                // The reply is expected to be a flat JSON object of string values; a body of null
                // yields null.
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }
        }

        #endregion
        #region "Scheduled Reports"

        /// <summary>
        /// Schedule report to be emailed to users.
        /// </summary>      
        public static Dictionary<string, string> AddScheduledReport(NetworkInfo networkInfo, ScheduledReport Report)
        {
            // Posts one ScheduledReport as a JSON object and returns the server's string
            // dictionary.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddScheduledReport");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // GetRequestStream fixes the headers and method, so every property is set above this
            // line; setting one afterwards throws InvalidOperationException.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The serialized report is the whole body, with no wrapper object.
                string json = JsonConvert.SerializeObject(Report);
                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing the writer ends the request stream, so the body is complete before
                // GetResponse is called; the later Dispose from the using statement has nothing
                // left to do.
                streamWriter.Close();

                // The reply is requested while still inside the writer's using block, but the
                // stream was closed just above.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Keys and values are taken as the server sends them and are not checked here.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(tResult);
                }
            }
        }

        /// <summary>
        /// Retrieves all scheduled reports
        /// </summary>      
        public static List<ScheduledReport> GetScheduledReports(NetworkInfo networkInfo)
        {
            // Lists every scheduled report with no filter, deserialized from one JSON array.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetScheduledReports");
            // No ContentType is set because this GET sends nothing.
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var tResult = streamReader.ReadToEnd();
                // A body of null gives null rather than an empty list.
                return JsonConvert.DeserializeObject<List<ScheduledReport>>(tResult);
            }
        }

        /// <summary>
        /// Delete a scheduled report
        /// </summary> 
        public static Dictionary<string, string> DeleteScheduledReport(NetworkInfo networkInfo, int Id)
        {
            // Deletes a scheduled report by its numeric id.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // The int is rendered with ToString, so an id of 42 gives the path
            // DeleteScheduledReport/42.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteScheduledReport/" + Id.ToString());
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // An error status, for example an unknown id if the server reports it with one,
            // surfaces here as a WebException.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var responseString = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }
        }
        #endregion
        #region "Report History"

        /// <summary>
        /// Add new report generation history
        /// </summary>      
        public static Dictionary<string, string> AddReportHistory(NetworkInfo networkInfo, ReportHistory RptHist)
        {
            // Posts one ReportHistory entry as a JSON object.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddReportHistory");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The serialized history object is the whole request body.
                string json = JsonConvert.SerializeObject(RptHist);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Returns the server's string dictionary for the added history entry.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(tResult);
                }
            }
        }

        /// <summary>
        /// Retrieves all report history for the specified report
        /// </summary>  
        public static List<ReportHistory> GetHistoryByReportId(NetworkInfo networkInfo, string ReportID)
        {
            // Lists the history for one report. The ReportID string is appended as-is and must not
            // contain a slash.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetHistoryByReportId/" + ReportID);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var tResult = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<ReportHistory>>(tResult);
            }
        }

        /// <summary>
        /// Retrieves all the report history for the specified scheduled report
        /// </summary>  
        public static List<ReportHistory> GetHistoryByScheduledID(NetworkInfo networkInfo, int ScheduledID)
        {
            // Lists history by the numeric scheduled-report id rather than by the report's string
            // id.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // String concatenation converts the int implicitly, so ScheduledID 7 gives
            // GetHistoryByScheduledID/7.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetHistoryByScheduledID/" + ScheduledID);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var tResult = streamReader.ReadToEnd();
                // Entries have the same ReportHistory type as those from GetHistoryByReportId.
                return JsonConvert.DeserializeObject<List<ReportHistory>>(tResult);
            }
        }
        #endregion
        #region "Favourite Reports"

        /// <summary>
        /// Add a report as a users favourite
        /// </summary>      
        public static Dictionary<string, string> AddFavouriteReport(NetworkInfo networkInfo, string ReportID, string UserID)
        {
            // Marks a report as a favourite for one user, with both ids carried in the path
            // instead of the body.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // The segment order is ReportID then UserID. DeleteFavouriteReport uses the opposite
            // order, UserID then ReportID, so the arguments must be placed to match each route.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddFavouriteReport/" + ReportID + "/" + UserID);
            httpWebRequest.ContentType = "application/json";
            // POST is used even though nothing is posted; the ids alone identify the favourite.
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The request stream is still opened, so a POST with an empty body is sent.
            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // Closing the writer without writing anything leaves the body empty, since the
                // default UTF-8 writer emits no byte-order mark.
                streamWriter.Close();

                // The reply is read only after the empty body has been closed off.
                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Returns the server's string dictionary for the added favourite.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(tResult);
                }
            }
        }

        /// <summary>
        /// Delete a report as a users favourite
        /// </summary> 
        public static Dictionary<string, string> DeleteFavouriteReport(NetworkInfo networkInfo, string UserID, string ReportID)
        {
            // Removes a favourite with a bodiless DELETE identified by user and report.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // The path is DeleteFavouriteReport/{UserID}/{ReportID}, the reverse of the order
            // AddFavouriteReport uses.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteFavouriteReport/" + UserID + "/" + ReportID);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // An error status from the server arrives here as a WebException.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var responseString = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }
        }

        /// <summary>
        /// Retrieves a list of ReportIDs for a users favourite reports
        /// </summary>  
        public static List<string> ListFavouriteReports(NetworkInfo networkInfo, string UserID)
        {
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // Lists one user's favourites. UserID is appended as-is as the only argument segment.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ListFavouriteReports/" + UserID);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var tResult = streamReader.ReadToEnd();
                // The reply is a JSON array of plain strings, so the result holds ids only and no
                // report objects.
                return JsonConvert.DeserializeObject<List<string>>(tResult);
            }
        }
        #endregion
        #endregion
        #region "Notifications"
        #region "Notifications"

        /// <summary>
        /// Notify users by email when a report is updated.
        /// </summary>      
        public static Dictionary<string, string> AddNotification(NetworkInfo networkInfo, Notification Notification)
        {
            // Posts one Notification as a JSON object and returns the server's string dictionary.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddNotification");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The serialized notification is the whole body.
                string json = JsonConvert.SerializeObject(Notification);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Keys and values come straight from the server's JSON object.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(tResult);
                }
            }
        }

        /// <summary>
        /// Retrieves all notifications
        /// </summary>      
        public static List<Notification> GetNotifications(NetworkInfo networkInfo)
        {
            // Lists every notification with no filter.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // Only the endpoint name is appended; the GET sends no arguments.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetNotifications");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var tResult = streamReader.ReadToEnd();
                // A body of null yields null, not an empty list.
                return JsonConvert.DeserializeObject<List<Notification>>(tResult);
            }
        }

        /// <summary>
        /// Delete a notification
        /// </summary> 
        public static Dictionary<string, string> DeleteNotification(NetworkInfo networkInfo, string NotificationId)
        {
            // Deletes one notification by the id in the path.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // NotificationId is appended as-is, so it must be a single path segment.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteNotification/" + NotificationId);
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
                var responseString = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }
        }

        #endregion
        #region "Notification History"

        /// <summary>
        /// Add new notification history
        /// </summary>      
        public static Dictionary<string, string> AddNotificationHistory(NetworkInfo networkInfo, NotificationHistory NotHist)
        {
            // Posts one NotificationHistory entry as a JSON object.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddNotificationHistory");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The serialized history entry is the whole body.
                string json = JsonConvert.SerializeObject(NotHist);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Returns the server's string dictionary for the added history entry.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(tResult);
                }
            }
        }

        /// <summary>
        /// Retrieves all history for the specified notification
        /// </summary>  
        public static List<NotificationHistory> GetHistoryByNotificationId(NetworkInfo networkInfo, string NotificationID)
        {
            // Lists history for one notification; it pairs with AddNotificationHistory, which
            // writes the entries.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // NotificationID forms the final path segment as given.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetHistoryByNotificationId/" + NotificationID);
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var tResult = streamReader.ReadToEnd();
                // Entries have the same type that AddNotificationHistory posts.
                return JsonConvert.DeserializeObject<List<NotificationHistory>>(tResult);
            }
        }

        #endregion
        #endregion
        #region "Clubs"
        #region "Recurring Clubs"

        /// <summary>
        /// Schedule a recurring club
        /// </summary>      
        public static Dictionary<string, string> AddRecurringClub(NetworkInfo networkInfo, RecurringClub RecurringClub)
        {
            // Posts one RecurringClub as a JSON object and returns the server's string dictionary.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddRecurringClub");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The serialized club is the whole request body.
                string json = JsonConvert.SerializeObject(RecurringClub);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Returns the keys and values exactly as the server sends them.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(tResult);
                }
            }
        }
        /// <summary>
        /// List recurring clubs
        /// </summary>      
        public static List<RecurringClub> ListRecurringClubs(NetworkInfo networkInfo)
        {
            // Lists every recurring club with no filter argument.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ListRecurringClubs");
            httpWebRequest.Method = "GET";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var tResult = streamReader.ReadToEnd();
                // A null body yields null; otherwise each array element becomes one RecurringClub.
                return JsonConvert.DeserializeObject<List<RecurringClub>>(tResult);
            }
        }

        /// <summary>
        /// Delete recurring club
        /// </summary> 
        public static Dictionary<string, string> DeleteRecurringClub(NetworkInfo networkInfo, string ClubId)
        {
            // Deletes a recurring club through DeleteRecurringClub, a different route from
            // DeleteClub even though both take a club id.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // ClubId is appended as-is under DeleteRecurringClub.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteRecurringClub/" + ClubId);
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "DELETE";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // An error status from the server arrives here as a WebException.
            HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var responseString = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }
        }

        #endregion
        #region "Club Members"

        /// <summary>
        /// Add Club Member
        /// </summary>      
        public static Dictionary<string, string> AddClubMember(NetworkInfo networkInfo, ClubMember ClubMember)
        {
            // Posts one ClubMember as a JSON object and returns the server's string dictionary.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddClubMember");
            httpWebRequest.ContentType = "application/json";
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The serialized member is the whole body.
                string json = JsonConvert.SerializeObject(ClubMember);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Returns the server's string dictionary for the added member.
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(tResult);
                }
            }
        }

        /// <summary>
        /// List Club Members
        /// </summary>      
        public static List<ClubMember> ListClubMembers(NetworkInfo networkInfo, string ClubId)
        {
            // This method builds its request through Helpers.CreateWebRequest instead of inline,
            // so it sets no callback, headers or proxy itself. ClubId is appended as-is to the
            // ListClubMembers path.
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ListClubMembers/" + ClubId, true);
            // Helpers.RunWebRequest produces the List<ClubMember> result, which is returned
            // unchanged.
            return Helpers.RunWebRequest<List<ClubMember>>(httpWebRequest);
        }
        /// <summary>
        /// List Club member with actions, with or without pupil info, by setting flag
        /// </summary>      
        public static List<ClubMember> ListClubMembersByClubs(NetworkInfo networkInfo, bool ReturnActions, bool ReturnPupilInfo, List<string> clubs)
        {
            // Lists members across several clubs at once. The two flags travel in the path and the
            // club ids travel in the body.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // bool.ToString gives True or False, so ReturnActions true and ReturnPupilInfo false
            // build ListClubMembersByClubs/True/False. The flag order must match the route.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "ListClubMembersByClubs/" + ReturnActions.ToString() + "/" + ReturnPupilInfo.ToString());
            httpWebRequest.ContentType = "application/json";
            // POST is used so that the list of club ids can be sent as a body, even though the
            // call only reads data.
            httpWebRequest.Method = "POST";
            httpWebRequest.Headers.Add("Username", networkInfo.userName);
            httpWebRequest.Headers.Add("Password", networkInfo.userPassword);
            httpWebRequest.Headers.Add("PartnerId", networkInfo.partnerId);
            httpWebRequest.Headers.Add("SecurityToken", networkInfo.securityToken);
            httpWebRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (var streamWriter = new StreamWriter(httpWebRequest.GetRequestStream()))
            {
                // The ids serialize to a JSON array of strings, for example ["c1","c2"]; an empty
                // list is sent as [].
                string json = JsonConvert.SerializeObject(clubs);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse httpResponse = (HttpWebResponse)httpWebRequest.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var tResult = streamReader.ReadToEnd();
                    // Members from all the requested clubs come back in one list.
                    return JsonConvert.DeserializeObject<List<ClubMember>>(tResult);
                }
            }
        }

        /// <summary>
        /// Delete club member
        /// </summary> 
        public static Dictionary<string, string> DeleteClubMember(NetworkInfo networkInfo, string ClubId, string PupilId)
        {
            // Removes one pupil from one club by a bodiless DELETE.
            ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);
            // The path is DeleteClubMember/{ClubId}/{PupilId}, with both ids appended as-is, so
            // neither may contain a slash.
            HttpWebRequest httpWebRequest = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteClubMember/" + ClubId + "/" + PupilId);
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
                var responseString = streamReader.ReadToEnd();
                // Returns the server's string dictionary for the removal.
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }
        }
        #endregion

        #endregion
    }
}
