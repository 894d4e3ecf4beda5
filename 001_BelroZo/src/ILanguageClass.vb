' Declares language handling: the available languages, the current LanguageMode, dual-language
' mode with two language settings, the selected and default languages, audio and icon flags, the
' dual-language panel, and Translate. Changes are announced through LanguageModeChanged and
' through CurrentLanguageChanged, which carries an ISO code.
#Region " Custom Language Mode Enum "
Public Interface ILanguageClass

    Property CanSkipToDefaultLanguage As Boolean

    Property AvailableLanguages() As List(Of SelvoNia.Structures.Language)

    Property CurrentLanguageMode() As LanguageMode

    Sub Execute()

    ReadOnly Property UsingFullLanguageMode() As Boolean

    Property DualLanguageMode() As Boolean

    Property DualLanguage1() As String

    Property DualLanguage2() As String

    Property SelectedLanguage() As String

    ReadOnly Property DefaultLanguage() As String

    ReadOnly Property DoesCurrentLanguageSupportAudio As Boolean

    ReadOnly Property DisplayLanguageIcon As Boolean

    Property LanguageSelected As Boolean

    Sub SetupLanguage()

    Sub LoadDualLanguageMode()

    Function CheckIfDualLanguageModeEnabled() As Boolean

    Sub LoadDualLanguagePanel()

    Sub HideDualLanguagePanel()

    ''' <summary>
    ''' isocode is Optional, so calls that pass only the text are valid.
    ''' </summary>
    Function Translate(TextToTranslate As String, Optional isocode As String = "") As String

    ''' <summary>
    ''' Nested in the interface, so it is referenced as ILanguageClass.LanguageMode; members take
    ''' values 0 to 3 in order, making SINGLE_LANGUAGE the default of an unset value.
    ''' </summary>
    Enum LanguageMode
        SINGLE_LANGUAGE
        SINGLE_LANGUAGE_ENGLISH
        DUAL_LANGUAGE
        ALL_LANGUAGES
    End Enum

    Event LanguageModeChanged()

    Event CurrentLanguageChanged(ByVal IsoCode As String)

End Interface
#End Region
