''' <summary>
''' Lets a settings panel receive the form it works with through a single SetForm call.
''' </summary>
Public Interface IBaseSettingsPanel
    Sub SetForm(frmInUse As ICoreFormMethods)
End Interface
