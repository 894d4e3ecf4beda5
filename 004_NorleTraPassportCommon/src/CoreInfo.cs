/*
 * Identifies a core by its entity id, hardware id and entity name.
 */
namespace NorleTra.Passport.Common
{
    public class CoreInfo
    {
        public int EntityId { get; set; }

        public string HardwareId { get; set; }

        public string EntityName { get; set; }
    }
}
