' Runs fingerprint enrollment for one finger at a time on a reader driven through the DPUruNet
' library and the FingerPrint wrapper class. On load it opens the first reader and starts capture,
' and DeviceLocated sets deviceOK, which decides whether TIBegin may move on to finger selection.
' Clicking a finger label calls GetPrint, which empties Results and switches Collecting on. Each
' FingerPrintFound event is moved onto the UI thread, stored and drawn until four captures are
' held. Saving turns those captures into one ISO enrollment template serialized as XML and raises
' NewPrintsCollected, while the host form feeds stored prints in through UpdatePrintList and hears
' about removals through DeletePrint.
Imports DPUruNet
Public Class ctrConsoleFingerPrintEnrollment
    '
    'Controls/Classes for the scanning process.
    '
    Public WithEvents FingerPrintClass As FingerPrint
    ''' <summary>
    ''' Only the DeviceLocated handler sets this to True; while it stays False, TIBegin shows an
    ''' error and stays on the start tab.
    ''' </summary>
    Private deviceOK As Boolean = False
    ''' <summary>
    ''' Captures for the finger being enrolled: GetPrint empties it, FingerPrintFound appends to it
    ''' while Collecting is True, and btnsave turns its contents into one template.
    ''' </summary>
    Private Results As New List(Of DPUruNet.CaptureResult) 'Holds our prints!
    ''' <summary>
    ''' Captures that arrive while this is False are dropped, so a finger touching the reader
    ''' outside a session is never stored.
    ''' </summary>
    Private Collecting As Boolean = False
    ''' <summary>
    ''' Title-cased name of the chosen finger, e.g. "left ring finger" becomes "Left Ring Finger";
    ''' btnsave copies it into PrintReturn.finger.
    ''' </summary>
    Private FingerInUse As String
    '
    'Events to be raised to the main form.
    '
    Public Event NewPrintsCollected(ByVal print As PrintReturn)
    Public Event DeletePrint(ByVal PrintID As String)

    ''' <summary>
    ''' Payload of NewPrintsCollected; print holds the XML form of the ISO enrollment template built
    ''' in btnsave.
    ''' </summary>
    Public Structure PrintReturn
        Public description As String
        Public finger As String
        Public print As String
    End Structure

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        XTCRegister.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        'Align the label text with the buttons.
        lbllindex.Parent = pichands
        lblllittle.Parent = pichands
        lbllmiddle.Parent = pichands
        lbllring.Parent = pichands
        lbllthumb.Parent = pichands
        lblrindex.Parent = pichands
        lblrlittle.Parent = pichands
        lblrmiddle.Parent = pichands
        lblrring.Parent = pichands
        lblrthumb.Parent = pichands
    End Sub

    Private Sub lblllittle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblllittle.Click
        GetPrint("left little finger")
    End Sub
    ''' <summary>
    ''' Shared by every finger label's Click handler; it starts a new session by emptying earlier
    ''' captures before Collecting is switched on.
    ''' </summary>
    Private Sub GetPrint(ByVal FingerName As String)
        XTCRegister.SelectedTabPage = XTPRegisterFinger
        lblregisterfinger.Text = String.Format("Place your {0} on and off the reader 4 times", FingerName)
        FingerInUse = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(FingerName)
        Results.Clear()
        Collecting = True
    End Sub

    Private Sub lbllring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbllring.Click
        GetPrint("left ring finger")
    End Sub

    Private Sub lbllmiddle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbllmiddle.Click
        GetPrint("left middle finger")

    End Sub

    Private Sub lbllindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbllindex.Click
        GetPrint("left index finger")

    End Sub

    Private Sub lbllthumb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbllthumb.Click
        GetPrint("left thumb")
    End Sub

    Private Sub lblrthumb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblrthumb.Click
        GetPrint("right thumb")

    End Sub

    Private Sub lblrindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblrindex.Click
        GetPrint("right index finger")

    End Sub

    Private Sub lblrmiddle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblrmiddle.Click
        GetPrint("right middle finger")

    End Sub

    Private Sub lblrring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblrring.Click
        GetPrint("right ring finger")

    End Sub

    Private Sub lblrlittle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblrlittle.Click
        GetPrint("right little finger")

    End Sub

    ''' <summary>
    ''' Clears the fields from any earlier enrollment before checking the reader, so they are reset
    ''' even when the reader is missing.
    ''' </summary>
    Private Sub TIBegin_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TIBegin.ItemClick
        'Clean defaults.
        txtdescription.Text = ""
        picprint.BackgroundImage = Nothing
        lblcount.Text = "0"
        'Begin.
        If deviceOK = False Then
            MsgBox("Could not detect reader!")
            Exit Sub
        End If
        XTCRegister.SelectedTabPage = XTPSelectFinger

    End Sub

    ''' <summary>
    ''' Uses only the first reader in the list; with no reader, or a Nothing list, no capture starts
    ''' and deviceOK stays False.
    ''' </summary>
    Private Sub ctrConsoleFingerPrintEnrollment_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try


        Catch ex As Exception
        End Try

        '
        'Enrollment control settings.
        '
        FingerPrintClass = New FingerPrint
        'Open the reader
        If FingerPrintClass.FingerPrintReaders IsNot Nothing Then
            If FingerPrintClass.FingerPrintReaders.Count > 0 Then
                FingerPrintClass.CurrentFingerPrintReader = FingerPrintClass.FingerPrintReaders(0)
                Dim ReaderStatus = FingerPrintClass.OpenFingerPrintReader
                'Get device status 
                FingerPrintClass.GetDeviceStatus()
                'Reader capture 
                AddHandler FingerPrintClass.CurrentFingerPrintReader.On_Captured, AddressOf FingerPrintClass.CurrentFingerPrintReader_OnCaptured
                'Capture FP 
                FingerPrintClass.CaptureFingerPrint()
            End If
        End If
    End Sub

    '
    'Events from the FingerPrint Class.
    '
    Private Sub FingerPrintClass_DeviceLocated() Handles FingerPrintClass.DeviceLocated
        deviceOK = True
    End Sub

    Private Sub FingerPrintClass_FingerPrintCollectionExtractionError(ByVal ex As System.Exception) Handles FingerPrintClass.FingerPrintCollectionExtractionError
        MsgBox(ex.Message)
    End Sub

    Public Delegate Sub FingerPrintClass_FingerPrintFoundDelegate(ByVal result As DPUruNet.CaptureResult)
    ''' <summary>
    ''' When the event is raised on a thread other than the UI thread, Invoke runs this same method
    ''' again on the UI thread, where InvokeRequired is False and the controls may be touched.
    ''' </summary>
    Private Sub FingerPrintClass_FingerPrintFound(ByVal result As DPUruNet.CaptureResult) Handles FingerPrintClass.FingerPrintFound
        If Me.InvokeRequired Then
            Dim d As New FingerPrintClass_FingerPrintFoundDelegate(AddressOf FingerPrintClass_FingerPrintFound)
            Me.Invoke(d, New Object() {result})
        Else
            If Collecting Then
                Results.Add(result)
                'Draw print on screen.
                For Each view As Fid.Fiv In result.Data.Views
                    ' The old bitmap is disposed only after the new one is assigned, so the
                    ' picture box never holds a disposed image; with several views, the last one
                    ' stays on screen.
                    Dim objOldImage As System.Drawing.Image = picprint.BackgroundImage
                    picprint.BackgroundImage = FingerPrint.CreateBitmap(view.RawImage, view.Width, view.Height)
                    If objOldImage IsNot Nothing Then objOldImage.Dispose()
                Next

                ' The fourth capture is stored, drawn and counted, then Collecting goes False, so
                ' a fifth scan is ignored and the count stays at 4.
                If Results.Count = 4 Then
                    XTCRegister.SelectedTabPage = XTPComplete
                    Collecting = False
                End If
                lblcount.Text = Results.Count.ToString
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each stored capture is turned into an ANSI feature set, and all of them are merged into one
    ''' ISO enrollment template.
    ''' </summary>
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        '
        'Process our list of fingerprints we have now to one template.
        '
        Dim EnrollTemplates As New List(Of Fmd)
        For Each i As CaptureResult In Results
            'Create a fmd from the fid data by specifying the image and pass it into our tempates. 
            Dim ExtractedFmd As DataResult(Of Fmd) = DPUruNet.FeatureExtraction.CreateFmdFromFid(i.Data, DPUruNet.Constants.Formats.Fmd.ANSI)
            EnrollTemplates.Add(ExtractedFmd.Data)
        Next
        'Create an enrolment finger print image.
        Dim EnrolmentFinger = Enrollment.CreateEnrollmentFmd(DPUruNet.Constants.Formats.Fmd.ISO, EnrollTemplates)
        'Fill the object to be returned.
        Dim retObj As New PrintReturn
        retObj.description = txtdescription.Text
        retObj.finger = FingerInUse
        ' If serialization throws, the user stays on the completion tab with Results unchanged, so
        ' Save can be pressed again.
        Try
            retObj.print = DPUruNet.Fmd.SerializeXml(EnrolmentFinger.Data)
        Catch ex As Exception
            MessageBox.Show(String.Format("An error occurred whilst saving. Please try again.{0}If this error persists, please try re-registering the finger print.", Environment.NewLine))
            Exit Sub
        End Try

        'Raise event.
        RaiseEvent NewPrintsCollected(retObj)
        'Start again.
        XTCRegister.SelectedTabPage = XTPStart
    End Sub

    Private Structure PrintDisplay
        Dim Finger As String
        Dim Description As String
        Dim ID As String
        Dim img As Image
    End Structure


    ''' <summary>
    ''' A Nothing list gives an empty grid; every row shows the same fingerprint resource image.
    ''' </summary>
    Public Sub UpdatePrintList(ByVal Prints As List(Of SelvoNia.Structures.FingerPrintInfo))
        Dim FingerPrints As New List(Of PrintDisplay)
        If Prints IsNot Nothing Then
            For Each print As SelvoNia.Structures.FingerPrintInfo In Prints
                Dim dis As New PrintDisplay
                dis.Description = print.Description
                dis.Finger = print.FingerType
                dis.ID = print.FingerprintID
                dis.img = My.Resources.fingerprint
                FingerPrints.Add(dis)
            Next
        End If

        'Update existing controls.
        GCPrints.BeginUpdate()
        ' The grid is unbound first, so the new table replaces the old binding instead of being
        ' merged into it.
        GCPrints.DataSource = Nothing
        GCPrints.DataSource = ConvertToDataTable(FingerPrints)
        GCPrints.EndUpdate()
    End Sub

    ''' <summary>
    ''' Builds one column per public field of T and one row per item, turning Nothing values into
    ''' DBNull. A Nothing list returns Nothing, and any exception is swallowed, returning whatever
    ''' has been built so far.
    ''' </summary>
    Public Function ConvertToDataTable(Of T)(list As IList(Of T)) As DataTable
        Dim table As New DataTable()
        Try

            Dim fields = GetType(T).GetFields()
            For Each field In fields
                Dim ft = field.FieldType
                ' DataTable columns cannot be Nullable types, so e.g. a Nullable(Of Integer) field
                ' becomes an Integer column that still accepts DBNull.
                If ft.IsGenericType AndAlso ft.GetGenericTypeDefinition() Is GetType(Nullable(Of )) Then
                    ft = Nullable.GetUnderlyingType(ft)
                End If
                table.Columns.Add(field.Name, ft)
                table.Columns(field.Name).AllowDBNull = True
            Next
            If list Is Nothing Then
                Return Nothing
            Else
                For Each item As T In list
                    Dim row = table.NewRow()
                    For Each field In fields
                        If field.GetValue(item) Is Nothing Then
                            row(field.Name) = DBNull.Value
                        Else
                            row(field.Name) = field.GetValue(item)
                        End If
                    Next
                    table.Rows.Add(row)
                Next
            End If
        Catch ex As Exception
        End Try
        Return table
    End Function

    Private Sub navstartagain_ElementClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavElementEventArgs) Handles navstartagain.ElementClick
        XTCRegister.SelectedTabPage = XTPStart
    End Sub

    Private Sub navDelete_ElementClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavElementEventArgs) Handles navDelete.ElementClick
        'Check they have selected a row.
        If WinExplorerView5.SelectedRowsCount = 0 Then
            MsgBox("You have not selected a print to remove!")
            Exit Sub
        End If
        ' Only the first selected row is used; the value in the GCID column is passed to the host
        ' form, which performs the removal.
        Dim PrintID As String = DirectCast(WinExplorerView5.GetRowCellValue(WinExplorerView5.GetSelectedRows()(0), GCID), String)
        RaiseEvent DeletePrint(PrintID)
    End Sub
End Class
