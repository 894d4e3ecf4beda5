/*
 * Sync payload that couples one arrival record with an IN or OUT status.
 */
namespace NorleTra.Passport.Common.Content
{
    public enum Status
    {
        IN,
        OUT
    }
    public class SyncContent
    {
        public VisitorArrivedContent VisitorArrivedContent { get; set; }

        public Status Status { get; set; }
    }
}
