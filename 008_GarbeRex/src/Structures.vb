' Holds the application's configuration as plain data: a large settings record, a home tile
' record, an empty tile item type and a flash mode enumeration. There are no methods, so no call
' order applies; other code fills these objects and reads them back. Many settings fields carry
' custom attributes with arguments such as a display type, a semicolon-separated option list, or a
' set of hardware models. Attributes are metadata only and run no code themselves, so any code
' that acts on them has to read them through reflection.
Imports System.ComponentModel
Imports NorleTra.Updater.Machine.Model

''' <summary>
''' Has no members of its own and serves only as a container, so the nested types are named from
''' outside as Structures.SystemSettings, Structures.HomeTile and so on.
''' </summary>
Public Class Structures


    ''' <summary>
    ''' Every member is a public field, with no property, constructor or logic. Reflection therefore
    ''' finds them with Type.GetFields, not GetProperties. A new instance starts with every String
    ''' field and Tiles as Nothing and both Boolean fields as False. Most fields are String even
    ''' where a LocalSettingDisplayType names Boolean, Integer, Date or TimeSpan, so the value stays
    ''' text and any code that reads it must convert it.
    ''' </summary>
    Public Class SystemSettings
        Public NorletraAnywhereEid As String
        ''' <summary>
        ''' UpdateInProgress and DisableAutomaticUpdates are real Booleans, unlike the switch-like
        ''' String fields around them, so they default to False and need no parsing.
        ''' </summary>
        Public UpdateInProgress As Boolean
        Public DisableAutomaticUpdates As Boolean
        ''' <summary>
        ''' Although the name reads like an on/off switch, this is text, not Boolean. Compare
        ''' DisableAutomaticUpdates just above, which is a true Boolean.
        ''' </summary>
        Public EnableDatabaseBackup As String
        Public DatabaseBackupPath As String
        Public DatabaseMaintenanceTimeToRun As String
        Public TreatLocationsAsSites As String
        ''' <summary>
        ''' Is marked as a local setting but gives no LocalSettingDisplayType, as are
        ''' DefaultStaffPass and four of the five tile captions further down. Code that looks for
        ''' the display type must cope with its absence.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        Public ScanPrefix As String
        Public EnableBadgeColourPrint As String
        Public DisableBadgePrintingLandscape As String
        Public DisableBadgePrinting As String
        ''' <summary>
        ''' Both badge reprint switches declare Boolean as their display type while the field stays
        ''' String.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public ReprintDBSBadgeForIdentifiedDBS As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public ReprintStaffBadgeForIdentifiedStaff As String
        ''' <summary>
        ''' The display type is TimeSpan but the value is text. For example, "15:30" passed to
        ''' TimeSpan.Parse gives 15 hours and 30 minutes.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(TimeSpan))>
        <Attributes.ExcludeFromCommercial>
        Public DisableLatePassPrintingAfter As String
        ''' <summary>
        ''' Shares the PupilYearGroups display type with PupilYearsToExclude, so both hold their
        ''' year group selection as one string in the same form.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(PupilYearGroups))>
        <Attributes.ExcludeFromCommercial>
        Public YearGroupsForLatePasses As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.ExcludeFromCommercial>
        Public DisableLatePassesForReturningPupils As String

        ''' <summary>
        ''' The Integer display type and the Description both apply to a text value. A string such
        ''' as "40" must be parsed before use, and an empty or non-numeric string will not parse as
        ''' an Integer.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Integer))>
        <Description("Specifies the maximum amount of characters to hold on a single line before seperating out onto a seperate line")>
        Public QuestionLineLength As String

        'Error Output
        Public ErrorCode As String

        ''' <summary>
        ''' The four connection values are all text. BasePort, for example "8080", has to be
        ''' converted to a number before it can be used as a port.
        ''' </summary>
        Public BaseIP As String
        Public BasePort As String
        Public BaseUN As String
        Public BasePW As String
        ' Tiles
        Public Tiles As List(Of HomeTile)
        ''' <summary>
        ''' The visitor option fields from here to LowerSchoolAutoMark carry no attributes, so
        ''' reflection over attributes will skip them.
        ''' </summary>
        Public DontUseVisiting As String
        Public VisitorEvacAssistance As String
        Public MakeVisitingRequired As String
        Public LockAll As String
        Public DontAskReg As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public EnableAudioHelper As String
        <Attributes.AvailableAsLocalSetting>
        Public DefaultStaffPass As String
        Public UseFullLanguageMode As String
        ''' <summary>
        ''' The display type is the nested KeyboardTypes of LocalSettingTypes, so the allowed
        ''' choices come from that type, not from a PreDefinedSettings list.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(LocalSettingTypes.KeyboardTypes))>
        Public DefaultKeyboardType As String
        ''' <summary>
        ''' DefaultLanguage and the two dual-language fields all use AvailableLanguages as their
        ''' display type. LocalDualLanguageMode is the Boolean switch shown beside them.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(AvailableLanguages))>
        Public DefaultLanguage As String

        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public LocalDualLanguageMode As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(AvailableLanguages))>
        Public LocalDualLanguage1 As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(AvailableLanguages))>
        Public LocalDualLanguage2 As String

        Public DefaultAuthPass As String
        Public DefaultLatePass As String
        Public LowerSchoolAutoMark As String
        Public AllowPupilFreeTextEntry As String
        Public RequireReasonForPupilSignIn As String
        Public RequireReasonForPupilSignOut As String

        ''' <summary>
        ''' Carries both ExcludeFromNorleTraOne and ExcludeFromCommercial, as do the pupil options
        ''' down to DefaultEnablePupilSixthFormAutoCode. A new pupil option would usually need both
        ''' flags too.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        <Description("This removes all pupil related items from the Core")>
        Public DisablePupilModule As String

        ''' <summary>
        ''' Has the same four attributes as DisablePupilModule, with no Description.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        Public HidePupilTile As String

        ''' <summary>
        ''' The year and form exclusions use different display types, PupilYearGroups and
        ''' PupilFormGroups, though both are held as a single string.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(PupilYearGroups))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        Public PupilYearsToExclude As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(PupilFormGroups))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        Public PupilFormsToExclude As String

        ''' <summary>
        ''' The start and end are stored as two separate strings with a Date display type. This
        ''' class does not express any link or ordering between them.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Date))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        Public DisablePupilSelectionStart As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Date))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        Public DisablePupilSelectionEnd As String

        ''' <summary>
        ''' The two auto-code defaults, for lower school and sixth form, are the last pupil fields
        ''' carrying both exclusion attributes. SixthFormMIS and the fields after it have none.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        Public DefaultEnablePupilLowerSchoolAutoCode As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.ExcludeFromNorleTraOne>
        <Attributes.ExcludeFromCommercial>
        Public DefaultEnablePupilSixthFormAutoCode As String

        Public SixthFormMIS As String
        Public SFType As String

        Public PupilSignInReasons As String
        Public PupilSignOutReasons As String
        Public TakePupilPhotoOnSignIn As String
        Public TakePupilPhotoOnSignOut As String
        Public TakePupilPhotosInCovertMode As String
        Public SixthFormRequireReasonForPupilSignIn As String
        Public SixthFormRequireReasonForPupilSignOut As String
        ''' <summary>
        ''' PreDefinedSettings takes the allowed values as one semicolon-separated string. Splitting
        ''' "TEXT;PHOTO;PHOTO_AND_TEXT" on ';' gives three options. The staff, non-staff and visitor
        ''' display modes all use this same list, so a new mode would have to be added to all three.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        <Attributes.PreDefinedSettings("TEXT;PHOTO;PHOTO_AND_TEXT")>
        <Attributes.ExcludeFromNorleTraOne>
        Public StaffTileDisplayMode As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        <Attributes.PreDefinedSettings("TEXT;PHOTO;PHOTO_AND_TEXT")>
        <Attributes.ExcludeFromNorleTraOne>
        Public NonStaffTileDisplayMode As String
        ''' <summary>
        ''' Unlike the staff and non-staff display modes, this one has no ExcludeFromNorleTraOne
        ''' flag.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        <Attributes.PreDefinedSettings("TEXT;PHOTO;PHOTO_AND_TEXT")>
        Public VisitorTileDisplayMode As String

        ''' <summary>
        ''' The attribute order here differs from the neighbouring fields, with Description before
        ''' ExcludeFromNorleTraOne. The order of attributes has no effect on how reflection reads
        ''' them.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Description("Specifies whether the contractor tile is hidden from the main screen. This setting is only effective where the advanced contractor module is enabled.")>
        <Attributes.ExcludeFromNorleTraOne>
        Public HideContractorCoreTile As String

        ''' <summary>
        ''' The staff tile switch has no edition exclusion, while the DBS tile switch below carries
        ''' ExcludeFromNorleTraOne.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public DisableStaffTileOnFrontScreen As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.ExcludeFromNorleTraOne>
        Public DisableDBSTileOnFrontScreen As String

        Public UseStaffCovertPhoto As String
        Public StaffCustomSignInQuestion As String
        Public StaffCustomSignOutQuestion As String
        Public DBSCustomSignInQuestion As String
        Public DBSCustomSignOutQuestion As String

        Public DefaultDBSPass As String
        Public UseStaffFirstInitial As String
        Public StaffReasonFreeTextEntry As String
        ''' <summary>
        ''' The Date display type means the text is expected to hold a date, while the field itself
        ''' accepts any string.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Date))>
        <Attributes.ExcludeFromNorleTraOne>
        Public DoNotRequireStaffReasonAfter As String
        ''' <summary>
        ''' The personnel sign-in and sign-out messages are plain String display types with the same
        ''' edition exclusion. The visitor messages further down carry no attributes.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        <Attributes.ExcludeFromNorleTraOne>
        Public PersonnelSignInMessage As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        <Attributes.ExcludeFromNorleTraOne>
        Public PersonnelSignOutMessage As String

        Public QuickPickShowStaffActiveInLast30Days As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public DisableVisitorTileOnMainScreen As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public ReprintVisitorBadgeOnSignOutScreen As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public HideSignInButtonForVisitors As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public HideSignOutButtonForVisitors As String
        Public UseHealthConfirmationVisitors As String
        Public HealthDeclinedVisitorEmailText As String
        Public RequireVisitingSelectionFromQuickPick As String
        Public DisableStaffQuickPick As String
        Public AllowDBSInQuickPick As String
        Public OnlyShowSignedInStaffForVisitorQuickPick As String
        Public DontShowCompanyQuickPick As String
        Public DontUseVisitorMemory As String
        Public DontShowVisitorPhotos As String
        Public DontUseVehicleReg As String
        Public RegOption As String
        Public MakeRegRequired As String
        Public DontUseCompany As String
        Public MakeCompanyRequired As String
        Public CompanyOptions As String
        Public DontUsePreviousVisitors As String
        Public VisitorSignInMessage As String
        Public VisitorSignOutMessage As String
        Public VisitorAgreement As String
        Public UseSignatureCapture As String
        Public DisableVisitorConsent As String
        Public ShowStaffPossitionsOnQuickPick As String
        Public DontAllowStaffPossitionSearchOnQuickPick As String
        Public DontUseDBSFirstInitialFilter As String
        Public DontUseDBSSurnameInitialFilter As String
        Public DontUseDBSDOBFilter As String
        Public StaffSignOutMode As String
        ''' <summary>
        ''' Keeping the PIN as text preserves leading zeros. "0123" stays four characters, whereas
        ''' converting it to an Integer would give 123.
        ''' </summary>
        Public SystemPIN As String
        Public RequireReasonForStaffSignOut As String
        Public StaffReasons As String
        Public DefaultVisitorPass As String
        Public DefaultVehiclePass As String
        Public CustomerName As String
        Public OrganisationPrefix As String
        Public AllowStaffQuickFindFromAllSites As String
        Public DontFilterByFirstInitial As String
        Public DontFilterByFormGroup As String
        Public DontFilterByYearGroup As String
        Public DontFilterByDayOfBirth As String
        Public SixthFormYearGroups As String
        Public EnableSixthFormTracking As String
        Public CustomPupilSignInQuestion As String
        Public CustomPupilSignOutQuestion As String

        ''' <summary>
        ''' Only the on/off switch can be set locally. The image change frequency and inactivity
        ''' period below have no attributes.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public ScreenSaverEnabled As String
        Public ScreenSaverImageChangeFrequency As String
        Public ScreenSaverInactivityPeriodToStart As String

        Public VisitorExpiry As String
        Public PersonnelExpiry As String

        Public FindFaceCountInImages As String
        Public DontTakeVisitorPhoto As String
        Public MaxVisitorFaces As String   ' Only used in the Facial Recognition dll
        Public CompanyDaysToRemember As String  ' Only used in the Facial Recognition dll
        Public VisitorDaysToRemember As String  ' Only used in the Facial Recognition dll
        Public FaceRecognitionConfidence As String   ' Only used in the Facial Recognition dll
        Public UseVisitorFaceRecognition As String  ' Only used in the Facial Recognition dll
        Public FaceAgreement As String  ' Only used in the Facial Recognition dll
        Public FaceDataRetention As String  ' Only used in the Facial Recognition dll
        Public UseVisitorImageAdjustment As String
        Public UseNHSDomesticPass As String
        Public ForceCovidPass As String

        Public AskVisitorEmailAddress As String
        Public RequireVisitorEmailAddress As String

        Public BlackoutModeEnabled As String  ' Used globally
        Public BlackoutModeStartTime As String  ' Only used in the General settings
        Public BlackoutModeEndTime As String  ' Only used in the General settings
        Public BlackoutModeAllWeekend As String  ' Only used in the General settings
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public LocalLockScreenInBlackoutMode As String ' Overrides the global BlackoutModeEnabled setting

        ''' <summary>
        ''' Each of the five tile captions carries CanAutomaticallyRefresh, and only these fields
        ''' do. PupilTileCaption alone adds ExcludeFromCommercial.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.CanAutomaticallyRefresh>
        Public VisitorTileCaption As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.CanAutomaticallyRefresh>
        <Attributes.ExcludeFromCommercial>
        Public PupilTileCaption As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.CanAutomaticallyRefresh>
        Public DBSTileCaption As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.CanAutomaticallyRefresh>
        Public StaffTileCaption As String
        ''' <summary>
        ''' Unlike the other four captions, this one also states a String display type.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.CanAutomaticallyRefresh>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public ContractorsTileCaption As String

        ''' <summary>
        ''' The six PQ_ alternative text fields share the same two attributes, local availability
        ''' and a String display type, and nothing else.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public PQ_FirstAndLastName_AlternativeText As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public PQ_Company_AlternativeText As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public PQ_Email_AlternativeText As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public PQ_Reg_AlternativeText As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public PQ_Visiting_AlternativeText As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public PQ_UserNeedsAssistance_AlternativeText As String

        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.ExcludeFromCommercial>
        Public UseThirdPersonTextForPupils As String

        ''' <summary>
        ''' The personnel and pupil filter counts both declare Integer. Only the pupil count is
        ''' excluded from the commercial edition.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Integer))>
        Public PersonnelFilterCount As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Integer))>
        <Attributes.ExcludeFromCommercial>
        Public PupilFilterCount As String

        ''' <summary>
        ''' The multi-tenant, quick count and tile type fields carry no attributes, so counts such
        ''' as MaximumTenantsPerScreen are text with no declared display type.
        ''' MaximumCompaniesPerScreen below does declare Integer.
        ''' </summary>
        Public UseMultiTenant As String
        Public MaximumTenantsPerScreen As String
        Public ShowVisitorQuickCount As String
        Public ShowStaffQuickCount As String
        Public ShowDBSQuickCount As String
        Public ShowContractorQuickCount As String
        Public MultiTenantTileType As String
        Public AdvancedCompanyTileType As String

        Public ShowEventSignInStatus As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public DisableEventManagement As String
        Public OnlyShowAcceptedBookings As String

        Public UseAdvancedContractorMode As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public CustomContractorCompanyListTitleText As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public CustomContractorCompanyPersonnelListTitleText As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public FilterContractorByFirstNameInitial As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public FilterContractorBySurnameInitial As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Integer))>
        Public MaximumCompaniesPerScreen As String

        Public UseHealthConfirmationStaff As String
        Public UseHealthConfirmationNonStaff As String
        Public HealthConfirmationHeader As String
        Public HealthConfirmationBody As String
        Public HealthDeclineScreenText As String

        Public AllowAssetManagement As String

        ''' <summary>
        ''' The buffer size and PassportHubUrl can be set locally, but PassportServiceProxyUrl
        ''' between them carries no attribute.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Integer))>
        Public PassportServiceProxyBufferSize As String

        Public PassportServiceProxyUrl As String

        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(String))>
        Public PassportHubUrl As String

        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        Public HideCustomButtons As String

        ''' <summary>
        ''' The attribute names the enum as Structures.FlashMode because, inside this class, the
        ''' bare name FlashMode refers to this field. The qualified name is needed to reach the
        ''' nested enum. Only HardwareModel.FUTURE is listed for this field.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Structures.FlashMode))>
        <Attributes.RestrictedToHardwareModels(HardwareModel.FUTURE)>
        Public FlashMode As String

        ''' <summary>
        ''' The display type is List(Of String) while the value is a single string. This field lists
        ''' three hardware models, whereas the focus and flip fields below list FUTURE only.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(List(Of String)))>
        <Attributes.RestrictedToHardwareModels(HardwareModel.FUTURE, HardwareModel.MF, HardwareModel.MTS)>
        Public DefaultCamera As String

        ''' <summary>
        ''' Top and bottom focus share the Integer display type and the same single-model
        ''' restriction, so the text must parse as a whole number.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Integer))>
        <Attributes.RestrictedToHardwareModels(HardwareModel.FUTURE)>
        Public TopCameraFocus As String
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Integer))>
        <Attributes.RestrictedToHardwareModels(HardwareModel.FUTURE)>
        Public BottomCameraFocus As String
        ''' <summary>
        ''' Has a Boolean display type and is limited to the same single hardware model as the focus
        ''' values.
        ''' </summary>
        <Attributes.AvailableAsLocalSetting>
        <Attributes.LocalSettingDisplayType(GetType(Boolean))>
        <Attributes.RestrictedToHardwareModels(HardwareModel.FUTURE)>
        Public FlipTopAndBottomCameras As String

        Public ContractorAgreement As String

    End Class

    ''' <summary>
    ''' SystemSettings.Tiles holds these in a list. That list is Nothing until code assigns one, so
    ''' readers must allow for it. All three fields are text, including TileSize.
    ''' </summary>
    Public Class HomeTile
        Public TileName As String
        Public TileSize As String
        Public TileText As String
    End Class

    ''' <summary>
    ''' Declares no members, so an instance carries no data.
    ''' </summary>
    Public Class TileItem

    End Class

    ''' <summary>
    ''' The values are not contiguous: 0, 3 and 4. A list position or a count of members does not
    ''' equal a member's value, so index 1 is not CURRENT_CAMERA_FLASH. Enum.Parse accepts the text
    ''' "1" and returns an undefined value, for which Enum.IsDefined gives False.
    ''' </summary>
    Public Enum FlashMode
        NO_FLASH = 0
        CURRENT_CAMERA_FLASH = 3
        DUAL_FLASH = 4
    End Enum

End Class
