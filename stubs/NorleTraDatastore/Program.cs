// Stand-in for the NorleTra datastore web API (the local datastore, over http) and, started a second
// time over https, for the NorleTra Central server: the routes the Central Client Settings program
// calls, with the settings, the home site and the issued security tokens kept in a JSON state file.
// It stands in for a licence server too, and like every stand-in it never grants a licence.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Security.Cryptography;
using System.Text;
using System.Xml.Linq;
using EncDecLib;
using Newtonsoft.Json;

namespace NorleTraDatastore
{
    // The home site, in the shape of SelvoNia.Structures.SatelliteInfo.
    public class SatelliteInfo
    {
        public Guid ID;
        public string Name;
        public bool LocalSatellite;
        public string HardwareID;
        public bool AllowCentralDuplications;
        public int? AnywhereId;
    }

    public class State
    {
        public Dictionary<string, string> Settings = new Dictionary<string, string>();
        public SatelliteInfo HomeSite;
        public List<string> Tokens = new List<string>();
    }

    class HttpError : Exception
    {
        public readonly int Status;
        public HttpError(int status) : base("HTTP " + status) { Status = status; }
    }

    public static class Program
    {
        // The day the NorleTra Central Client and Central Server licences expired: the <LICS> setting
        // lists the client licence with it, and LicenceExpiration answers it, so no licence is granted.
        static readonly DateTime LicenceExpiryDate = new DateTime(2024, 1, 31);

        static string url, user, password, statePath;
        static State state;

        static int Main(string[] args)
        {
            var options = new Dictionary<string, string>();
            for (int i = 0; i + 1 < args.Length && args[i].StartsWith("--"); i += 2)
                options[args[i].Substring(2)] = args[i + 1];
            options.TryGetValue("url", out url);
            options.TryGetValue("user", out user);
            options.TryGetValue("password", out password);
            options.TryGetValue("state", out statePath);
            if (args.Length % 2 != 0 || url == null || user == null || password == null || statePath == null)
                return Usage("missing or odd arguments");
            if (!Uri.TryCreate(url, UriKind.Absolute, out Uri uri) || !url.EndsWith("/")
                || (uri.Scheme != "http" && uri.Scheme != "https") || (uri.Host != "127.0.0.1" && uri.Host != "localhost"))
                return Usage("--url must be http(s)://127.0.0.1 or localhost, ending with /");

            LoadState();
            if (options.TryGetValue("connection-file", out string connectionFile))
                WriteConnectionFile(connectionFile);

            var listener = new HttpListener();
            listener.Prefixes.Add(url);
            listener.Start();
            Console.WriteLine($"NorleTraDatastore listening on {url} as {user}, state {statePath}");
            while (true)
                Handle(listener.GetContext(), uri.AbsolutePath);
        }

        static int Usage(string problem)
        {
            Console.Error.WriteLine(problem + "\nusage: mono NorleTraDatastore.exe --url <prefix> --user <name> "
                + "--password <pwd> --state <state.json> [--connection-file <path>]");
            return 2;
        }

        static void LoadState()
        {
            if (File.Exists(statePath))
            {
                state = JsonConvert.DeserializeObject<State>(File.ReadAllText(statePath));
                return;
            }
            state = new State();
            state.Settings["<LICS>"] = new XElement("Licences",
                new XElement("CurrentLics",
                    new XElement("Lic",
                        new XElement("LicenceDescription", "NorleTra Central Client"),
                        new XElement("ExpiryDate", LicenceExpiryDate.ToString("yyyy-MM-ddTHH:mm:ss"))))).ToString();
            SaveState();
        }

        static void SaveState()
        {
            File.WriteAllText(statePath, JsonConvert.SerializeObject(state, Formatting.Indented));
        }

        // The connection file that 003's ServiceConnection reads (SynoFen.EncryptedConnectionSettings
        // as XmlSerializer writes it), each value encrypted with EncDecLib.
        static void WriteConnectionFile(string path)
        {
            string key = new Encryption().EncryptionKey;
            XElement Encrypted(string name, string value) => new XElement(name, Encryption.EncryptString(value, key));
            string folder = Path.GetDirectoryName(Path.GetFullPath(path));
            Directory.CreateDirectory(folder);
            new XDocument(new XElement("EncryptedConnectionSettings",
                Encrypted("pilot", url),
                Encrypted("foot", user),
                Encrypted("future", password),
                Encrypted("fashionable", "LOCAL"),
                Encrypted("jellyfish", "Local datastore"))).Save(path);
            Console.WriteLine("wrote connection file " + Path.GetFullPath(path));
        }

        static void Handle(HttpListenerContext context, string prefixPath)
        {
            HttpListenerRequest request = context.Request;
            int status = 200;
            string body;
            try
            {
                string route = request.RawUrl.Split('?')[0];
                route = route.StartsWith(prefixPath) ? route.Substring(prefixPath.Length) : route.TrimStart('/');
                body = JsonConvert.SerializeObject(Answer(request, route));
            }
            catch (HttpError e)
            {
                status = e.Status;
                body = "";
            }
            catch (Exception e)
            {
                status = 500;
                body = JsonConvert.SerializeObject(new Dictionary<string, string> { ["Message"] = e.Message });
            }
            Console.WriteLine($"{request.HttpMethod} {request.RawUrl} -> {status}");
            try
            {
                byte[] bytes = Encoding.UTF8.GetBytes(body);
                context.Response.StatusCode = status;
                context.Response.ContentType = "application/json; charset=utf-8";
                context.Response.ContentLength64 = bytes.Length;
                context.Response.OutputStream.Write(bytes, 0, bytes.Length);
                context.Response.Close();
            }
            catch (Exception e)
            {
                Console.WriteLine("could not answer: " + e.Message);
            }
        }

        static object Answer(HttpListenerRequest request, string route)
        {
            string key = null;
            foreach (string keyed in new[] { "GetSetting/", "DelSetting/" })
                if (route.StartsWith(keyed) && route.Length > keyed.Length)
                {
                    key = Uri.UnescapeDataString(route.Substring(keyed.Length));
                    route = keyed + "{key}";
                }
            var ok = new Dictionary<string, string> { ["response"] = "OK" };

            switch (request.HttpMethod + " " + route)
            {
                case "GET isUp":
                    Authorise(request);
                    return true;
                case "GET GetSecurityToken":
                    if (!IsAccount(request))
                        throw new HttpError(401);
                    byte[] random = new byte[24];
                    using (var rng = RandomNumberGenerator.Create())
                        rng.GetBytes(random);
                    string token = string.Concat(random.Select(b => b.ToString("x2")));
                    state.Tokens.Add(token);
                    SaveState();
                    return token;
                case "GET GetSetting/{key}":
                    Authorise(request);
                    if (!state.Settings.TryGetValue(key, out string value))
                        return new Dictionary<string, string> { ["response"] = "Setting not found" };
                    ok["SettingValue"] = value;
                    return ok;
                case "POST SetSetting":
                    Authorise(request);
                    var setting = JsonConvert.DeserializeObject<Dictionary<string, string>>(ReadBody(request));
                    if (setting == null || !setting.TryGetValue("settingName", out string name) || string.IsNullOrEmpty(name))
                        throw new ArgumentException("SetSetting needs a settingName");
                    setting.TryGetValue("settingValue", out string newValue);
                    state.Settings[name] = newValue ?? "";
                    SaveState();
                    return ok;
                case "GET DelSetting/{key}":
                    Authorise(request);
                    if (state.Settings.Remove(key))
                        SaveState();
                    return ok;
                case "GET NorleTraCentral/CollectLocalSatelliteInfo":
                    Authorise(request);
                    return state.HomeSite;
                case "PUT NorleTraCentral/CreateLocalSatelliteInfo":
                    Authorise(request);
                    string siteName = JsonConvert.DeserializeObject<string>(ReadBody(request));
                    if (string.IsNullOrWhiteSpace(siteName))
                        throw new ArgumentException("CreateLocalSatelliteInfo needs a site name");
                    state.HomeSite = new SatelliteInfo
                    {
                        ID = Guid.NewGuid(), Name = siteName, LocalSatellite = true, HardwareID = Environment.MachineName
                    };
                    SaveState();
                    return true;
                case "POST NorleTraCentral/UpdateLocalSatelliteInfo":
                    Authorise(request);
                    var site = JsonConvert.DeserializeObject<SatelliteInfo>(ReadBody(request));
                    if (site == null)
                        throw new ArgumentException("UpdateLocalSatelliteInfo needs a SatelliteInfo");
                    state.HomeSite = site;
                    SaveState();
                    return true;
                case "GET NorleTraCentral/LicenceExpiration":
                    // As a licence server: the licence expired, so the answer is a date in the past.
                    Authorise(request);
                    return LicenceExpiryDate;
                default:
                    throw new HttpError(404);
            }
        }

        static bool IsAccount(HttpListenerRequest request)
        {
            return request.Headers["Username"] == user && request.Headers["Password"] == password;
        }

        static void Authorise(HttpListenerRequest request)
        {
            string token = request.Headers["SecurityToken"];
            if (!IsAccount(request) && (string.IsNullOrEmpty(token) || !state.Tokens.Contains(token)))
                throw new HttpError(401);
        }

        static string ReadBody(HttpListenerRequest request)
        {
            using (var reader = new StreamReader(request.InputStream, Encoding.UTF8))
                return reader.ReadToEnd();
        }
    }
}
