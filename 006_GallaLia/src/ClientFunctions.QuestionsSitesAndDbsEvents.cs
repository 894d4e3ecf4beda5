using SelvoNia.Structures;
using Newtonsoft.Json;
using System;
using System.IO;
using System.Globalization;
using System.Net;
using System.Threading.Tasks;
using System.Collections.Generic;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        public static Dictionary<string, string> AddCustomQuestion(NetworkInfo networkInfo, CustomQuestions Question)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddCustomQuestion");

            //**** Sets the content format to JSON ****//
            request.ContentType = "application/json";

            //**** Sets the request type to POST, we are 'posting' data to the webserver over HTTP ****//
            request.Method = "POST";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Perform Web Request using Proxy instead 
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Sets the body of the request to ****//
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(Question);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)request.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        public static Dictionary<string, string> DeleteCustomQuestion(NetworkInfo networkInfo, int QuestionId)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteCustomQuestion/" + QuestionId);

            //**** Sets the content format to JSON ****//
            request.ContentType = "application/json";

            //**** Sets the request type to DELETE, we are 'deleting' data from the webserver over HTTP ****//
            request.Method = "DELETE";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Add Proxy settings
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            using (new StreamWriter(request.GetRequestStream()))
            {
                var httpResponse = (HttpWebResponse)request.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        public static CustomQuestions GetCustomQuestion(NetworkInfo networkInfo, int QuestionId)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetCustomQuestion/" + QuestionId.ToString(), true);
            return Helpers.RunWebRequest<CustomQuestions>(request);
        }

        public static bool IsCustomQuestionUsedInEvents(NetworkInfo networkInfo, int QuestionId)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "IsCustomQuestionUsedInEvents/" + QuestionId);

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            //**** Add proxy settings ****//
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<bool>(result);
            }
        }

        public static bool HasQuestionBeenUsed(NetworkInfo networkInfo, int QuestionId)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "HasQuestionBeenUsed/" + QuestionId);

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            //**** Add proxy settings ****//
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<bool>(result);
            }
        }

        public static DateTime LastPupilTableUpdate(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "LastPupilTableUpdate", true);
            return Helpers.RunWebRequest<DateTime>(request);
        }

        public static DateTime CurrentDateTime(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "CurrentDateTime", true);
            return Helpers.RunWebRequest<DateTime>(request);
        }

        public static async Task<DateTime> CurrentDataTimeAsync(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "CurrentDateTime", true);
            return await Helpers.RunWebRequestAsync<DateTime>(request);
        }
    
        public static DateTime LastDBSTableUpdate(NetworkInfo networkInfo)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "LastDBSTableUpdate");

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Prepare Proxy for Web Request
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<DateTime>(result);
            }
        }

        public static Dictionary<string, string> AddReason(NetworkInfo networkInfo, Reason Reason)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddReason");

            //**** Sets the content format to JSON ****//
            request.ContentType = "application/json";

            //**** Sets the request type to POST, we are 'posting' data to the webserver over HTTP ****//
            request.Method = "POST";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Now Add Proxy to Web Request
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Sets the body of the request to ****//
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(Reason);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)request.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        public static List<PupilWithEvents> GetPupilsWithEvents(NetworkInfo networkInfo, DateTime StartDate, DateTime EndDate, bool IncludeDisabledPupils, bool IncludeImages)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Ensure the StartDate String has no special/unwanted characters ****//
            string CleanStartDate = System.Net.WebUtility.HtmlEncode(StartDate.ToString("yyyy-MM-dd"));
            string CleanEndDate = System.Net.WebUtility.HtmlEncode(EndDate.ToString("yyyy-MM-dd"));

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetPupilsWithEvents/" + CleanStartDate + "/" + CleanEndDate + "/" + IncludeDisabledPupils.ToString() + "/" + IncludeImages.ToString());

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Add Proxy details to HTTP Request
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<PupilWithEvents>>(result);
            }
        }

        public static List<PupilEvent> GetPupilEvents(NetworkInfo networkInfo, DateTime StartDate, DateTime EndDate, String PupilId, bool IncludeImages)
        {
            //**** Ensure the StartDate String has no special/unwanted characters ****//
            string CleanStartDate = System.Net.WebUtility.HtmlEncode(StartDate.ToString("yyyy-MM-dd"));
            string CleanEndDate = System.Net.WebUtility.HtmlEncode(EndDate.ToString("yyyy-MM-dd"));

            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", @"GetPupilEvents/" + CleanStartDate + "/" + CleanEndDate + "/" + PupilId + "/" + IncludeImages, true);
            return Helpers.RunWebRequest<List<PupilEvent>>(request);
        }

        public static List<PupilEvent> GetAllPupilEventsPaginated(NetworkInfo networkInfo, DateTime StartDate, DateTime EndDate, bool IncludeImages, int PageNumber, int RowsPerPage)
        {
            //**** Ensure the StartDate String has no special/unwanted characters ****//
            string CleanStartDate = System.Net.WebUtility.HtmlEncode(StartDate.ToString("yyyy-MM-dd"));
            string CleanEndDate = System.Net.WebUtility.HtmlEncode(EndDate.ToString("yyyy-MM-dd"));

            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetAllPupilEventsPaginated/" + CleanStartDate + "/" + CleanEndDate + "/" + IncludeImages + "/" + PageNumber + "/" + RowsPerPage, true);
            return Helpers.RunWebRequest<List<PupilEvent>>(request);
        }

        public static PupilEvent LastPupilGroupEvent(NetworkInfo networkInfo, string PupilId)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "LastPupilGroupEvent/" + PupilId, true);
            return Helpers.RunWebRequest<PupilEvent>(request);
        }
    
        public static Dictionary<string, string> GetColumns(NetworkInfo networkInfo, string Table)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "getColumns/" + Table);

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Add Proxy settings
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        public static string GetXMLData(NetworkInfo networkInfo, GetXMLDataObject GetXMLDataObject)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetXMLData");

            //**** Sets the content format to JSON ****//
            request.ContentType = "application/json";

            //**** Sets the request type to POST, we are 'posting' data to the webserver over HTTP ****//
            request.Method = "POST";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            //** Add proxy here
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Sets the body of the request to ****//
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(GetXMLDataObject);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

    //**** Processes the request from the WebServer ****//
                var httpResponse = (HttpWebResponse)request.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<string>(result);
                }

            }
        }

        public static string GetXMLJoin(NetworkInfo networkInfo, GetXMLJoinObject GetXMLJoinObject)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetXMLJoin");

            //**** Sets the content format to JSON ****//
            request.ContentType = "application/json";

            //**** Sets the request type to POST, we are 'posting' data to the webserver over HTTP ****//
            request.Method = "POST";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            //** Add Proxy Here
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Sets the body of the request to ****//
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(GetXMLJoinObject);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                //**** Processes the request from the WebServer ****//
                var httpResponse = (HttpWebResponse)request.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<string>(result);
                }

            }
        }

        public static DBSExtendedRecord GetExtendedDBSRecord(NetworkInfo networkInfo, string DBSID)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", @"GetExtendedDBSRecord/" + DBSID, true);
            return Helpers.RunWebRequest<DBSExtendedRecord>(request);
        }

        public static List<DBSEvent> GetDBSEvents(NetworkInfo networkInfo, string dbsId, DateTime StartDate, DateTime EndDate, bool includeImages = false)
        {
            //**** Ensure the StartDate String has no special/unwanted characters ****//
            string CleanStartDate = System.Net.WebUtility.HtmlEncode(StartDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            string CleanEndDate = System.Net.WebUtility.HtmlEncode(EndDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));

            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", @"GetDBSEvents/" + dbsId + "/" + CleanStartDate + "/" + CleanEndDate + "/" + includeImages, true);
            return Helpers.RunWebRequest<List<DBSEvent>>(request);
        }

        public static async Task<List<DBSEvent>> GetDBSEventsAsync(NetworkInfo networkInfo, string dbsId, DateTime startDate, DateTime endDate)
        {
            string cleanStartDate = System.Net.WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));
            string cleanEndDate = System.Net.WebUtility.HtmlEncode(endDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture));

            string url = $"GetDBSEvents/{dbsId}/{cleanStartDate}/{cleanEndDate}";
            HttpWebRequest httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", url, true);
            return await Helpers.RunWebRequestAsync<List<DBSEvent>>(httpWebRequest);
        }

        public static List<DBSEvent> GetDBSEventsImg(NetworkInfo networkInfo, string dbsId, DateTime StartDate, DateTime EndDate)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Ensure the StartDate String has no special/unwanted characters ****//
            string CleanStartDate = System.Net.WebUtility.HtmlEncode(StartDate.ToString("yyyy-MM-dd"));
            string CleanEndDate = System.Net.WebUtility.HtmlEncode(EndDate.ToString("yyyy-MM-dd"));

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetDBSEventsImg/" + dbsId + "/" + CleanStartDate + "/" + CleanEndDate);

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            //** Add Proxy settings
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<DBSEvent>>(result);
            }
        }

        public static Dictionary<string, string> IsEmailInUse(NetworkInfo networkInfo, string Email, string DBSID)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "IsEmailInUse/" + Email + "/" + DBSID);

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            //** Add Proxy settings
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        public static List<string> GetAllUniqueEvacGroups(NetworkInfo networkInfo)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetAllUniqueEvacGroups");

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            //** Add Proxy
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<string>>(result);
            }
        }

        public static List<string> GetAllUniqueCustomFields(NetworkInfo networkInfo)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetAllUniqueCustomFields");

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Add Proxy to Web Request
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<string>>(result);
            }
        }

        public static Dictionary<string, string> AddSite(NetworkInfo networkInfo, SiteInfo site)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "AddSite");

            //**** Sets the content format to JSON ****//
            request.ContentType = "application/json";

            //**** Sets the request type to POST, we are 'posting' data to the webserver over HTTP ****//
            request.Method = "POST";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Add Proxy to Web Request
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Sets the body of the request to ****//
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(site);

                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                var httpResponse = (HttpWebResponse)request.GetResponse();
                using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
                {
                    var result = streamReader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
                }
            }
        }

        public static Dictionary<string, string> DeleteSite(NetworkInfo networkInfo, string siteId)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "DeleteSite/" + siteId);

            //**** Sets the content format to JSON ****//
            request.ContentType = "application/json";

            //**** Sets the request type to DELETE, we are 'deleting' data from the webserver over HTTP ****//
            request.Method = "DELETE";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Add proxy to HTTP Request
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(result);
            }
        }

        public static SiteInfo GetSite(NetworkInfo networkInfo, string siteId)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", @"GetSite/" + siteId, true);
            return Helpers.RunWebRequest<SiteInfo>(request);
        }

        public static string GetSiteName(NetworkInfo networkInfo, string AuthKey)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", @"GetSiteName/" + AuthKey, true);
            return Helpers.RunWebRequest<string>(request);
        }

        public static List<SiteInfo> GetSites(NetworkInfo networkInfo)
        {
            //**** Ignores SSL Certificates on the client, but allows us to create using a self-signed certificate on the webserver ****//
            System.Net.ServicePointManager.ServerCertificateValidationCallback = new System.Net.Security.RemoteCertificateValidationCallback(ValidateServerCertificate);

            //**** Creates a wrapper for the HTTP Request over in the WebServer ****//
            HttpWebRequest request = (HttpWebRequest)WebRequest.Create(networkInfo.baseUrl + "GetSites");

            //**** Sets the request type to GET, we are 'getting' data from the webserver over HTTP ****//
            request.Method = "GET";

            //**** Adds the users key to the header ****//
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);

            request.Headers.Add("SecurityToken", networkInfo.securityToken);

            // Add Proxy to Web Request
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            //**** Processes the request from the WebServer ****//
            var httpResponse = (HttpWebResponse)request.GetResponse();
            using (var streamReader = new StreamReader(httpResponse.GetResponseStream()))
            {
                var result = streamReader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<SiteInfo>>(result);
            }
        }

        public static bool UpdateScanType(NetworkInfo networkInfo, ScanInfo scanInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "POST", "UpdateScanType", true);
            request = Helpers.WriteToWebRequest(request, scanInfo);
            return Helpers.RunWebRequest<bool>(request);
        }

        public static Dictionary<string, string> AddScanCode(NetworkInfo networkInfo, ScanInfo ScanInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "POST", "AddScanCode", true);
            request = Helpers.WriteToWebRequest(request, ScanInfo);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }
    }
}
