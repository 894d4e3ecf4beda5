// Stand-in for Windows' sc.exe, the command-line tool of the service control manager: query, qc, create, start, stop
// and delete, with sc's argument forms ("create NAME binPath= PATH obj= USER password= PWD"), its printed layout and
// its error numbers as exit codes. Starting and stopping write the service's own "Service started"/"Service
// stopped" entries to its event log, as the real service does (under Mono this needs MONO_EVENTLOG_TYPE=local:<dir>).
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Linq;
using System.ServiceProcess;

namespace ServiceControl
{
    public static class Program
    {
        // The one service whose own event log is known: its source and log, as ctrlServiceMonitor reads them.
        const string LoggingService = "NorleTraCentralClientService";
        const string EventLogName = "InV-Central Satellite Service";
        static readonly TimeSpan PendingTime = TimeSpan.FromSeconds(2);
        static readonly string[] StateNames = { "", "STOPPED", "START_PENDING", "STOP_PENDING", "RUNNING" };
        static readonly Dictionary<int, string> ErrorTexts = new Dictionary<int, string>
        {
            [87] = "The parameter is incorrect.",
            [1056] = "An instance of the service is already running.",
            [1060] = "The specified service does not exist as an installed service.",
            [1061] = "The service cannot accept control messages at this time.",
            [1062] = "The service has not been started.",
            [1073] = "The specified service already exists.",
        };

        static readonly ServiceStore store = new ServiceStore();

        public static int Main(string[] args)
        {
            string command = args.Length > 0 ? args[0].ToLowerInvariant() : "";
            string name = args.Length > 1 ? args[1] : null;
            // Unlike sc.exe, which lists every service for a query without a name, this stub
            // prints the usage whenever the name is missing.
            if (name == null || !new[] { "query", "qc", "create", "start", "stop", "delete" }.Contains(command))
            {
                Console.WriteLine("DESCRIPTION:\n        SC is a command line program used for communicating with the\n        Service Control Manager and services.\n" +
                                  "USAGE:\n        sc <command> [service name] <option1> <option2>...\n" +
                                  "        commands: query, qc, create, start, stop, delete\n" +
                                  "        create options: binPath= <path> obj= <account> password= <password>");
                return 1;
            }

            using (store.Lock())
            {
                var services = store.Load();
                var service = store.Find(services, name);
                if (command == "create") return Create(services, service, name, args);
                if (service == null)
                    return Fail(command == "query" ? "EnumQueryServicesStatus:OpenService" : "OpenService", 1060);
                switch (command)
                {
                    case "query": PrintStatus(service); return 0;
                    case "qc": PrintConfig(service); return 0;
                    case "start": return Start(services, service);
                    case "stop": return Stop(services, service);
                    default:
                        // The record is removed at once, even while the service runs, whereas
                        // sc.exe only marks a running service for deletion and removes it once it
                        // stops.
                        services.Remove(service);
                        store.Save(services);
                        Console.WriteLine("[SC] DeleteService SUCCESS");
                        return 0;
                }
            }
        }

        static int Create(List<ServiceRecord> services, ServiceRecord existing, string name, string[] args)
        {
            var created = new ServiceRecord { Name = name, Obj = "LocalSystem", Password = "" };
            for (int i = 2; i < args.Length; i += 2)
            {
                string value = i + 1 < args.Length ? args[i + 1] : null;
                switch (args[i].ToLowerInvariant())
                {
                    case "binpath=": created.BinPath = value; break;
                    case "obj=": created.Obj = value; break;
                    case "password=": created.Password = value; break;
                    // Only binPath=, obj= and password= are accepted. Other options that sc.exe
                    // takes, such as start= or DisplayName=, fail with 87 here.
                    default: value = null; break;
                }
                if (value == null) return Fail("CreateService", 87);
            }
            if (string.IsNullOrEmpty(created.BinPath)) return Fail("CreateService", 87);
            if (existing != null) return Fail("CreateService", 1073);

            created.HeadFor("Stopped", DateTime.UtcNow, TimeSpan.Zero);
            services.Add(created);
            store.Save(services);
            Console.WriteLine("[SC] CreateService SUCCESS");
            return 0;
        }

        static int Start(List<ServiceRecord> services, ServiceRecord service)
        {
            if (service.StateAt(DateTime.UtcNow) != ServiceControllerStatus.Stopped) return Fail("StartService", 1056);
            // The binPath is never run: the service counts as running two seconds later
            // regardless. sc.exe instead launches the binary, and the state follows that process.
            service.HeadFor("Running", DateTime.UtcNow, PendingTime);
            store.Save(services);
            WriteServiceEvent(service.Name, "Service started");
            PrintStatus(service);
            return 0;
        }

        static int Stop(List<ServiceRecord> services, ServiceRecord service)
        {
            var state = service.StateAt(DateTime.UtcNow);
            if (state == ServiceControllerStatus.Stopped) return Fail("ControlService", 1062);
            if (state != ServiceControllerStatus.Running) return Fail("ControlService", 1061);
            service.HeadFor("Stopped", DateTime.UtcNow, PendingTime);
            store.Save(services);
            WriteServiceEvent(service.Name, "Service stopped");
            PrintStatus(service);
            return 0;
        }

        /// <summary>
        /// Writes an Information entry as the NorleTra Central Client service itself (other services' logs are not
        /// known here), registering its source for its log when needed.
        /// </summary>
        static void WriteServiceEvent(string serviceName, string message)
        {
            if (!string.Equals(serviceName, LoggingService, StringComparison.OrdinalIgnoreCase)) return;
            if (string.IsNullOrEmpty(Environment.GetEnvironmentVariable("MONO_EVENTLOG_TYPE")))
                Console.Error.WriteLine("sc (stand-in): MONO_EVENTLOG_TYPE is not set, so Mono keeps no event log; entry not written.");
            if (EventLog.SourceExists(LoggingService) && EventLog.LogNameFromSourceName(LoggingService, ".") != EventLogName)
                EventLog.DeleteEventSource(LoggingService); // registered elsewhere, e.g. by an earlier EventLog.WriteEntry(source, ...)
            if (!EventLog.SourceExists(LoggingService))
                EventLog.CreateEventSource(LoggingService, EventLogName);
            using (var log = new EventLog(EventLogName, ".", LoggingService))
                log.WriteEntry(message, EventLogEntryType.Information);
        }

        static int Fail(string operation, int error)
        {
            Console.WriteLine($"[SC] {operation} FAILED {error}:");
            Console.WriteLine();
            Console.WriteLine(ErrorTexts[error]);
            Console.WriteLine();
            return error;
        }

        static void PrintStatus(ServiceRecord service)
        {
            var state = service.StateAt(DateTime.UtcNow);
            Console.WriteLine();
            Console.WriteLine($"SERVICE_NAME: {service.Name}");
            Console.WriteLine("        TYPE               : 10  WIN32_OWN_PROCESS");
            Console.WriteLine($"        STATE              : {(int)state}  {StateNames[(int)state]}");
            Console.WriteLine(state == ServiceControllerStatus.Running ? "                                (STOPPABLE, NOT_PAUSABLE, ACCEPTS_SHUTDOWN)"
                                         : "                                (NOT_STOPPABLE, NOT_PAUSABLE, IGNORES_SHUTDOWN)");
            Console.WriteLine("        WIN32_EXIT_CODE    : 0  (0x0)");
            Console.WriteLine("        SERVICE_EXIT_CODE  : 0  (0x0)");
            Console.WriteLine("        CHECKPOINT         : 0x0");
            Console.WriteLine($"        WAIT_HINT          : 0x{(state == ServiceControllerStatus.StartPending || state == ServiceControllerStatus.StopPending ? (int)PendingTime.TotalMilliseconds : 0):x}");
            Console.WriteLine();
        }

        static void PrintConfig(ServiceRecord service)
        {
            Console.WriteLine("[SC] QueryServiceConfig SUCCESS");
            Console.WriteLine();
            Console.WriteLine($"SERVICE_NAME: {service.Name}");
            Console.WriteLine("        TYPE               : 10  WIN32_OWN_PROCESS");
            Console.WriteLine("        START_TYPE         : 3   DEMAND_START");
            Console.WriteLine("        ERROR_CONTROL      : 1   NORMAL");
            Console.WriteLine($"        BINARY_PATH_NAME   : {service.BinPath}");
            Console.WriteLine("        LOAD_ORDER_GROUP   :");
            Console.WriteLine("        TAG                : 0");
            Console.WriteLine($"        DISPLAY_NAME       : {service.Name}");
            Console.WriteLine("        DEPENDENCIES       :");
            Console.WriteLine($"        SERVICE_START_NAME : {service.Obj}");
        }
    }
}
