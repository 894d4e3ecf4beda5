/*
 * Reports whether connection settings files exist at fixed paths. For the datastore, it also
 * reports whether the services it relies on are present and not stopped. DatastoreConnectionStatus
 * looks up each service by exact name through ServiceEngine.GetServiceDetail.
 */
using System.IO;
using System.ServiceProcess;

using NorleTra.Updater.Machine.Services;

namespace NorleTra.Updater.Machine.NorleTra
{
    public class Connectivity
    {
        /// <summary>
        /// CoreConnectionStatus returns only FILE_FOUND or FILE_NOT_FOUND; the service-related
        /// values come only from DatastoreConnectionStatus.
        /// </summary>
        public enum ConnectionStatus
        {
            FILE_NOT_FOUND,
            FILE_FOUND_SERVICE_NOT_FOUND,
            FILE_FOUND_SERVICE_NOT_RUNNING,
            FILE_FOUND_SERVICES_RUNNING,
            FILE_FOUND
        }

        public ConnectionStatus CoreConnectionStatus()
        {
            if (File.Exists(@"C:\ProgramData\NorleTra\NorleTra Core\1.0.0.0\ConnectionSettings.NorleTra"))
            {
                return ConnectionStatus.FILE_FOUND;
            }
            else
            {
                return ConnectionStatus.FILE_NOT_FOUND;
            }
        }

        public ConnectionStatus DatastoreConnectionStatus()
        {
            if (File.Exists(@"C:\Program Files\NorleTra\DSConnectionSettings.NorleTra"))
            {
                ServiceEngine se = new ServiceEngine();

                // The services are checked in order, with the SQL Server Express instance first.
                // The second service is looked up only when the first exists and is not stopped.
                ServiceController sc = se.GetServiceDetail(@"MSSQL$SQLEXPRESS");
                if (sc == null)
                    return ConnectionStatus.FILE_FOUND_SERVICE_NOT_FOUND;
                else if (sc.Status == ServiceControllerStatus.Stopped)
                    return ConnectionStatus.FILE_FOUND_SERVICE_NOT_RUNNING;
                else
                {
                    // Any status other than Stopped, including pending or paused states, counts as
                    // running for this check.
                    sc = se.GetServiceDetail(@"NorletraAPICoreService");
                    if (sc == null)
                        return ConnectionStatus.FILE_FOUND_SERVICE_NOT_FOUND;
                    else if (sc.Status == ServiceControllerStatus.Stopped)
                        return ConnectionStatus.FILE_FOUND_SERVICE_NOT_RUNNING;
                    else
                        return ConnectionStatus.FILE_FOUND_SERVICES_RUNNING;
                }
            }
            else
            {
                return ConnectionStatus.FILE_NOT_FOUND;
            }
        }
    }
}
