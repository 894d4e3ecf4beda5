using GallaLia.Structures;
using SelvoNia.DoorAccessControl;
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Net;

namespace GallaLia.DoorAccess
{
    public static class DoorAccessFunctions
    {
        public static List<Door> GetDoors(NetworkInfo networkInfo)
        {
            var webrequest = Helpers.CreateWebRequest(networkInfo, "GET", "DoorAccess/GetDoors", true);
            return Helpers.RunWebRequest<List<Door>>(webrequest);
        }

        public static List<Reader> GetDoorReaders(NetworkInfo networkInfo)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "DoorAccess/GetDoorReaders", true);
            return Helpers.RunWebRequest<List<Reader>>(webRequest);
        }

        /// <summary>
        /// Get a list of active door access users or all door access users
        /// </summary>
        /// <param name="networkInfo">Network information for the core to connect to</param>
        /// <param name="activeUsersOnly">True retrieved DoorAccess users who are active</param>
        /// <returns>A list of DoorAccess users</returns>
        public static List<User> GetUsers(NetworkInfo networkInfo, bool activeUsersOnly)
        {
            // The bool is formatted into the path as "True" or "False".
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", String.Format("DoorAccess/GetUsers/{0}", activeUsersOnly), true);
            return Helpers.RunWebRequest<List<User>>(webRequest);
        }

        /// <summary>
        /// Gets a list of all the UserAssociations between salto and norletra
        /// </summary>
        /// <param name="networkInfo">Network information for the core to connect to</param>
        /// <returns>A list of the UserAssociations between salto and norletra mapped by DoorAccessID</returns>
        public static List<UserAssociation> GetDoorAccessUserAssociations(NetworkInfo networkInfo)
        {
            // String.Format with no arguments returns the literal path unchanged.
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", String.Format("DoorAccess/GetDoorAccessUserAssociations"), true);
            return Helpers.RunWebRequest<List<UserAssociation>>(webRequest);
        }

        /// <summary>
        /// Add a DoorAccess User Association
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="userAssociation">The user association to add</param>
        /// <returns></returns>
        public static Dictionary<string, string> AddDoorAccessUserAssociation(NetworkInfo networkInfo, UserAssociation userAssociation)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "DoorAccess/AddDoorAccessUserAssociation", true);
            // The association travels in the body; the route carries no id.
            Helpers.WriteToWebRequest(webRequest, userAssociation);

            return Helpers.GetResult<Dictionary<string, string>>(webRequest);
        }

        /// <summary>
        /// Update a DoorAccess User Association
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="userAssociation">The user association to update</param>
        /// <returns></returns>
        public static Dictionary<string, string> UpdateDoorAccessUserAssociation(NetworkInfo networkInfo, UserAssociation userAssociation)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "DoorAccess/UpdateDoorAccessUserAssociation", true);
            Helpers.WriteToWebRequest(webRequest, userAssociation);

            return Helpers.GetResult<Dictionary<string, string>>(webRequest);
        }

        /// <summary>
        /// Delete a DoorAccess User Association 
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="userAssociationID">The ID of the association to delete</param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteDoorAccessUserAssociation(NetworkInfo networkInfo, string userAssociationID)
        {
            // The association id goes into the path as given, without encoding.
            var webRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", String.Format("DoorAccess/DeleteDoorAccessUserAssociation/{0}", userAssociationID), true);

            return Helpers.GetResult<Dictionary<string, string>>(webRequest);
        }

        public static List<DoorListener> GetDoorListeners(NetworkInfo networkInfo)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "DoorAccess/GetDoorListeners", true);
            return Helpers.RunWebRequest<List<DoorListener>>(webRequest);
        }

        public static Dictionary<string, string> AddDoorListener(NetworkInfo networkInfo, DoorListener doorListener)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "DoorAccess/AddDoorListener", true);
            Helpers.WriteToWebRequest(webRequest, doorListener);

            return Helpers.GetResult<Dictionary<string, string>>(webRequest);
        }

        /// <summary>
        /// Delete a DoorListener
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="doorListenerID"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteDoorListener(NetworkInfo networkInfo, string doorListenerID)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", String.Format("DoorAccess/DeleteDoorListener/{0}", doorListenerID), true);

            return Helpers.GetResult<Dictionary<string, string>>(webRequest);
        }

        /// <summary>
        /// Get a list of user departments
        /// </summary>
        /// <param name="networkInfo">Network information for the core to connect to</param>
        /// <returns>List of Departments</returns>
        public static List<Department> GetDepartments(NetworkInfo networkInfo)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "DoorAccess/GetDepartments", true);
            return Helpers.RunWebRequest<List<Department>>(webRequest);
        }

        /// <summary>
        /// Get a list of Access Levels
        /// </summary>
        /// <param name="networkInfo">Network information for the core to connect to</param>
        /// <returns>List of Access Levels</returns>
        public static List<AccessLevel> GetAccessLevels(NetworkInfo networkInfo)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "DoorAccess/GetAccessLevels", true);
            return Helpers.RunWebRequest<List<AccessLevel>>(webRequest);
        }

        /// <summary>
        /// Get a list of Visitor Accounts
        /// </summary>
        /// <param name="networkInfo">Network information for the core to connect to</param>
        /// <returns>List of Visitor Accounts</returns>
        public static List<User> GetVisitorAccounts(NetworkInfo networkInfo)
        {
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "DoorAccess/GetVisitorAccounts", true);
            return Helpers.RunWebRequest<List<User>>(webRequest);
        }

        /// <summary>
        /// Gets staging table syncs for both pupils and personnel
        /// </summary>
        /// <param name="networkInfo">Network information for the core to connect to</param>
        /// <param name="syncPupils">Determines if to sync pupils with sql</param>
        /// <param name="syncPersonnel">Determines if to sync personnel with sql</param>
        /// <returns>SaltoStagingTableSync Object for both pupils and personnel</returns>
        public static SaltoStagingTableSync GetSaltoStagingUserTableSync(NetworkInfo networkInfo, bool syncPupils, bool syncPersonnel)
        {
            // Both flags are formatted as "True"/"False", pupils first then personnel; for example
            // "DoorAccess/Salto/UserTableSync/True/False".
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", String.Format("DoorAccess/Salto/UserTableSync/{0}/{1}", syncPupils, syncPersonnel), true);
            return Helpers.RunWebRequest<SaltoStagingTableSync>(webRequest);
        }

        public static Dictionary<string, string> AssignVisitorCard(NetworkInfo networkInfo, UserAssociation userAssociation, DateTime expiryDateTime)
        {
            // The expiry is formatted with the invariant culture, so the path is the same on any
            // locale, for example "2024-01-31 17:05:00.000". HtmlEncode leaves this pattern
            // unchanged, and the space and colons stay in the path as they are.
            var expiryDateTimeString = WebUtility.HtmlEncode(expiryDateTime.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture));
            var webRequest = Helpers.CreateWebRequest(networkInfo, "PUT", String.Format("DoorAccess/AssignVisitorCard/{0}", expiryDateTimeString), true);
            // The card's association is sent in the body, while the expiry goes in the path.
            Helpers.WriteToWebRequest(webRequest, userAssociation);
            return Helpers.RunWebRequest<Dictionary<string, string>>(webRequest);
        }

        public static Dictionary<string, string> UnassignVisitorCard(NetworkInfo networkInfo, string doorAccessID, string userAssociationID)
        { 
            // A PUT with no body; the door access id comes before the association id.
            var webRequest = Helpers.CreateWebRequest(networkInfo, "PUT", String.Format("DoorAccess/UnassignVisitorCard/{0}/{1}", doorAccessID, userAssociationID), true);
            return Helpers.GetResult<Dictionary<string, string>>(webRequest);
        }

        public static Dictionary<string, string> CreateDoorAccessUsersFromPersonnelAndPupils(NetworkInfo networkInfo)
        {
            // This call starts a server-side creation through a GET and returns its result as a
            // dictionary.
            var webRequest = Helpers.CreateWebRequest(networkInfo, "GET", "DoorAccess/CreateDoorAccessUsersFromPersonnelAndPupils", true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(webRequest);
        }

        /// <summary>
        /// Disable unallocated door access card holders 
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="doorUserstoDisable"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DisableDoorAccessUsers(NetworkInfo networkInfo, List<User> doorUserstoDisable)
        {
            // Uses POST with the list of users in the body, unlike the PUT/DELETE routes elsewhere
            // in this class.
            var webRequest = Helpers.CreateWebRequest(networkInfo, "POST", "DoorAccess/DisableDoorAccessUsers", true);
            Helpers.WriteToWebRequest(webRequest, doorUserstoDisable);

            return Helpers.GetResult<Dictionary<string, string>>(webRequest);
        }

        /// <summary>
        /// Update Lost or found Card
        /// </summary>
        /// <param name="networkInfo">NetworkInfo object</param>
        /// <param name="userId">User id of the Card Holder</param>
        /// <param name="tokenId">Token Id of the Card Holder</param>
        /// <param name="isCardLost">To identify either lost or found card need to be updated</param>
        /// <returns>Return the build details or successful response</returns>
        public static Dictionary<string, string> UpdateCard(NetworkInfo networkInfo, int userId, string tokenId, bool isCardLost)
        {
            // Segments are user id, token id and then the flag as "True"/"False"; for example
            // "DoorAccess/UpdateCard/42/ABC/True" marks the card lost.
            var webRequest = Helpers.CreateWebRequest(networkInfo, "PUT", String.Format("DoorAccess/UpdateCard/{0}/{1}/{2}", userId, tokenId, isCardLost), true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(webRequest);
        }
    }
}
