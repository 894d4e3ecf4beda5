' Wraps DPUruNet fingerprint readers. Construction lists the attached readers and starts a 500 ms
' timer that polls the selected reader's status on a background thread, raising
' DeviceStatusChanged only when the status code differs from the last one seen. A reader is chosen
' by assigning CurrentFingerPrintReader or by serial number in the second constructor, then opened
' with OpenFingerPrintReader before CaptureFingerPrint starts an asynchronous capture. A capture
' result passed to CurrentFingerPrintReader_OnCaptured is checked for ISO feature extraction
' before FingerPrintFound is raised.
Imports DPUruNet
Imports System.Timers

Public Class FingerPrint
    ''' <summary>
    ''' Repeats every 500 ms and drives the status polling in objReaderStatusTimer_Elapsed.
    ''' </summary>
    Private objReaderStatusTimer As System.Timers.Timer
    ''' <summary>
    ''' Keeps the most recent polling thread so a tick can see whether the previous poll is still
    ''' running.
    ''' </summary>
    Private objReaderStatusThread As System.Threading.Thread
    Public Property FingerPrintReaders As ReaderCollection
    ''' <summary>
    ''' Assigning a reader raises DeviceLocated, and assigning Nothing clears the selection without
    ''' raising any event.
    ''' </summary>
    Public Property CurrentFingerPrintReader As Reader
        Get
            Return _CurrentFingerPrintReader
        End Get
        Set(value As Reader)
            _CurrentFingerPrintReader = value
            If _CurrentFingerPrintReader IsNot Nothing Then
                RaiseEvent DeviceLocated()
            End If
        End Set
    End Property
    Dim _CurrentFingerPrintReader As Reader = Nothing

    ''' <summary>
    ''' The ISO FMD is built only to confirm that extraction works and is not kept, so subscribers
    ''' receive the raw CaptureResult. Any failure goes to debug output and no event is raised.
    ''' </summary>
    Public Sub CurrentFingerPrintReader_OnCaptured(result As CaptureResult)
        Try

            GetDeviceStatus()

            Dim rd = FeatureExtraction.CreateFmdFromFid(result.Data, Constants.Formats.Fmd.ISO)
            If rd.ResultCode <> DPUruNet.Constants.ResultCode.DP_SUCCESS Then
                ' Throwing sends a failed extraction into the Catch below, so FingerPrintFound is
                ' skipped.
                Throw New Exception("" & rd.ResultCode.ToString)
            End If

            RaiseEvent FingerPrintFound(result)

            Debug.WriteLine("A finger was captured.")

        Catch xx As Exception
            Debug.WriteLine("Error:  " & xx.Message)
        End Try
    End Sub

    Public Sub CaptureFingerPrint()
        ' Requests an ISO FID with default processing at the first resolution the reader reports.
        ' The call returns at once, and the image arrives later through the capture callback.
        Dim invSate As Constants.ResultCode = CurrentFingerPrintReader.CaptureAsync(Constants.Formats.Fid.ISO, Constants.CaptureProcessing.DP_IMG_PROC_DEFAULT, CurrentFingerPrintReader.Capabilities.Resolutions(0))
    End Sub

    Public Event FingerPrintFound(result As CaptureResult)
    Public Event PreselectedFingerPrintDeviceNotFound()
    Public Event DeviceLocated()
    Public Event FingerPrintCollectionExtractionError(ex As Exception)
    Public Event DeviceStatusChanged()

    ''' <summary>
    ''' Elapsed runs on a pool thread. A tick is skipped while the previous polling thread is still
    ''' alive, so this timer never runs two status queries at the same time.
    ''' </summary>
    Private Sub objReaderStatusTimer_Elapsed()
        If objReaderStatusThread IsNot Nothing AndAlso objReaderStatusThread.IsAlive Then
            Exit Sub
        Else
            Try
                objReaderStatusThread = New System.Threading.Thread(AddressOf GetCurrentDeviceStatusBackground)
                objReaderStatusThread.IsBackground = True
                objReaderStatusThread.Start()
            Catch ex As System.Threading.ThreadStateException
                objReaderStatusThread.Abort()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' If GetReaders throws, FingerPrintReaders stays Nothing and
    ''' FingerPrintCollectionExtractionError is raised, but the timer still starts.
    ''' </summary>
    Sub New()
        Try
            Me.FingerPrintReaders = ReaderCollection.GetReaders
        Catch ex As Exception
            RaiseEvent FingerPrintCollectionExtractionError(ex)
        End Try

        objReaderStatusTimer = New System.Timers.Timer
        AddHandler objReaderStatusTimer.Elapsed, AddressOf objReaderStatusTimer_Elapsed
        objReaderStatusTimer.Enabled = True
        objReaderStatusTimer.Interval = 500
        objReaderStatusTimer.AutoReset = True
        objReaderStatusTimer.Start()
    End Sub
    ''' <summary>
    ''' Every reader whose serial number matches is assigned in turn, so the last match wins. For
    ''' example, if one reader matches, DeviceLocated fires twice: once from the property setter and
    ''' once after the loop. An empty ID skips the selection, and a null reader list raises no
    ''' event.
    ''' </summary>
    Sub New(DeviceID As String)
        Me.New()

        If Not String.IsNullOrEmpty(DeviceID) Then
            Dim blnFound As Boolean = False
            If Me.FingerPrintReaders IsNot Nothing Then
                For Each objReader As Reader In Me.FingerPrintReaders

                    If objReader.Description.SerialNumber = DeviceID Then
                        Me.CurrentFingerPrintReader = objReader
                        blnFound = True
                    End If
                Next
                If blnFound Then
                    RaiseEvent DeviceLocated()
                Else
                    RaiseEvent PreselectedFingerPrintDeviceNotFound()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts at Reader_NotOperational, so a first successful poll that returns any other code
    ''' raises DeviceStatusChanged.
    ''' </summary>
    Private PreviousDeviceStatus As Constants.ResultCode = DPUruNet.Constants.ResultCode.Reader_NotOperational
    Public Structure GetDeviceStatusResult
        Public Success As Boolean
        ''' <summary>
        ''' Holds the error text, not an exception object.
        ''' </summary>
        Public [Exception] As String
        Public ResultCode As DPUruNet.Constants.ResultCode
    End Structure
    ''' <summary>
    ''' Success is True only when a reader is selected and GetStatus does not throw. Otherwise
    ''' ResultCode keeps its default value.
    ''' </summary>
    Public Function GetDeviceStatus() As GetDeviceStatusResult
        Dim objret As New GetDeviceStatusResult
        Try
            If CurrentFingerPrintReader IsNot Nothing Then
                objret.Success = True
                objret.ResultCode = CurrentFingerPrintReader.GetStatus
                Debug.WriteLine(objret.ResultCode.ToString)
            Else
                objret.Success = False
                objret.Exception = "Current Finger Print Reader Has Not Been Defined !"
            End If

        Catch ex As Exception
            objret.Success = False
            objret.Exception = ex.ToString
        End Try
        Return objret
    End Function
    ''' <summary>
    ''' A failed poll leaves PreviousDeviceStatus unchanged and raises nothing. Two successful polls
    ''' that return the same code raise the event at most once.
    ''' </summary>
    Private Sub GetCurrentDeviceStatusBackground()
        Dim currentDeviceStatus = GetDeviceStatus()
        If currentDeviceStatus.Success Then
            If Me.PreviousDeviceStatus <> currentDeviceStatus.ResultCode Then
                PreviousDeviceStatus = currentDeviceStatus.ResultCode
                Debug.WriteLine(Date.Now & " : " & currentDeviceStatus.ResultCode.ToString)
                RaiseEvent DeviceStatusChanged()
            End If
        End If
    End Sub
    Public Structure OpenFingerPrintReaderResult
        Public Success As Boolean
        Public [Exception] As String
        Public ResultCode As DPUruNet.Constants.ResultCode
    End Structure
    ''' <summary>
    ''' Success is False when Open returns anything but DP_SUCCESS or throws. Throwing includes the
    ''' case where no reader is selected, and then ResultCode keeps its default.
    ''' </summary>
    Public Function OpenFingerPrintReader() As OpenFingerPrintReaderResult
        Dim objret As New OpenFingerPrintReaderResult
        objret.Success = True
        Try
            Dim objState As Constants.ResultCode = Constants.ResultCode.Reader_NotOperational
            objState = CurrentFingerPrintReader.Open(Constants.CapturePriority.DP_PRIORITY_COOPERATIVE)

            If objState <> DPUruNet.Constants.ResultCode.DP_SUCCESS Then
                objret.Success = False
            End If
            objret.ResultCode = objState
        Catch ex As Exception
            objret.Success = False
            objret.Exception = ex.ToString
        End Try
        Return objret
    End Function

    ''' <summary>
    ''' Expands 8-bit grayscale into 24bpp by writing each byte to all three channels, and expects
    ''' bytes.Length to equal width*height. For example, a width of 2 and height of 1 with {10,200}
    ''' gives {10,10,10,200,200,200}.
    ''' </summary>
    Public Shared Function CreateBitmap(bytes As Byte(), width As Integer, height As Integer) As System.Drawing.Bitmap
        Dim rgbBytes As Byte() = New Byte(bytes.Length * 3 - 1) {}
        For i As Int32 = 0 To bytes.Length - 1
            rgbBytes(i * 3) = bytes(i)
            rgbBytes(i * 3 + 1) = bytes(i)
            rgbBytes(i * 3 + 2) = bytes(i)
        Next
        Dim bmp As System.Drawing.Bitmap = New System.Drawing.Bitmap(width, height, Imaging.PixelFormat.Format24bppRgb)

        Dim data As Imaging.BitmapData = bmp.LockBits(New System.Drawing.Rectangle(0, 0, bmp.Width, bmp.Height), Imaging.ImageLockMode.WriteOnly, Imaging.PixelFormat.Format24bppRgb)
        ' Copies one row at a time because Stride can be padded past width*3. For example, a width
        ' of 5 gives 15 data bytes per row but a stride of 16.
        For i As Int32 = 0 To bmp.Height - 1
            Dim p As IntPtr = IntPtr.Add(data.Scan0, data.Stride * i)
            System.Runtime.InteropServices.Marshal.Copy(rgbBytes, i * bmp.Width * 3, p, bmp.Width * 3)
        Next
        bmp.UnlockBits(data)

        Return bmp
    End Function
End Class
