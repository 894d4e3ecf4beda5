''' <summary>
''' The kiosk's pass-printing subsystem, reached through ICoreFormMethods.clsPassPrinting.
''' </summary>
Public Interface IPassPrinting
    ''' <summary>
    ''' A badge found for reprinting, looked up by the id of its visitor or prebooking.
    ''' </summary>
    Structure BadgeInfo
        Public Id As String
    End Structure
End Interface
