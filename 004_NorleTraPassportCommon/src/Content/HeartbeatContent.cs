/*
 * Heartbeat payload that identifies a device by entity id and hardware id.
 */
namespace NorleTra.Passport.Common.Content
{
    public class HeartbeatContent
    {
        public int EntityId { get; set; }

        public string HardwareId { get; set; }
    }
}
