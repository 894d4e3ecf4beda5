using SelvoNia.Questionnaire;
using System;
using System.Collections.Generic;
using System.Net;
using System.Threading.Tasks;

namespace GallaLia.Questionnaire
{
    /// <summary>
    /// Wraps the questionnaire, template and survey endpoints; single-item reads and writes return
    /// the service's status pairs.
    /// </summary>
    public static class QuestionnaireFunctions
    {
        #region Private Visitor Questionnaires

        /// <summary>
        /// Creates a questionnaire template for a private visitor prebook
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="questionnaireTemplate"></param>
        /// <returns></returns>
        public static Dictionary<string, string> AddQuestionnaireTemplate(NetworkInfo networkInfo, QuestionnaireTemplate questionnaireTemplate)
        {
            // PUT with the template as the body; it is written before GetResult runs the request.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddQuestionnaireTemplate", true);
            Helpers.WriteToWebRequest(request, questionnaireTemplate);
            
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets a list of questionnaire template
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static List<QuestionnaireTemplate> GetQuestionnaireTemplates(NetworkInfo networkInfo, string id)
        {
            // The id is appended unescaped, so it must fit in one path segment.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetQuestionnaireTemplates/" + id, true);
            return Helpers.GetResult<List<QuestionnaireTemplate>>(request);
        }

        /// <summary>
        /// Deletes a questionnaire template by id
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteQuestionnaireTemplate(NetworkInfo networkInfo, Guid id)
        {
            // A Guid formats with hyphens, e.g. 36 characters, matching the path segment the
            // service reads.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "DELETE", string.Format("DeleteQuestionnaireTemplate/{0}", id), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }
        #endregion

        #region Hosting company questionnaires

        /// <summary>
        /// Returns true when the person identified by dbsId still has questionnaires to complete.
        /// </summary>
        public static async Task<bool> CheckForOutstandingQuestionnairesAgainstPersonnel(NetworkInfo networkInfo, string dbsId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "CheckForOutstandingQuestionnairesAgainstPersonnel/" + dbsId, true);

            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }

        /// <summary>
        /// Same check as above, but for a whole company.
        /// </summary>
        public static async Task<bool> CheckForOutstandingQuestionnaireAgainstCompany(NetworkInfo networkInfo, string companyId)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "CheckForOutstandingQuestionnaireAgainstCompany/" + companyId, true);

            return await Helpers.GetResultAsync<bool>(httpWebRequest);
        }
        #endregion

        /// <summary>
        /// Creates a questionnaire
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="questionnaire"></param>
        /// <returns></returns>
        public static Dictionary<string, string> AddQuestionnaire(NetworkInfo networkInfo, SelvoNia.Questionnaire.Questionnaire questionnaire)
        {
            // PUT with the questionnaire in the body, written before the request runs.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddQuestionnaire", true);
            Helpers.WriteToWebRequest(request, questionnaire);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets a list of available surveys
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<Survey> GetAvailableSurveys(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetAvailableSurveys", true);
            return Helpers.GetResult<List<Survey>>(request);
        }

        /// <summary>
        /// Gets a list of questionnaires
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static List<SelvoNia.Questionnaire.Questionnaire> GetQuestionnaires(NetworkInfo networkInfo, string id)
        {
            // Differs from the parameterless overload only by the id segment.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetQuestionnaires/" + id, true);
            return Helpers.GetResult<List<SelvoNia.Questionnaire.Questionnaire>>(request);
        }

        /// <summary>
        /// Gets a list of unauthorised questionnaires
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<SelvoNia.Questionnaire.Questionnaire> GetUnauthorisedQuestionnaires(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetUnauthorisedQuestionnaires", true);
            return Helpers.GetResult<List<SelvoNia.Questionnaire.Questionnaire>>(request);
        }

        /// <summary>
        /// Gets the files of a questionnaire by id
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static Dictionary<string, string> GetQuestionnaireFiles(NetworkInfo networkInfo, Guid id)
        {
            // The reply is a map of strings, not a list of files.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetQuestionnaireFiles/{0}", id), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Deletes a questionnaire by id
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteQuestionnaire(NetworkInfo networkInfo, Guid id)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "DELETE", string.Format("DeleteQuestionnaire/{0}", id), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Resends a questionnaire by id
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static Dictionary<string, string> ResendQuestionnaire(NetworkInfo networkInfo, Guid id)
        {
            // Resending uses GET although it triggers an action on the service.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("ResendQuestionnaire/{0}", id), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Creates a registration questionnaire
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="registrationQuestionnaire"></param>
        /// <returns></returns>
        public static Dictionary<string, string> AddRegistrationQuestionnaire(NetworkInfo networkInfo, RegistrationQuestionnaire registrationQuestionnaire)
        {
            // Body is written before the request is run.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddRegistrationQuestionnaire", true);
            Helpers.WriteToWebRequest(request, registrationQuestionnaire);

            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets a list of registration questionnaires
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static List<RegistrationQuestionnaire> GetRegistrationQuestionnaires(NetworkInfo networkInfo, string id)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetRegistrationQuestionnaires/" + id, true);
            return Helpers.GetResult<List<RegistrationQuestionnaire>>(request);
        }

        /// <summary>
        /// Deletes a registration questionnaire by id
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="id"></param>
        /// <returns></returns>
        public static Dictionary<string, string> DeleteRegistrationQuestionnaire(NetworkInfo networkInfo, Guid id)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "DELETE", string.Format("DeleteRegistrationQuestionnaire/{0}", id), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Assigns a member questionnaire template to a company
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="companyId"></param>
        /// <param name="templateId"></param>
        /// <param name="sendToExistingMembers"></param>
        /// <returns></returns>
        public static Dictionary<string, string> AssignMemberQuestionnaireTemplateToCompany(NetworkInfo networkInfo, Guid companyId, Guid templateId, bool sendToExistingMembers)
        {
            // Unlike most calls here, no fourth argument is passed to CreateWebRequest. The bool
            // renders as "True" or "False" in the last segment.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("AssignMemberQuestionnaireTemplateToCompany/{0}/{1}/{2}", companyId, templateId, sendToExistingMembers));
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Removes a member questionnaire template from a company
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="companyId"></param>
        /// <param name="templateId"></param>
        /// <returns></returns>
        public static Dictionary<string, string> RemoveMemberQuestionnaireTemplateFromCompany(NetworkInfo networkInfo, Guid companyId, Guid templateId)
        {
            // Path order is company then template; swapping the Guids targets a different pair.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "DELETE", string.Format("RemoveMemberQuestionnaireTemplateFromCompany/{0}/{1}", companyId, templateId));
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// Gets the member questionnaire templates of a company
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="companyId"></param>
        /// <returns></returns>
        public static List<QuestionnaireTemplate> GetCompanyMemberQuestionnaireTemplates(NetworkInfo networkInfo, Guid companyId)
        {
            // No fourth argument is passed to CreateWebRequest here either.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetCompanyMemberQuestionnaireTemplates/{0}", companyId));
            return Helpers.GetResult<List<QuestionnaireTemplate>>(request);
        }

        /// <summary>
        /// Gets the unauthorised member questionnaires of a company
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="companyId"></param>
        /// <returns></returns>
        public static List<SelvoNia.Questionnaire.Questionnaire> GetUnauthorisedCompanyMemberQuestionnaires(NetworkInfo networkInfo, Guid companyId)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetUnauthorisedCompanyMemberQuestionnaires/{0}", companyId));
            return Helpers.GetResult<List<SelvoNia.Questionnaire.Questionnaire>>(request);
        }

        /// <summary>
        /// Gets the completed member questionnaires of a company
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="companyId"></param>
        /// <returns></returns>
        public static List<SelvoNia.Questionnaire.Questionnaire> GetCompletedCompanyMemberQuestionnaires(NetworkInfo networkInfo, Guid companyId)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetCompletedCompanyMemberQuestionnaires/{0}", companyId));
            return Helpers.GetResult<List<SelvoNia.Questionnaire.Questionnaire>>(request);
        }

        /// <summary>
        /// Gets a list of member questionnaires
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<SemiSlaveCompanyMemberQuestionnaire> GetMemberQuestionnaires(NetworkInfo networkInfo)
        {
            // The parameterless endpoints from here down take no id and return every record the
            // service exposes.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetMemberQuestionnaires");
            return Helpers.GetResult<List<SemiSlaveCompanyMemberQuestionnaire>>(request);
        }

        /// <summary>
        /// Gets a list of questionnaire questions
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<SemiSlaveQuestionnaireQuestions> GetQuestionnaireQuestions(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetQuestionnaireQuestions");
            return Helpers.GetResult<List<SemiSlaveQuestionnaireQuestions>>(request);
        }

        /// <summary>
        /// Gets a list of all questionnaire templates
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<QuestionnaireTemplate> GetQuestionnaireTemplates(NetworkInfo networkInfo)
        {
            // Overload of GetQuestionnaireTemplates with no id segment.
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetQuestionnaireTemplates");
            return Helpers.GetResult<List<QuestionnaireTemplate>>(request);
        }

        /// <summary>
        /// Gets a list of all questionnaires
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <returns></returns>
        public static List<SelvoNia.Questionnaire.Questionnaire> GetQuestionnaires(NetworkInfo networkInfo)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "GET", "GetQuestionnaires");
            return Helpers.GetResult<List<SelvoNia.Questionnaire.Questionnaire>>(request);
        }
    }
}
