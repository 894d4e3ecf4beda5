/*
 * Returns the standard name and the display name of the machine's local time zone as the runtime
 * reports them.
 */
using System;

namespace NorleTra.Updater.Machine.Region
{
    public static class LocalTimeZone
    {
        public static string TimeZoneStandardName()
        {
            return TimeZoneInfo.Local.StandardName;
        }

        public static string TimeZoneDisplayName()
        {
            return TimeZoneInfo.Local.DisplayName;
        }
    }
}
