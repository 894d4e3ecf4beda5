''' <summary>
''' Supplies the images, colours and fonts the screens draw with, together with the active colour
''' scheme and the main screen tile layout. Colours are stored as Integer values, and
''' StartAgainFontColour and DefaultTileFontColour are nullable, so Nothing can mean no override.
''' ChangeColourScheme selects one of the ColourScheme values and raises ColourSchemeChanged. That
''' event carries a ColourSchemeChangedImages structure with the keyboard button and background
''' images, so listeners can swap those images without querying the theme again. The two read-only
''' messagebox backgrounds cannot be replaced from outside. ExtractImage returns a named image
''' either as an Image or as raw bytes.
''' </summary>
Public Interface ICoreNorleTraTheme

    Property CurrentColour As ColourScheme
    Property LockScreenImage As Image
    Property MainScreenTilePositions As List(Of String)
    Property MainScreenTileControlLayout As Byte()
    Property MainScreenTileStyles As List(Of UserThemeTile)
    Property ThemeHeaderColour As Integer
    Property TimedMessageFontColour As Integer
    Property DefaultFont As Font
    Property DefaultFontColour As Integer
    Property DefaultSecondaryFontColour As Integer
    Property StartAgainFontColour As Integer?
    Property GridControlFontColour As Integer
    Property ThemeMainBackgroundColor As Integer
    Property StandardKeyboardButton As Image
    Property KeyboardOkButton As Image
    Property KeyboardDeleteButton As Image
    Property KeyboardSpaceButton As Image
    Property StartAgainButton As Image
    Property PinPanelBackground As Image
    Property FullScreenBackground As Image
    Property HomeScreenBackground As Image
    Property FullFooterBackground As Image
    Property MaintenanceTileBackground As Image
    Property EventTileBackground As Image
    Property PersonImageNotAvailable As Image
    Property DBSTileBackground As Image
    Property StaffTileBackground As Image
    Property PupilTileBackground As Image
    Property PupilNonHomeTileBackground As Image
    Property VisitorTileBackground As Image
    Property Blank240x120ReasonTileBackground As Image
    Property CustomMessageboxActionBackground As Image
    ReadOnly Property ConfirmMessageboxActionBackground As Image
    ReadOnly Property DeclineMessageboxActionBackground As Image
    Property CustomMessageboxBackgroundColour As Image
    Property SignInImage As Image
    Property SignOutImage As Image
    Property FooterLogo As Image
    Property BlueEyeIcon As Image
    Property GreyLanguageIcon As Image
    Property GreyPrinterIcon As Image
    Property GreyEyeIcon As Image
    Property GreyVolumeIcon As Image
    Property BlueVolumeIcon As Image
    Property TypeSizeImage As Image
    Property AcceptAgreementImage As Image
    Property PersonTileImage As Image
    Property NotOnListButtonBlank As Image
    Property AgreementZoomLevel As Integer
    Property DefaultTileFont As Font
    Property DefaultTileFontColour As Integer?

    Property DefaultCustomTileSize As Integer
    Property DefaultCustomTileImage As Image

    Event ColourSchemeChanged(ByVal UpdatedImages As ColourSchemeChangedImages)

    Sub ChangeColourScheme(ByVal NewColourScheme As ColourScheme)

    Function ExtractImage(ImageName As String) As Image
    Function ExtractImageAsByteArray(ImageName As String) As Byte()

    Enum ColourScheme
        BLUE
        RED
        ORANGE
        YELLOW
        GREEN
        PURPLE
        GREY
        BLACK
        ALTERNATIVE_GREEN
        HIGH_CONTRAST
    End Enum

    Structure ColourSchemeChangedImages
        Public Keyboard_Button As Image
        Public Keyboard_Button_Delete As Image
        Public Keyboard_Button_OK As Image
        Public Keyboard_Button_Space As Image
        Public Home_Screen_Background As Image
        Public Non_Home_Screen_Background As Image
    End Structure
End Interface
