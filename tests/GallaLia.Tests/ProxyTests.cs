/*
 * Checks that datastore calls go through the configured proxy and answer its Basic challenge with
 * the proxy account, using a hand-written proxy on a TcpListener. ProxyAsking answers 407 with a
 * Basic challenge to any request that lacks the expected Proxy-Authorization header. It answers
 * 200 with a JSON setting to the first request that carries the header, handles one request per
 * connection, and returns every request head it read. The datastore host is never contacted,
 * because the proxy answers in its place. The last test checks Helpers.ConfigureProxy directly.
 */
using GallaLia;
using System;
using System.Collections.Generic;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading.Tasks;
using Xunit;

// The datastore is reached through a proxy on 127.0.0.1 that asks for its own account (Basic) before it answers.
public class ProxyTests
{
    static NetworkInfo Account(Proxy proxy) => new NetworkInfo
    {
        baseUrl = "http://datastore.invalid/", userName = "clerk", userPassword = "pw", proxyInfo = proxy
    };

    static (int port, Task<List<string>> served) ProxyAsking(string user, string password, int maxRequests)
    {
        var listener = new TcpListener(IPAddress.Loopback, 0);
        listener.Start();
        // Basic credentials are the Base64 of user:password in ASCII, which is the header the
        // client must send to be let through.
        string expected = "Proxy-Authorization: Basic " + Convert.ToBase64String(Encoding.ASCII.GetBytes(user + ":" + password));
        var served = Task.Run(() =>
        {
            var requests = new List<string>();
            // The loop stops after the first authorised request or after maxRequests connections,
            // so a client that keeps retrying cannot hang the test.
            for (bool answered = false; !answered && requests.Count < maxRequests;)
                using (var client = listener.AcceptTcpClient())
                {
                    var stream = client.GetStream();
                    var head = new StringBuilder();
                    // Only the head is read, byte by byte up to the blank line; the GET requests
                    // here carry no body.
                    for (int b; !head.ToString().EndsWith("\r\n\r\n") && (b = stream.ReadByte()) >= 0;)
                        head.Append((char)b);
                    requests.Add(head.ToString());
                    answered = head.ToString().Contains(expected);
                    string reply = answered
                        ? "HTTP/1.1 200 OK\r\nContent-Type: application/json\r\nContent-Length: 22\r\nConnection: close\r\n\r\n{\"<SiteName>\":\"North\"}"
                        : "HTTP/1.1 407 Proxy Authentication Required\r\nProxy-Authenticate: Basic realm=\"proxy\"\r\nContent-Length: 0\r\nConnection: close\r\n\r\n";
                    var bytes = Encoding.ASCII.GetBytes(reply);
                    stream.Write(bytes, 0, bytes.Length);
                }
            listener.Stop();
            return requests;
        });
        return (((IPEndPoint)listener.LocalEndpoint).Port, served);
    }

    [Fact]
    public async Task ACallGoesThroughTheProxyWithTheProxyAccount()
    {
        // Up to three requests are allowed, which is enough for an unauthenticated first try and a
        // retry with the account.
        var (port, served) = ProxyAsking("proxyuser", "proxypw", 3);

        var result = ClientFunctions.GetSetting(Account(new Proxy { address = "127.0.0.1", portNumber = port, userName = "proxyuser", userPassword = "proxypw" }), "<SiteName>");

        Assert.Equal("North", result["<SiteName>"]);
        var requests = await served;
        // The first request is sent in the absolute-URL form that a proxy receives. The last,
        // authorised request still carries the datastore's own Username header.
        Assert.StartsWith("GET http://datastore.invalid/GetSetting/%3CSiteName%3E HTTP/1.1", requests[0]);
        Assert.Contains("Username: clerk", requests[requests.Count - 1]);
    }

    [Fact]
    public async Task WithoutAProxyAccountTheProxyRefusesTheCall()
    {
        var (port, served) = ProxyAsking("proxyuser", "proxypw", 1);

        // With no proxy account the client cannot answer the challenge, so the 407 surfaces as a
        // WebException that holds the response.
        var ex = Assert.Throws<WebException>(() => ClientFunctions.GetSetting(Account(new Proxy { address = "127.0.0.1", portNumber = port }), "<SiteName>"));

        Assert.Equal(HttpStatusCode.ProxyAuthenticationRequired, ((HttpWebResponse)ex.Response).StatusCode);
        // A single request means the client made no retry.
        Assert.Single(await served);
    }

    [Fact]
    public void TheProxyIsMadeOnlyFromAnAddressAndCarriesTheAccountWhenOneIsGiven()
    {
        // No proxy settings, or settings without an address, give null, so no proxy is used.
        Assert.Null(Helpers.ConfigureProxy(Account(null)));
        Assert.Null(Helpers.ConfigureProxy(Account(new Proxy { portNumber = 8080, userName = "u" })));

        var plain = Helpers.ConfigureProxy(Account(new Proxy { address = "127.0.0.1", portNumber = 8080 }));
        Assert.Equal(new Uri("http://127.0.0.1:8080/"), plain.Address);
        // Without a user name, no credentials are attached to the proxy.
        Assert.Null(plain.Credentials);

        var withAccount = Helpers.ConfigureProxy(Account(new Proxy { address = "127.0.0.1", portNumber = 8080, userName = "u", userPassword = "p" }));
        var credential = withAccount.Credentials.GetCredential(withAccount.Address, "Basic");
        Assert.Equal("u", credential.UserName);
        Assert.Equal("p", credential.Password);
    }
}
