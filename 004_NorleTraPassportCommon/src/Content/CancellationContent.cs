/*
 * Describes a cancellation by combining a CancellationType reason with a CoreInfo and the affected
 * person's VisitorDetailsContent.
 */
using System;

namespace NorleTra.Passport.Common.Content
{
    public enum CancellationType
    {
        Manual,
        Failure,
        PupilActionCompleted,
        NoPersonnelRecord
    }

    public class CancellationContent
    {
        public CancellationType Type { get; set; }

        public CoreInfo CoreInfo { get; set; }

        public VisitorDetailsContent VisitorDetails { get; set; }
    }
}
