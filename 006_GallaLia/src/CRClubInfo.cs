/*
 * Holds a club's identifier, name, time and date as plain fields.
 */
using System;

namespace GallaLia
{
    public struct CRClubInfo
    {
        public string ClubID;
        public string ClubName;
        public DateTime ClubTime;
        public DateTime ClubDate;
    }
}
