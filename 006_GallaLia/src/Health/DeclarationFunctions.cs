/*
 * Tells the server that a health declaration was declined at a core. Each call sends a PUT whose
 * path carries the core name, plus the prebooked id for a prebooked visit, and returns the reply
 * as a string dictionary.
 */
using GallaLia.Structures;
using System.Collections.Generic;

namespace GallaLia.Health
{
  public static class DeclarationFunctions
  {
    public static Dictionary<string, string> VisitorHealthDeclineOnCore(NetworkInfo networkInfo, string coreName)
    {
      var request = Helpers.CreateWebRequest(networkInfo, "PUT", "HealthDeclaration/Core/Decline/" + coreName, true);

      return Helpers.GetResult<Dictionary<string, string>>(request);
    }

    public static Dictionary<string, string> PrebookedHealthDeclineOnCore(NetworkInfo networkInfo, string coreName, string prebookedId)
    {
      // The two values are joined with slashes, e.g. coreName Gate1 and prebookedId 42 give
      // HealthDeclaration/Core/Decline/Gate1/42.
      var request = Helpers.CreateWebRequest(networkInfo, "PUT", "HealthDeclaration/Core/Decline/" + coreName + "/" + prebookedId, true);

      return Helpers.GetResult<Dictionary<string, string>>(request);
    }
  }
}
