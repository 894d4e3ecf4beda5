''' <summary>
''' Runs a fingerprint enrollment control that collects several good-quality reads for each of a set
''' number of fingers. Clicking a finger tile records a new FingerprintDetails entry for that
''' finger, sets CurrentFinger and locks both tile groups. FingerPrint capture events are marshalled
''' onto the UI thread, gated by AllowFingerPrintToBeRead, and each good capture is turned into an
''' ANSI FMD and added to the current finger's list. After each stored read a timer reopens the
''' gate, and once a finger has all its reads SelectNewImage unlocks the tiles of fingers not yet
''' used. FingerPrintReadComplete is raised when the selected-finger count and the last finger's
''' read count both reach their targets.
''' </summary>
Public Class ctrlFingerPrintEnrollment
    ''' <summary>
    ''' Left-hand fingers use 1 to 5 and right-hand fingers use 11 to 15. NOT_SPECIFIED is 100 and
    ''' marks that no finger has been picked yet, which the capture handler checks for.
    ''' </summary>
    Enum FingerType
        NOT_SPECIFIED = 100
        LEFT_HAND_FINGER_1 = 1
        LEFT_HAND_FINGER_2 = 2
        LEFT_HAND_FINGER_3 = 3
        LEFT_HAND_FINGER_4 = 4
        LEFT_HAND_FINGER_5 = 5
        RIGHT_HAND_FINGER_1 = 11
        RIGHT_HAND_FINGER_2 = 12
        RIGHT_HAND_FINGER_3 = 13
        RIGHT_HAND_FINGER_4 = 14
        RIGHT_HAND_FINGER_5 = 15
    End Enum
    ''' <summary>
    ''' Declared WithEvents so that FingerPrintFound reaches the handler below; it is only created
    ''' in Load, so no captures arrive before then.
    ''' </summary>
    Public WithEvents clsFingerPrinting As FingerPrint
    ''' <summary>
    ''' Compared for equality with FingerprintDetailsCollection.Count, so completion is detected
    ''' only when the number of selected fingers matches exactly.
    ''' </summary>
    Public Property NumberOfFingersToRead As Integer = 2
    ''' <summary>
    ''' Caps the stored reads per finger; captures beyond it raise FingerprintMaxCountReached, and
    ''' the timer thread uses an equality test against it to reopen finger selection.
    ''' </summary>
    Public Property NumberOfReadsPerFinger As Integer = 4
    Public Property CurrentFinger As FingerType = FingerType.NOT_SPECIFIED
    ''' <summary>
    ''' Holds one entry per selected finger, added at selection time before any read, so its Count
    ''' is the number of fingers chosen, not fingers finished.
    ''' </summary>
    Public FingerprintDetailsCollection As List(Of FingerprintDetails) = New List(Of FingerprintDetails)
    Public Event FingerprintNotSelected()
    Public Event SelectedFingerChanged(ByVal WhichFinger As FingerType)
    Public Event FingerprintMaxCountReached(ByVal NumberOfFingerPrintsTaken As Integer, ByVal NumberOfFingerPrintsToTake As Integer)
    Public Event FingerPrintReadComplete()
    ''' <summary>
    ''' Gate for captures: cleared while a good capture is processed and after completion, and set
    ''' again by the timer thread or on a failed extraction.
    ''' </summary>
    Public Property AllowFingerPrintToBeRead As Boolean = True
    Private Sub ctrlFingerPrintEnrollment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clsFingerPrinting = New FingerPrint()

        ' Status labels stay hidden until a finger is selected.
        lblFingerCounterLayoutItem.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lblFingerBeingUsedLayoutItem.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lblFingerProcessToUseLayoutItem.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lblImageQuality.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    Private Sub tcLeftHandFingers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles tcLeftHandFingers.ItemClick

        Select Case e.Item.Name
            Case "TILeftHandFinger1"
                ProcessSelectedFinger(FingerType.LEFT_HAND_FINGER_1)
            Case "TILeftHandFinger2"
                ProcessSelectedFinger(FingerType.LEFT_HAND_FINGER_2)
            Case "TILeftHandFinger3"
                ProcessSelectedFinger(FingerType.LEFT_HAND_FINGER_3)
            Case "TILeftHandFinger4"
                ProcessSelectedFinger(FingerType.LEFT_HAND_FINGER_4)
            Case "TILeftHandFinger5"
                ProcessSelectedFinger(FingerType.LEFT_HAND_FINGER_5)
        End Select

        ' Locks both tile groups so no other finger can be picked until SelectNewImage runs after
        ' the current finger is full.
        tcLeftHandFingers.Enabled = False
        tcRightHandFingers.Enabled = False
    End Sub

    Private Sub tcRightHandFingers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles tcRightHandFingers.ItemClick

        ' Mirrors the left-hand handler, mapping tile names to values 11 to 15.
        Select Case e.Item.Name
            Case "TIRightHandFinger1"
                ProcessSelectedFinger(FingerType.RIGHT_HAND_FINGER_1)
            Case "TIRightHandFinger2"
                ProcessSelectedFinger(FingerType.RIGHT_HAND_FINGER_2)
            Case "TIRightHandFinger3"
                ProcessSelectedFinger(FingerType.RIGHT_HAND_FINGER_3)
            Case "TIRightHandFinger4"
                ProcessSelectedFinger(FingerType.RIGHT_HAND_FINGER_4)
            Case "TIRightHandFinger5"
                ProcessSelectedFinger(FingerType.RIGHT_HAND_FINGER_5)
        End Select

        tcLeftHandFingers.Enabled = False
        tcRightHandFingers.Enabled = False
    End Sub

    ''' <summary>
    ''' Unlocks both tile groups, then disables each tile whose finger already has an entry. For
    ''' example, after LEFT_HAND_FINGER_2 is finished, TILeftHandFinger2 stays disabled, so the same
    ''' finger cannot be enrolled twice.
    ''' </summary>
    Public Sub SelectNewImage()
        tcLeftHandFingers.Enabled = True
        tcRightHandFingers.Enabled = True

        For Each objFinger As FingerprintDetails In FingerprintDetailsCollection
            Select Case objFinger.FingerPrintType
                Case FingerType.LEFT_HAND_FINGER_1
                    TILeftHandFinger1.Enabled = False
                Case FingerType.LEFT_HAND_FINGER_2
                    TILeftHandFinger2.Enabled = False
                Case FingerType.LEFT_HAND_FINGER_3
                    TILeftHandFinger3.Enabled = False
                Case FingerType.LEFT_HAND_FINGER_4
                    TILeftHandFinger4.Enabled = False
                Case FingerType.LEFT_HAND_FINGER_5
                    TILeftHandFinger5.Enabled = False
                Case FingerType.RIGHT_HAND_FINGER_1
                    TIRightHandFinger1.Enabled = False
                Case FingerType.RIGHT_HAND_FINGER_2
                    TIRightHandFinger2.Enabled = False
                Case FingerType.RIGHT_HAND_FINGER_3
                    TIRightHandFinger3.Enabled = False
                Case FingerType.RIGHT_HAND_FINGER_4
                    TIRightHandFinger4.Enabled = False
                Case FingerType.RIGHT_HAND_FINGER_5
                    TIRightHandFinger5.Enabled = False
            End Select
        Next
    End Sub

    Public Sub ProcessSelectedFinger(ByVal WhichFinger As FingerType)

        ' The capture handler later finds this entry by type with List.Find, which returns the
        ' first match.
        CurrentFinger = WhichFinger
        Dim objHelper As New FingerprintDetails()
        objHelper.FingerPrintType = CurrentFinger
        FingerprintDetailsCollection.Add(objHelper)

        lblFingerBeingUsed.Visible = True
        lblFingerProcessToUse.Visible = True

        lblImageQuality.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lblFingerBeingUsedLayoutItem.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        lblFingerCounterLayoutItem.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        lblFingerProcessToUseLayoutItem.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        ' Shows the enum name, e.g. "Using Finger: RIGHT_HAND_FINGER_3".
        lblFingerBeingUsed.Text = String.Format("Using Finger: {0}", WhichFinger.ToString())
        lblFingerProcessToUse.Text = "Please Press Your Finger On The Reader"
        RaiseEvent SelectedFingerChanged(WhichFinger)
    End Sub

    ''' <summary>
    ''' Matches the handler's signature so the handler can call itself again on the UI thread.
    ''' </summary>
    Delegate Sub clsFingerPrinting_FingerPrintFound_Delegate(ByVal result As DPUruNet.CaptureResult)
    Sub clsFingerPrinting_FingerPrintFound_Handled(ByVal result As DPUruNet.CaptureResult)
        ' These checks run on the calling thread and run again after the Invoke re-entry below.
        If Me.AllowFingerPrintToBeRead = False Then
            Exit Sub
        End If
        If CurrentFinger = FingerType.NOT_SPECIFIED Then
            RaiseEvent FingerprintNotSelected()
            Exit Sub
        End If
        Dim objHelper As FingerprintDetails = FingerprintDetailsCollection.Find(Function(f) f.FingerPrintType = CurrentFinger)
        If objHelper IsNot Nothing Then
            ' With 4 reads per finger, a fifth capture raises the event with (4, 4) and stores
            ' nothing.
            If objHelper.FingerPrintRegistrationList.Count >= NumberOfReadsPerFinger Then
                RaiseEvent FingerprintMaxCountReached(objHelper.FingerPrintRegistrationList.Count, NumberOfReadsPerFinger)
                Exit Sub
            End If
        End If
        Try
            'This thread was created outside the MainForm, so it doesn't have access to interact with 
            'it using Form1.MainForm.progBarDownLoad.maximum = someValue. Instead, InvokeRequired
            'sees if the calling thread was created in the main thread, and if it wasn't  
            ' (i.e., if this thread, called this procedure directly not the Invoke statement) 
            'then a delegate is called to access it.
            If Me.InvokeRequired = True Then
                ' Control.Invoke blocks until the re-entered call finishes on the UI thread.
                Dim d As New clsFingerPrinting_FingerPrintFound_Delegate(AddressOf clsFingerPrinting_FingerPrintFound_Handled)
                Me.Invoke(d, New Object() {result})
            Else
                Try
                    ' Quality is shown for every capture, but only DP_QUALITY_GOOD captures are
                    ' stored.
                    lblImageQuality.Text = String.Format("Finger Print Quality: {0}. {1}", result.Quality.ToString(), DateTime.Now.ToString())
                    'if the image is a good quality image.
                    If result.Quality = DPUruNet.Constants.CaptureQuality.DP_QUALITY_GOOD Then
                        ' Closing the gate first drops any capture that arrives while this one is
                        ' being stored and before the timer reopens it.
                        Me.AllowFingerPrintToBeRead = False
                        Dim objFinger As FingerprintDetails = FingerprintDetailsCollection.Find(Function(f) f.FingerPrintType = CurrentFinger)
                        Dim fmdResult As DPUruNet.DataResult(Of DPUruNet.Fmd) = DPUruNet.FeatureExtraction.CreateFmdFromFid(result.Data, DPUruNet.Constants.Formats.Fmd.ANSI)
                        ' On a failed extraction nothing is stored and the gate reopens, so the
                        ' user can simply press again.
                        If fmdResult.ResultCode <> DPUruNet.Constants.ResultCode.DP_SUCCESS Then
                            Me.AllowFingerPrintToBeRead = True
                            Exit Sub
                        End If
                        objFinger.FingerPrintRegistrationList.Add(New FingerprintDetails.FingerPrintRegistrationInfo() With {.DateRegistered = DateTime.Now, .FMD = fmdResult.Data})
                        ' Each view replaces the picture box image, and the old image is disposed
                        ' only after the new one is assigned.
                        For Each objFIV As DPUruNet.Fid.Fiv In result.Data.Views
                            Dim objOldImage As System.Drawing.Image = Me.PictureBox1.Image
                            Me.PictureBox1.Image = FingerPrint.CreateBitmap(objFIV.RawImage, objFIV.Width, objFIV.Height)
                            If objOldImage IsNot Nothing Then objOldImage.Dispose()
                        Next

                        lblFingerProcessToUse.Text = "Please Lift Your Finger"
                        ' E.g. with two fingers selected of 2 and 3 of 4 reads: "Finger 2 of 2
                        ' Read. 3 Of 4 Finger Prints Scanned"; the first figure counts selected
                        ' fingers.
                        lblFingerCounter.Text = String.Format("Finger {0} of {1} Read. {2} Of {3} Finger Prints Scanned", FingerprintDetailsCollection.Count, Me.NumberOfFingersToRead, objFinger.FingerPrintRegistrationList.Count, Me.NumberOfReadsPerFinger)

                        ' Undo stays off until the timer thread turns it back on.
                        cmdUndoFingerSelection.Enabled = False

                        'check to see if all fingers have been read, if they have, inform user
                        If FingerprintDetailsCollection.Count = Me.NumberOfFingersToRead AndAlso objFinger.FingerPrintRegistrationList.Count = NumberOfReadsPerFinger Then
                            Me.AllowFingerPrintToBeRead = False
                            RaiseEvent FingerPrintReadComplete()
                        Else
                            ' The timer delay gives the user time to lift the finger before the
                            ' gate reopens.
                            objTimer.Enabled = True
                            objTimer.Start()
                        End If
                    End If

                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    Private Sub clsFingerPrinting_FingerPrintFound(ByVal result As DPUruNet.CaptureResult) Handles clsFingerPrinting.FingerPrintFound

        clsFingerPrinting_FingerPrintFound_Handled(result)

    End Sub

    ''' <summary>
    ''' Each tick starts a background thread, which immediately hands the work back to the UI thread
    ''' through Invoke.
    ''' </summary>
    Private Sub objTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles objTimer.Tick

        'create the thread
        Dim objNewThread As New Threading.Thread(AddressOf objTimer_Thread)
        'change its property so that it runs in the background
        objNewThread.IsBackground = True
        'start thread
        objNewThread.Start()
    End Sub
    Delegate Sub objTimer_Thread_Delegate()
    Public Sub objTimer_Thread()


        Try
            ' Stopping the timer means there is one tick per stored capture.
            objTimer.Stop()
            objTimer.Enabled = False

            If Me.InvokeRequired = True Then
                Dim d As New objTimer_Thread_Delegate(AddressOf objTimer_Thread)
                Invoke(d)
            Else

                ' CurrentFinger still points at the finger just read, because selection happens
                ' only through the tiles.
                Dim objFinger As FingerprintDetails = FingerprintDetailsCollection.Find(Function(f) f.FingerPrintType = CurrentFinger)
                'if the finger has been read the alloted number of times, clear it form the screen so that no more readings can happen
                If objFinger.FingerPrintRegistrationList.Count = NumberOfReadsPerFinger Then
                    SelectNewImage()

                Else
                    lblFingerProcessToUse.Text = "Please Press Your Finger On The Reader"
                End If
                cmdUndoFingerSelection.Enabled = True
                ' The gate reopens in both branches, so reading continues whether or not a new
                ' finger is needed.
                Me.AllowFingerPrintToBeRead = True

            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub TILeftHandFinger1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TILeftHandFinger1.ItemClick

    End Sub
End Class
