using System.Collections.Generic;
using GallaLia.Structures;
using SelvoNia.Structures;

namespace GallaLia.People
{
    public static class ExtendedPupilFunctions
    {
        /// <summary>
        /// Sends a POST with an empty body; the server response is read through RunWebRequest
        /// rather than GetResult, unlike the other calls in this class.
        /// </summary>
        public static Dictionary<string, string> SyncExtendedPupilData(NetworkInfo networkInfo)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "SyncExtendedPupilData", true);
            // WriteToWebRequest returns the request, so the reassignment keeps the same object
            // that is then run.
            request = Helpers.WriteToWebRequest(request, "");
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }
        
        /// <summary>
        /// Retrieve dietary requirements for a given personal ID
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="personId">The person guid identifier</param>
        /// <returns>A list of dietary requirements</returns>
        public static IEnumerable<DietaryRequirements> GetDietaryRequirements(NetworkInfo networkInfo, string personId)
        {
            // The person id is appended to the path as given, with no escaping, so it must not
            // contain '/' or other characters that would change the route.
            var request = Helpers.CreateWebRequest(networkInfo, "GET",
                "GetDietaryRequirements/" + personId, true);

            return Helpers.GetResult<IEnumerable<DietaryRequirements>>(request);
        }

        /// <summary>
        /// Add a dietary requirement to a person
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dietaryRequirement">the dietaryrequirement to add</param>
        /// <returns></returns>
        public static Dictionary<string, string> AddDietaryRequirement(NetworkInfo networkInfo,
            DietaryRequirements dietaryRequirement)
        {
            // The requirement is sent as the body of a PUT; the server decides which person it
            // belongs to from the serialized object, not from the path.
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddDietaryRequirement", true);
            Helpers.WriteToWebRequest(request, dietaryRequirement);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Delete a dietary requirement from a person
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="dietaryId"></param>
        /// <param name="personId"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteDietaryRequirement(NetworkInfo networkInfo, string dietaryId,
            string personId)
        {
            // Both ids go into the path in the order dietary id then person id; swapping them
            // targets a different route segment.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteDietaryRequirement/" + dietaryId + "/" + personId, true);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Retrieve medical conditions for a given personal ID
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="personId">The person guid identifier</param>
        /// <returns>A list of medical conditions</returns>
        public static IEnumerable<MedicalCondition> GetMedicalConditions(NetworkInfo networkInfo, string personId)
        {
            // Same path rules as dietary requirements: the person id is concatenated without
            // encoding.
            var request = Helpers.CreateWebRequest(networkInfo, "GET",
                "GetMedicalConditions/" + personId, true);

            return Helpers.GetResult<IEnumerable<MedicalCondition>>(request);
        }

        /// <summary>
        /// Add a Medical Condition to a person
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="medicalCondition">the medical condition to add</param>
        /// <returns></returns>
        public static Dictionary<string, string> AddMedicalCondition(NetworkInfo networkInfo,
            MedicalCondition medicalCondition)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddMedicalCondition", true);
            Helpers.WriteToWebRequest(request, medicalCondition);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }
      
        /// <summary>
        /// Delete a medical condition from a person
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="misId"></param>
        /// <param name="personId"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteMedicalCondition(NetworkInfo networkInfo, string misId,
            string personId)
        {
            // The first path segment is the MIS id of the condition, followed by the person id.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteMedicalCondition/" + misId + "/" + personId, true);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Retrieve emergency contacts for a given personal ID
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="personId">The person guid identifier</param>
        /// <returns>A list of emergency contact</returns>
        public static IEnumerable<EmergencyContact> GetEmergencyContacts(NetworkInfo networkInfo, string personId)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "GET",
                "GetEmergencyContacts/" + personId, true);

            return Helpers.GetResult<IEnumerable<EmergencyContact>>(request);
        }

        /// <summary>
        /// Add an emergency contact to a person
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="emergencyContact">the emergency contact to add</param>
        /// <returns></returns>
        public static Dictionary<string, string> AddEmergencyContact(NetworkInfo networkInfo,
            EmergencyContact emergencyContact)
        {
            // The contact is written to the body before the result is read, because the body must
            // be complete before the request is sent.
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddEmergencyContact", true);
            Helpers.WriteToWebRequest(request, emergencyContact);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Delete an emergency contact from a person
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="contactId"></param>
        /// <param name="personId"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteEmergencyContact(NetworkInfo networkInfo, string contactId,
            string personId)
        {
            // Contact id comes before person id in the path.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteEmergencyContact/" + contactId + "/" + personId, true);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }
    }
}
