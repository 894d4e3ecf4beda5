/*
 * Gives how far the local clock is ahead of a given server time, in seconds.
 */
using System;

namespace NorleTra.Updater.Machine.DateTimeFunctions
{
    public static class DateTimeInfo
    {
        public static double CalculateServerTimeOffset(DateTime ServerDateTime)
        {
            // A local time of 12:00:05 against a server time of 12:00:00 gives 5.0; a local clock
            // that is behind gives a negative value.
            System.TimeSpan diff = DateTime.Now.Subtract(ServerDateTime);
            return diff.TotalSeconds;
        }
    }
}
