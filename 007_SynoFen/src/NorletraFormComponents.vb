Imports BelroZo

Namespace Global.NorletraFormComponents

    ''' <summary>
    ''' The skin layout a kiosk form starts with (BaseForm.clsDesignLayout). Load fills the theme
    ''' name, colour scheme and tile styles from a saved *.NorletraSkin theme file.
    ''' </summary>
    Public Class clsDesignLayout
        Implements IDesignLayout

        Public Property BaseSkinName As String Implements IDesignLayout.BaseSkinName
        Public Property TopLeftCustomerImage As Byte() Implements IDesignLayout.TopLeftCustomerImage
        Public Property TopCentreCustomerImage As Byte() Implements IDesignLayout.TopCentreCustomerImage
        Public Property TopRightCustomerImage As Byte() Implements IDesignLayout.TopRightCustomerImage
        Public Property TopLeftCustomerImageSrc As String Implements IDesignLayout.TopLeftCustomerImageSrc
        Public Property TopCentreCustomerImageSrc As String Implements IDesignLayout.TopCentreCustomerImageSrc
        Public Property TopRightCustomerImageSrc As String Implements IDesignLayout.TopRightCustomerImageSrc
        Public Property ColourScheme As Integer Implements IDesignLayout.ColourScheme
        Public Property NorletraThemeName As String Implements IDesignLayout.NorletraThemeName
        Public Property MainScreenTileControlStyles As Object Implements IDesignLayout.MainScreenTileControlStyles

        ''' <summary>
        ''' ActiveSkin is the path of the theme file. A missing or unreadable file leaves this
        ''' layout as it was. Returns this instance.
        ''' </summary>
        Public Function Load(ActiveSkin As String) As IDesignLayout Implements IDesignLayout.Load
            Dim Theme As New SynoFen.UserThemeShared With {.ActiveSkinFilePath = ActiveSkin}

            If Theme.DeserializeTheme() Then
                Me.NorletraThemeName = Theme.ActiveSkin.ThemeName
                Me.ColourScheme = Theme.ActiveSkin.ColourScheme
                Me.MainScreenTileControlStyles = Theme.ActiveSkin.TileCollection
            End If

            Return Me
        End Function
    End Class

End Namespace
