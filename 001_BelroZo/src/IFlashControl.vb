''' <summary>
''' Flash control that IMotionCaptureClass exposes through FlashControlInUse: toggle top, bottom or
''' both flashes, or disable them.
''' </summary>
Public Interface IFlashControl

    Sub ToggleBottomFlash()
    Sub ToggleTopFlash()
    Sub ToggleFlashes()
    Sub DisableFlash()

End Interface
