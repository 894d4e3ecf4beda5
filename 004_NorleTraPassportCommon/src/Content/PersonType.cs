/*
 * Separates visitors from personnel in the arrival and detail payloads.
 */
namespace NorleTra.Passport.Common.Content
{
    public enum PersonType
    {
        Visitor,
        Personnel
    }
}
