// Stand-in for the Windows service control manager's database of installed services: one record per service, kept
// in a JSON file (SC_STATE_FILE, by default ~/.config/NorleTraServiceControl/services.json). A start or stop stores
// the state it heads for and the time it gets there, so every later query works out the state at that moment.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Json;
using System.ServiceProcess;
using System.Threading;

namespace ServiceControl
{
    [DataContract]
    public class ServiceRecord
    {
        [DataMember(Order = 0)] public string Name;
        [DataMember(Order = 1)] public string BinPath;
        [DataMember(Order = 2)] public string Obj;
        [DataMember(Order = 3)] public string Password;
        /// <summary>"Running" or "Stopped": the state the last start or stop heads for.</summary>
        [DataMember(Order = 4)] public string Target;
        /// <summary>When the service reaches Target (UTC, round-trip format); before that it is pending.</summary>
        [DataMember(Order = 5)] public string ReachedAt;

        /// <summary>The service's status at the given moment.</summary>
        public ServiceControllerStatus StateAt(DateTime utcNow)
        {
            bool pending = utcNow < DateTime.Parse(ReachedAt, null, System.Globalization.DateTimeStyles.RoundtripKind);
            if (Target == "Running") return pending ? ServiceControllerStatus.StartPending : ServiceControllerStatus.Running;
            return pending ? ServiceControllerStatus.StopPending : ServiceControllerStatus.Stopped;
        }

        public void HeadFor(string target, DateTime utcNow, TimeSpan pendingTime)
        {
            Target = target;
            ReachedAt = (utcNow + pendingTime).ToString("o");
        }
    }

    public class ServiceStore
    {
        readonly string path;

        public ServiceStore()
        {
            path = Environment.GetEnvironmentVariable("SC_STATE_FILE");
            if (string.IsNullOrEmpty(path))
                path = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "NorleTraServiceControl", "services.json");
        }

        public List<ServiceRecord> Load()
        {
            if (!File.Exists(path)) return new List<ServiceRecord>();
            using (var stream = File.OpenRead(path))
                return (List<ServiceRecord>)Serializer().ReadObject(stream);
        }

        public ServiceRecord Find(List<ServiceRecord> services, string name)
        {
            return services.FirstOrDefault(s => string.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase));
        }

        /// <summary>Writes the whole list to a new file and renames it over the old one, so readers never see half a file.</summary>
        public void Save(List<ServiceRecord> services)
        {
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(path)));
            string temporary = path + "." + System.Diagnostics.Process.GetCurrentProcess().Id + ".tmp";
            using (var stream = File.Create(temporary))
                Serializer().WriteObject(stream, services);
            if (File.Exists(path)) File.Replace(temporary, path, null);
            else File.Move(temporary, path);
        }

        /// <summary>Holds a lock file beside the state file while a command reads, changes and saves the list.</summary>
        public IDisposable Lock()
        {
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(path)));
            string lockPath = path + ".lock";
            for (int attempt = 0; ; attempt++)
            {
                try
                {
                    return new FileStream(lockPath, FileMode.CreateNew, FileAccess.Write, FileShare.None, 1, FileOptions.DeleteOnClose);
                }
                catch (IOException) when (attempt < 100)
                {
                    if (File.Exists(lockPath) && File.GetLastWriteTimeUtc(lockPath) < DateTime.UtcNow.AddSeconds(-30))
                        File.Delete(lockPath); // left by a killed run
                    Thread.Sleep(50);
                }
            }
        }

        static DataContractJsonSerializer Serializer() => new DataContractJsonSerializer(typeof(List<ServiceRecord>));
    }
}
