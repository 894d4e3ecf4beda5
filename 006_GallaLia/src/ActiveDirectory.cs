/*
 * Sends Active Directory identity data to a remote service and returns its reply. The two
 * authentication methods take only a base URL, build a POST request with
 * Helpers.CreateWebRequestNoAuth, write a data object as its body and run it synchronously,
 * returning the reply as a string. GetADUsers instead builds a GET from a NetworkInfo and reads
 * back a list of users. No state is kept between calls.
 */
using System;
using System.Collections.Generic;
using System.DirectoryServices.AccountManagement;
using System.Net.Http;

namespace GallaLia
{
    public sealed class ActiveDirectory
    {
        public static string PerformADSSOAuth(string baseUrl, string ADgroupName)
        {
            //get current ad user details
            using (var context = new PrincipalContext(ContextType.Domain))
            {
                // If no group matches the name, FindByIdentity returns null and reading its Sid
                // below throws.
                GroupPrincipal groupPrincipal = GroupPrincipal.FindByIdentity(context, ADgroupName);
                // UserPrincipal.Current is the account the process runs as, so the single sign-on
                // path passes no credentials.
                UserPrincipal userPrincipal = UserPrincipal.Current;

                SelvoNia.Structures.ADSSOData data = new SelvoNia.Structures.ADSSOData
                {
                    ADGroupSID = groupPrincipal.Sid.ToString(),
                    ADSID = userPrincipal.Sid.ToString(),
                    ADUsername = userPrincipal.SamAccountName
                };

                var webRequest = Helpers.CreateWebRequestNoAuth(baseUrl, "POST", "/PerformADSSOAuth", true);
                webRequest = Helpers.WriteToWebRequest(webRequest, data);

                return Helpers.RunWebRequest<string>(webRequest);
            }
        }

        public static string PerformADAuth(string baseUrl, string username, string password)
        {
            SelvoNia.Structures.ADData data = new SelvoNia.Structures.ADData
            {
                ADUsername = username,
                ADPassword = password
            };

            var webRequest = Helpers.CreateWebRequestNoAuth(baseUrl, "POST", "/PerformADAuth", true);
            webRequest = Helpers.WriteToWebRequest(webRequest, data);

            return Helpers.RunWebRequest<string>(webRequest);
        }

        public static List<SelvoNia.ADUserResponse> GetADUsers(NetworkInfo networkInfo, String distinguishedNameFilter)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "/GetADUsers?distinguishedNameFilterString=" + distinguishedNameFilter, true);

            return Helpers.RunWebRequest<List<SelvoNia.ADUserResponse>>(webRequest);
        }

    }
}
