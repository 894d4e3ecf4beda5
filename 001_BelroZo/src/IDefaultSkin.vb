''' <summary>
''' Builds the default IDesignLayout through a single GetSkin call.
''' </summary>
Public Interface IDefaultSkin
    Function GetSkin() As IDesignLayout
End Interface
