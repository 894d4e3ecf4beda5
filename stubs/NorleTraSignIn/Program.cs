// Stand-in for the updater SOAP service (SoftwareUpdaterConsole.asmx) as far as the program uses it: the sign-in
// operation ObtainToken, answered in SOAP 1.1 the way the program's WCF client (basicHttpBinding) reads it. It holds
// one Central manager account, given on the command line, and issues a new random token at each good sign-in.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Security.Cryptography;
using System.Text;
using System.Xml;
using System.Xml.Linq;

namespace NorleTraSignIn
{
    public static class Program
    {
        static readonly XNamespace Soap = "http://schemas.xmlsoap.org/soap/envelope/";
        static readonly XNamespace Service = "https://updater.example/";
        const string ActionPrefix = "https://updater.example/";

        static string managerUser;
        static string managerPassword;
        static readonly Dictionary<string, string> issuedTokens = new Dictionary<string, string>();

        public static int Main(string[] args)
        {
            string url = null;
            for (int i = 0; i + 1 < args.Length; i += 2)
            {
                switch (args[i])
                {
                    case "--url": url = args[i + 1]; break;
                    case "--user": managerUser = args[i + 1]; break;
                    case "--password": managerPassword = args[i + 1]; break;
                }
            }
            if (url == null || managerUser == null || managerPassword == null)
            {
                Console.Error.WriteLine("usage: mono NorleTraSignIn.exe --url http://127.0.0.1:18099/ --user <name> --password <password>");
                return 2;
            }
            if (!IsLoopback(url))
            {
                Console.Error.WriteLine($"refused: {url} is not a 127.0.0.1/localhost http address");
                return 2;
            }

            var listener = new HttpListener();
            listener.Prefixes.Add(url.EndsWith("/") ? url : url + "/");
            listener.Start();
            Console.WriteLine($"NorleTraSignIn listening on {url} (Central manager account: {managerUser})");
            Console.CancelKeyPress += (sender, e) => listener.Stop();

            while (listener.IsListening)
            {
                HttpListenerContext context;
                try { context = listener.GetContext(); }
                catch (HttpListenerException) { break; }
                catch (ObjectDisposedException) { break; }
                try { Handle(context); }
                catch (Exception ex) { Console.Error.WriteLine($"request failed: {ex.Message}"); }
            }
            return 0;
        }

        static bool IsLoopback(string url)
        {
            return Uri.TryCreate(url, UriKind.Absolute, out Uri uri) && uri.Scheme == Uri.UriSchemeHttp
                && (uri.Host == "localhost" || (IPAddress.TryParse(uri.Host, out IPAddress address) && IPAddress.IsLoopback(address)));
        }

        static void Handle(HttpListenerContext context)
        {
            if (context.Request.HttpMethod != "POST")
            {
                Reply(context, 405, new XDocument(Envelope(Fault("Client", "Only SOAP POST requests are served here."))));
                return;
            }

            string action = (context.Request.Headers["SOAPAction"] ?? "").Trim().Trim('"');
            XDocument request;
            try
            {
                using (var reader = new StreamReader(context.Request.InputStream, context.Request.ContentEncoding))
                    request = XDocument.Load(reader);
            }
            catch (XmlException ex)
            {
                Reply(context, 500, new XDocument(Envelope(Fault("Client", "The request is not well-formed XML: " + ex.Message))));
                return;
            }

            XElement operation = request.Root?.Element(Soap + "Body")?.Elements().FirstOrDefault();
            if (action == ActionPrefix + "ObtainToken")
            {
                if (operation?.Name == Service + "ObtainToken")
                    Reply(context, 200, new XDocument(Envelope(ObtainToken(operation))));
                else
                    Reply(context, 500, new XDocument(Envelope(Fault("Client", "The SOAP body holds no ObtainToken element."))));
                return;
            }

            Console.WriteLine($"fault: SOAPAction \"{action}\"");
            Reply(context, 500, new XDocument(Envelope(Fault("Client",
                $"Server did not recognize the value of HTTP Header SOAPAction: {action}."))));
        }

        static XElement ObtainToken(XElement operation)
        {
            string user = (string)operation.Element(Service + "Username") ?? "";
            string password = (string)operation.Element(Service + "Password") ?? "";
            string domain = (string)operation.Element(Service + "Domain") ?? "";
            string loginType = (string)operation.Element(Service + "LoginType") ?? "";

            var result = new XElement(Service + "ObtainTokenResult");
            if (string.Equals(user, managerUser, StringComparison.OrdinalIgnoreCase) && password == managerPassword)
            {
                string token = NewToken();
                issuedTokens[token] = user;
                result.Add(new XElement(Service + "Success", true),
                           new XElement(Service + "TokenStructure", new XElement(Service + "Token", token)));
                Console.WriteLine($"ObtainToken {domain}\\{user} ({loginType}): token issued ({issuedTokens.Count} so far)");
            }
            else
            {
                result.Add(new XElement(Service + "Success", false),
                           new XElement(Service + "Exception", $"The user name or password is incorrect, or {user} is not a Central manager."),
                           new XElement(Service + "TokenStructure"));
                Console.WriteLine($"ObtainToken {domain}\\{user} ({loginType}): refused");
            }
            return new XElement(Service + "ObtainTokenResponse", result);
        }

        static string NewToken()
        {
            var bytes = new byte[24];
            using (var random = RandomNumberGenerator.Create())
                random.GetBytes(bytes);
            return Convert.ToBase64String(bytes).Replace('+', '-').Replace('/', '_');
        }

        static XElement Envelope(XElement content)
        {
            return new XElement(Soap + "Envelope", new XAttribute(XNamespace.Xmlns + "s", Soap.NamespaceName),
                new XElement(Soap + "Body", content));
        }

        static XElement Fault(string code, string text)
        {
            return new XElement(Soap + "Fault",
                new XElement("faultcode", "s:" + code),
                new XElement("faultstring", new XAttribute(XNamespace.Xml + "lang", "en-US"), text));
        }

        static void Reply(HttpListenerContext context, int status, XDocument document)
        {
            byte[] body;
            using (var buffer = new MemoryStream())
            {
                using (var writer = XmlWriter.Create(buffer, new XmlWriterSettings { Encoding = new UTF8Encoding(false) }))
                    document.Save(writer);
                body = buffer.ToArray();
            }
            context.Response.StatusCode = status;
            context.Response.ContentType = "text/xml; charset=utf-8";
            context.Response.ContentLength64 = body.Length;
            context.Response.OutputStream.Write(body, 0, body.Length);
            context.Response.Close();
        }
    }
}
