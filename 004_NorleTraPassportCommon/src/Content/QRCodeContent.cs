/*
 * QR code payload that pairs an entity id and core name with a hardware id.
 */
namespace NorleTra.Passport.Common.Content
{
    public class QRCodeContent
    {
        public int EntityId { get; set; }

        public string CoreName { get; set; }

        public string HardwareId { get; set; }
    }
}
