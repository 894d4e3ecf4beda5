/*
 * Sends a map from int keys to int values as the body of a PUT to UpdateQuestionIndex, then awaits
 * the string dictionary that comes back.
 */
using SelvoNia.Questionnaire;
using System;
using System.Collections.Generic;
using System.Net;
using System.Threading.Tasks;

namespace GallaLia.QuestionAnswer
{
    public sealed class QuestionAnswer
    {
        /// <summary>
        /// Updates the index of the specified questions
        /// </summary>
        /// <param name="networkInfo"></param>
        /// <param name="questionsToUpdate"></param>
        public static async Task<Dictionary<string, string>> UpdateQuestionIndex(NetworkInfo networkInfo, Dictionary<int, int> questionsToUpdate)
        {
            HttpWebRequest request = Helpers.CreateWebRequest(networkInfo, "PUT", "UpdateQuestionIndex", true);
            // The map has to be written before GetResultAsync is awaited, so that the request
            // carries it.
            Helpers.WriteToWebRequest(request, questionsToUpdate);

            return await Helpers.GetResultAsync<Dictionary<string, string>>(request);
        }
    }
}
