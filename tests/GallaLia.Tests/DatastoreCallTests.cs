/*
 * Checks how the GallaLia datastore calls build their requests and turn answers into results or
 * exceptions. Each test runs against a listener that Answer starts on a free loopback port. Answer
 * serves exactly one request, records its body when asked, and replies with the given status and
 * JSON. It then hands back the request, so after the call returns a test can inspect its method,
 * URL and headers. The tests cover header names, escaping of odd path segments, dates that do not
 * depend on culture, query strings, and how 401 and 500 answers map to exceptions.
 */
using GallaLia;
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using System.Threading.Tasks;
using Xunit;

// The listeners of these tests and of ProxyTests take free loopback ports: run one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

// Each test answers the library's one request from a listener on 127.0.0.1.
public class DatastoreCallTests
{
    static NetworkInfo Account(string baseUrl) => new NetworkInfo
    {
        baseUrl = baseUrl, userName = "clerk", userPassword = "pw", partnerId = "P1", securityToken = "T1"
    };

    /// <summary>
    /// A TcpListener bound to port 0 is given a free port by the system and is stopped at once so
    /// that HttpListener can take that port. The prefix must end in a slash, or HttpListener
    /// rejects it.
    /// </summary>
    static (string baseUrl, Task<HttpListenerRequest> served) Answer(int status, string body, List<string> seenBody = null)
    {
        var probe = new TcpListener(IPAddress.Loopback, 0);
        probe.Start();
        int port = ((IPEndPoint)probe.LocalEndpoint).Port;
        probe.Stop();
        string baseUrl = $"http://127.0.0.1:{port}/";
        var listener = new HttpListener();
        listener.Prefixes.Add(baseUrl);
        listener.Start();
        var served = Task.Run(() =>
        {
            // GetContext blocks until the one call arrives. The listener is stopped after the
            // reply, so a second request from the library would not be served.
            var context = listener.GetContext();
            // The body is read before replying, so a test of a PUT or POST can check what was
            // sent.
            using (var reader = new StreamReader(context.Request.InputStream))
                seenBody?.Add(reader.ReadToEnd());
            var bytes = Encoding.UTF8.GetBytes(body);
            context.Response.StatusCode = status;
            // KeepAlive off and an exact ContentLength64 let the client read the whole body and
            // then see the connection closed.
            context.Response.KeepAlive = false;
            context.Response.ContentType = "application/json";
            context.Response.ContentLength64 = bytes.Length;
            context.Response.OutputStream.Write(bytes, 0, bytes.Length);
            context.Response.Close();
            listener.Stop();
            return context.Request;
        });
        return (baseUrl, served);
    }

    [Fact]
    public async Task GetSettingSendsTheAccountHeadersAndReadsTheJsonResult()
    {
        var (baseUrl, served) = Answer(200, "{\"<SiteName>\":\"North\"}");

        var result = ClientFunctions.GetSetting(Account(baseUrl), "<SiteName>");

        Assert.Equal("North", result["<SiteName>"]);
        var request = await served;
        Assert.Equal("GET", request.HttpMethod);
        // The angle brackets of the setting name arrive escaped as %3C and %3E, so the name
        // travels as a path segment.
        Assert.EndsWith("/GetSetting/%3CSiteName%3E", request.Url.AbsoluteUri);
        Assert.Equal("clerk", request.Headers["Username"]);
        Assert.Equal("pw", request.Headers["Password"]);
        Assert.Equal("P1", request.Headers["PartnerId"]);
        Assert.Equal("T1", request.Headers["SecurityToken"]);
    }

    [Fact]
    public async Task AJsonBodyIsWrittenAndTheTypedResultRead()
    {
        var bodies = new List<string>();
        var (baseUrl, served) = Answer(200, "true", bodies);

        // The string argument is sent as a JSON string, and the reply body true is read back as
        // the bool result.
        Assert.True(await GallaLia.Central.ClientFunctions.CreateLocalSatelliteInfoAsync(Account(baseUrl), "Home"));

        Assert.Equal("PUT", (await served).HttpMethod);
        Assert.Equal("\"Home\"", bodies[0]);
    }

    [Fact]
    public async Task AnUnauthorisedAnswerBecomesADatastoreAuthException()
    {
        var (baseUrl, served) = Answer(401, "");

        // An empty body is enough here: the status 401 alone decides the exception type.
        await Assert.ThrowsAsync<DatastoreAuthException>(() => GallaLia.Central.ClientFunctions.CollectLocalSatelliteInfoAsync(Account(baseUrl)));
        await served;
    }

    [Fact]
    public async Task AServerErrorBecomesADatastoreInternalExceptionWithTheServersMessage()
    {
        var (baseUrl, served) = Answer(500, "{\"Message\":\"disk full\"}");

        var ex = Assert.Throws<DatastoreInternalException>(() => GallaLia.Central.ClientFunctions.CollectLocalSatelliteInfo(Account(baseUrl)));

        // The exception's message is the Message field of the server's JSON body.
        Assert.Equal("disk full", ex.Message);
        await served;
    }

    [Fact]
    public async Task AReleaseNotesUrlTravelsAsOnePathSegment()
    {
        var (baseUrl, served) = Answer(200, "{}");

        ClientFunctions.UpdateReleaseNotes(Account(baseUrl), "7", "https://notes.example/v2");

        // RawUrl keeps the escaping, so the slashes and colon of the notes URL stay inside one
        // segment. Splitting gives exactly four parts: an empty one before the leading slash,
        // UpdateReleaseNotes, 7 and the escaped URL.
        var segments = (await served).RawUrl.Split('/');
        Assert.Equal(new[] { "", "UpdateReleaseNotes", "7" }, segments.Take(3));
        Assert.Equal("https://notes.example/v2", Uri.UnescapeDataString(segments[3]));
        Assert.Equal(4, segments.Length);
    }

    [Fact]
    public async Task PrebookDatesKeepTheirColonsOnAMachineWhoseTimeSeparatorIsAFullStop()
    {
        var (baseUrl, served) = Answer(200, "[]");
        var culture = Thread.CurrentThread.CurrentCulture;
        // Under fi-FI the time separator is a full stop. The expected 09:07:03 therefore shows
        // that the call formats its dates with a fixed pattern rather than the thread's culture.
        Thread.CurrentThread.CurrentCulture = new CultureInfo("fi-FI");
        try
        {
            GallaLia.Personnel.PersonnelBookingsFunctions.GetPersonnelPrebooks(Account(baseUrl), "L1", new DateTime(2024, 3, 5, 9, 7, 3), new DateTime(2024, 3, 6, 17, 0, 0));
        }
        finally
        {
            // The culture is put back in finally, so a failing call cannot leave fi-FI set on this
            // thread.
            Thread.CurrentThread.CurrentCulture = culture;
        }

        // Unescaping lets the comparison ignore how the space between date and time was escaped in
        // the path.
        Assert.EndsWith("/Personnel/Prebook/L1/2024-03-05 09:07:03/2024-03-06 17:00:00", Uri.UnescapeDataString((await served).RawUrl));
    }

    [Fact]
    public async Task TheLessonScanRoomFiltersTravelUnderTheNamesOfWhatTheyFilter()
    {
        var (baseUrl, served) = Answer(200, "[]");
        var room = Guid.NewGuid();

        await GallaLia.LessonScan.Rooms.GetLessonScanRooms(Account(baseUrl), room, false);

        // The Guid and the bool go into the query in their ToString forms, with False capitalised,
        // and the query keeps a trailing &.
        Assert.EndsWith($"/LessonScan/Rooms?RoomId={room}&RecordEnabled=False&", (await served).RawUrl);
    }

    [Fact]
    public void QueryBuilderEncodesOnlyTheFilledPairs()
    {
        // Null and whitespace-only values are dropped, the space in "a b" becomes +, and 3 is
        // written as text. The result is ?from=a+b&n=3, with no trailing &.
        var query = Helpers.QueryBuilder(new Dictionary<string, object> { ["from"] = "a b", ["to"] = null, ["site"] = " ", ["n"] = 3 });

        Assert.Equal("?from=a+b&n=3", query);
    }
}
