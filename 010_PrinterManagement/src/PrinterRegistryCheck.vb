' Writes printer settings into an already opened registry key. Each overload records the full
' value path, tries the write and returns a SetValueResult instead of throwing, so callers check
' Success and read Exception. The overloads differ only in the .NET type passed in, and
' RegistryKey.SetValue picks the stored registry type from that runtime type.
Imports Microsoft.Win32

Public Class PrinterRegistryCheck

    ''' <summary>
    ''' A Byte array is stored as a binary value.
    ''' </summary>
    Public Shared Function SetValue(ByVal RegistryKey As RegistryKey, ByVal PrinterSettingName As String, ByVal PrinterSettingValue() As Byte) As SetValueResult
        Dim result As SetValueResult = New SetValueResult()
        ' Built before the Try, so the path is reported even when the write fails; reading Name
        ' outside the Try means a Nothing key throws to the caller.
        result.RegistryKey = $"{RegistryKey.Name}\{PrinterSettingName}"
        Try
            'Sets the printer registry value.
            RegistryKey.SetValue(PrinterSettingName, PrinterSettingValue)
            result.Success = True

        Catch exception As Exception
            result.Success = False
            ' A write to a key opened read-only or without rights throws, and the full exception
            ' text, stack trace included, is kept here.
            result.Exception = exception.ToString()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' A String array is stored as a multi-string value.
    ''' </summary>
    Public Shared Function SetValue(ByVal RegistryKey As RegistryKey, ByVal PrinterSettingName As String, ByVal PrinterSettingValue() As String) As SetValueResult
        Dim result As SetValueResult = New SetValueResult()
        result.RegistryKey = $"{RegistryKey.Name}\{PrinterSettingName}"
        Try
            'Sets the printer registry value.
            RegistryKey.SetValue(PrinterSettingName, PrinterSettingValue)
            result.Success = True

        Catch exception As Exception
            result.Success = False
            result.Exception = exception.ToString()
        End Try
        Return result
    End Function


    ''' <summary>
    ''' A single String is stored as a plain string value.
    ''' </summary>
    Public Shared Function SetValue(ByVal RegistryKey As RegistryKey, ByVal PrinterSettingName As String, ByVal PrinterSettingValue As String) As SetValueResult
        Dim result As SetValueResult = New SetValueResult()
        result.RegistryKey = $"{RegistryKey.Name}\{PrinterSettingName}"
        Try
            'Sets the printer registry value.
            RegistryKey.SetValue(PrinterSettingName, PrinterSettingValue)
            result.Success = True

        Catch exception As Exception
            result.Success = False
            result.Exception = exception.ToString()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' A Long is not an Integer, so the registry stores it as text. For example, 5 is written as
    ''' "5", not as a number, unless ValueKind (DWord or QWord) is given.
    ''' </summary>
    Public Shared Function SetValue(ByVal RegistryKey As RegistryKey, ByVal PrinterSettingName As String, ByVal PrinterSettingValue As Long, Optional ByVal ValueKind As RegistryValueKind = RegistryValueKind.Unknown) As SetValueResult
        Dim result As SetValueResult = New SetValueResult()
        result.RegistryKey = $"{RegistryKey.Name}\{PrinterSettingName}"
        Try
            'Sets the printer registry value.
            If ValueKind = RegistryValueKind.Unknown Then RegistryKey.SetValue(PrinterSettingName, PrinterSettingValue) Else RegistryKey.SetValue(PrinterSettingName, PrinterSettingValue, ValueKind)
            result.Success = True

        Catch exception As Exception
            result.Success = False
            result.Exception = exception.ToString()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Returned by every SetValue overload; Exception stays Nothing when Success is True.
    ''' </summary>
    Public Structure SetValueResult
        Public Success As Boolean
        Public Exception As String
        Public RegistryKey As String
    End Structure


End Class
