/*
 * Holds the personal details of a visitor or a personnel member, keyed by Guid. It carries a
 * single EmailAddress alongside an EmailAddressList, and it keeps Image as a string rather than as
 * bytes.
 */
using System;
using System.Collections.Generic;

namespace NorleTra.Passport.Common.Content
{
    public class VisitorDetailsContent
    {
        public Guid Id { get; set; }

        public string ConnnectionId { get; set; }

        public string FirstName { get; set; }

        public string LastName { get; set; }

        public string CompanyName { get; set; }

        public string CarRegistration { get; set; }

        public string EmailAddress { get; set; }

        public List<string> EmailAddressList { get; set; }

        public string Image { get; set; }

        public PersonType PersonType { get; set; }
    }
}
