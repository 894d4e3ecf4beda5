' Watches the default printer's registry values and puts them back when they drift from a saved
' baseline, on a background loop that repeats every 180000 ms (three minutes). Each pass finds the
' default printer and loads the baseline list from the settings file. It then matches the printer
' against PrinterChecks.ApprovedPrinters to learn which registry locations to read or write. With
' no baseline it captures the values under each location and writes the file. With a baseline it
' rewrites only the differing values, and only when the paper size check fails. Every pass ends by
' raising Complete with its outcome and the list of changes attempted.
Imports System.ComponentModel
Imports System.IO
Imports System.Management
Imports System.Printing
Imports System.Security
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Threading
Imports Microsoft.Win32

''' <summary>
''' Holds no fields. All per-pass state lives in locals of CheckPrinterSettingsChanges, so passes
''' share nothing except the two files on disk.
''' </summary>
Public Class PrinterSettingsProcessor
    ''' <summary>
    ''' Gets the auto exclude file path
    ''' </summary>
    ReadOnly Property PathToExcludeFile As String
        Get
            ' Only the presence of this file is checked; its contents are never read. Creating it
            ' pauses every later pass, and deleting it lets the next pass run normally.
            Return "C:\programdata\NorleTra\NorleTra Core\1.0.0.0\IgnorePrinterSettingsChanges.pbs"
        End Get
    End Property
    ''' <summary>
    ''' The serialized baseline list can hold entries for several printers. It is rewritten whole,
    ''' so entries for printers other than the current default survive each write.
    ''' </summary>
    ReadOnly Property PathToPrinterSettingsFile As String
        Get
            Return "C:\programdata\NorleTra\PrinterSettings.invSettings"
        End Get
    End Property

    ''' <summary>
    ''' Starts the first pass on a thread pool thread as soon as the object is built. From then on
    ''' each pass schedules the next, and the loop has no stop condition of its own.
    ''' </summary>
    Public Sub New()
        Task.Run(Sub() CheckPrinterSettingsChanges())
    End Sub

    ''' <summary>
    ''' Async Sub, so callers cannot await it. The outer Try covers all registry and file work, so a
    ''' failed pass still raises Complete and schedules the next pass.
    ''' </summary>
    Private Async Sub CheckPrinterSettingsChanges()
        ' ChangesMade starts as an empty list, so handlers receive an empty list rather than
        ' Nothing when nothing was rewritten.
        Dim returnValue As New CheckPrinterSettingsCompletedEventArgs
        returnValue.ChangesMade = New List(Of PrinterRegistryKeyChangesMade)
        Try
            'Do Not Continue checking this printer as it has been explicitely set by the user to remain unchanged
            If File.Exists(PathToExcludeFile) Then
                ' An excluded pass is reported as a failure carrying this message, but the loop
                ' keeps running so it can resume once the file is removed.
                returnValue.Success = False
                returnValue.Exception = "The file IgnorePrinterSettingsChanges.pbs was located. Exiting."
            Else
                Dim _DefaultPrinter As String = String.Empty

                Dim localPrinterSettings As New Drawing.Printing.PrinterSettings
                ' A newly created PrintDocument's PrinterSettings refer to the system default
                ' printer, and that printer is what the loop below tests.
                Dim localPrintDocument As New Drawing.Printing.PrintDocument

                'Use Visual Basic Printing Settings Objects to get the default printer
                If Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
                    ' Runs once per installed printer, and stops at the first iteration where the
                    ' document's printer reports itself as default and
                    ' PrinterChecks.CanPrinterSettingsBeModified accepts its name. With no
                    ' installed printers the name stays empty.
                    For IndexOf As Integer = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                        Dim currentScanString As String = Drawing.Printing.PrinterSettings.InstalledPrinters(IndexOf)

                        If localPrintDocument.PrinterSettings.IsDefaultPrinter AndAlso PrinterChecks.CanPrinterSettingsBeModified(localPrintDocument.PrinterSettings.PrinterName) Then
                            _DefaultPrinter = localPrintDocument.PrinterSettings.PrinterName
                            Exit For
                        End If
                    Next
                End If

                ' An empty name means no modifiable default printer was found, which leads to the
                ' "Unable To Locate A Default Printer" result below.
                If String.IsNullOrWhiteSpace(_DefaultPrinter) = False Then
                    ' Starts empty so that a missing settings file behaves like a file with no
                    ' entries.
                    Dim __registrySourcePrinterSettingData As New List(Of PrinterSettingsData)
                    ' A missing file marks the first run. The file is written only when a baseline is captured.
                    If File.Exists(PathToPrinterSettingsFile) Then
                        ' The whole file is read and deserialized in one step. A read or
                        ' deserialization error falls to the outer Catch and fails the pass.
                        Dim readFileText As String = File.ReadAllText(PathToPrinterSettingsFile)

                        'Deserialize the file
                        __registrySourcePrinterSettingData = PrinterObjectSerializer.Deserialize(Of List(Of PrinterSettingsData))(readFileText)
                    Else
                        returnValue.InitialSettingsFileCreated = True
                    End If

                    'Check to see if the setting exists that we are creating or updating is already available to us
                    Dim currentPrinterSettingsData = From c In __registrySourcePrinterSettingData Where c.PrinterName = _DefaultPrinter
                    ' The query above is deferred, so Count and First below each rerun it against
                    ' the list as it stands at that point.
                    Dim _currentPrinterSettingsData As New PrinterSettingsData

                    _currentPrinterSettingsData.PrinterSettings = New List(Of PrinterSettingDetailData)
                    _currentPrinterSettingsData.PrinterName = _DefaultPrinter

                    Dim preconfiguredSettingAvailable As Boolean = False
                    ' Only an exact single match counts as a stored baseline. Zero matches, or
                    ' duplicate entries for the same name, both take the Else branch.
                    If currentPrinterSettingsData.Count = 1 Then
                        preconfiguredSettingAvailable = True

                        'Store the registry settings that we know are available in the settings object
                        _currentPrinterSettingsData = currentPrinterSettingsData.First
                    Else
                        ' Adds a fresh, empty entry to the list that is serialized later. The
                        ' capture branch fills this same object by reference, so the values it
                        ' reads reach the file without a second Add.
                        __registrySourcePrinterSettingData.Add(_currentPrinterSettingsData)
                        returnValue.InitialSettingsFileCreated = True
                    End If

                    'Get the approved printer so that we can get a list of location registry keys
                    Dim approvedPrinter As ApprovedPrinterDetail = (From c In PrinterChecks.ApprovedPrinters Where c.CanModifySettings AndAlso _DefaultPrinter.Length > 0 AndAlso (c.PrinterName.ToLower.Contains(_DefaultPrinter.ToLower) Or _DefaultPrinter.ToLower.Contains(c.PrinterName.ToLower))).First
                    ' The query just above matches case-insensitively when either name contains
                    ' the other, so "Label Printer 2" matches an approved "Label Printer". First
                    ' throws when nothing matches, so an unlisted printer ends in the outer Catch
                    ' rather than being skipped here.
                    If approvedPrinter IsNot Nothing Then
                        ' Registry work happens when there is no baseline yet (capture) or when
                        ' PrinterChecks.DoesPrinterPaperSizeMatch reports a mismatch (restore). A
                        ' stored baseline with a matching paper size skips straight to a
                        ' successful pass with no changes.
                        If Not preconfiguredSettingAvailable OrElse Not PrinterChecks.DoesPrinterPaperSizeMatch(approvedPrinter) Then
                            ' Becomes False only when a location's hive cannot be resolved, and
                            ' that value becomes the pass's final Success.
                            Dim registryHiveLocated As Boolean = True
                            'Check the location keys that can be used to validate, set, get a printer
                            For Each checkLocation As ApprovedPrinterRegistryLocations In approvedPrinter.RegistryCheckLocations
                                ' Each location names its own hive and subkey, so one printer's
                                ' locations can span several hives.
                                Dim registryKeyBaseFromHive As RegistryKey = PrinterChecks.GetRegistryKeyFromHive(checkLocation.RegistryHiveToApplySettingsFrom)

                                ' Exit For skips the remaining locations; the pass then writes no
                                ' file and reports failure.
                                If registryKeyBaseFromHive Is Nothing Then
                                    returnValue.Success = False
                                    returnValue.Exception = "Unable To Locate Registry Key For Specified Printer"
                                    returnValue.InitialSettingsFileCreated = False
                                    registryHiveLocated = False
                                    Exit For
                                End If

                                'Base
                                Dim registryKeyToApplySettingsFrom As RegistryKey = registryKeyBaseFromHive.OpenSubKey(checkLocation.RegistryKeyToApplySettingsFrom)

                                ' Tries to give the current user full control of the key before
                                ' reading or writing it. Any failure here is swallowed, so the
                                ' pass goes on with whatever access the key already allows.
                                Try
                                    Dim setNewRegistryKeySecurity As New RegistrySecurity()
                                    setNewRegistryKeySecurity.AddAccessRule(New RegistryAccessRule(My.User.Name, RegistryRights.FullControl, InheritanceFlags.None, PropagationFlags.None, AccessControlType.Allow))

                                    ' The subkey may not exist, and OpenSubKey then returns
                                    ' Nothing. Every later use of the key checks for this.
                                    If registryKeyToApplySettingsFrom IsNot Nothing Then
                                        registryKeyToApplySettingsFrom.SetAccessControl(setNewRegistryKeySecurity)
                                    End If
                                Catch ex As Exception
                                    'Nothing is returned. Just continue
                                End Try

                                ' Restore path: the stored values are the reference, and the live
                                ' key is only compared with them and written back, never copied
                                ' into the baseline.
                                If preconfiguredSettingAvailable Then
                                    If registryKeyToApplySettingsFrom IsNot Nothing Then
                                        registryKeyToApplySettingsFrom.Close()
                                    End If
                                    ' The read-only handle is closed first, then the key is
                                    ' reopened writable. If that throws, the read-only handle is
                                    ' reopened, and the loop still runs and reports each write's
                                    ' outcome through SetValueResult.
                                    Try
                                        'Sequence using set methods to edit the value
                                        registryKeyToApplySettingsFrom = registryKeyBaseFromHive.OpenSubKey(checkLocation.RegistryKeyToApplySettingsFrom, True)
                                    Catch ex As Exception
                                        'Critical Failure occured

                                        'Revert the key to the previousw state
                                        registryKeyToApplySettingsFrom = registryKeyBaseFromHive.OpenSubKey(checkLocation.RegistryKeyToApplySettingsFrom)
                                    End Try

                                    ' An entry with no stored settings has nothing to compare, so
                                    ' the location is skipped but its key is still closed below.
                                    If registryKeyToApplySettingsFrom IsNot Nothing AndAlso _currentPrinterSettingsData.PrinterSettings IsNot Nothing AndAlso _currentPrinterSettingsData.PrinterSettings.Count > 0 Then
                                        'Do not check for new changes to the settings file
                                        'Simply check if the settings have been changed externally
                                        'Each printer setting that is specified in the currentSourcePrinterSettins should be applied if the current setting does not equal the stored setting
                                        For Each printersettinghere In _currentPrinterSettingsData.PrinterSettings
                                            ' Passing Nothing as the default lets a value deleted
                                            ' since capture be told apart from one that exists,
                                            ' and a deleted value is not recreated.
                                            Dim currentRegistrySetting As Object = registryKeyToApplySettingsFrom.GetValue(printersettinghere.PrinterSettingName, Nothing)

                                            ' Only values still present are compared; a stored
                                            ' value missing from the key produces no change
                                            ' record.
                                            If currentRegistrySetting Is Nothing Then Continue For
                                            ' A value of the same name captured from another location is not this key's.
                                            If printersettinghere.PrinterSettingRegistryKey IsNot Nothing AndAlso printersettinghere.PrinterSettingRegistryKey <> registryKeyToApplySettingsFrom.Name Then Continue For

                                            ' The branch is chosen by the kind of the live value,
                                            ' not the stored kind. A value whose kind has changed
                                            ' is compared through the live kind's rule.
                                            Select Case registryKeyToApplySettingsFrom.GetValueKind(printersettinghere.PrinterSettingName)
                                                Case RegistryValueKind.Binary
                                                    ' Byte arrays are compared element by element. A
                                                    ' live value that is not a byte array, or a stored
                                                    ' array of Nothing, also counts as a difference and
                                                    ' triggers a rewrite.
                                                    If Not (TypeOf currentRegistrySetting Is Byte() AndAlso printersettinghere.PrinterSettingBinaryValue IsNot Nothing AndAlso DirectCast(currentRegistrySetting, Byte()).SequenceEqual(printersettinghere.PrinterSettingBinaryValue)) Then

                                                        ' A record is added whether or not the write
                                                        ' succeeded. Success and Exception are copied from
                                                        ' SetValueResult so handlers can tell which writes
                                                        ' took effect.
                                                        Dim appliedRegistryKeySetting As PrinterRegistryCheck.SetValueResult = PrinterRegistryCheck.SetValue(registryKeyToApplySettingsFrom, printersettinghere.PrinterSettingName, printersettinghere.PrinterSettingBinaryValue)
                                                        returnValue.ChangesMade.Add(New PrinterRegistryKeyChangesMade With {
                                                                                .Printer = _DefaultPrinter,
                                                                                .DateTimeSettingValueChanged = Date.Now,
                                                                                .RegistryKey = String.Format("{0}\{1}", registryKeyToApplySettingsFrom.Name, printersettinghere.PrinterSettingName),
                                                                                .OldValue = currentRegistrySetting.ToString,
                                                                                .NewValue = printersettinghere.PrinterSettingBinaryValue.ToString,
                                                                                .Success = appliedRegistryKeySetting.Success,
                                                                                .Exception = appliedRegistryKeySetting.Exception
                                                                            })
                                                    End If
                                                Case RegistryValueKind.MultiString
                                                    ' Compared element by element, in order. The record
                                                    ' joins both arrays with ", " so they are readable
                                                    ' in the log.
                                                    If Not (TypeOf currentRegistrySetting Is String() AndAlso printersettinghere.PrinterSettingMultiStringValue IsNot Nothing AndAlso DirectCast(currentRegistrySetting, String()).SequenceEqual(printersettinghere.PrinterSettingMultiStringValue)) Then

                                                        Dim appliedRegistryKeySetting As PrinterRegistryCheck.SetValueResult = PrinterRegistryCheck.SetValue(registryKeyToApplySettingsFrom, printersettinghere.PrinterSettingName, printersettinghere.PrinterSettingMultiStringValue)
                                                        returnValue.ChangesMade.Add(New PrinterRegistryKeyChangesMade With {
                                                                                .Printer = _DefaultPrinter,
                                                                                .DateTimeSettingValueChanged = Date.Now,
                                                                                .RegistryKey = String.Format("{0}\{1}", registryKeyToApplySettingsFrom.Name, printersettinghere.PrinterSettingName),
                                                                                .OldValue = If(TypeOf currentRegistrySetting Is String(), String.Join(", ", DirectCast(currentRegistrySetting, String())), SafeFieldChecks.SafeStringValue(currentRegistrySetting)),
                                                                                .NewValue = If(printersettinghere.PrinterSettingMultiStringValue Is Nothing, String.Empty, String.Join(", ", printersettinghere.PrinterSettingMultiStringValue)),
                                                                                .Success = appliedRegistryKeySetting.Success,
                                                                                .Exception = appliedRegistryKeySetting.Exception
                                                                            })
                                                    End If
                                                Case RegistryValueKind.String
                                                    ' Object.Equals on the live string compares by
                                                    ' value. A stored value of Nothing is never equal,
                                                    ' so it leads to a SetValue call with Nothing.
                                                    If currentRegistrySetting.Equals(printersettinghere.PrinterSettingStringValue) = False Then
                                                        Dim appliedRegistryKeySetting As PrinterRegistryCheck.SetValueResult = PrinterRegistryCheck.SetValue(registryKeyToApplySettingsFrom, printersettinghere.PrinterSettingName, printersettinghere.PrinterSettingStringValue)
                                                        returnValue.ChangesMade.Add(New PrinterRegistryKeyChangesMade With {
                                                                                .Printer = _DefaultPrinter,
                                                                                .DateTimeSettingValueChanged = Date.Now,
                                                                                .RegistryKey = String.Format("{0}\{1}", registryKeyToApplySettingsFrom.Name, printersettinghere.PrinterSettingName),
                                                                                .OldValue = SafeFieldChecks.SafeStringValue(currentRegistrySetting),
                                                                                .NewValue = SafeFieldChecks.SafeStringValue(printersettinghere.PrinterSettingStringValue),
                                                                                .Success = appliedRegistryKeySetting.Success,
                                                                                .Exception = appliedRegistryKeySetting.Exception
                                                                            })
                                                    End If
                                                ' Expandable strings are neither compared nor
                                                ' written, matching the capture branch, which never
                                                ' records them.
                                                Case RegistryValueKind.ExpandString
                                                Case RegistryValueKind.DWord, RegistryValueKind.QWord
                                                    ' Both sides are widened to Int64 before comparing.
                                                    ' For example, a live DWord of 2 and a stored 1
                                                    ' differ, so 1 is written back using the stored
                                                    ' kind, and the record shows Old "2" and New "1".
                                                    If Convert.ToInt64(currentRegistrySetting) <> printersettinghere.PrinterSettingInt64Value Then
                                                        Dim appliedRegistryKeySetting As PrinterRegistryCheck.SetValueResult = PrinterRegistryCheck.SetValue(registryKeyToApplySettingsFrom, printersettinghere.PrinterSettingName, printersettinghere.PrinterSettingInt64Value, printersettinghere.PrinterSettingValueKind)

                                                        returnValue.ChangesMade.Add(New PrinterRegistryKeyChangesMade With {
                                                                                .Printer = _DefaultPrinter,
                                                                                .DateTimeSettingValueChanged = Date.Now,
                                                                                .RegistryKey = String.Format("{0}\{1}", registryKeyToApplySettingsFrom.Name, printersettinghere.PrinterSettingName),
                                                                                .OldValue = SafeFieldChecks.SafeStringValue(currentRegistrySetting),
                                                                                .NewValue = SafeFieldChecks.SafeStringValue(printersettinghere.PrinterSettingInt64Value),
                                                                                .Success = appliedRegistryKeySetting.Success,
                                                                                .Exception = appliedRegistryKeySetting.Exception
                                                                            })
                                                    End If
                                                ' The two numeric kinds cast here are left
                                                ' untouched, as they are in the capture branch.
                                                Case CType(5, RegistryValueKind)
                                                Case CType(6, RegistryValueKind)
                                            End Select
                                        Next
                                    End If
                                Else
                                    'Sequence using get methods to create the value and then save

                                    Try
                                        ' Capture path: every value under the key is copied into
                                        ' the new baseline entry, and the key is never written.
                                        If registryKeyToApplySettingsFrom IsNot Nothing Then
                                            ' Names come from the live key, so the baseline holds
                                            ' exactly what existed at capture time, with no
                                            ' filtering by setting.
                                            Dim registrySettingValueNames As String() = registryKeyToApplySettingsFrom.GetValueNames

                                            For Each registryValue As String In registrySettingValueNames
                                                Select Case registryKeyToApplySettingsFrom.GetValueKind(registryValue)
                                                    Case RegistryValueKind.Binary
                                                        ' Each captured value keeps the full key name. The
                                                        ' restore loop uses it to avoid applying this value
                                                        ' to a different location that has a value of the
                                                        ' same name.
                                                        _currentPrinterSettingsData.PrinterSettings.Add(New PrinterSettingDetailData With {.PrinterSettingName = registryValue, .PrinterSettingRegistryKey = registryKeyToApplySettingsFrom.Name, .PrinterSettingBinaryValue = CType(registryKeyToApplySettingsFrom.GetValue(registryValue), Byte()), .PrinterSettingValueKind = registryKeyToApplySettingsFrom.GetValueKind(registryValue)})
                                                    Case RegistryValueKind.MultiString
                                                        _currentPrinterSettingsData.PrinterSettings.Add(New PrinterSettingDetailData With {.PrinterSettingName = registryValue, .PrinterSettingRegistryKey = registryKeyToApplySettingsFrom.Name, .PrinterSettingMultiStringValue = CType(registryKeyToApplySettingsFrom.GetValue(registryValue), String()), .PrinterSettingValueKind = registryKeyToApplySettingsFrom.GetValueKind(registryValue)})
                                                    Case RegistryValueKind.String
                                                        _currentPrinterSettingsData.PrinterSettings.Add(New PrinterSettingDetailData With {.PrinterSettingName = registryValue, .PrinterSettingRegistryKey = registryKeyToApplySettingsFrom.Name, .PrinterSettingStringValue = DirectCast(registryKeyToApplySettingsFrom.GetValue(registryValue), String), .PrinterSettingValueKind = registryKeyToApplySettingsFrom.GetValueKind(registryValue)})
                                                    Case RegistryValueKind.DWord, RegistryValueKind.QWord
                                                        ' DWord and QWord are both stored as Int64. The
                                                        ' original kind is kept so that the restore pass
                                                        ' writes the value back with its original kind.
                                                        _currentPrinterSettingsData.PrinterSettings.Add(New PrinterSettingDetailData With {.PrinterSettingName = registryValue, .PrinterSettingRegistryKey = registryKeyToApplySettingsFrom.Name, .PrinterSettingInt64Value = Convert.ToInt64(registryKeyToApplySettingsFrom.GetValue(registryValue)), .PrinterSettingValueKind = registryKeyToApplySettingsFrom.GetValueKind(registryValue)})
                                                    Case RegistryValueKind.ExpandString
                                                    Case CType(5, RegistryValueKind)
                                                    Case CType(6, RegistryValueKind)
                                                End Select
                                            Next
                                        Else
                                            'Could not find the any keys
                                            returnValue.InitialSettingsFileCreated = False
                                            ' Clearing the flag blocks the file write for the
                                            ' whole pass, even if earlier locations were captured.
                                            ' A later location that succeeds does not set it back.
                                            returnValue.Exception = "Unable to locate keys from registry. Ensure that the printer has been configured."
                                        End If
                                    Catch ex As SecurityException

                                        ' A denied read has the same effect as a missing key: no
                                        ' file is written this pass, and the next pass tries the
                                        ' capture again. Success still follows
                                        ' registryHiveLocated, so the message can sit next to
                                        ' Success True.
                                        returnValue.InitialSettingsFileCreated = False
                                        returnValue.Exception = String.Format("Security Exception When Accessing Registry: Exception Thrown: {0}", ex.ToString)
                                    End Try
                                End If

                                ' Closed on both paths and on every location, so each pass
                                ' releases its handles before moving on. After an Exit For above,
                                ' the earlier locations are already closed.
                                If registryKeyToApplySettingsFrom IsNot Nothing Then
                                    registryKeyToApplySettingsFrom.Close()
                                End If
                            Next

                            'Create the settings file if it has been created
                            Dim serializeSourceDataValue As String = PrinterObjectSerializer.Serialize(Of List(Of PrinterSettingsData))(__registrySourcePrinterSettingData)

                            ' The file is written only on a pass that captured a new baseline.
                            If returnValue.InitialSettingsFileCreated Then
                                ' Capture passes write the whole list, including other printers'
                                ' entries. Restore passes never rewrite the file, so the baseline
                                ' changes only when a new baseline is captured.
                                File.WriteAllText(PathToPrinterSettingsFile, serializeSourceDataValue)
                            End If

                            ' Success means every location's hive was found, even if nothing was
                            ' changed; ChangesMade lists what was put back.
                            returnValue.Success = registryHiveLocated
                        Else
                            ' Baseline present and paper size matching: nothing to check, and this
                            ' counts as a success with no changes.
                            returnValue.Success = True
                        End If
                    End If
                Else
                    ' Reached only when no default printer passed the checks. No registry or file
                    ' work happens.
                    returnValue.Success = False
                    returnValue.Exception = "Unable To Locate A Default Printer"
                End If
            End If
        Catch ex As Exception
            ' Catches everything thrown during the pass, including an unmatched approved-printer
            ' lookup, file errors and deserialization errors. The event is still raised below.
            returnValue.Success = False
            returnValue.Exception = String.Format("Unhandled Exception Thrown. Exception: {0}", ex.ToString)
        End Try

        ' Raised on every pass, including excluded and failed ones. It runs on a thread pool
        ' thread, so handlers that touch UI must marshal to the UI thread themselves.
        RaiseEvent Complete(Me, returnValue)

        'Wait before checking again so that this runs in an infinite loop.
        Await Task.Delay(180000)

        ' Not awaited. This call runs the next pass up to its own Await and then returns, so the
        ' call stack does not grow from one pass to the next.
        CheckPrinterSettingsChanges()
    End Sub

    ''' <summary>
    ''' Fire this off whenever complete
    ''' </summary>
    ''' <param name="sender">the printer management settings processor object from which the event originates from</param>
    ''' <param name="e">The checkprinter setting complete event arguments</param>
    Public Event Complete(sender As Object, e As CheckPrinterSettingsCompletedEventArgs)


End Class
