Imports System.IO
Imports System.Threading
Imports Xunit

Public Class StartTests

    ' With no connection file the start shows the "Unable to connect" box instead of crashing.
    <Fact>
    Public Sub WithoutAConnectionFileTheStartShowsUnableToConnect()
        Dim shown As New List(Of String)
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Try
                    Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
                    AddHandler closer.Tick,
                        Sub()
                            For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Unable to connect").ToList()
                                shown.Add(box.Text)
                                box.Close()
                            Next
                            If shown.Count > 0 Then closer.Stop() : Application.ExitThread()
                        End Sub
                    closer.Start()
                    Application.Run(New VelveVel.frmMain())
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName)

        ui.Start()
        Assert.True(ui.Join(60000), "the start did not finish")

        Assert.Null(failure)
        Assert.Single(shown)
    End Sub

End Class
