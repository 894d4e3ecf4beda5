' Declares a component that tracks RFID and barcode module licensing alongside the hardware model
' and registered cores, and that handles prefixes on scan codes. Each module kind has the same
' trio: a Lic object, a licence total and a validity flag. StartRFIDBarcodeLicenceCheck starts the
' check. CheckPrefix returns a string that can be passed straight in as the prefix argument of
' RemovePrefix.
Imports SelvoNia
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports SelvoNia.Structures
Imports NorleTra.Updater.Machine.Model

Public Interface IBarcodeRFIDClass


    Property HardwareModel() As HardwareModel
    Property RegisteredCores() As IEnumerable(Of RegisteredCore)
    Property NorleTraRFIDLicence() As Lic
    Property totalNumberOfNorleTraRFIDModuleLicences() As Integer
    ''' <summary>
    ''' A separate settable flag; nothing in this contract derives it from NorleTraRFIDLicence.
    ''' </summary>
    Property validRFIDLicence() As Boolean

    Property NorleTraBarcodeLicence() As Lic
    Property totalNumberOfNorleTraBarcodeModuleLicences() As Integer
    Property validBarcodeLicence() As Boolean

    Sub StartRFIDBarcodeLicenceCheck()

    Function GetHardwareModel() As HardwareModel
    Function GetLicenceByDescription(licenceDescription As String) As Lic
    ''' <summary>
    ''' Returns a List while the RegisteredCores property is typed as IEnumerable, so the result can
    ''' be assigned to that property without conversion.
    ''' </summary>
    Function GetRegisteredCores() As List(Of RegisteredCore)


    Function CheckPrefix(scanCode As String) As String
    Function RemovePrefix(scanCode As String, prefix As String) As String


End Interface
