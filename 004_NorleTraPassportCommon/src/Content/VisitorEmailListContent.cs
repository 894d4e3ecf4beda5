/*
 * Ties a visitor's id and name to an entity, a hardware id, a language code and a list of email
 * addresses.
 */
using System;
using System.Collections.Generic;

namespace NorleTra.Passport.Common.Content
{
    public class VisitorEmailListContent
    {
        public Guid VisitorId { get; set; }

        public string ConnnectionId { get; set; }

        public int EntityId { get; set; }

        public string HardwareId { get; set; }

        public string VisitorName { get; set; }

        public string LanguageCode { get; set; }

        public List<string> EmailAddressList { get; set; }
    }
}
