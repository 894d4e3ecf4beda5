''' <summary>
''' The kiosk's spoken-help subsystem, reached through ICoreFormMethods.clsAudioHelper.
''' </summary>
Public Interface IAudioHelperClass
End Interface
