/*
 * Reads and saves lesson-scan rooms. The read builds an optional query string from its filters and
 * awaits a room list. The save PUTs the whole list as the body and awaits a string dictionary.
 */
using GallaLia.Structures;
using SelvoNia.LessonScan;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace GallaLia.LessonScan
{
    public class Rooms
    {
        public static async Task<List<Room>> GetLessonScanRooms(NetworkInfo networkInfo,
            Guid? roomId,
            bool? recordEnabled)
        {
            // Each filter that has a value appends name=value& to the query. For example, a roomId
            // with recordEnabled true gives LessonScan/Rooms?RoomId={guid}&RecordEnabled=True&,
            // and with neither filter the path ends at the bare ?.
            string url = "LessonScan/Rooms?";
            if (roomId.HasValue)
                url += string.Format("RoomId={0}&", roomId);
            if (recordEnabled.HasValue)
                url += string.Format("RecordEnabled={0}&", recordEnabled);

            var request = Helpers.CreateWebRequest(networkInfo, "GET", url, true);
            var response = await Helpers.GetResultAsync<List<Room>>(request);
            return response;
        }

        public static async Task<Dictionary<string, string>> SaveLessonScanRooms(NetworkInfo networkInfo, List<Room> rooms)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "LessonScan/Rooms", true);
            Helpers.WriteToWebRequest(request, rooms);
            return await Helpers.GetResultAsync<Dictionary<string, string>>(request);
        }
    }
}
