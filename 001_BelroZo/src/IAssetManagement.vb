''' <summary>
''' The kiosk's asset-management subsystem, reached through ICoreFormMethods.clsAssetManagement.
''' </summary>
Public Interface IAssetManagement
End Interface
