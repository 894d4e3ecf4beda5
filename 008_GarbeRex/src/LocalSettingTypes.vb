''' <summary>
''' Display types that LocalSettingDisplayType names for settings whose local value is picked from
''' a list rather than typed. They are only named, never created.
''' </summary>
Public Class PupilYearGroups
End Class

Public Class PupilFormGroups
End Class

Public Class AvailableLanguages
End Class

Public Class LocalSettingTypes
    Public Class KeyboardTypes
    End Class
End Class
