' Reads two licence expiry dates: one from a locally stored settings XML document, and one from
' the server with a five-second limit. Both return a DateTime or throw, never a default date.
Imports System.Threading
Imports GallaLia
Imports GallaLia.Central

Module LicenceInfo
    ''' <summary>
    ''' Get the NorleTra licence expiration date
    ''' </summary>
    ''' <returns></returns>
    Public Function ClientLicenceExpiration(networkInfo As NetworkInfo) As DateTime
        Dim outputVal As DateTime = Nothing
        Try
            ' The settings lookup must report "OK" in its "response" entry; its "SettingValue"
            ' entry holds XML with CurrentLics/Lic elements.
            Dim currentSettings As Dictionary(Of String, String) = GallaLia.ClientFunctions.GetSetting(networkInfo, "<LICS>")
            If Not currentSettings("response").Equals("OK") Then
                Throw New Exception($"Failed to get settings from local datastore")
            End If
            Dim settingVal As String = currentSettings("SettingValue")
            Dim licenceStates As New Xml.XmlDocument
            licenceStates.LoadXml(settingVal)
            'Does the licence exist
            Dim queryStr As String = "CurrentLics/Lic[LicenceDescription='NorleTra Central Client']"
            Dim license As Xml.XmlNode = licenceStates.DocumentElement.SelectSingleNode(queryStr)
            If license Is Nothing Then
                Throw New Exception($"NorleTra Central Client Licence doesn't exist")
            End If
            ' An ExpiryDate text that won't parse as a date throws instead of returning the
            ' default date.
            Dim retVal As Boolean = DateTime.TryParse(license.SelectSingleNode("ExpiryDate").InnerText, outputVal)
            If Not retVal Then
                Throw New Exception($"Failed to parse NorleTra Central Client Licence expiration date")
            End If
            Return outputVal
        Catch ex As Exception
            ' Rethrows unchanged, so callers see the original exception and stack.
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Get the central licence expiration date
    ''' </summary>
    ''' <returns></returns>
    Public Async Function CentralLicenceExpiration(networkInfo As NetworkInfo) As Task(Of DateTime)
        Dim licTask As Task(Of DateTime) = ServerFunctions.LicenceExpirationAsync(networkInfo)
        Dim cts As New CancellationTokenSource
        ' WhenAny completes with whichever task finishes first. If the delay wins, a
        ' TimeoutException is thrown.
        If licTask.Equals(Await Task.WhenAny(New Task() {licTask, Task.Delay(5000, cts.Token)})) Then
            ' Cancelling the token stops the pending five-second delay once the licence task has
            ' won.
            cts.Cancel()
            Return Await licTask
        Else
            Throw New TimeoutException()
        End If
    End Function
End Module
