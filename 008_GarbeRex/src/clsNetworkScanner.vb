Imports System.Net.Sockets
Imports System.Net

Public Class clsNetworkScanner

#Region " Private Declaration "
    Public Property NetworkScanInfo As List(Of NetworkScanning)
#End Region

    ''' <summary>
    ''' FindNetworks fills this list. Call it before LocateDataStore so the expected total of checks
    ''' is known.
    ''' </summary>
    Sub New()
        NetworkScanInfo = New List(Of NetworkScanning)()
    End Sub

    ''' <summary>
    ''' Expects a dotted IPv4 string with four numeric parts, otherwise it throws.
    ''' </summary>
    Private Function ParseIPV4Address(ByVal IPString As String) As Integer()

        Dim IPComponents As String() = IPString.Split("."c)

        Dim IP1 As Integer = Integer.Parse(IPComponents(0)), _
            IP2 As Integer = Integer.Parse(IPComponents(1)), _
            IP3 As Integer = Integer.Parse(IPComponents(2)), _
            IP4 As Integer = Integer.Parse(IPComponents(3))

        Dim IPs As New List(Of Integer)
        IPs.Add(IP1)
        IPs.Add(IP2)
        IPs.Add(IP3)
        IPs.Add(IP4)

        Return IPs.ToArray()

    End Function

    Public Event DataStoreCheckProcessed(ByVal Network As FoundNetwork, ByVal CurrentOctet As Integer, ByVal DataStoreFound As Boolean)
    Public Event NetworkScanCompleted(ByVal Network As FoundNetwork)

    ''' <summary>
    ''' Counts checks across all networks since construction. It is never reset, and the completion
    ''' test below depends on its total.
    ''' </summary>
    Private TotalScans As Integer = 0

    Private Sub ProcessDataStore(ByVal Network As FoundNetwork, ByVal OctetToCheck As Integer)

#Region " Iterate Tracking Number Of Scans "
        ' Each check runs on its own thread, and the entries are structures: the count is written
        ' back into the list under a lock.
        SyncLock NetworkScanInfo
            For Index As Integer = 0 To NetworkScanInfo.Count - 1
                Dim NetworkInfo As NetworkScanning = NetworkScanInfo(Index)
                If (NetworkInfo.Network.NetworkID = Network.NetworkID) Then
                    NetworkInfo.NumberOfClientsScanned += 1
                    NetworkScanInfo(Index) = NetworkInfo
                End If
            Next
        End SyncLock
#End Region

        Try
            Dim ScanningNetworkClient As New TcpClient()
            ScanningNetworkClient.ReceiveTimeout = 250
            ScanningNetworkClient.SendTimeout = 250

            ScanningNetworkClient.Connect(String.Format("{0}.{1}.{2}.{3}", Network.Octet1, Network.Octet2, Network.Octet3, OctetToCheck), 4816)

            If (ScanningNetworkClient.Connected) Then
                RaiseEvent DataStoreCheckProcessed(Network, OctetToCheck, True)
            Else
                RaiseEvent DataStoreCheckProcessed(Network, OctetToCheck, False)
            End If

        Catch ex As Exception
            ' Any connection failure, such as refused, unreachable or timed out, is reported as no
            ' data store found.
            RaiseEvent DataStoreCheckProcessed(Network, OctetToCheck, False)
        Finally

            Debug.WriteLine(String.Format("Total Scans: {0}", TotalScans))

            ' Each network checks 253 hosts: 1 to 254 minus the local address. With two networks
            ' the completion event fires on check 506, and it carries whichever network's check
            ' came last.
            If (Threading.Interlocked.Increment(TotalScans) = (NetworkScanInfo.Count * 253)) Then
                RaiseEvent NetworkScanCompleted(Network)
            End If

        End Try

    End Sub

    Public Sub LocateDataStore(ByVal Network As FoundNetwork)

        ' Treats the network as the first three octets, skipping host octets 0 and 255.
        For OctetNumber As Integer = 1 To 254

            Try
                ' Skips this machine's own address.
                If (OctetNumber <> Network.CurrentOctet) Then
                    Dim Octet As Integer = OctetNumber

                    Dim NetworkScanningThread As New Threading.ParameterizedThreadStart(
                        Sub()
                            ProcessDataStore(Network, Octet)
                        End Sub)

                    Dim NetworkClientScanningThread As New Threading.Thread(NetworkScanningThread)

                    ' Each address gets its own thread, so both events are raised off the UI
                    ' thread. Windows Forms handlers must marshal back before touching controls.
                    NetworkClientScanningThread.Start()

                End If
            Catch ex As Exception

            End Try

        Next

    End Sub

    Public Function FindNetworks() As List(Of FoundNetwork)

        Dim Networks As New List(Of FoundNetwork)()

        Try
            Dim Hostname As String = Dns.GetHostName()
            Dim AllIPs = Dns.GetHostEntry(Hostname).AddressList

            Dim NetworkID As Integer = 0

            For Each IP In AllIPs

                If (Not IP.IsIPv6LinkLocal AndAlso IP.AddressFamily = AddressFamily.InterNetwork) Then
                    ' IDs start at 1 in address-list order and link each FoundNetwork to its
                    ' NetworkScanning entry.
                    NetworkID += 1

                    Dim IPSections As Integer() = ParseIPV4Address(IP.ToString())

                    Dim NetworkToAdd As New FoundNetwork
                    NetworkToAdd.NetworkID = NetworkID
                    NetworkToAdd.Octet1 = IPSections(0)
                    NetworkToAdd.Octet2 = IPSections(1)
                    NetworkToAdd.Octet3 = IPSections(2)
                    NetworkToAdd.CurrentOctet = IPSections(3)

                    Networks.Add(NetworkToAdd)
                    NetworkScanInfo.Add(
                        New NetworkScanning() With {
                            .Network = NetworkToAdd,
                            .NumberOfClientsScanned = 0
                        }
                    )
                End If

            Next
        Catch ex As Exception

        End Try

        Return Networks

    End Function

    Public Structure NetworkScanning
        Dim Network As FoundNetwork
        Dim NumberOfClientsScanned As Integer
    End Structure

    Public Structure FoundNetwork
        Dim NetworkID As Integer
        Dim Octet1 As Integer
        Dim Octet2 As Integer
        Dim Octet3 As Integer
        Dim CurrentOctet As Integer
    End Structure

End Class
