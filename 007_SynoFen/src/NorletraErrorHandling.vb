Namespace Global.NorletraErrorHandling

    Public Class ErrorHandler

        ''' <summary>
        ''' Adds the error to the datastore's system error log, with a picture of ErrorForm when
        ''' one is given. Logging never throws: an error that cannot be sent is dropped.
        ''' </summary>
        Public Shared Sub LogErrorMessage(ByVal NetworkDetails As GallaLia.NetworkInfo, ByVal ErrorForm As Form, ByVal ex As Exception, ByVal ErrorNumber As Integer, ByVal RecordID As String)
            Try
                Dim NewError As New SelvoNia.Structures.SystemError With {
                    .ErrorDateTime = Now,
                    .LoggedInUserName = Environment.UserName,
                    .MachineName = Environment.MachineName,
                    .ErrorMessage = ex.ToString,
                    .ErrorNumber = ErrorNumber,
                    .RecordID = RecordID
                }

                If ErrorForm IsNot Nothing Then
                    Using ScreenShot As Bitmap = SynoFen.clsImaging.getForm(ErrorForm, False, 0), ImageStream As New IO.MemoryStream
                        ScreenShot.Save(ImageStream, Imaging.ImageFormat.Png)
                        NewError.ScreenShot = Convert.ToBase64String(ImageStream.ToArray)
                    End Using
                End If

                GallaLia.ClientFunctions.AddSystemError(NetworkDetails, NewError)
            Catch
            End Try
        End Sub

    End Class

End Namespace
