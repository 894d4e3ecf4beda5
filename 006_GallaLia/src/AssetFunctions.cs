/*
 * Asynchronous wrappers that call asset endpoints on a remote service. Every method builds a
 * request from a NetworkInfo with Helpers.CreateWebRequest, awaits Helpers.GetResultAsync and
 * returns the reply deserialized to the requested type. Only AddOffsiteAssetAsync sends a body;
 * the others put any identifiers into the URL path. No state is shared between calls.
 */
using SelvoNia;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace GallaLia
{
    public static class AssetFunctions
    {
        public static async Task<IEnumerable<OffsiteAsset>> GetOffsiteAssetsAsync(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetOffsiteAssets/", true);
            var result = await Helpers.GetResultAsync<IEnumerable<OffsiteAsset>>(httpWebRequest);
            return result;
        }

        public static async Task<Dictionary<string, string>> AddOffsiteAssetAsync(NetworkInfo networkInfo, SelvoNia.OffsiteAsset offsiteAsset)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", "AddOffsiteAsset", true);
            // The body is written and awaited before GetResultAsync reads the reply, so these two
            // steps must stay in this order.
            await Helpers.WriteToWebRequestAsync(httpWebRequest, offsiteAsset);
            var result = await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
            return result;
        }

        public static async Task<Dictionary<string, string>> DeleteOffsiteAssetAsync(NetworkInfo networkInfo, int id)
        {
            // The integer id becomes the last path segment, so id 42 gives DeleteOffsiteAsset/42.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "DELETE", string.Format("DeleteOffsiteAsset/{0}", id), true);
            var result = await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
            return result;
        }

        public static async Task<IEnumerable<Asset>> GetAssetsAsync(NetworkInfo networkInfo)
        {
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", "GetBookableAssets/", true);
            var result = await Helpers.GetResultAsync<IEnumerable<Asset>>(httpWebRequest);
            return result;
        }

        public static async Task<AssetPhoto> GetAssetPhotoAsync(NetworkInfo networkInfo, Guid id)
        {
            // A Guid formats with hyphens by default, so the path looks like
            // GetAssetPhoto/xxxxxxxx-xxxx-xxxx-xxxx-xxxxxxxxxxxx.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "GET", string.Format("GetAssetPhoto/{0}", id), true);        
            var result = await Helpers.GetResultAsync<AssetPhoto>(httpWebRequest);
            return result;
        }

        public static async Task<Dictionary<string, string>> UpdateAssetAsync(NetworkInfo networkInfo, Guid assetId, Guid ownerId, Guid? locationId = null)
        {
            // string.Format writes a null locationId as an empty string, so leaving it out gives a
            // path ending in a slash, as in UpdateAsset/{assetId}/{ownerId}/ with nothing after
            // it.
            var httpWebRequest = Helpers.CreateWebRequest(networkInfo, "PUT", string.Format("UpdateAsset/{0}/{1}/{2}", assetId, ownerId, locationId), true);
            var result = await Helpers.GetResultAsync<Dictionary<string, string>>(httpWebRequest);
            return result;
        }
    }
}
