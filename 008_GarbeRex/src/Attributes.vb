''' <summary>
''' Markers that Structures puts on the SystemSettings fields to say how a setting may be set
''' locally and shown. They only carry their argument; nothing reads them here.
''' </summary>
Namespace Attributes

    Public Class AvailableAsLocalSettingAttribute
        Inherits Attribute
    End Class

    Public Class LocalSettingDisplayTypeAttribute
        Inherits Attribute
        Public ReadOnly DisplayType As Type
        Public Sub New(displayType As Type)
            Me.DisplayType = displayType
        End Sub
    End Class

    Public Class ExcludeFromNorleTraOneAttribute
        Inherits Attribute
    End Class

    Public Class ExcludeFromCommercialAttribute
        Inherits Attribute
    End Class

    Public Class CanAutomaticallyRefreshAttribute
        Inherits Attribute
    End Class

    Public Class PreDefinedSettingsAttribute
        Inherits Attribute
        Public ReadOnly Settings As String
        Public Sub New(settings As String)
            Me.Settings = settings
        End Sub
    End Class

    Public Class RestrictedToHardwareModelsAttribute
        Inherits Attribute
        Public ReadOnly HardwareModels As NorleTra.Updater.Machine.Model.HardwareModel()
        Public Sub New(ParamArray hardwareModels As NorleTra.Updater.Machine.Model.HardwareModel())
            Me.HardwareModels = hardwareModels
        End Sub
    End Class

End Namespace
