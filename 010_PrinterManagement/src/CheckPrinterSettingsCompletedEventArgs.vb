' Carries a printer settings check's outcome to event handlers; the empty constructor leaves every
' property at its default, so ChangesMade is Nothing until a caller assigns a list.
Imports System.ComponentModel.Design
Imports System.Collections.Generic

Public Class CheckPrinterSettingsCompletedEventArgs
    Inherits EventArgs

    Public Sub New()
    End Sub

    Public Property Success As Boolean
    Public Property Exception As String
    Public Property SettingsChanged As Boolean
    Public Property InitialSettingsFileCreated As Boolean
    Public Property ChangesMade As List(Of PrinterRegistryKeyChangesMade)

End Class
