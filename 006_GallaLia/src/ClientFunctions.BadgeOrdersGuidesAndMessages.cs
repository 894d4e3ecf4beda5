/*
 * Wraps a remote API as static calls, each performing one synchronous HTTP request and returning
 * the deserialized reply. Most methods follow the same path: build an HttpWebRequest from
 * networkInfo.baseUrl plus an endpoint name and an optional path segment, attach the Username,
 * Password, PartnerId and SecurityToken headers from the same NetworkInfo, apply the proxy from
 * Helpers.ConfigureProxy, optionally write a JSON body, then read the whole response and hand it
 * to Json.NET for the declared return type. The methods keep no state between calls; everything
 * they need comes from the NetworkInfo passed in, so they can be called in any order.
 * IsNorletraOne instead delegates building and running the request to Helpers.CreateWebRequest and
 * Helpers.RunWebRequest.
 */
using System;
using System.Collections.Generic;
using Newtonsoft.Json;
using Newtonsoft.Json.Converters;
using System.Net;
using System.IO;
using SelvoNia;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using SelvoNia.Structures;
using System.Net.Security;
using System.Net.Http;

namespace GallaLia
{
    /// <summary>
    /// Contains all methods required by the API clients as static methods
    /// </summary>
    public sealed partial class ClientFunctions
    {
        /// <summary>
        /// Deletes an order with given ID
        /// </summary>
        /// <param name="networkInfo">The network connection details. See NetworkInfo class for more details</param>
        /// <param name="OrderID">GUID of the order to be deleted. Must be in String format</param>
        /// <returns>Returns a dictionary with string Key-value pairs</returns>
        public static Dictionary<string, string> DeleteBadgeOrder(NetworkInfo networkInfo, string OrderID)
        {
            // The base URL is joined to the endpoint by plain concatenation, so it must already
            // end in a slash. For example, a base URL ending in "/api/" with OrderID "abc" gives
            // ".../api/DeleteBadgeOrder/abc". The ID is appended unescaped, so a slash or query
            // character in it would change the path the server sees.
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "DeleteBadgeOrder/" + OrderID);
			// No body is written for this DELETE, so the JSON content type only labels the
			// request; the ID travels in the path.
			request.ContentType = "application/json";
			request.Method = "DELETE";
			// These four headers carry the caller's credentials on every request in this class.
			// They are read from networkInfo at call time, so changing the NetworkInfo between
			// calls changes what the next call sends.
			request.Headers.Add("Username", networkInfo.userName);
			request.Headers.Add("Password", networkInfo.userPassword);
			request.Headers.Add("PartnerId", networkInfo.partnerId);
			request.Headers.Add("SecurityToken", networkInfo.securityToken);
			// The proxy is chosen per request from the same NetworkInfo. Whatever
			// Helpers.ConfigureProxy returns is assigned directly to the request.
			request.Proxy = Helpers.ConfigureProxy(networkInfo);
			// GetResponse sends the request and blocks until the server replies. HttpWebRequest
			// throws WebException for failure status codes and network errors, and nothing here
			// catches it, so the exception reaches the caller.
			HttpWebResponse response = (HttpWebResponse)request.GetResponse();
			using (var reader = new StreamReader(response.GetResponseStream()))
			{
				// The entire body is read into one string before parsing, so the whole reply is
				// held in memory at once.
				var responseString = reader.ReadToEnd();
                // The reply must be a flat JSON object. Nested objects or arrays among the values
                // would make Json.NET fail to build a string-to-string dictionary, and a literal
                // null body yields a null result.
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
			}
		}

        /// <summary>
        /// Lists badge orders for one badge type through a GET request with no body.
        /// </summary>
        public static List<BadgeOrder> GetBadgeOrders(NetworkInfo networkInfo, string badgetype)
        {
            // badgetype becomes the last path segment as given. An empty string leaves a trailing
            // slash after the endpoint name.
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetBadgeOrders/" + badgetype);

			request.Method = "GET";
			request.Headers.Add("Username", networkInfo.userName);
			request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
			using (var reader = new StreamReader(response.GetResponseStream()))
			{
				var responseString = reader.ReadToEnd();
                // Each element of the JSON array is mapped onto a BadgeOrder by Json.NET's default
                // property matching. A JSON null reply returns null rather than an empty list.
                return JsonConvert.DeserializeObject<List<BadgeOrder>>(responseString);
			}
		}

        /// <summary>
        /// Sends a SavedBadgeOrder as the JSON body of a POST and returns the server's key-value
        /// reply.
        /// </summary>
        public static Dictionary<string, string> AddSavedBadgeOrder(NetworkInfo networkInfo, SavedBadgeOrder Ord)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "AddSavedBadgeOrder");

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);

            // The request stream has to be obtained and filled before GetResponse is called,
            // because the body is sent as part of that call.
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                // Json.NET is used with default settings, so the field names and formats in the
                // body follow SavedBadgeOrder's public members and any attributes on them.
                string json = JsonConvert.SerializeObject(Ord);
                streamWriter.Write(json);
                // Flush pushes the StreamWriter's buffered characters into the request stream.
                // Close then finishes the body before the response is requested inside the same
                // using block.
                streamWriter.Flush();
                streamWriter.Close();

                // The response is requested only after the writer is closed, so the server
                // receives the complete JSON body.
                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
                }
            }
        }

        /// <summary>
        /// Same pattern as DeleteBadgeOrder, but aimed at the saved-order endpoint; the ID again
        /// goes unescaped into the path.
        /// </summary>
        public static Dictionary<string, string> DeleteSavedBadgeOrder(NetworkInfo networkInfo, string OrderID)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "DeleteSavedBadgeOrder/" + OrderID);
            request.ContentType = "application/json";
            request.Method = "DELETE";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }
        }

        /// <summary>
        /// Fetches every saved badge order visible to the credentials in networkInfo. The request
        /// takes no filter argument.
        /// </summary>
        public static List<SavedBadgeOrder> GetSavedBadgeOrders(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetSavedBadgeOrders");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                // Unlike GetSavedBadgeOrder, which returns BadgeOrder items, this call
                // deserializes into SavedBadgeOrder items.
                return JsonConvert.DeserializeObject<List<SavedBadgeOrder>>(responseString);
            }
        }

        /// <summary>
        /// Fetches one DBSRecord by ID, passed as a path segment, through a GET request.
        /// </summary>
        public static DBSRecord GetPersonnelRecordForTrust(NetworkInfo networkInfo, string ID)
        {
            // The ID string is appended as is, so a null ID leaves only the endpoint name and a
            // trailing slash.
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetPersonnelRecordForTrust/" + ID);

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                // A JSON object reply maps onto a DBSRecord. A JSON null reply returns null
                // instead of throwing.
                return JsonConvert.DeserializeObject<DBSRecord>(responseString);
            }

        }


        /// <summary>
        /// Asks the server a yes-or-no question and returns it as a bool.
        /// </summary>
        public static bool IsNorletraOne(NetworkInfo networkInfo)
        {
            // Building the request is left to Helpers.CreateWebRequest with the method, endpoint
            // name and a true flag. The headers and proxy set here in the other methods are not
            // set in this method.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "IsNorletraOne", true);
            // Sending the request and parsing the reply are left to Helpers.RunWebRequest, typed
            // to bool.
            return Helpers.RunWebRequest<bool>(request);
        }

        /// <summary>
        /// Triggers the server action behind this endpoint with a plain GET and returns its
        /// key-value reply. No argument is sent beyond the credentials.
        /// </summary>
        public static Dictionary<string, string> ForceMISStaff(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "ForceMISStaff");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }

        }

        /// <summary>
        /// Same request shape as ForceMISStaff, aimed at a different endpoint. Both expect a flat
        /// JSON object back.
        /// </summary>
        public static Dictionary<string, string> ForceMISPupils(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "ForceMISPupils");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
            }

        }

        /// <summary>
        /// Returns the server's timestamp from this endpoint as a DateTime.
        /// </summary>
        public static DateTime GetLastTrustUpdate(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetLastTrustUpdate");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                // The body must be a JSON date value, such as a quoted ISO 8601 string; Json.NET
                // converts it to a DateTime. A body of null cannot become the non-nullable
                // DateTime, so parsing fails.
                return JsonConvert.DeserializeObject<DateTime>(responseString);
            }

        }

        /// <summary>
        /// Fetches the badge orders held under one saved order, naming the saved order in the path.
        /// </summary>
        public static List<BadgeOrder> GetSavedBadgeOrder(NetworkInfo networkInfo, string SavedOrder)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetSavedBadgeOrder/" + SavedOrder);

            request.ContentType = "application/json";
            // The request is a POST even though no body follows. The content type is set but
            // nothing is written.
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            // Opening the request stream commits the request to carrying a body. Nothing is
            // written, so the POST goes out with an empty body and all input stays in the URL.
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {


                // The response is requested while the empty writer is still open. The writer and
                // request stream are disposed only when the using block ends, after the reply has
                // been read.
                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    return JsonConvert.DeserializeObject<List<BadgeOrder>>(responseString);
                }
            }
        }

        /// <summary>
        /// A GET with no arguments that returns a list of BadgeOrder items. The reply is
        /// deserialized the same way as in GetBadgeOrders.
        /// </summary>
        public static List<BadgeOrder> NewDBSBadgeOrder(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "NewDBSBadgeOrder");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<BadgeOrder>>(responseString);
            }

        }

        /// <summary>
        /// Lists the guides available to these credentials. Each element of the JSON array becomes
        /// a Guide.
        /// </summary>
        public static List<Guide> GetGuideList(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetGuideList");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<Guide>>(responseString);
            }
        }

        /// <summary>
        /// Fetches one guide by ID as a single string. The ID goes in the path and an empty-body
        /// POST carries it, as in GetSavedBadgeOrder.
        /// </summary>
        public static string GetGuide(NetworkInfo networkInfo, string GuideID)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetGuide/" + GuideID);

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {


                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    // The body must be a JSON string literal, quotes included. A body that is raw
                    // unquoted text would not parse as a string.
                    return JsonConvert.DeserializeObject<string>(responseString);
                }
            }
        }

        /// <summary>
        /// Returns the server's list of phrases as plain strings. A JSON null reply returns null,
        /// not an empty list.
        /// </summary>
        public static List<string> GetUniquePhrases(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetUniquePhrases");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<string>>(responseString);
            }

        }

        /// <summary>
        /// Fetches every translated phrase for the language named by LangID. The language ID
        /// travels in the path of an empty-body POST.
        /// </summary>
        public static List<TranslatedPhrase> GetFullTranslation(NetworkInfo networkInfo, string LangID)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetFullTranslation/" + LangID);

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            // As in GetSavedBadgeOrder, the request stream is opened but never written, so the
            // request body is empty.
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {


                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    return JsonConvert.DeserializeObject<List<TranslatedPhrase>>(responseString);
                }
            }
        }

        /// <summary>
        /// Sends one TranslatedPhrase as a JSON POST body and returns the server's flat key-value
        /// reply.
        /// </summary>
        public static Dictionary<string, string> UpdateTranslation(NetworkInfo networkInfo, TranslatedPhrase Trans)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "UpdateTranslation");

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                // The whole phrase object is serialized with default Json.NET settings, so every
                // public member of TranslatedPhrase is sent, not only the translated text.
                string json = JsonConvert.SerializeObject(Trans);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
                }
            }

        }

        /// <summary>
        /// Posts one HUDMessage as JSON. It follows the same write, flush, close and then read
        /// order as AddSavedBadgeOrder.
        /// </summary>
        public static Dictionary<string, string> AddHUDMessage(NetworkInfo networkInfo, HUDMessage Msg)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "AddHUDMessage");

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(Msg);
                streamWriter.Write(json);
                streamWriter.Flush();
                streamWriter.Close();

                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
                }
            }

        }

        /// <summary>
        /// Returns the HUDMessage list the server gives for this endpoint. The client sends no
        /// timestamp or marker, so any tracking of which messages count as new must happen
        /// elsewhere.
        /// </summary>
        public static List<HUDMessage> CheckNewHUDMessages(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "CheckNewHUDMessages");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<HUDMessage>>(responseString);
            }

        }

        /// <summary>
        /// Same request and parsing as CheckNewHUDMessages, against a different endpoint, so the
        /// two can return different subsets of messages.
        /// </summary>
        public static List<HUDMessage> GetRecentHUDMessages(NetworkInfo networkInfo)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetRecentHUDMessages");

            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                return JsonConvert.DeserializeObject<List<HUDMessage>>(responseString);
            }

        }
        /// <summary>
        /// Posts one UserSettings object as JSON and returns the server's flat key-value reply.
        /// </summary>
        public static Dictionary<string, string> SetUserSetting(NetworkInfo networkInfo, UserSettings userSetting)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "SetUserSetting");

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(userSetting);
                streamWriter.Write(json);
                // The writer is flushed but not closed before GetResponse. The flush is what moves
                // the serialized JSON into the request stream, and the writer itself stays open
                // until the using block ends.
                streamWriter.Flush();

                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
                }
            }

        }
        /// <summary>
        /// Fetches every settings entry for one user, identified by a Guid instead of a string.
        /// </summary>
        public static List<UserSettings> GetUserSettings(NetworkInfo networkInfo, Guid userID)
        {
            // Guid.ToString() uses the default hyphenated format, 32 hex digits in five groups.
            // For example, an all-zero Guid becomes the 36-character segment
            // "00000000-0000-0000-0000-000000000000" with no braces.
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "GetUserSettings/" + userID.ToString());

            request.ContentType = "application/json";
            // A content type is set on this GET, but no body is written. The user ID travels only
            // in the path.
            request.Method = "GET";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            HttpWebResponse response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                var responseString = reader.ReadToEnd();
                // Each array element maps onto a UserSettings. A JSON null reply returns null
                // rather than an empty list.
                return JsonConvert.DeserializeObject<List<UserSettings>>(responseString);
            }


        }

        /// <summary>
        /// Posts one InViewMessage as a JSON body and returns the server's key-value reply. It
        /// follows the same steps as AddHUDMessage.
        /// </summary>
        public static Dictionary<string, string> AddInViewMessage(NetworkInfo networkInfo, InViewMessage Msg)
        {
            HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(networkInfo.baseUrl + "AddInViewMessage");

            request.ContentType = "application/json";
            request.Method = "POST";
            request.Headers.Add("Username", networkInfo.userName);
            request.Headers.Add("Password", networkInfo.userPassword);
            request.Headers.Add("PartnerId", networkInfo.partnerId);
            request.Headers.Add("SecurityToken", networkInfo.securityToken);
            request.Proxy = Helpers.ConfigureProxy(networkInfo);
            using (var streamWriter = new StreamWriter(request.GetRequestStream()))
            {
                string json = JsonConvert.SerializeObject(Msg);
                streamWriter.Write(json);
                streamWriter.Flush();
                // Closing the writer ends the request body before GetResponse, so the serialized
                // message is fully written when the request is sent.
                streamWriter.Close();

                // Any failure status from the server surfaces here as a WebException that reaches
                // the caller, as in the other methods of this class.
                HttpWebResponse response = (HttpWebResponse)request.GetResponse();
                using (var reader = new StreamReader(response.GetResponseStream()))
                {
                    var responseString = reader.ReadToEnd();
                    return JsonConvert.DeserializeObject<Dictionary<string, string>>(responseString);
                }
            }

        }


    }
}
