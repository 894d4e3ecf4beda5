/*
 * Wraps the checkpoint action endpoints as static calls. Each method builds a web request from the
 * given NetworkInfo, an HTTP verb and a relative path, then returns the reply parsed by
 * Helpers.GetResult. SaveAction writes the action into the request body after the request is
 * created and before the result is read.
 */
using GallaLia.Structures;
using SelvoNia.Checkpoint;
using System;
using System.Collections.Generic;

namespace GallaLia.Checkpoint
{
    public class ActionFunctions
    {
        public static Dictionary<string, string> DeleteAction(NetworkInfo networkInfo, Guid actionId)
        {
            // The Guid goes into the path in its default hyphenated form, e.g.
            // checkpoint/action/0f8fad5b-d9cb-469f-a165-70867728950e.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", string.Format("checkpoint/action/{0}", actionId), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> GetAction(NetworkInfo networkInfo, Guid actionId)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("checkpoint/action/{0}", actionId), true);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> SaveAction(NetworkInfo networkInfo, SelvoNia.Checkpoint.Action action)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "checkpoint/action", true);
            Helpers.WriteToWebRequest(request, action);
            return Helpers.GetResult<Dictionary<string, string>>(request);
        }

        public static Dictionary<int, string> GetActionTypes(NetworkInfo networkInfo)
        {
            // This lookup is parsed with integer keys, unlike the string-keyed dictionaries the
            // other calls return.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "checkpoint/actiontypes/lookup", true);
            return Helpers.GetResult<Dictionary<int, string>>(request);
        }
    }
}
