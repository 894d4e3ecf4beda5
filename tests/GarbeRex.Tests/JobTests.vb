Imports System.Collections.Concurrent
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports GarbeRex
Imports Xunit

''' <summary>One test for each job of 008, through its public calls and its controls on a form.</summary>
Public Class JobTests

    <Fact>
    Public Sub TheLocalErrorLogGetsAnInfoOrAnErrorLine()
        ' Under Mono the Windows "\" gives a file beside the ApplicationData folder, named ".config\NorleTra.log".
        Dim logFile = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\NorleTra.log"
        ' A fresh GUID marks this run's two lines, so lines that earlier runs left in the same log
        ' file are filtered out by the Where below.
        Dim mark = Guid.NewGuid().ToString()

        ' The asserts expect code 1000 to be written as INFO and 1001 as ERROR, each as "level -
        ' code - two-digit/two-digit/four-digit date - hh:mm:ss - message".
        Helpers.LogLocalError(1000, "started " & mark)
        Helpers.LogLocalError(1001, "failed " & mark)

        ' lines(0) must be the "started" line, so the log has to keep the order in which the calls
        ' were made.
        Dim lines = IO.File.ReadAllLines(logFile).Where(Function(l) l.Contains(mark)).ToArray()
        Assert.Equal(2, lines.Length)
        Assert.Matches("^INFO - 1000 - \d\d/\d\d/\d{4} - \d\d:\d\d:\d\d - started " & mark & "$", lines(0))
        Assert.Matches("^ERROR - 1001 - \d\d/\d\d/\d{4} - \d\d:\d\d:\d\d - failed " & mark & "$", lines(1))
    End Sub

    <Fact>
    Public Sub FindNetworksListsThisMachinesIPv4Networks()
        Dim scanner As New clsNetworkScanner

        Dim networks = scanner.FindNetworks()

        ' Only IPv4 addresses are kept, in DNS order; FindNetworks must return one network per
        ' address in that same order, with the host part in CurrentOctet.
        Dim own = Dns.GetHostEntry(Dns.GetHostName()).AddressList.
            Where(Function(a) a.AddressFamily = AddressFamily.InterNetwork).Select(Function(a) a.ToString()).ToArray()
        Assert.NotEmpty(networks)
        Assert.Equal(own, networks.Select(Function(n) $"{n.Octet1}.{n.Octet2}.{n.Octet3}.{n.CurrentOctet}").ToArray())
        ' NetworkID is numbered from 1 in list order, e.g. two addresses give IDs 1 and 2.
        Assert.Equal(Enumerable.Range(1, networks.Count), networks.Select(Function(n) n.NetworkID))
        ' FindNetworks also fills NetworkScanInfo with one entry per network, holding the very
        ' same network objects in the same order.
        Assert.Equal(networks, scanner.NetworkScanInfo.Select(Function(s) s.Network))
    End Sub

    ''' <summary>Scans only the loopback network 127.0.0: a datastore listens on 127.0.0.77:4816.</summary>
    <Fact>
    Public Sub LocateDataStoreFindsTheDatastoreOnTheLoopbackNetwork()
        Dim datastore As New TcpListener(IPAddress.Parse("127.0.0.77"), 4816)
        datastore.Start()
        Try
            Dim scanner As New clsNetworkScanner
            ' CurrentOctet 1 is this machine's own host on 127.0.0; the scan skips it, so only
            ' octets 2 to 254 are checked, 253 in all.
            Dim loopback As New clsNetworkScanner.FoundNetwork With {.NetworkID = 1, .Octet1 = 127, .Octet2 = 0, .Octet3 = 0, .CurrentOctet = 1}
            ' The scan entry is added by hand instead of calling FindNetworks, so LocateDataStore
            ' has an entry for this network and the scan stays on loopback.
            scanner.NetworkScanInfo.Add(New clsNetworkScanner.NetworkScanning With {.Network = loopback})
            ' Concurrent queues are used because the scanner may raise its events from several
            ' threads at once.
            Dim checks As New ConcurrentQueue(Of Tuple(Of Integer, Boolean))
            Dim completions As New ConcurrentQueue(Of Tuple(Of clsNetworkScanner.FoundNetwork, Integer))
            Dim completed As New ManualResetEventSlim
            AddHandler scanner.DataStoreCheckProcessed, Sub(network, octet, found) checks.Enqueue(Tuple.Create(octet, found))
            AddHandler scanner.NetworkScanCompleted,
                Sub(network)
                    ' checks.Count is taken when completion is raised, so the 253 asserted below
                    ' also shows that every check came before completion.
                    completions.Enqueue(Tuple.Create(network, checks.Count))
                    completed.Set()
                End Sub

            scanner.LocateDataStore(loopback)

            Assert.True(completed.Wait(TimeSpan.FromSeconds(60)), "NetworkScanCompleted was not raised")
            ' The extra second lets any late events arrive, so Assert.Single and the counts below
            ' also catch a second completion or extra checks.
            Thread.Sleep(1000)
            Dim completion = Assert.Single(completions)
            Assert.Equal(loopback, completion.Item1)
            Assert.Equal(253, completion.Item2)
            Assert.Equal(253, Assert.Single(scanner.NetworkScanInfo).NumberOfClientsScanned)
            ' Only octet 77, where the listener waits, may report a datastore found.
            Assert.Equal({77}, checks.Where(Function(c) c.Item2).Select(Function(c) c.Item1).ToArray())
            Assert.Equal(Enumerable.Range(2, 253), checks.Select(Function(c) c.Item1).OrderBy(Function(o) o))
        Finally
            ' The listener is stopped even when an assert fails, so port 4816 is free for the next
            ' test.
            datastore.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub TheConsoleControlEnrolsAFingerFromFourCapturesAndListsTheSavedPrint()
        Environment.SetEnvironmentVariable("DPURUNET_STANDIN_TOUCH_MS", "200")
        Using form As New Form With {.Text = "Fingerprint enrolment", .ClientSize = New Size(1243, 711), .StartPosition = FormStartPosition.Manual, .Location = New Point(0, 0)}
            Dim enrolment As New ctrConsoleFingerPrintEnrollment With {.Dock = DockStyle.Fill}
            form.Controls.Add(enrolment)
            Dim saved As New List(Of SelvoNia.Structures.FingerPrintInfo)
            Dim collected As New List(Of ctrConsoleFingerPrintEnrollment.PrintReturn)
            ' The host stores each new print and shows the stored list again.
            AddHandler enrolment.NewPrintsCollected,
                Sub(print)
                    collected.Add(print)
                    saved.Add(New SelvoNia.Structures.FingerPrintInfo With {.FingerprintID = Guid.NewGuid().ToString(),
                        .FingerType = print.finger, .Description = print.description, .Fingerprint = print.print})
                    ' The whole saved list is passed each time; the grid rows checked below come
                    ' from this call.
                    enrolment.UpdatePrintList(saved)
                End Sub
            form.Show()
            ' The control creates its fingerprint class only after the form is shown, so messages
            ' are pumped until it exists.
            Assert.True(PumpUntil(Function() enrolment.FingerPrintClass IsNot Nothing))
            Dim reader = enrolment.FingerPrintClass.CurrentFingerPrintReader
            Try
                Assert.Equal(DPUruNet.Constants.ResultCode.DP_SUCCESS, reader.GetStatus())

                ' The page flow is Start, then Select Finger after Begin, then Register Finger
                ' after a finger label is clicked.
                ClickTile(enrolment.TCStart, enrolment.TIBegin)
                Assert.Same(enrolment.XTPSelectFinger, enrolment.XTCRegister.SelectedTabPage)
                Click(enrolment.lbllindex)
                Assert.Same(enrolment.XTPRegisterFinger, enrolment.XTCRegister.SelectedTabPage)
                Assert.Equal("Place your left index finger on and off the reader 4 times", enrolment.lblregisterfinger.Text)

                ' No further clicks are made: four captures alone must bring the control to the
                ' Complete page.
                Assert.True(PumpUntil(Function() enrolment.XTCRegister.SelectedTabPage Is enrolment.XTPComplete), "four captures did not complete")
                Assert.Equal("4", enrolment.lblcount.Text)
                Assert.NotNull(enrolment.picprint.BackgroundImage)
                enrolment.txtdescription.Text = "Front door"
                ' collected is read right after the click without pumping, so saving must raise
                ' NewPrintsCollected before PerformClick returns.
                enrolment.btnsave.PerformClick()

                Dim print = Assert.Single(collected)
                Assert.Equal("Left Index Finger", print.finger)
                Assert.Equal("Front door", print.description)
                ' The saved print is an XML text whose Format element holds the format code and
                ' whose Bytes element holds Base64 data.
                Dim fmd = Xml.Linq.XElement.Parse(print.print)
                Assert.Equal(CInt(DPUruNet.Constants.Formats.Fmd.ISO), CInt(fmd.Element("Format").Value))
                Assert.Equal(4, CInt(Convert.FromBase64String(fmd.Element("Bytes").Value)(15)))
                ' After saving, the control goes back to its Start page.
                Assert.Same(enrolment.XTPStart, enrolment.XTCRegister.SelectedTabPage)
                Assert.Equal(CObj("Front door"), enrolment.WinExplorerView5.GetRowCellValue(0, enrolment.GridColumn75))
                Assert.Equal(CObj("Left Index Finger"), enrolment.WinExplorerView5.GetRowCellValue(0, enrolment.GridColumn76))
                Assert.Equal(CObj(saved(0).FingerprintID), enrolment.WinExplorerView5.GetRowCellValue(0, enrolment.GCID))

                ' A picture of the whole screen is taken only when GARBEREX_SCREENSHOT names a
                ' file; PumpFor(500) lets the form paint first.
                Dim shot = Environment.GetEnvironmentVariable("GARBEREX_SCREENSHOT")
                If Not String.IsNullOrEmpty(shot) Then
                    PumpFor(500)
                    Process.Start("import", "-window root """ & shot & """").WaitForExit()
                End If
            Finally
                ' The capture handler attached by the control is detached before the form is
                ' disposed.
                RemoveHandler reader.On_Captured, AddressOf enrolment.FingerPrintClass.CurrentFingerPrintReader_OnCaptured
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheEnrolmentControlCountsFourReadsOfEachOfTwoChosenFingers()
        Environment.SetEnvironmentVariable("DPURUNET_STANDIN_TOUCH_MS", "100")
        Using form As New Form With {.ClientSize = New Size(900, 740)}
            Dim enrolment As New ctrlFingerPrintEnrollment With {.Dock = DockStyle.Fill}
            form.Controls.Add(enrolment)
            form.Show()
            Assert.True(PumpUntil(Function() enrolment.clsFingerPrinting IsNot Nothing))
            ' The host sets up the reader, as ctrConsoleFingerPrintEnrollment does for itself.
            Dim fingerPrint = enrolment.clsFingerPrinting
            fingerPrint.CurrentFingerPrintReader = fingerPrint.FingerPrintReaders(0)
            ' The reader must open successfully before the capture handler is attached and capture
            ' begins.
            Assert.True(fingerPrint.OpenFingerPrintReader().Success)
            AddHandler fingerPrint.CurrentFingerPrintReader.On_Captured, AddressOf fingerPrint.CurrentFingerPrintReader_OnCaptured
            Try
                Dim chosen As New List(Of ctrlFingerPrintEnrollment.FingerType)
                Dim complete As Boolean
                AddHandler enrolment.SelectedFingerChanged, Sub(finger) chosen.Add(finger)
                AddHandler enrolment.FingerPrintReadComplete, Sub() complete = True
                ' Capture starts before any finger is chosen; reads count only once a finger tile
                ' is clicked.
                fingerPrint.CaptureFingerPrint()

                ClickTile(enrolment.tcLeftHandFingers, enrolment.TILeftHandFinger2)
                Assert.Equal("Using Finger: LEFT_HAND_FINGER_2", enrolment.lblFingerBeingUsed.Text)
                ' While the first finger is being read, the right-hand tiles stay disabled; they
                ' come back after four reads.
                Assert.False(enrolment.tcRightHandFingers.Enabled)
                Assert.True(PumpUntil(Function() enrolment.tcRightHandFingers.Enabled), "the first finger was not read four times")
                ' A finger already read is disabled, so it cannot be chosen a second time.
                Assert.False(enrolment.TILeftHandFinger2.Enabled)
                Assert.Equal("Finger 1 of 2 Read. 4 Of 4 Finger Prints Scanned", enrolment.lblFingerCounter.Text)

                ClickTile(enrolment.tcRightHandFingers, enrolment.TIRightHandFinger1)
                ' The second finger's fourth read completes the two-finger set and raises
                ' FingerPrintReadComplete.
                Assert.True(PumpUntil(Function() complete), "FingerPrintReadComplete was not raised")
                Assert.Equal("Finger 2 of 2 Read. 4 Of 4 Finger Prints Scanned", enrolment.lblFingerCounter.Text)
                Assert.Equal({ctrlFingerPrintEnrollment.FingerType.LEFT_HAND_FINGER_2, ctrlFingerPrintEnrollment.FingerType.RIGHT_HAND_FINGER_1}, chosen.ToArray())
                ' Each chosen finger keeps exactly four registrations, and this control stores
                ' them in ANSI format, while the console control saves ISO.
                Assert.Equal({4, 4}, enrolment.FingerprintDetailsCollection.Select(Function(f) f.FingerPrintRegistrationList.Count).ToArray())
                Assert.All(enrolment.FingerprintDetailsCollection.SelectMany(Function(f) f.FingerPrintRegistrationList),
                           Sub(r) Assert.Equal(DPUruNet.Constants.Formats.Fmd.ANSI, r.FMD.Format))
                Assert.NotNull(enrolment.PictureBox1.Image)
            Finally
                RemoveHandler fingerPrint.CurrentFingerPrintReader.On_Captured, AddressOf fingerPrint.CurrentFingerPrintReader_OnCaptured
            End Try
        End Using
    End Sub

End Class
