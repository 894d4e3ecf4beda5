/*
 * Records one arrival under a Guid and ties the person to an entity, hardware and location. Expiry
 * is nullable, so an arrival may carry no expiry at all.
 */
using System;

namespace NorleTra.Passport.Common.Content
{
    public class VisitorArrivedContent
    {
        public Guid Id { get; set; }

        public string ConnnectionId { get; set; }

        public int EntityId { get; set; }

        public string HardwareId { get; set; }

        public string LocationName { get; set; }

        public DateTime? Expiry { get; set; }

        public string CompanyName { get; set; }

        public string CarRegistration { get; set; }

        public PersonType PersonType { get; set; }
    }
}
