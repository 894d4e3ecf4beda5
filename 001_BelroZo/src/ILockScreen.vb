' Declares locking and unlocking of the NorleTra system, including a variant for a declined health
' check, plus separate lock switches for pupils and personnel and single-use switches for pupils.
' The lock, force-lock, unlock and force-unlock methods each take an optional all flag that
' defaults to False, and IsPreviouslyLocked is held alongside the current lock state.
Imports System.ComponentModel

Public Interface ILockScreen

#Region "/// Class Member Properties ///"

    <Description("Specifies The Main Form Instance")>
    Property ParentForm() As ICoreFormMethods

#End Region

    <Description("Specifies Whether The System Has Been Locked")>
    Property IsNorleTraLocked() As Boolean

    <Description("Specifies Whether The System Has Been Previously Locked")>
    Property IsPreviouslyLocked As Boolean

    Property CanClearFilters As Boolean

    ''' <summary>
    ''' IsNorleTraLocked is also settable, so the lock state can change without going through these
    ''' methods.
    ''' </summary>
    <Description("If NorleTra Is Locked, It Will Become Unlocked, If Unlocked It Will Become Locked")>
    Sub ToggleLockState()

    <Description("This will lock the NorleTra system, showing a message specific to the health check being declined")>
    Sub LockForFailedHealthCheck()

    <Description("This Will Lock The NorleTra System")>
    Sub LockNorletra(Optional all As Boolean = False)

    <Description("This Will Lock The NorleTra System")>
    Sub ForceLockNorletra(Optional all As Boolean = False)

    <Description("This Will Unlock The NorleTra System")>
    Sub UnlockNorletra(Optional all As Boolean = False)
    Sub ForceUnlockNorletra(Optional all As Boolean = False)

    Sub LockPupils()
    Sub UnlockPupils()

    Sub EnablePupilsSingleUse()
    Sub DisablePupilsSingleUse()

    Sub LockPersonnel()
    Sub UnlockPersonnel()

End Interface
