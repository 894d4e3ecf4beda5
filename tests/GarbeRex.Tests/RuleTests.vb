Imports System.Collections.Concurrent
Imports System.Threading
Imports DPUruNet
Imports GarbeRex
Imports Xunit

''' <summary>The rules the jobs rest on: the 4-capture enrolment, the finger names, the scan counter that fires
''' NetworkScanCompleted and the capture picture.</summary>
Public Class RuleTests

    ''' <summary>Shows the console enrolment control on a form, as a host does; the reader touches every touchMs.</summary>
    Private Shared Function ShowConsoleEnrolment(form As Form, touchMs As Integer) As ctrConsoleFingerPrintEnrollment
        ' The touch interval goes into the environment before the control is built, so it is
        ' already set when the control creates its reader.
        Environment.SetEnvironmentVariable("DPURUNET_STANDIN_TOUCH_MS", touchMs.ToString())
        Dim enrolment As New ctrConsoleFingerPrintEnrollment With {.Dock = DockStyle.Fill}
        form.ClientSize = New Size(1243, 711)
        form.Controls.Add(enrolment)
        form.Show()
        ' The control fills FingerPrintClass only after it is shown, so the messages are pumped
        ' until it appears; PumpUntil gives up after 30 seconds and the assert then fails.
        Assert.True(PumpUntil(Function() enrolment.FingerPrintClass IsNot Nothing))
        Return enrolment
    End Function

    ''' <summary>
    ''' Detaches the capture handler of the control's FingerPrintClass from its current reader, so
    ''' the reader's repeated touches stop reaching this control once the test ends.
    ''' </summary>
    Private Shared Sub StopCaptures(enrolment As ctrConsoleFingerPrintEnrollment)
        RemoveHandler enrolment.FingerPrintClass.CurrentFingerPrintReader.On_Captured, AddressOf enrolment.FingerPrintClass.CurrentFingerPrintReader_OnCaptured
    End Sub

    <Fact>
    Public Sub ConsoleEnrolmentTakesExactlyFourCapturesOfTheChosenFinger()
        Using form As New Form
            Dim enrolment = ShowConsoleEnrolment(form, 100)
            Try
                Dim prints As New List(Of ctrConsoleFingerPrintEnrollment.PrintReturn)
                AddHandler enrolment.NewPrintsCollected, Sub(p) prints.Add(p)
                ' ClickTile reads the tile's bounds and clicks its centre on the tile control,
                ' which opens the enrolment with no finger chosen yet.
                ClickTile(enrolment.TCStart, enrolment.TIBegin)
                ' Touches before a finger is chosen are not counted.
                PumpFor(500)
                Assert.Equal("0", enrolment.lblcount.Text)
                Click(enrolment.lblrring)
                ' Choosing the right ring finger starts the counting; the test waits until the
                ' control has moved to its completion page.
                Assert.True(PumpUntil(Function() enrolment.XTCRegister.SelectedTabPage Is enrolment.XTPComplete))
                Assert.Equal("4", enrolment.lblcount.Text)
                ' The person types a description while the finger still touches the reader now and then.
                PumpFor(1000)
                Assert.Equal("4", enrolment.lblcount.Text)
                enrolment.btnsave.PerformClick()

                ' Assert.Single requires that saving raised NewPrintsCollected exactly once; its
                ' print is XML whose Bytes element holds base64 data, checked at a fixed offset.
                Dim fmd = Xml.Linq.XElement.Parse(Assert.Single(prints).print)
                Assert.Equal(4, CInt(Convert.FromBase64String(fmd.Element("Bytes").Value)(15)))
            Finally
                StopCaptures(enrolment)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EachFingerOnTheHandsPictureIsPromptedAndSavedByItsName()
        Using form As New Form
            ' A 30 ms touch keeps ten full enrolments short.
            Dim enrolment = ShowConsoleEnrolment(form, 30)
            Try
                Dim saved As New List(Of String)
                AddHandler enrolment.NewPrintsCollected, Sub(p) saved.Add(p.finger)
                ' Each label of the hands picture is paired with the lowercase name that its
                ' prompt must show.
                Dim fingers = {
                    (enrolment.lblllittle, "left little finger"), (enrolment.lbllring, "left ring finger"),
                    (enrolment.lbllmiddle, "left middle finger"), (enrolment.lbllindex, "left index finger"),
                    (enrolment.lbllthumb, "left thumb"), (enrolment.lblrthumb, "right thumb"),
                    (enrolment.lblrindex, "right index finger"), (enrolment.lblrmiddle, "right middle finger"),
                    (enrolment.lblrring, "right ring finger"), (enrolment.lblrlittle, "right little finger")}
                For Each finger In fingers
                    ' Every round starts again from the start tile and ends with a save, so each
                    ' finger adds exactly one entry to saved.
                    ClickTile(enrolment.TCStart, enrolment.TIBegin)
                    Click(finger.Item1)
                    Assert.Equal($"Place your {finger.Item2} on and off the reader 4 times", enrolment.lblregisterfinger.Text)
                    Assert.True(PumpUntil(Function() enrolment.XTCRegister.SelectedTabPage Is enrolment.XTPComplete))
                    enrolment.btnsave.PerformClick()
                Next

                ' The names are saved title-cased, in the same order as they were clicked.
                Assert.Equal({"Left Little Finger", "Left Ring Finger", "Left Middle Finger", "Left Index Finger", "Left Thumb",
                              "Right Thumb", "Right Index Finger", "Right Middle Finger", "Right Ring Finger", "Right Little Finger"},
                             saved.ToArray())
            Finally
                StopCaptures(enrolment)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' This uses the other enrolment control, whose reader the test opens and attaches by hand.
    ''' </summary>
    <Fact>
    Public Sub TheEnrolmentControlStoresNoCaptureBeforeAFingerIsChosen()
        Environment.SetEnvironmentVariable("DPURUNET_STANDIN_TOUCH_MS", "50")
        Using form As New Form With {.ClientSize = New Size(900, 740)}
            Dim enrolment As New ctrlFingerPrintEnrollment With {.Dock = DockStyle.Fill}
            form.Controls.Add(enrolment)
            form.Show()
            Assert.True(PumpUntil(Function() enrolment.clsFingerPrinting IsNot Nothing))
            Dim fingerPrint = enrolment.clsFingerPrinting
            ' The first listed reader is chosen and opened before its On_Captured event is wired
            ' to the control's handler, and capture starts only after that.
            fingerPrint.CurrentFingerPrintReader = fingerPrint.FingerPrintReaders(0)
            fingerPrint.OpenFingerPrintReader()
            AddHandler fingerPrint.CurrentFingerPrintReader.On_Captured, AddressOf fingerPrint.CurrentFingerPrintReader_OnCaptured
            Try
                Dim notSelected As Integer
                AddHandler enrolment.FingerprintNotSelected, Sub() notSelected += 1
                fingerPrint.CaptureFingerPrint()

                ' Waiting for two FingerprintNotSelected events shows that touches go on being
                ' rejected, not just the first one.
                Assert.True(PumpUntil(Function() notSelected >= 2))
                Assert.Empty(enrolment.FingerprintDetailsCollection)
                Assert.Equal(ctrlFingerPrintEnrollment.FingerType.NOT_SPECIFIED, enrolment.CurrentFinger)
            Finally
                RemoveHandler fingerPrint.CurrentFingerPrintReader.On_Captured, AddressOf fingerPrint.CurrentFingerPrintReader_OnCaptured
            End Try
        End Using
    End Sub

    ''' <summary>NetworkScanCompleted fires once, when the checks reach 253 for each network in NetworkScanInfo.
    ''' Only the loopback network 127.0.0 is scanned (twice here, standing for two networks).</summary>
    <Fact>
    Public Sub TheScanCompletesAfter253ChecksForEachNetworkFound()
        ' The same FoundNetwork is added twice, so NetworkScanInfo holds two entries and
        ' completion needs 2 × 253 = 506 checks.
        Dim scanner As New clsNetworkScanner
        Dim loopback As New clsNetworkScanner.FoundNetwork With {.NetworkID = 1, .Octet1 = 127, .Octet2 = 0, .Octet3 = 0, .CurrentOctet = 1}
        scanner.NetworkScanInfo.Add(New clsNetworkScanner.NetworkScanning With {.Network = loopback})
        scanner.NetworkScanInfo.Add(New clsNetworkScanner.NetworkScanning With {.Network = loopback})
        Dim checks As Integer
        Dim completions As New ConcurrentQueue(Of Integer)
        ' The events may be raised on other threads, so the count uses Interlocked and Volatile,
        ' and completions go into a concurrent queue.
        AddHandler scanner.DataStoreCheckProcessed, Sub(network, octet, found) Interlocked.Increment(checks)
        AddHandler scanner.NetworkScanCompleted, Sub(network) completions.Enqueue(Volatile.Read(checks))

        scanner.LocateDataStore(loopback)
        Assert.True(SpinWait.SpinUntil(Function() Volatile.Read(checks) = 253, TimeSpan.FromSeconds(60)))
        ' The half-second pause leaves time for a premature completion to show up; after one
        ' network's 253 checks none may have fired.
        Thread.Sleep(500)
        Assert.Empty(completions)

        scanner.LocateDataStore(loopback)
        Assert.True(SpinWait.SpinUntil(Function() completions.Count > 0, TimeSpan.FromSeconds(60)))
        Thread.Sleep(500)
        ' Exactly one completion fired, and it saw all 506 checks.
        Assert.Equal({506}, completions.ToArray())
    End Sub

    <Fact>
    Public Sub TheCapturePictureShowsEachGreyByteAsAGreyPixel()
        Dim width = 357, height = 3
        ' Each pixel's grey value is its index mod 256, so for example index 700 is 188.
        Dim grey = Enumerable.Range(0, width * height).Select(Function(i) CByte(i Mod 256)).ToArray()

        Using picture = FingerPrint.CreateBitmap(grey, width, height)
            Assert.Equal(New Size(width, height), picture.Size)
            ' With width 357, index 356 is the last pixel of row 0, 357 is (0, 1), 700 is (343, 1)
            ' and 1070 is (356, 2).
            For Each i In {0, 1, 200, 356, 357, 700, width * height - 1}
                Dim pixel = picture.GetPixel(i Mod width, i \ width)
                Assert.Equal({grey(i), grey(i), grey(i)}, {pixel.R, pixel.G, pixel.B})
            Next
        End Using
    End Sub

End Class
