''' <summary>
''' Generic pass template: a DataSource of type T, a photo, a barcode ID and an optional template
''' number.
''' </summary>
Public Interface IPassTemplate(Of T)

    Property DataSource() As T
    Property Photo As System.Drawing.Image
    Property BarcodeID As String
    Property PassTemplate As Integer?

End Interface
