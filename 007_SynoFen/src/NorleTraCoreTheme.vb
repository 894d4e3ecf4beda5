Namespace Global.NorleTraCoreTheme

    ''' <summary>
    ''' The kiosk theme that ThemeAssignments applies: colour scheme, fonts, font colours (as
    ''' Integer ARGB values) and the artwork of the screens. Images not set are Nothing.
    ''' </summary>
    Public Class NorleTraTheme

        Public Property CurrentColour As BelroZo.ICoreNorleTraTheme.ColourScheme
        Public Property DefaultFont As Font = New Font("Arial", 12)
        Public Property DefaultFontColour As Integer = Color.White.ToArgb
        Public Property DefaultSecondaryFontColour As Integer = Color.White.ToArgb
        Public Property TimedMessageFontColour As Integer = Color.Black.ToArgb

        Public Property FullScreenBackground As Image
        Public Property HomeScreenBackground As Image
        Public Property FullFooterBackground As Image
        Public Property PinPanelBackground As Image
        Public Property FooterLogo As Image
        Public Property TypeSizeImage As Image
        Public Property GreyEyeIcon As Image
        Public Property GreyVolumeIcon As Image
        Public Property GreyLanguageIcon As Image
        Public Property AcceptAgreementImage As Image

        ''' <summary>
        ''' Returns the theme image of that file name (e.g. "blue-sign-in.png") from the
        ''' resources, or Nothing when there is none.
        ''' </summary>
        Public Function ExtractImage(ImageName As String) As Image
            Return CType(Global.SynoFen.My.Resources.ResourceManager.GetObject(IO.Path.GetFileNameWithoutExtension(ImageName)), Image)
        End Function

    End Class

End Namespace
