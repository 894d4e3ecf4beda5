/*
 * Thin client wrappers that turn each call into one HTTP request to a remote service covering
 * fingerprints, check types, DBS records and images, directory field mappings, visitor signatures,
 * photos and face data, prebooked visitors, events, groups, tokens and files. Each method builds a
 * request through Helpers.CreateWebRequest from an HTTP verb and a route path, serializes a body
 * into it with WriteToWebRequest or its async form when there is one, and then hands it to a
 * Helpers run or result method typed to the declared return type. The methods share no state. The
 * only order the code needs is inside each method: create the request, write the body, then run
 * it. Route parameters such as IDs, booleans and formatted dates are joined into the path by plain
 * string concatenation, in the order shown.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using SelvoNia.Structures;
using System.Net;
using System.Threading.Tasks;
using FileInfo = SelvoNia.Structures.FileInfo;

namespace GallaLia
{
    public sealed partial class ClientFunctions
    {
        /// <summary>
        /// The fingerprint object becomes the request body. The dictionary that comes back is
        /// returned unchanged, and nothing here inspects its keys, so reading the outcome is left
        /// to the caller.
        /// </summary>
        public static Dictionary<string, string> AddFingerPrint(NetworkInfo networkInfo, FingerPrintInfo FP)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddFingerPrint", true);
            // WriteToWebRequest hands back a request, and that value replaces the local. The run
            // on the next line must use the returned instance, not the one first created.
            request = Helpers.WriteToWebRequest(request, FP);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> DeleteFingerPrint(NetworkInfo networkInfo, string UserID)
        {
            // The user ID is appended to the path as-is. A null ID concatenates as nothing, which
            // yields the route "DeleteFingerPrint/" with an empty last segment.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteFingerPrint/" + UserID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static List<FingerPrintInfo> ListFingerprints(NetworkInfo networkInfo, string UserID)
        {
            // This is a read with the user ID as the last path segment. Each item in the result is
            // the same FingerPrintInfo type that AddFingerPrint sends.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "ListFingerprints/" + UserID, true);
            return Helpers.RunWebRequest<List<FingerPrintInfo>>(request);
        }

        /// <summary>
        ///     Identify user based on a fingerprint data
        /// </summary>
        public static FingerPrintResponse IdentifyUserBasedOnFingerPrint(NetworkInfo networkInfo, string FPData)
        {
            // The raw fingerprint string travels in the body rather than the path, so its length
            // and characters do not change the route.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "IdentifyUserBasedOnFingerPrint", true);
            request = Helpers.WriteToWebRequest(request, FPData);
            return Helpers.RunWebRequest<FingerPrintResponse>(request);
        }

        /// <summary>
        ///     Adds a DBS check type
        /// </summary>
        public static Dictionary<string, string> AddDBSCheck(NetworkInfo networkInfo, DBSChecks ExtendedRecord)
        {
            // This posts a DBSChecks object, which is a different type from the Check posted by
            // AddCheck. GetDbsChecks is the matching read.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddDBSCheck", true);
            request = Helpers.WriteToWebRequest(request, ExtendedRecord);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Adds a Check type
        /// </summary>
        public static Dictionary<string, string> AddCheck(NetworkInfo networkInfo, Check Check)
        {
            // AddCheck, DeleteCheck and ListChecks form one set for the Check type. Deletion is
            // keyed by the ID string in the path.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddCheck", true);
            request = Helpers.WriteToWebRequest(request, Check);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Deletes a check type
        /// </summary>
        public static Dictionary<string, string> DeleteCheck(NetworkInfo networkInfo, string CheckID)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteCheck/" + CheckID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Gets a list of all check types
        /// </summary>
        public static List<Check> ListChecks(NetworkInfo networkInfo)
        {
            // No parameters are sent. The whole list of Check objects comes back from one GET.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "ListChecks", true);
            return Helpers.RunWebRequest<List<Check>>(request);
        }

        public static List<DBSChecks> GetDbsChecks(NetworkInfo networkInfo)
        {
            // The server is read for DBSChecks items, the same type that AddDBSCheck posts.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetDbsChecks", true);
            return Helpers.RunWebRequest<List<DBSChecks>>(request);
        }

        public static Dictionary<string, string> DeleteADMapping(NetworkInfo networkInfo, string ADFieldName)
        {
            // The directory field name alone identifies the mapping to remove. No DBS field name
            // is sent, so a mapping is removed by its directory side only.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteADMapping/" + ADFieldName, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddADMapping(NetworkInfo networkInfo, string ADFieldName, string DBSFieldName)
        {
            // Both names travel as path segments and no body is written. For example, "mail" and
            // "Email" give the route "AddADMapping/mail/Email".
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddADMapping/" + ADFieldName + "/" + DBSFieldName, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> ListADMappings(NetworkInfo networkInfo)
        {
            // The whole listing comes back as one string-to-string dictionary. Duplicate keys
            // therefore cannot be represented in the result.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "ListADMappings", true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Adds a DBS record
        /// </summary>
        public static Dictionary<string, string> AddDBSRecord(NetworkInfo networkInfo, DBSExtendedRecord ExtendedRecord)
        {
            // The single-record form posts one DBSExtendedRecord and returns the response
            // dictionary. The batch forms below take collections instead.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddDBSRecord", true);
            request = Helpers.WriteToWebRequest(request, ExtendedRecord);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        /// This uses PUT instead of POST and takes any IEnumerable of records. The outcome is read
        /// through GetResultAsync&lt;bool&gt;, not RunWebRequestAsync, so the caller gets only a
        /// boolean.
        /// </summary>
        public static async Task<bool> AddDBSRecordsAsync(NetworkInfo networkInfo, IEnumerable<DBSExtendedRecord> records)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddDBSRecords", true);
            // The body write is awaited before the result is requested, so the two steps never
            // overlap on the same request.
            request = await Helpers.WriteToWebRequestAsync(request, records);
            return await Helpers.GetResultAsync<bool>(request);
        }

        public static async Task<bool> AddDBSRecordsSentFromCentralAsync(NetworkInfo networkInfo,
            IEnumerable<DBSExtendedRecord> records)
        {
            // This is the same flow as AddDBSRecordsAsync. Only the route name differs, and that
            // name ends in "Async" while the verb is still PUT.
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "AddDBSRecordsSentFromCentralAsync", true);
            request = await Helpers.WriteToWebRequestAsync(request, records);
            return await Helpers.GetResultAsync<bool>(request);
        }

        public static async Task<bool> AddcsvImporter(NetworkInfo networkInfo, string importerDetails)
        {
            // The single string is used twice: as the importType query value and as the body. For
            // example, "Staff" produces the route "importer?importType=Staff" with the body
            // "Staff".
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "importer" + "?importType=" + importerDetails, true);
            request = await Helpers.WriteToWebRequestAsync(request, importerDetails);
            return await Helpers.GetResultAsync<bool>(request);
        }

        /// <summary>
        ///     Adds DBS event records in bulk
        /// </summary>
        public static Dictionary<string, string> FastAddDBSEvents(NetworkInfo networkInfo, List<DBSEvent> Events)
        {
            // The whole event list is sent in one POST. An empty list still produces a request,
            // carrying whatever the helper writes for an empty list.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "FastAddDBSEvents", true);
            request = Helpers.WriteToWebRequest(request, Events);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddPersonnelRecords(NetworkInfo networkInfo,
            List<DBSExtendedRecord> ExtendedRecords)
        {
            // This is the synchronous batch form. It targets the same "AddPersonnelRecords" route
            // as AddPersonnelRecordsAsync.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddPersonnelRecords", true);
            request = Helpers.WriteToWebRequest(request, ExtendedRecords);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static async Task<Dictionary<string, string>> AddPersonnelRecordsAsync(NetworkInfo networkInfo,
            IEnumerable<DBSExtendedRecord> extendedRecords)
        {
            // The route and return type match the synchronous form. Only the awaited write and run
            // differ, along with accepting any IEnumerable instead of a List.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddPersonnelRecords", true);
            request = await Helpers.WriteToWebRequestAsync(request, extendedRecords);
            return await Helpers.RunWebRequestAsync<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Removes a DBS record
        /// </summary>
        public static Dictionary<string, string> DeleteDBSRecord(NetworkInfo networkInfo, string DBSID)
        {
            // The DBS ID in the path is the only key sent for deletion.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteDBSRecord/" + DBSID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Returns a DBS Identifying record image
        /// </summary>
        public static Image GetDBSImage(NetworkInfo networkInfo, string DBSID)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetDBSImage/" + DBSID, true);
            // The response is a Base64 string that is decoded locally. Convert.FromBase64String
            // throws FormatException on malformed text and ArgumentNullException on null, and
            // neither is caught here.
            var bits = Convert.FromBase64String(Helpers.RunWebRequest<string>(request));
            // A zero-length decode is treated as "no image" and returns null instead of throwing.
            // Callers must therefore null-check the result.
            if (bits.Length == 0)
                return null;
            // The stream is left open: GDI+ reads from it for as long as the returned image is in use.
            MemoryStream stream = new MemoryStream(bits, 0, bits.Length);
            // Passing true validates the image data. Bytes that are not a recognised image format
            // make Image.FromStream throw ArgumentException.
            return Image.FromStream(stream, true);
        }

        /// <summary>
        ///     Replaces DBS Identifying record image
        /// </summary>
        public static Dictionary<string, string> ReplaceDBSImage(NetworkInfo networkInfo, string DBSID, string Pic)
        {
            // The picture travels as a string body, and its encoding is not checked on this side.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "ReplaceDBSImage/" + DBSID, true);
            request = Helpers.WriteToWebRequest(request, Pic);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Replaces DBS Identifying record image for Core
        /// </summary>
        public static Dictionary<string, string> ReplaceDBSImageCore(NetworkInfo networkInfo, string DBSID, string Pic,
            bool TakePhoto)
        {
            // The boolean is appended by its ToString form. For example, ID "42" with TakePhoto
            // false gives "ReplaceDBSImageCore/42/False".
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "ReplaceDBSImageCore/" + DBSID + "/" + TakePhoto, true);
            request = Helpers.WriteToWebRequest(request, Pic);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }


        /// <summary>
        ///     Checks the sign in/out status of an event
        /// </summary>
        public static Dictionary<string, string> CheckDBSEventStatus(NetworkInfo networkInfo, string DBSID)
        {
            // This is a GET keyed by DBS ID. Whatever status the server reports arrives as
            // dictionary entries and is passed straight back.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "CheckDBSEventStatus/" + DBSID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddDBSEvent(NetworkInfo networkInfo, DBSEvent DBSEvent)
        {
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddDBSEvent", true);
            // The one-argument overload posts to the bare "AddDBSEvent" route with no override
            // segment.
            request = Helpers.WriteToWebRequest(request, DBSEvent);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddDBSEvent(NetworkInfo networkInfo, DBSEvent DBSEvent,
            bool overrideAction)
        {
            // Interpolating the flag gives "AddDBSEvent/True" or "AddDBSEvent/False". This
            // overload therefore reaches a different route from the one without the flag.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", $"AddDBSEvent/{overrideAction}", true);
            request = Helpers.WriteToWebRequest(request, DBSEvent);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static async Task<Dictionary<string, string>> AddDBSEventAsync(NetworkInfo networkInfo, DBSEvent DBSEvent)
        {
            // This is the async counterpart of the one-argument overload. It uses the same bare
            // route and has no override segment.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddDBSEvent", true);
            request = await Helpers.WriteToWebRequestAsync(request, DBSEvent);
            return await Helpers.RunWebRequestAsync<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddVisitorSignature(NetworkInfo networkInfo, string VisitorID,
            string Signature)
        {
            // Both the visitor ID and the signature are path segments, and no body is written. The
            // signature's characters therefore become part of the URL.
            var request = Helpers.CreateWebRequest(networkInfo, "POST",
                "AddVisitorSignature/" + VisitorID + "/" + Signature, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> DeleteVisitorSignature(NetworkInfo networkInfo, string VisitorID)
        {
            // Only the signature is targeted by the visitor ID here. Photo removal is the separate
            // DeleteVisitorPhoto call.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteVisitorSignature/" + VisitorID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static bool TurnOffVisitorQuickPickConsent(NetworkInfo networkInfo, Guid VisitorID)
        {
            // This route sits under "Visitors/", and the call passes no fourth argument, unlike
            // every other CreateWebRequest call in this class. The Guid is concatenated in its
            // default hyphenated 32-hex-digit form.
            var request = Helpers.CreateWebRequest(networkInfo, "PUT", "Visitors/TurnOffVisitorQuickPickConsent/" + VisitorID);
            return Helpers.RunWebRequest<bool>(request);
        }

        public static Dictionary<string, string> DeleteVisitorPhoto(NetworkInfo networkInfo, string VisitorID)
        {
            // The visitor ID in the path selects the photo to delete.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteVisitorPhoto/" + VisitorID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> GetVisitorSignature(NetworkInfo networkInfo, string VisitorId)
        {
            // A single visitor's signature comes back inside a string dictionary, not as a
            // VisitorSignature object.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetVisitorSignature/" + VisitorId, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static List<VisitorSignature> GetVisitorSignatures(NetworkInfo networkInfo,
            List<string> IDList)
        {
            // The ID list is posted as a body so that many signatures come back in one round trip.
            // That is why a POST is used for what is a read.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "GetVisitorSignatures", true);
            request = Helpers.WriteToWebRequest(request, IDList);
            return Helpers.RunWebRequest<List<VisitorSignature>>(request);
        }

        public static Dictionary<string, string> AddFaceData(NetworkInfo networkInfo, FaceData FaceData)
        {
            // The face data object becomes the POST body.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddFaceData", true);
            request = Helpers.WriteToWebRequest(request, FaceData);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static List<FaceData> GetAllFaceData(NetworkInfo networkInfo, DateTime startDate)
        {
            // The date is reduced to four-digit year, two-digit month and two-digit day joined by
            // hyphens, and the time of day is dropped. The custom format follows the current
            // culture's calendar, and HtmlEncode leaves a string of digits and hyphens unchanged.
            var d1 = WebUtility.HtmlEncode(startDate.ToString("yyyy-MM-dd"));
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetAllFaceData/" + d1, true);
            return Helpers.RunWebRequest<List<FaceData>>(request);
        }

        /// <summary>
        ///     Adds activity (sign in or out) to a prebooked visitor.
        /// </summary>
        public static Dictionary<string, string> AddPrebookedAction(NetworkInfo networkInfo, VisitorActivity Activity)
        {
            // The activity object carries the sign-in or sign-out details in the body. The route
            // carries no visitor ID.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddPrebookedAction", true);
            request = Helpers.WriteToWebRequest(request, Activity);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Adds a prebooked visitor to a location
        /// </summary>
        public static Dictionary<string, string> AddPrebookedVisitor(NetworkInfo networkInfo,
            BasicPreBookedDetails Prebook)
        {
            // The prebooking details are posted as the body. The route carries no location, so any
            // location must be inside the object.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddPrebookedVisitor", true);
            request = Helpers.WriteToWebRequest(request, Prebook);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Deletes a prebooked visitor
        /// </summary>
        public static Dictionary<string, string> DeletePrebookedVisitor(NetworkInfo networkInfo, string PreBookedID)
        {
            // The prebooking ID in the path is the only key sent.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeletePrebookedVisitor/" + PreBookedID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddEvent(NetworkInfo networkInfo, EventDetails PBEvent)
        {
            // The event details object is posted whole. AddEventVisitors attaches attendees
            // separately.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddEvent", true);
            request = Helpers.WriteToWebRequest(request, PBEvent);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Adds a list of prebooked visitors as event attendees
        /// </summary>
        public static Dictionary<string, string> AddEventVisitors(NetworkInfo networkInfo,
            List<BasicPreBookedDetails> Prebooks)
        {
            // All prebooked attendees are sent in a single POST as one list.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddEventVisitors", true);
            request = Helpers.WriteToWebRequest(request, Prebooks);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> DeleteEvent(NetworkInfo networkInfo, string EventID)
        {
            // The event ID in the path selects the event to delete.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteEvent/" + EventID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Adds an attendee that was not booked in advance
        /// </summary>
        public static Dictionary<string, string> AddUnbookedAttendee(NetworkInfo networkInfo,
            ExtendedPrebookDetails EventDetails)
        {
            // The attendee arrives as ExtendedPrebookDetails in the body, the same type the
            // attendee reads below return.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddUnbookedAttendee", true);
            request = Helpers.WriteToWebRequest(request, EventDetails);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Gets all events by date
        /// </summary>
        public static List<EventDetails> GetEventsByDate(NetworkInfo networkInfo, DateTime FromDate, DateTime ToDate,
            bool IncludeQuestions)
        {
            // Both bounds are cut to dates, so the time of day cannot narrow the range. The flag
            // follows as "True" or "False", giving a route of the form
            // GetEventsByDate/from/to/True.
            var d1 = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd"));
            var d2 = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd"));
            var request = Helpers.CreateWebRequest(networkInfo, "GET",
                "GetEventsByDate/" + d1 + "/" + d2 + "/" + IncludeQuestions, true);
            return Helpers.RunWebRequest<List<EventDetails>>(request);
        }

        /// <summary>
        ///     Gets all event related questions
        /// </summary>
        public static List<CustomQuestions> GetEventQuestions(NetworkInfo networkInfo, string EventID)
        {
            // The event ID in the path selects the event whose questions are returned.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetEventQuestions/" + EventID, true);
            return Helpers.RunWebRequest<List<CustomQuestions>>(request);
        }

        /// <summary>
        ///     Gets an event attendee
        /// </summary>
        public static ExtendedPrebookDetails GetEventAttendee(NetworkInfo networkInfo, string AttendeeID,
            bool IncludeActivity, bool IncludeAnswers)
        {
            // The two flags follow the ID in a fixed order: activity first, then answers. Swapping
            // the arguments would swap their meaning on the server.
            var request =
                Helpers.CreateWebRequest(networkInfo, "GET",
                    "GetEventAttendee/" + AttendeeID + "/" + IncludeActivity + "/" + IncludeAnswers, true);
            return Helpers.RunWebRequest<ExtendedPrebookDetails>(request);
        }

        public static Dictionary<string, string> AddGroupMember(NetworkInfo networkInfo, GroupMember Member)
        {
            // AddGroupMember sends one member. AddGroupMembers below sends a list in one request.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddGroupMember", true);
            request = Helpers.WriteToWebRequest(request, Member);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddGroupMembers(NetworkInfo networkInfo,
            List<GroupMember> Members)
        {
            // The whole member list is written as one body.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddGroupMembers", true);
            request = Helpers.WriteToWebRequest(request, Members);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddGroup(NetworkInfo networkInfo, GroupDetails Group)
        {
            // The group details object becomes the POST body.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddGroup", true);
            request = Helpers.WriteToWebRequest(request, Group);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static List<GroupMember> GetGroupMembers(NetworkInfo networkInfo, string GroupID)
        {
            // The group ID in the path selects the members returned.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetGroupMembers/" + GroupID, true);
            return Helpers.RunWebRequest<List<GroupMember>>(request);
        }

        public static List<EventDetails> GetEventsByGroup(NetworkInfo networkInfo, string GroupID)
        {
            // Events are looked up by group ID. GetEventsByMember below does the same by member
            // ID.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetEventsByGroup/" + GroupID, true);
            return Helpers.RunWebRequest<List<EventDetails>>(request);
        }

        public static List<EventDetails> GetEventsByMember(NetworkInfo networkInfo, string MemberID)
        {
            // The member ID in the path selects the events returned.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetEventsByMember/" + MemberID, true);
            return Helpers.RunWebRequest<List<EventDetails>>(request);
        }

        /// <summary>
        ///     Checks the last activity of a visitor
        /// </summary>
        public static Dictionary<string, string> GetLastVisitorActivity(NetworkInfo networkInfo, string VisitorID)
        {
            // The visitor ID in the path selects the last activity reported, which arrives as
            // string pairs.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetLastVisitorActivity/" + VisitorID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static ExtendedPrebookDetails GetPrebookDetailsById(NetworkInfo networkInfo, string id)
        {
            // GetPrebookDetailsById and GetPrebookQuestionsById return the same type from
            // different routes. Which fields each fills is decided by the server.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetPrebookDetailsById/" + id, true);
            return Helpers.RunWebRequest<ExtendedPrebookDetails>(request);
        }

        public static ExtendedPrebookDetails GetPrebookQuestionsById(NetworkInfo networkInfo, string id)
        {
            // The prebooking ID in the path selects the questions returned.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "GetPrebookQuestionsById/" + id, true);
            return Helpers.RunWebRequest<ExtendedPrebookDetails>(request);
        }

        public static List<ExtendedPrebookDetails> GetPrebookedVisitors(NetworkInfo networkInfo,
            DateTime FromDate,
            DateTime ToDate, bool IncludeNonEventAttendees, bool IncludeEventAttendees,
            bool IncludeActivity,
            bool IncludeAnswers)
        {
            // The dates are formatted the same way as in GetAllFaceData. Four flags then follow in
            // a fixed order, giving a route of the form
            // GetPrebookedVisitors/from/to/True/False/True/False.
            var d1 = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd"));
            var d2 = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd"));

            var request = Helpers.CreateWebRequest(networkInfo, "GET",
                "GetPrebookedVisitors/" + d1 + "/" + d2 + "/" + IncludeNonEventAttendees + "/" + IncludeEventAttendees + "/" +
                IncludeActivity + "/" + IncludeAnswers, true);
            return Helpers.RunWebRequest<List<ExtendedPrebookDetails>>(request);
        }

        public static List<ExtendedPrebookDetails> GetPrebookedVisitorsImg(NetworkInfo networkInfo,
            DateTime FromDate,
            DateTime ToDate, bool IncludeNonEventAttendees, bool IncludeEventAttendees,
            bool IncludeActivity,
            bool IncludeAnswers)
        {
            var d1 = WebUtility.HtmlEncode(FromDate.ToString("yyyy-MM-dd"));
            var d2 = WebUtility.HtmlEncode(ToDate.ToString("yyyy-MM-dd"));

            // The parameters and segment order match GetPrebookedVisitors, and only the route name
            // differs.
            var request = Helpers.CreateWebRequest(networkInfo, "GET",
                "GetPrebookedVisitorsImg/" + d1 + "/" + d2 + "/" + IncludeNonEventAttendees + "/" +
                IncludeEventAttendees + "/" + IncludeActivity + "/" + IncludeAnswers, true);
            return Helpers.RunWebRequest<List<ExtendedPrebookDetails>>(request);
        }

        public static bool IsTokenValid(NetworkInfo networkInfo, string Token)
        {
            // The token itself is sent as a path segment. The boolean answer comes straight from
            // the run helper.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "IsTokenValid/" + Token, true);
            return Helpers.RunWebRequest<bool>(request);
        }

        public static int CountEventAttendeesPresent(NetworkInfo networkInfo, string EventID)
        {
            // The event ID in the path selects the event, and the reply is read as a plain int.
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "CountEventAttendeesPresent/" + EventID, true);
            return Helpers.RunWebRequest<int>(request);
        }

        public static List<ExtendedPrebookDetails> GetAttendees(NetworkInfo networkInfo, string EventID,
            bool IncludeActivity, bool IncludeAnswers)
        {
            // The event ID comes first, then the activity flag, then the answers flag.
            var request = Helpers.CreateWebRequest(networkInfo, "GET",
                "GetAttendees/" + EventID + "/" + IncludeActivity + "/" + IncludeAnswers, true);
            return Helpers.RunWebRequest<List<ExtendedPrebookDetails>>(request);
        }

        public static List<ExtendedPrebookDetails> GetEVentAttendeesByEventIDs(NetworkInfo networkInfo,
            List<string> EventIDs, bool IncludeActivity, bool IncludeAnswers)
        {
            // The two flags go in the path while the event IDs go in the body. Attendees for many
            // events are therefore fetched in one POST.
            var request = Helpers.CreateWebRequest(networkInfo, "POST",
                "GetEVentAttendeesByEventIDs/" + IncludeActivity + "/" + IncludeAnswers, true);
            request = Helpers.WriteToWebRequest(request, EventIDs);
            return Helpers.RunWebRequest<List<ExtendedPrebookDetails>>(request);
        }

        public static Dictionary<string, string> SignInPrebookedFirstTime(NetworkInfo networkInfo,
            ExtendedPrebookDetails Prebooked)
        {
            // The full prebooking details are posted as the body for the first sign-in.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "SignInPrebookedFirstTime", true);
            request = Helpers.WriteToWebRequest(request, Prebooked);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        public static Dictionary<string, string> AddFile(NetworkInfo networkInfo, FileInfo FI)
        {
            // The FileInfo here is the alias for SelvoNia.Structures.FileInfo declared in the
            // using block, not System.IO.FileInfo.
            var request = Helpers.CreateWebRequest(networkInfo, "POST", "AddFile", true);
            request = Helpers.WriteToWebRequest(request, FI);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Deletes a file
        /// </summary>
        public static Dictionary<string, string> DeleteFile(NetworkInfo networkInfo, string FileID)
        {
            // The file ID in the path selects the file to delete.
            var request = Helpers.CreateWebRequest(networkInfo, "DELETE", "DeleteFile/" + FileID, true);
            return Helpers.RunWebRequest<Dictionary<string, string>>(request);
        }

        /// <summary>
        ///     Lists files
        /// </summary>
        public static List<FileInfo> ListFiles(NetworkInfo networkInfo, string UsedBy, bool IncludeContect)
        {
            // An empty UsedBy is replaced so that the path segment is never blank. For example, ""
            // with IncludeContect true becomes "ListFiles/empty/True". A null value is not
            // replaced and concatenates as nothing.
            if (UsedBy == "")
                UsedBy = "empty";
            var request = Helpers.CreateWebRequest(networkInfo, "GET", "ListFiles/" + UsedBy + "/" + IncludeContect, true);
            return Helpers.RunWebRequest<List<FileInfo>>(request);
        }

    }
}
