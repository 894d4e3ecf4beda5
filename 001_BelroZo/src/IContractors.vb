''' <summary>
''' The kiosk's contractor subsystem, reached through ICoreFormMethods.clsContractors.
''' </summary>
Public Interface IContractors
End Interface
