/*
 * Turns each remote endpoint into a static method, so the rest of the program can make server
 * calls as plain method calls that return typed results. Almost every method follows one path.
 * Helpers.CreateWebRequest builds an HttpWebRequest from the NetworkInfo, an HTTP verb and an
 * endpoint path, with the arguments joined on as slash-separated segments. A method that sends an
 * object then passes it to Helpers.WriteToWebRequest as the body. Finally Helpers.RunWebRequest<T>
 * or Helpers.WebRequestResult runs the request. GetLatestVisitorSignInTimeByDBSIDAsync alone
 * builds its request by hand and sets ValidateServerCertificate as the ServicePointManager
 * certificate callback. No state is kept between calls.
 */
using System;
using System.IO;
using System.Net;
using System.Text;
using System.Collections.Generic;
using SelvoNia.Structures;
using System.Net.Security;
using System.Security.Cryptography.X509Certificates;
using Newtonsoft.Json;
using System.Threading.Tasks;
using System.Net.Http;
using System.Globalization;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        /// <summary>
        /// Accepts a server certificate only when the TLS handshake reported no policy errors. A
        /// name mismatch, a broken chain or a missing certificate each set a flag in
        /// sslPolicyErrors, which makes this return false and fails the connection. The sender,
        /// certificate and chain arguments are not consulted.
        /// </summary>
        private static bool ValidateServerCertificate(object sender, System.Security.Cryptography.X509Certificates.X509Certificate certification, System.Security.Cryptography.X509Certificates.X509Chain chain, System.Net.Security.SslPolicyErrors sslPolicyErrors)
        {
            return sslPolicyErrors == SslPolicyErrors.None;
        }


        /// <summary>
        /// Reads the body through WebRequestResult, which takes no type argument, unlike the
        /// RunWebRequest&lt;T&gt; calls used by most methods here.
        /// </summary>
        public static String GetCurrentDatabaseName(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetCurrentDatabaseName", true);
            return Helpers.WebRequestResult(webRequest);
        }


        /// <summary>
        /// A GET with no path arguments; the response is read back as a list of strings.
        /// </summary>
        public static List<String> GetOrganisationalUnits(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetOrganisationalUnits", true);
            return Helpers.RunWebRequest<List<String>>(webRequest);
        }


        /// <summary>
        /// No token or name goes into the path, so the only input that can identify the caller is
        /// the NetworkInfo the request is built from.
        /// </summary>
        public static string GetUserNameFromToken(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetUserNameFromToken", true);
            return Helpers.RunWebRequest<String>(webRequest);
        }


        /// <summary>
        /// Sends the whole user object as the POST body. The result is a string-to-string
        /// dictionary, the shape most write endpoints in this class return.
        /// </summary>
        public static Dictionary<String,String> AddUser(NetworkInfo networkInfo, NorleTraUser userObject)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "AddUser", true);
            //Send data to the JSON webservice
            Helpers.WriteToWebRequest(webRequest, userObject);
            return Helpers.RunWebRequest<Dictionary<String,String>>(webRequest);
        }

        /// <summary>
        /// The ID is appended with no escaping, so "42" gives "DeleteUser/42", and an ID containing
        /// '/' would add a further path segment.
        /// </summary>
        public static Dictionary<String, String> DeleteUser(NetworkInfo networkInfo, String UserID)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "DeleteUser/"+UserID, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// Only the URL is passed through Uri.EscapeDataString, because a URL holds characters such
        /// as '/' and ':' that would otherwise split the path. For example "a/b:c" becomes
        /// "a%2Fb%3Ac" and stays one segment. DBSID is appended as it stands.
        /// </summary>
        public static Dictionary<String, String> UpdateReleaseNotes(NetworkInfo networkInfo, String DBSID, String Url)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "UpdateReleaseNotes/"+DBSID+"/"+Uri.EscapeDataString(Url), true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }



        /// <summary>
        /// Built with CreateWebRequestNoAuth, one of three methods here that use it, alongside
        /// IsDatabaseBackupRunning and CheckAuthentication. The body text is returned through
        /// WebRequestResult.
        /// </summary>
        public static String getStatus(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequestNoAuth(networkInfo, "GET", "status", true);
            return Helpers.WebRequestResult(webRequest);
        }


        /// <summary>
        /// Formats both dates with the invariant culture so the path does not change with the
        /// machine's locale. Each date becomes 23 characters: a four-digit year, two-digit month
        /// and day, a space, the 24-hour time and three-digit milliseconds. HtmlEncode leaves such
        /// a string as it is, because it holds no '&amp;', '&lt;', '&gt;' or quote. The three flags
        /// become "True" or "False" through bool.ToString, and siteId is the last segment.
        /// </summary>
        public static List<ExtendedVisitorDetails> getVisitorDetailsByDate(NetworkInfo networkInfo, DateTime startDate, DateTime finishDate, bool returnEvents, bool returnAnswers, bool reverseDate, string siteId)
        {
            string sendStartDate = System.Net.WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string sendEndDate = System.Net.WebUtility.HtmlEncode(finishDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "getVisitorDetailsByDate/" + sendStartDate + "/" + sendEndDate + "/" + returnEvents.ToString() + "/" + returnAnswers.ToString() + "/" + reverseDate.ToString() + "/" + siteId, true);
            return Helpers.RunWebRequest<List<ExtendedVisitorDetails>>(webRequest);
        }
        /// <summary>
        /// Builds exactly the same path and result type as getVisitorDetailsByDate; only the
        /// endpoint name differs.
        /// </summary>
        public static List<ExtendedVisitorDetails> getVisitorDetailsByDateImg(NetworkInfo networkInfo, DateTime startDate, DateTime finishDate, bool returnEvents, bool returnAnswers, bool reverseDate, string siteId)
        {
            string sendStartDate = System.Net.WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            string sendEndDate = System.Net.WebUtility.HtmlEncode(finishDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "getVisitorDetailsByDateImg/" + sendStartDate + "/" + sendEndDate + "/" + returnEvents.ToString() + "/" + returnAnswers.ToString() + "/" + reverseDate.ToString() + "/" + siteId, true);
            return Helpers.RunWebRequest<List<ExtendedVisitorDetails>>(webRequest);
        }

        /// <summary>
        /// Takes no date range, so the path is just the two flags and siteId. For example true,
        /// false and "3" give "getCurrentlySignedInVisitors/True/False/3".
        /// </summary>
        public static List<ExtendedVisitorDetails> getCurrentlySignedInVisitors(NetworkInfo networkInfo, bool returnEvents, bool returnAnswers, string siteId)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "getCurrentlySignedInVisitors/" + returnEvents.ToString() + "/" + returnAnswers.ToString() + "/" + siteId, true);
            return Helpers.RunWebRequest<List<ExtendedVisitorDetails>>(webRequest);
        }

        /// <summary>
        /// Does not go through Helpers.CreateWebRequest, so only what is set below applies to this
        /// request: the method, the proxy from Helpers.ConfigureProxy, and the certificate
        /// callback.
        /// </summary>
        public static async Task<DateTime?> GetLatestVisitorSignInTimeByDBSIDAsync(NetworkInfo networkInfo, Guid dbsID)
        {
            // ServerCertificateValidationCallback is static, so this assignment applies to every
            // HttpWebRequest in the process, not only this one, and stays in place after the
            // method returns.
            ServicePointManager.ServerCertificateValidationCallback = new RemoteCertificateValidationCallback(ValidateServerCertificate);

            // The format puts the endpoint name right after baseUrl with no separator, so baseUrl
            // must already end in '/'. The Guid is written in its default form of 32 hex digits
            // with four hyphens.
            String urlToPost = String.Format("{0}{1}/{2}", networkInfo.baseUrl, "GetLatestVisitorSignInTimeByDBSID", dbsID);
            HttpWebRequest webRequest = HttpWebRequest.CreateHttp(urlToPost);
            webRequest.Method = "GET";
            webRequest.Proxy = Helpers.ConfigureProxy(networkInfo);

            // Both the response and the reader are disposed when the block ends, even if reading
            // or parsing throws. A non-success HTTP status makes GetResponseAsync throw a
            // WebException before anything is read.
            using (var webResponse = await webRequest.GetResponseAsync())
            using (var sr = new StreamReader(webResponse.GetResponseStream()))
            {
                string result = await sr.ReadToEndAsync();
                // Deserializing into DateTime? lets a JSON null body come back as null instead of
                // causing an error.
                return JsonConvert.DeserializeObject<DateTime?>(result);
            }
        }

        /// <summary>
        /// The match text is appended unescaped, unlike the free text in UpdateComments, so a
        /// space, '?' or '#' in it reaches the URL as typed.
        /// </summary>
        public static List<BasicVisitorDetails> VisitorsNamed(NetworkInfo networkInfo, String match)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "VisitorsNamed/" + match, true);
            return Helpers.RunWebRequest<List<BasicVisitorDetails>>(webRequest);
        }
        /// <summary>
        /// Reassigns webRequest to what WriteToWebRequest returns, so the request that is run is
        /// the one the helper handed back after writing the VisitorImage body.
        /// </summary>
        public static Dictionary<String,String> addVisitorPhoto(NetworkInfo networkInfo, VisitorImage imageObject)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "addVisitorPhoto", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, imageObject);
            return Helpers.RunWebRequest<Dictionary<String,String>>(webRequest);
        }
        /// <summary>
        /// Thumbnail becomes "True" or "False" as the final segment, and that segment is the only
        /// difference between the two requests.
        /// </summary>
        public static Dictionary<String, String> GetVisitorPhoto(NetworkInfo networkInfo, String visitorId, bool Thumbnail)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetVisitorPhoto/" + visitorId + "/" + Thumbnail.ToString(), true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// The request object travels in a POST body rather than in path segments; the reply is
        /// read as a list of VisitorImage.
        /// </summary>
        public static List<VisitorImage> GetVisitorPhotos(NetworkInfo networkInfo, getVisitorPhotosRequest request)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "GetVisitorPhotos", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, request);
            return Helpers.RunWebRequest<List<VisitorImage>>(webRequest);
        }


        /// <summary>
        /// The setting name is the single, unescaped path segment.
        /// </summary>
        public static Dictionary<String,String> GetSetting(NetworkInfo networkInfo, String settingName)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetSetting/"+settingName, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// The route is named GetToggleSettingAsync, but this method runs it synchronously; the
        /// suffix belongs to the remote path, not to this call.
        /// </summary>
        public static Dictionary<String,String> GetToggleSetting(NetworkInfo networkInfo, String settingName)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetToggleSettingAsync/"+ settingName, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// Sent as a GET, not as a POST or DELETE, with the setting name as the only segment.
        /// </summary>
        public static Dictionary<String,String> DelSetting(NetworkInfo networkInfo, String settingName)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "DelSetting/"+ settingName, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// Two channels carry the data: the permission name and value are path segments, in that
        /// order, and the user is the body. The server's reply is read back as a NorleTraUser.
        /// </summary>
        public static NorleTraUser SetUserPermission(NetworkInfo networkInfo, NorleTraUser user, String permission, String pvalue)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SetUserPermission/" + permission + "/" + pvalue, true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, user);
            return Helpers.RunWebRequest<NorleTraUser>(webRequest);
        }
        /// <summary>
        /// Sends no body. The current password comes first in the path, then the new one, both
        /// unescaped.
        /// </summary>
        public static Dictionary<String, String> SetUserPassword(NetworkInfo networkInfo, String currentPassword, String newPassword)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SetUserPassword/" + currentPassword + "/" + newPassword, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// Sends nothing beyond the connection details and returns the bool parsed from the reply.
        /// </summary>
        public static bool StartSync(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "StartSync", true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }

        /// <summary>
        /// Posts the DBSEvent as the body. This method and SlaveEventFromMaster differ only in the
        /// endpoint name, so the caller picks the direction by choosing which method to call.
        /// </summary>
        public static bool MasterEventFromSlave(NetworkInfo networkInfo, DBSEvent DBSEvent)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "MasterEventFromSlave", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, DBSEvent);
            return Helpers.RunWebRequest<bool>(webRequest);
        }
        /// <summary>
        /// Mirror of MasterEventFromSlave with the other endpoint name; the body and the bool
        /// result are handled the same way.
        /// </summary>
        public static bool SlaveEventFromMaster(NetworkInfo networkInfo, DBSEvent DBSEvent)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SlaveEventFromMaster", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, DBSEvent);
            return Helpers.RunWebRequest<bool>(webRequest);
        }
        /// <summary>
        /// Posts the user object and returns the usual string-to-string reply.
        /// </summary>
        public static Dictionary<String,String> setUserDetails(NetworkInfo networkInfo, NorleTraUser user)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "setUserDetails", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, user);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// The bool is joined into the path, giving "SuspendUser/True" or "SuspendUser/False",
        /// while the user travels in the body.
        /// </summary>
        public static Dictionary<String, String> SuspendUser(NetworkInfo networkInfo, NorleTraUser user, bool suspend)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SuspendUser/" + suspend, true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, user);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// Same pattern as GetUserNameFromToken: a plain GET whose reply is parsed as a string.
        /// </summary>
        public static String GetSecurityToken(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetSecurityToken", true);
            return Helpers.RunWebRequest<String>(webRequest);
        }
        /// <summary>
        /// Encodes the folder path twice so it fits in one segment: first UTF-8 bytes to Base64,
        /// then URL-encoding, because Base64 can contain '/', '+' and '=' that would split or
        /// change the path. For example "C:\b" is the bytes 43 3A 5C 62, which give Base64
        /// "QzpcYg==". UrlEncode then turns the padding into "QzpcYg%3D%3D". sendEmail defaults to
        /// true and is written as True or False.
        /// </summary>
        public static bool BackupDatabase(NetworkInfo networkInfo, string folderPath, bool sendEmail = true)
        {
            var encodeString = WebUtility.UrlEncode(Convert.ToBase64String(Encoding.UTF8.GetBytes(folderPath)));
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", $"BackupDatabase/{encodeString}/{sendEmail}", true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }

        /// <summary>
        /// Calls the bare BackupDatabase route, sending neither a folder nor an email flag.
        /// </summary>
        public static bool BackupDatabase(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "BackupDatabase", true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }

        /// <summary>
        /// Built with CreateWebRequestNoAuth, like getStatus, and parses the reply as a bool.
        /// </summary>
        public static bool IsDatabaseBackupRunning(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequestNoAuth(networkInfo, "GET", "IsDatabaseBackupRunning", true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }
        
        /// <summary>
        /// Takes a CRNetworkInfo rather than a NetworkInfo and passes only its baseUrl to the
        /// string overload of CreateWebRequestNoAuth. It then posts the whole CRNetworkInfo as the
        /// body, so those connection details are what the endpoint receives.
        /// </summary>
        public static bool CheckAuthentication(CRNetworkInfo networkInfo, String PartnerID, String DeviceID)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequestNoAuth(networkInfo.baseUrl, "POST", "CheckAuthentication", true);
            webRequest = Helpers.WriteToWebRequest(webRequest, networkInfo);
            return Helpers.RunWebRequest<bool>(webRequest);
        }

        /// <summary>
        /// Unlike getStatus, this uses CreateWebRequest and parses the reply as a bool rather than
        /// returning raw text.
        /// </summary>
        public static bool isUp(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "isUp", true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }
        /// <summary>
        /// Posts the MailRequest as the body and returns the string-to-string reply.
        /// </summary>
        public static Dictionary<String,String> SendEmailRequest(NetworkInfo networkInfo, MailRequest emreq)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SendEmailRequest", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, emreq);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// Posts the full visitor details as the body. SignVisitorOut below has the same shape with
        /// a different endpoint.
        /// </summary>
        public static Dictionary<String,String> SignInVisitor(NetworkInfo networkInfo, ExtendedVisitorDetails user)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SignInVisitor", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, user);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// Same request shape as SignInVisitor; only the endpoint name selects sign-out.
        /// </summary>
        public static Dictionary<String,String> SignVisitorOut(NetworkInfo networkInfo, ExtendedVisitorDetails user)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SignVisitorOut", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, user);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// The visitor ID is followed by the two flags, each written as True or False, in that
        /// order.
        /// </summary>
        public static ExtendedVisitorDetails GetVisitorDetailsById(NetworkInfo networkInfo, String visitorId, Boolean returnEvents, Boolean returnAnswers)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetVisitorDetailsById/"+visitorId+"/"+returnEvents.ToString()+"/"+returnAnswers.ToString(), true);
            return Helpers.RunWebRequest<ExtendedVisitorDetails>(webRequest);
        }

        /// <summary>
        /// Sends no ID, so the user returned is the one the server ties to this request's
        /// connection details. GetUserByID and GetUserByEmail name the user explicitly.
        /// </summary>
        public static NorleTraUser GetUser(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetUser", true);
            return Helpers.RunWebRequest<NorleTraUser>(webRequest);
        }

        /// <summary>
        /// DBSID is the single, unescaped path segment.
        /// </summary>
        public static NorleTraUser GetUserByID(NetworkInfo networkInfo, String DBSID)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetUserByID/" + DBSID, true);
            return Helpers.RunWebRequest<NorleTraUser>(webRequest);
        }

        /// <summary>
        /// The address is appended as it stands. '@' and '.' are legal in a path segment, so a
        /// plain address stays one segment.
        /// </summary>
        public static NorleTraUser GetUserByEmail(NetworkInfo networkInfo, String Email)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetUserByEmail/" + Email, true);
            return Helpers.RunWebRequest<NorleTraUser>(webRequest);
        }

        /// <summary>
        /// A POST with no body. The username, new password and code are three path segments in that
        /// order.
        /// </summary>
        public static bool ResetPassword(NetworkInfo networkInfo, String username, String password, String code)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "ResetPassword/"+username+ "/"+password+"/"+code, true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }


        /// <summary>
        /// A POST with no body; the username and key are the two path segments.
        /// </summary>
        public static bool SendPasswordReset(NetworkInfo networkInfo, String username, String key)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SendPasswordReset/" + username + "/"+key, true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }


        /// <summary>
        /// A GET that sends the username and code as segments and returns whether the endpoint
        /// answers true.
        /// </summary>
        public static bool CheckPasswordReset(NetworkInfo networkInfo, String username, String code)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "CheckPasswordReset/" + username + "/" + code, true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }

        /// <summary>
        /// Returns the string the endpoint produces; nothing is sent but the connection details.
        /// </summary>
        public static String GetNewEngineersAccessCode(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetNewEngineersAccessCode", true);
            return Helpers.RunWebRequest<String>(webRequest);
        }

        /// <summary>
        /// CoreID is the only path segment; the reply is parsed as a bool.
        /// </summary>
        public static bool CheckCore(NetworkInfo networkInfo, String CoreID)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "CheckCore/"+CoreID, true);
            return Helpers.RunWebRequest<bool>(webRequest);
        }

        /// <summary>
        /// Reads back a list of strings; no filter is sent.
        /// </summary>
        public static List<string> GetEvacReports(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetEvacReports", true);
            return Helpers.RunWebRequest<List<string>>(webRequest);
        }

        /// <summary>
        /// Returns the string parsed from the reply; no input beyond the connection details.
        /// </summary>
        public static String CreateEvacID(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "CreateEvacID", true);
            return Helpers.RunWebRequest<String>(webRequest);

        }

        /// <summary>
        /// Both flags become "True" or "False" segments, with the active-for-visitors flag before
        /// the retired flag.
        /// </summary>
        public static List<CustomQuestions> GetQuestions(NetworkInfo networkInfo, Boolean IncludeActiveForVisitors, Boolean IncludeRetired)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetQuestions/" + IncludeActiveForVisitors.ToString() + "/" + IncludeRetired.ToString(), true);
            return Helpers.RunWebRequest<List<CustomQuestions>>(webRequest);
        }

        /// <summary>
        /// Posts the CustomAnswers object as the body.
        /// </summary>
        public static Dictionary<String,String> AddAnswer(NetworkInfo networkInfo, CustomAnswers bodycontent)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "AddAnswer", true);
            //Send data to the JSON webservice
            webRequest = Helpers.WriteToWebRequest(webRequest, bodycontent);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// Only visitorId goes into the GET path; the reply is parsed as a string.
        /// </summary>
        public static string SignVisitorBackIn(NetworkInfo networkInfo, String visitorId, String partnerId, String deviceId)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "SignVisitorBackIn/"+visitorId, true);
            return Helpers.RunWebRequest<String>(webRequest);
        }

        /// <summary>
        /// The path segment is whatever CRClubInfo's ToString returns, so the route this call hits
        /// depends on that method.
        /// </summary>
        public static string CreateNewClub(NetworkInfo networkInfo, CRClubInfo club, String partnerId, String deviceId)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "CreateNewClub/"+club.ToString(), true);
            return Helpers.RunWebRequest<String>(webRequest);

        }
        /// <summary>
        /// A POST with no body. The visitor ID, location and site ID are three unescaped segments
        /// in that order.
        /// </summary>
        public static Dictionary<String,String> SignVisitorInAgain(NetworkInfo networkInfo, String visitorId, String Location, string siteId)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "SignVisitorInAgain/"+visitorId+"/"+Location+"/"+siteId, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// Only Comments is escaped, because it is free text. "a b/c" becomes "a%20b%2Fc" and stays
        /// one segment, while Guid is appended as it stands.
        /// </summary>
        public static Dictionary<String,String> UpdateComments(NetworkInfo networkInfo, String Guid, String Comments)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "UpdateComments/"+Guid+"/"+Uri.EscapeDataString(Comments), true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// The user ID comes before the scan code; both are unescaped path segments.
        /// </summary>
        public static Dictionary<String, String> ChangeScanCode(NetworkInfo networkInfo, String UserID, String ScanCode)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "ChangeScanCode/"+UserID+"/"+ScanCode, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        
        /// <summary>
        /// Deletes by ID through a POST. DeleteVisitorActivity below uses the same shape with a
        /// different route name.
        /// </summary>
        public static Dictionary<string, string> DeleteVisitor(NetworkInfo networkInfo, string visitorId)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "DeleteVisitor/" + visitorId, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        /// <summary>
        /// Same request shape as DeleteVisitor, aimed at the DeleteVisitorActivity route.
        /// </summary>
        public static Dictionary<string, string> DeleteVisitorActivity(NetworkInfo networkInfo, string visitorId)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "DeleteVisitorActivity/" + visitorId, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }
        
        /// <summary>
        /// The scan code is the single segment, and the reply is parsed as one ScanInfo.
        /// </summary>
        public static ScanInfo IdentifyScanCode(NetworkInfo networkInfo, string ScanCode)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "IdentifyScanCode/"+ScanCode, true);
            return Helpers.RunWebRequest<ScanInfo>(webRequest);
        }

        /// <summary>
        /// One of the two methods here that use the DELETE verb; the code to delete is the path
        /// segment.
        /// </summary>
        public static Dictionary<string, string> DeleteScanCode(NetworkInfo networkInfo, string ScanCode)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteScanCode/" + ScanCode, true);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// Also uses DELETE, but sends the IDs in the body rather than the path, so a list of any
        /// length does not lengthen the URL. The body write is awaited before GetResultAsync runs
        /// the request, because the request cannot be sent until its body is written.
        /// </summary>
        public static async Task<bool> DeleteScancodesAsync(NetworkInfo networkInfo, IEnumerable<string> scanIds)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteScancodes", true);
            
            webRequest = await Helpers.WriteToWebRequestAsync(webRequest, scanIds);
            return await Helpers.GetResultAsync<bool>(webRequest);
        }

        /// <summary>
        /// The user ID is the only segment; the reply is a list of ScanInfo.
        /// </summary>
        public static List<ScanInfo> GetScanCodesByUserID(NetworkInfo networkInfo, string UserId)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetScanCodesByUserID/" + UserId, true);
            return Helpers.RunWebRequest<List<ScanInfo>>(webRequest);

        }
        /// <summary>
        /// A synchronous call to the same route that ListAllScanCodesAsync uses.
        /// </summary>
        public static List<ScanInfo> ListAllScanCodes(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ListAllScanCodes", true);
            return Helpers.RunWebRequest<List<ScanInfo>>(webRequest);
        }
        /// <summary>
        /// Same route and result type as ListAllScanCodes, run through RunWebRequestAsync so the
        /// caller can await it.
        /// </summary>
        public static async Task<List<ScanInfo>> ListAllScanCodesAsync(NetworkInfo networkInfo)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ListAllScanCodes", true);
            return await Helpers.RunWebRequestAsync<List<ScanInfo>>(webRequest);
        }

        /// <summary>
        /// Returns every setting as a string-to-string dictionary, compared with GetSetting, which
        /// fetches one by name.
        /// </summary>
        public static Dictionary<String, String> GetAllSettings(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetAllSettings", true);
            return Helpers.RunWebRequest<Dictionary<String,String>>(webRequest);
        }

        /// <summary>
        /// Posts the LogEntry as the body.
        /// </summary>
        public static Dictionary<string,string> WriteLog(NetworkInfo networkInfo, LogEntry logEntry)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "WriteLog", true);
            webRequest = Helpers.WriteToWebRequest(webRequest, logEntry);
            return Helpers.RunWebRequest<Dictionary<String, String>>(webRequest);
        }

        /// <summary>
        /// The four flags form four True or False segments in the order staff, non-staff, disabled,
        /// images.
        /// </summary>
        public static List<DBSRecord> GetBasicDBSDetails(NetworkInfo networkInfo, bool IncludeStaff, bool IncludeNonStaff, bool IncludeDisabled, bool IncludeImages)
        {
            // This returns a list of all members 
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetBasicDBSDetails/" + IncludeStaff.ToString() + "/" + IncludeNonStaff.ToString() + "/" + IncludeDisabled.ToString() + "/" + IncludeImages.ToString(), true);
            return Helpers.RunWebRequest<List<DBSRecord>>(webRequest);
        }

        /// <summary>
        /// Same route as GetDBSCurrentlySignedInAsync, but run synchronously.
        /// </summary>
        public static List<DBSRecord> GetDBSCurrentlySignedIn(NetworkInfo networkInfo)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetDBSCurrentlySignedIn", true);
            return Helpers.RunWebRequest<List<DBSRecord>>(webRequest);
        }

        /// <summary>
        /// Awaitable form of GetDBSCurrentlySignedIn, with the same route and result type.
        /// </summary>
        public static async Task<List<DBSRecord>> GetDBSCurrentlySignedInAsync(NetworkInfo networkInfo)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetDBSCurrentlySignedIn", true);
            return await Helpers.RunWebRequestAsync<List<DBSRecord>>(webRequest);
        }

        /// <summary>
        /// DBSID is the only segment; the reply is read as a single DBSRecord.
        /// </summary>
        public static DBSRecord GetBasicDBSRecord(NetworkInfo networkInfo, String DBSID)
        {
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetBasicDBSRecord/" + DBSID, true);
            return Helpers.RunWebRequest<DBSRecord>(webRequest);
        }

        /// <summary>
        /// The "yyyy-MM-dd" format sends only the date, so the time of day in DateLastModified is
        /// dropped before the request is built. HtmlEncode leaves digits and dashes unchanged.
        /// </summary>
        public static List<DBSExtendedRecord> ObtainExtendedDBSRecordsByDateLastModified(NetworkInfo networkInfo, bool IncludeStaff, bool IncludeNonStaff, DateTime DateLastModified)
        {
            // This returns a list of all member extended details since a given date
            string newDate = System.Net.WebUtility.HtmlEncode(DateLastModified.ToString("yyyy-MM-dd"));
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "ObtainExtendedDBSRecordsByDateLastModified/" + IncludeStaff.ToString() + "/" + IncludeNonStaff.ToString() + "/" + newDate, true);
            return Helpers.RunWebRequest<List<DBSExtendedRecord>>(webRequest);
        }

        /// <summary>
        /// The three flags become True or False segments in the order staff, non-staff, disabled.
        /// </summary>
        public static List<DBSExtendedRecord> GetExtendedDBSRecords(NetworkInfo networkInfo, bool IncludeStaff, bool IncludeNonStaff, bool IncludeDisabled)
        {
            // This returns a list of all members 
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetExtendedDBSRecords/" + IncludeStaff.ToString() + "/" + IncludeNonStaff.ToString() + "/" + IncludeDisabled.ToString(), true);
            return Helpers.RunWebRequest<List<DBSExtendedRecord>>(webRequest);
        }


        /// <summary>
        /// Same path and result type as GetExtendedDBSRecords; only the route name,
        /// GetExtendedDBSRecordsImg, differs.
        /// </summary>
        public static List<DBSExtendedRecord> GetExtendedDBSRecordsImg(NetworkInfo networkInfo, bool IncludeStaff, bool IncludeNonStaff, bool IncludeDisabled)
        {
            // This returns a list of all members 
            HttpWebRequest webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetExtendedDBSRecordsImg/" + IncludeStaff.ToString() + "/" + IncludeNonStaff.ToString() + "/" + IncludeDisabled.ToString(), true);
            return Helpers.RunWebRequest<List<DBSExtendedRecord>>(webRequest);
        }
    }
}
