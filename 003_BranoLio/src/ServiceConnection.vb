Imports System.IO
Imports System.Xml.Serialization
Imports SynoFen
Imports GallaLia
Imports System.Net
Imports System.Threading
Imports EncDecLib

Public Class ServiceConnection
    ' Could do with some reworking so that non-test code isn't provided in the shared library,
    ' but this gives a quick and easy method for now to test that the shared library works as expected.
    Public Function GetConnectionToService() As GetConnectionToServiceResult
        Dim result As New GetConnectionToServiceResult
        Dim upSuccessfully As Boolean

        Dim x1 As Boolean = File.Exists("C:\ProgramData\NorleTra\NorleTra Core\1.0.0.0\ConnectionSettings.norleTra")
        Dim x2 As Boolean = File.Exists("C:\ProgramData\NorleTra Ltd\NorleTra Core\1.0.0.0\ConnectionSettings.norleTra")

        ' When neither file exists, no connection attempt is made, so NumberOfConnectionAttempts
        ' stays 0.
        If x1 = False And x2 = False Then
            result.Success = False
            result.Exception = "Unable To Locate Connection File"
            result.ConnectionFileFound = False
            ' unable to find connection file
            EventLog.WriteEntry("NorleTraCentralClientService", $"Unable to locate a connection file in C:\ProgramData\NorleTra\NorleTra Core\1.0.0.0\ConnectionSettings.norleTra or C:\ProgramData\NorleTra Ltd\NorleTra Core\1.0.0.0\ConnectionSettings.norleTra. Service stopped.", EventLogEntryType.FailureAudit) ' no point running without a connection file
            Return result
        End If

        Dim serialPath As String = String.Empty

        If x1 = True Then
            serialPath = "C:\ProgramData\NorleTra\NorleTra Core\1.0.0.0\ConnectionSettings.norleTra"
        End If

        ' If both files exist, this later assignment wins, so the "NorleTra Ltd" path takes
        ' precedence.
        If x2 = True Then
            serialPath = "C:\ProgramData\NorleTra Ltd\NorleTra Core\1.0.0.0\ConnectionSettings.norleTra"
        End If


        Dim EncryptionT As New Encryption
        'the file exists, so read it
        Dim reader As New StreamReader(serialPath)
        Dim encryptedConnSettings As New EncryptedConnectionSettings
        Dim serializer As New XmlSerializer(encryptedConnSettings.GetType)

        Try
            encryptedConnSettings = serializer.Deserialize(reader)
        Finally
            reader.Close()
        End Try


        result.NetworkDetails = New NetworkInfo
        Dim Location As String = Encryption.DecryptString(encryptedConnSettings.Location, EncryptionT.EncryptionKey)
        result.NetworkDetails.baseUrl = Encryption.DecryptString(encryptedConnSettings.BaseURL, EncryptionT.EncryptionKey)
        result.NetworkDetails.securityToken = ""
        result.NetworkDetails.userName = Encryption.DecryptString(encryptedConnSettings.Username, EncryptionT.EncryptionKey)
        result.NetworkDetails.userPassword = Encryption.DecryptString(encryptedConnSettings.Password, EncryptionT.EncryptionKey)
        result.NetworkDetails.partnerId = "YOUR_PARTNER_ID"


        ' This must follow the NetworkDetails setup, because each proxy setting is read through
        ' the API using those details.
        result.Proxy = GetProxyInfo(result.NetworkDetails)
        result.ConnectionFileFound = True
        For i As Integer = 1 To 3
            ' When every attempt fails, this leaves the count at 3 and Exception holds the last
            ' failure seen.
            result.NumberOfConnectionAttempts = i
            Try
                Dim t As Task(Of Boolean) = Task.Run(Function() ClientFunctions.isUp(result.NetworkDetails))
                ' Each attempt waits at most 2.5 seconds. With the 500 ms pause after every failed
                ' attempt, three failures take roughly 9 seconds.
                If t.Wait(2500) Then
                    ' At  this point the connection task completed before the timeout.
                    upSuccessfully = t.Result
                Else
                    ' At this point the connection task did not complete before the timeout.
                    result.Exception = "Timed out"
                End If

                If upSuccessfully Then
                    result.Success = True
                    result.NumberOfConnectionAttempts = i
                    Return result
                End If

            Catch aggE As AggregateException
                ' A fault thrown inside isUp comes out of Wait as an AggregateException, so the
                ' messages of its inner exceptions are joined here.
                result.Exception = "Aggregate Exception (" & String.Join(", ", aggE.InnerExceptions.Select(Function(x) x.Message)) & ")"
            Catch ex As Exception
                result.Exception = ex.Message
            End Try

            Thread.Sleep(500)
        Next

        Return result
    End Function

    Public Shared Function GetProxyInfo(networkInfo As NetworkInfo) As Proxy


        Dim proxy As New Proxy
        Dim isCustomProxySet As String = GetSetting(networkInfo, "<NorletraAnywhereUseProxy>")
        Dim isIECachedCredsSet As String = GetSetting(networkInfo, "<UseIECachedCreds>")

        ' The null-conditional Equals makes a Nothing from a failed lookup count as false rather
        ' than throwing.
        If isCustomProxySet?.Equals("1") Then
            proxy.address = GetSetting(networkInfo, "<NorletraAnywhereProxyIP>")
            ' A missing or non-numeric port leaves portNumber at 0.
            Integer.TryParse(GetSetting(networkInfo, "<NorletraAnywhereProxyPort>"), proxy.portNumber)
            proxy.userName = GetSetting(networkInfo, "<NorletraAnywhereUsername>")
            proxy.userPassword = GetSetting(networkInfo, "<NorletraAnywhereApiPassword>")

        ElseIf isIECachedCredsSet?.Equals("1") Then
            Dim proxyInfo As IWebProxy = WebRequest.DefaultWebProxy
            proxyInfo.Credentials = CredentialCache.DefaultNetworkCredentials
            Return proxy
        End If

        Return proxy
    End Function

    Public Shared Function GetWebProxy(networkInfo As NetworkInfo) As IWebProxy

        Dim isCustomProxySet As String = GetSetting(networkInfo, "<NorletraAnywhereUseProxy>")
        Dim isIECachedCredsSet As String = GetSetting(networkInfo, "<UseIECachedCreds>")

        ' A custom proxy takes precedence over the IE cached-credentials setting when both are
        ' "1".
        If isCustomProxySet?.Equals("1") Then
            Dim address As String
            Dim port As Integer


            address = GetSetting(networkInfo, "<NorletraAnywhereProxyIP>")
            ' A missing or non-numeric port leaves port at 0.
            Integer.TryParse((GetSetting(networkInfo, "<NorletraAnywhereProxyPort>")), port)
            Dim proxyUser As String = GetSetting(networkInfo, "<NorletraAnywhereUsername>")
            Dim proxyPwd As String = GetSetting(networkInfo, "<NorletraAnywhereApiPassword>")

            Dim proxy As New WebProxy(address, port)
            proxy.Credentials = New NetworkCredential(proxyUser, proxyPwd)
            Return proxy

        ElseIf isIECachedCredsSet?.Equals("1") Then
            Return WebRequest.GetSystemWebProxy
        Else

            ' Nothing here means neither proxy setting read back as "1", including when the
            ' lookups failed.
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns "" when the API answers with anything other than "OK", and Nothing when the call
    ''' throws. Callers treat both as "not set".
    ''' </summary>
    Private Shared Function GetSetting(networkInfo As NetworkInfo, settingName As String) As String
        ' This is a hack, that should probably be fixed soon.
        ' NetworkInfo doesn't actually contain all of the proxy settings, so we need to call the API.
        ' However, this shared library is being written because of a failure to get information from the API...
        Try
            Dim settingResult As Dictionary(Of String, String) = ClientFunctions.GetSetting(networkInfo, settingName) ' OK, need default network info for this to work
            If settingResult?("response") = "OK" Then Return settingResult("SettingValue") Else Return ""
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' This is a value type, so copies of a result do not share updates to its fields.
    ''' </summary>
    Public Structure GetConnectionToServiceResult
        Public Success As Boolean
        Public ConnectionFileFound As Boolean
        Public Exception As String
        Public NumberOfConnectionAttempts As Integer
        Public NetworkDetails As NetworkInfo
        Public Proxy As Proxy
    End Structure

End Class
