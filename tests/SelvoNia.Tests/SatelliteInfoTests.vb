Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading.Tasks
Imports SelvoNia.Structures
Imports Xunit

Public Class SatelliteInfoTests

    ' The home site travels from the datastore to the program and back as a SelvoNia shape.
    <Fact>
    Public Async Function TheHomeSiteTravelsThroughTheDatastoreCallsAsASatelliteInfo() As Task
        ' Port 0 lets the system pick a free port, and the probe is stopped straight away so that
        ' HttpListener can claim that port for the fake server.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim baseUrl = $"http://127.0.0.1:{CType(probe.LocalEndpoint, IPEndPoint).Port}/"
        probe.Stop()
        Dim listener As New HttpListener()
        listener.Prefixes.Add(baseUrl)
        listener.Start()
        Dim bodies As New List(Of String)
        Dim served = Task.Run(
            Sub()
                ' The server answers exactly two requests, in order: the first gets a site with a
                ' null AnywhereId for the collect call, and the second gets "true" for the update
                ' call; each request body is kept in bodies.
                For Each answer In {"{""ID"":""6f1c3a52-0d6e-4b53-9a3e-2d1f5e0b7c11"",""Name"":""North"",""AnywhereId"":null}", "true"}
                    Dim context = listener.GetContext()
                    Using reader As New StreamReader(context.Request.InputStream)
                        bodies.Add(reader.ReadToEnd())
                    End Using
                    Dim bytes = Encoding.UTF8.GetBytes(answer)
                    context.Response.ContentLength64 = bytes.Length
                    context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                    context.Response.Close()
                Next
                listener.Stop()
            End Sub)
        Dim account As New GallaLia.NetworkInfo With {.baseUrl = baseUrl, .userName = "u", .userPassword = "p"}

        Dim site As SatelliteInfo = Await GallaLia.Central.ClientFunctions.CollectLocalSatelliteInfoAsync(account)
        site.Name = "South"
        Await GallaLia.Central.ClientFunctions.UpdateLocalSatelliteInfoAsync(account, site)
        ' Awaiting served makes sure both requests were handled and both bodies recorded before
        ' they are read.
        Await served

        Assert.Equal(New Guid("6f1c3a52-0d6e-4b53-9a3e-2d1f5e0b7c11"), site.ID)
        Assert.Null(site.AnywhereId)
        ' bodies(1) is the update request, which must carry the new name and the ID taken from the
        ' first answer.
        Assert.Contains("""Name"":""South""", bodies(1))
        Assert.Contains("""ID"":""6f1c3a52-0d6e-4b53-9a3e-2d1f5e0b7c11""", bodies(1))
    End Function

End Class
