/*
 * Sign-out payload that holds a free-text request origin, core info and visitor details.
 */
namespace NorleTra.Passport.Common.Content
{
    public class VisitorSignOutContent
    {
        public string RequestOrigin { get; set; }

        public CoreInfo CoreInfo { get; set; }

        public VisitorDetailsContent VisitorDetails { get; set; }
    }
}
